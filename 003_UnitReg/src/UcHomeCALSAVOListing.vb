Imports DevExpress.XtraGrid.Columns
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

''' <summary>
''' The listing of one static-data table, in the pattern of UcHomeCALSAVOTrailerCommissionType:
''' search, New/Edit through the table's dialog, Delete after confirmation, Excel export. The
''' screens in UcHomeCALSAVOListings.vb name their table, columns and dialog; a date field, when
''' named, adds the From/To filter of UcHomeCALSAVOCurrencyRate.
''' </summary>
Public Class UcHomeCALSAVOListing
    Protected m_Table As String = ""
    Protected m_Fields As String = ""
    Protected m_Key As String = ""
    Protected m_DateField As String = ""

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' v_sFields (pipe-separated, key first) are read from v_sTable and shown under v_sCaptions.
    ''' </summary>
    Protected Sub New(ByVal v_sHeader As String, ByVal v_sTable As String, ByVal v_sFields As String, ByVal v_sCaptions As String, Optional ByVal v_sDateField As String = "")
        Me.New()
        LblHeader.Text = v_sHeader
        LblHeaderDesc.Text = v_sHeader.Replace(" CALSAVO", "") & " Details Maintenance Screen"
        m_Table = v_sTable
        m_Fields = v_sFields
        m_Key = v_sFields.Split("|"c)(0)
        Dim Fields() As String = v_sFields.Split("|"c)
        Dim Captions() As String = v_sCaptions.Split("|"c)
        For i As Integer = 0 To Fields.Length - 1
            GridView1.Columns.Add(New GridColumn With {.Caption = Captions(i), .FieldName = Fields(i), .Name = "gvCol" & Fields(i), .Visible = True, .VisibleIndex = i})
        Next
        If v_sDateField <> "" Then
            m_DateField = v_sDateField
            PanelDates.Visible = True
            dtpValueDate.EditValue = g_dtBizDate
            dtpEndDate.EditValue = g_dtBizDate
        End If
    End Sub

    ''' <summary>The table's dialog: for a new record when v_Row is Nothing, else set to edit v_Row.</summary>
    Protected Overridable Function Dialog(ByVal v_Row As DataRow) As Form
        Return Nothing
    End Function

    ''' <summary>How the delete confirmation names v_Row: its key.</summary>
    Protected Overridable Function RowName(ByVal v_Row As DataRow) As String
        Return CStr(v_Row(m_Key))
    End Function

    ''' <summary>Deletes the stored record of v_Row (by its key).</summary>
    Protected Overridable Sub DeleteRow(ByVal v_Row As DataRow)
        URServices.UtilitiesService.DeleteTableRow(m_Table, m_Key, CStr(v_Row(m_Key)), "")
    End Sub

    Protected Sub LoadGrid()
        Try
            Dim dt As New DataTable
            ' The grid is cleared before the service call so that, if the call throws, it shows no
            ' rows rather than stale ones.
            Grid_Data.DataSource = Nothing
            dt = URServices.UtilitiesService.GetALLColDT(m_Fields, m_Table, TxtSearch.Text, Nothing, Nothing, Nothing)
            If m_DateField <> "" Then
                ' Only the rows dated From..To stay.
                For Each dr As DataRow In dt.Select()
                    If CDate(dr(m_DateField)).Date < dtpValueDate.DateTime.Date OrElse CDate(dr(m_DateField)).Date > dtpEndDate.DateTime.Date Then dr.Delete()
                Next
                dt.AcceptChanges()
            End If
            Grid_Data.DataSource = dt

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub ShowDialogFor(ByVal v_Row As DataRow)
        Dim frm As Form = Dialog(v_Row)
        ' ShowDialog blocks until the dialog closes; the grid reloads whatever it returns.
        frm.ShowDialog()
        frm.Dispose()
        Call LoadGrid()
    End Sub

    Private Sub BtnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles BtnRefresh.Click, BtnSearch.Click, btnList.Click
        Try
            Call LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As System.Object, e As System.EventArgs) Handles BtnExcel.Click
        Try
            Dim Ofile As New SaveFileDialog
            Ofile.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            Ofile.ShowDialog()
            ' The file name stays empty when the dialog is cancelled, which skips the export.
            If Ofile.FileName <> "" Then
                Grid_Data.ExportToXls(Ofile.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnDelete_Click(sender As System.Object, e As System.EventArgs) Handles BtnDelete.Click
        Try
            ' A negative row handle means there is no focused data row, so nothing is deleted.
            If GridView1.FocusedRowHandle > -1 Then
                Dim dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                If MessageBox.Show("Confirm Delete " & RowName(dr) & "?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    DeleteRow(dr)
                    Call LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnNew_Click(sender As System.Object, e As System.EventArgs) Handles BtnNew.Click
        Try
            ShowDialogFor(Nothing)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnEdit_Click(sender As System.Object, e As System.EventArgs) Handles BtnEdit.Click, Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                ShowDialogFor(GridView1.GetDataRow(GridView1.FocusedRowHandle))
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub TxtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSearch.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Call LoadGrid()
        End If
    End Sub

    Private Sub UcHomeCALSAVOListing_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Call LoadGrid()
    End Sub
End Class
