Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

''' <summary>
''' A user control that lists currency rate rows whose CurrencyDate falls between two picked dates,
''' narrowed by search text, and lets the user add, edit, delete and export them. The constructor
''' sets both date pickers to g_dtBizDate and loads the grid, and each later action ends by calling
''' LoadGrid so the grid matches the stored data. Add and edit open FormCALSAVOCurrencyRate modally,
''' seeded through setCode with a date, commodity currency, price currency and FXSource. Delete
''' looks up rows by those same four values, marks them deleted and sends the table back through
''' UpdateCurrencyRate. Caught exceptions go to the "PresentationPolicy" exception policy and are
''' rethrown only when it returns True.
''' </summary>
Public Class UcHomeCALSAVOCurrencyRate
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Init()
    End Sub

    ''' <summary>
    ''' Init runs from the constructor after InitializeComponent. Both pickers start on the same
    ''' date, so the first list covers that single day.
    ''' </summary>
    Private Sub Init()
        dtpValueDate.EditValue = g_dtBizDate
        dtpEndDate.EditValue = g_dtBizDate
        LoadGrid()
    End Sub

#Region "General Sub"

    Private Sub LoadGrid()
        Try
            Dim dtData As New DataTable
            ' Clearing the data source first means that if the fetch below throws, the grid is
            ' left empty rather than showing rows from an earlier filter.
            Me.Grid_Data.DataSource = Nothing

            ' The date filter is inclusive at both ends and uses .Date to drop the time part. For
            ' example, if both pickers hold the same day, only rows dated that day are returned.
            ' The search box text is passed as it stands, so an empty box adds no extra narrowing
            ' of its own here.
            dtData = URServices.UtilitiesService.GetALLColDT("qCommodityCurrID|qPriceCurrID", "aaAAACurrencyRateCalsavo", Me.TxtSearch.Text, "CurrencyDate >= '" & Me.dtpValueDate.DateTime.Date.ToString("dd-MMM-yyyy") & "' and CurrencyDate <= '" & Me.dtpEndDate.DateTime.Date.ToString("dd-MMM-yyyy") & "'", Nothing, Nothing)
            Me.Grid_Data.DataSource = dtData
        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow. A bare Throw keeps
            ' the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

#End Region

#Region "Event Control"

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        Dim defdir As SaveFileDialog
        Dim FileName As String
        Try
            defdir = New SaveFileDialog
            defdir.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' The dialog result is not checked. On cancel, FileName stays empty, and the test
            ' below uses that to skip the export.
            defdir.ShowDialog()
            FileName = defdir.FileName
            If FileName <> "" Then
                Grid_Data.ExportToXls(FileName)
            Else
                Exit Sub
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Try
            ' A focused row handle above -1 means a data row is focused. Negative handles, such as
            ' no focus or a group row, do nothing.
            If GridView1.FocusedRowHandle > -1 Then
                Dim CurrDate As Date, CommodityCurr As String, PriceCurr As String, FXSource As Integer

                ' The date cell goes through a string and back to Date, so parsing follows the
                ' current culture's date format. A DBNull cell makes a conversion throw, which
                ' falls to the Catch below.
                CurrDate = CDate(CStr(GridView1.GetFocusedRowCellValue("CurrencyDate")))
                CommodityCurr = CStr(GridView1.GetFocusedRowCellValue("qCommodityCurrID"))
                PriceCurr = CStr(GridView1.GetFocusedRowCellValue("qPriceCurrID"))
                FXSource = CInt(GridView1.GetFocusedRowCellValue("FXSource"))

                If MessageBox.Show("Confirm Delete " & CurrDate.ToString("dd-MMM-yyyy") & "- Commodity Currency: " & CommodityCurr & " - Price Currency: " & PriceCurr & " - Source: " & FXSource.ToString & " ?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then


                    Dim dsData As New RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
                    ' The four values from the focused row pick the rows to remove, and more than
                    ' one row may match. Each matched row is only marked deleted, and
                    ' UpdateCurrencyRate sends those deletions on. If nothing matches, nothing is
                    ' removed.
                    dsData = URServices.GeneralService.GetCurrRateByDateCommPriceCurr(CurrDate, CommodityCurr, PriceCurr, FXSource)
                    For Each dr As RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoRow In dsData
                        dr.Delete()
                    Next
                    URServices.GeneralService.UpdateCurrencyRate(dsData)

                    LoadGrid()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        Try
            Dim newFormCALSAVOCurrencyRate As New FormCALSAVOCurrencyRate

            ' A new entry is seeded with the current start date, empty currency codes and FXSource
            ' 0.
            newFormCALSAVOCurrencyRate.setCode(CDate(dtpValueDate.EditValue), "", "", 0)
            newFormCALSAVOCurrencyRate.ShowDialog()
            ' The form is disposed explicitly because a form shown with ShowDialog is not disposed
            ' when it closes. The grid reloads whatever the dialog result was.
            newFormCALSAVOCurrencyRate.Dispose()
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEdit.Click
        Try
            ' Without a focused data row, no edit form opens and the grid is not reloaded.
            If GridView1.FocusedRowHandle <= -1 Then Exit Sub
            Dim newFormCALSAVOCurrencyRate As New FormCALSAVOCurrencyRate
            Dim CurrDate As Date, CommodityCurr As String, PriceCurr As String, FXSource As Integer

            CurrDate = CDate(CStr(GridView1.GetFocusedRowCellValue("CurrencyDate")))
            CommodityCurr = CStr(GridView1.GetFocusedRowCellValue("qCommodityCurrID"))
            PriceCurr = CStr(GridView1.GetFocusedRowCellValue("qPriceCurrID"))
            FXSource = CInt(GridView1.GetFocusedRowCellValue("FXSource"))

            newFormCALSAVOCurrencyRate.setCode(CurrDate, CommodityCurr, PriceCurr, FXSource)
            newFormCALSAVOCurrencyRate.ShowDialog()
            newFormCALSAVOCurrencyRate.Dispose()
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking the grid behaves like the Edit button on the focused row. With no data row
    ''' focused, it does nothing.
    ''' </summary>
    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim newFormCALSAVOCurrencyRate As New FormCALSAVOCurrencyRate
                Dim CurrDate As Date, CommodityCurr As String, PriceCurr As String, FXSource As Integer

                CurrDate = CDate(CStr(GridView1.GetFocusedRowCellValue("CurrencyDate")))
                CommodityCurr = CStr(GridView1.GetFocusedRowCellValue("qCommodityCurrID"))
                PriceCurr = CStr(GridView1.GetFocusedRowCellValue("qPriceCurrID"))
                FXSource = CInt(GridView1.GetFocusedRowCellValue("FXSource"))

                newFormCALSAVOCurrencyRate.setCode(CurrDate, CommodityCurr, PriceCurr, FXSource)
                newFormCALSAVOCurrencyRate.ShowDialog()
                newFormCALSAVOCurrencyRate.Dispose()
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the search box reloads the grid. There is no Try block here, so an
    ''' exception that LoadGrid rethrows propagates out of this handler.
    ''' </summary>
    Private Sub TxtSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSearch.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            LoadGrid()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' This button only reloads the grid with the current dates and search text, the same as
    ''' Refresh and Search.
    ''' </summary>
    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub
End Class
