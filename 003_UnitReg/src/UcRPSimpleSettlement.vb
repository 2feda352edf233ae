' Shows a grid for settling unit transactions, or for reversing settled ones, chosen by CmbAction.
' Index 0 uses GridView1 and rows from GetUnsettleUnitTrn; any other index uses GridViewReversal
' and rows from GetSettledUnitTrn. Both views share gcUnsettleTran and get an added Boolean
' Selection column. The shared custom summary handler counts the ticked rows into iTtlChecked and
' sums their values. The save button then either sends the ticked rows for settlement and reloads
' the grid, or reverses each ticked transaction ID and reloads the reversal view.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports FendarenControls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_TransactionService.dsTransaction
Imports DevExpress.XtraEditors

Public Class UcRPSimpleSettlement

    Private Sub ApplyUIText()
    End Sub

    ''' <summary>
    ''' After the designer builds the controls, ClearCMB is hooked to the ButtonPressed event of the
    ''' three lookups. Pressing a lookup's glyph button then blanks its value, which the loader
    ''' treats as no filter.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        '...Apply User Interface Text
        ApplyUIText()
        '___________________________________________________________________________________________________________________
        AddHandler cmbAccountCode.ButtonPressed, AddressOf ClearCMB
        AddHandler cmbAgentCode.ButtonPressed, AddressOf ClearCMB
        AddHandler cmbFundCode.ButtonPressed, AddressOf ClearCMB
        '___________________________________________________________________________________________________________________
    End Sub

    ''' <summary>
    ''' Business date copied from the global g_dtBizDate in Initialize. It is the default
    ''' settlement, accounting and reversal date, and the settlement date used when back dating is
    ''' off.
    ''' </summary>
    Private dtBizDate As Date
    ''' <summary>
    ''' Runs from the Load event. It keeps select-all, refresh and the accounting date disabled
    ''' until a list is loaded or back dating is ticked, and starts in settlement mode.
    ''' </summary>
    Public Sub Initialize()
        Try
            GridView1.BestFitColumns()
            dtBizDate = g_dtBizDate
            dtpSettleDate.DateTime = dtBizDate
            Me.chkSelectAll.Enabled = False
            Me.btnRefresh.Enabled = False
            Me.dtpAccDate.Enabled = False
            bCancel = False
            Me.CmbAction.SelectedIndex = 0
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The lookup's Name decides which source key is passed to QuickCMBLoad, with v_sKey passed
    ''' through. A control whose name is not listed here is left unloaded.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try


            Select Case v_ObjCmb.Name
                Case "cmbFundCode"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "cmbAgentCode"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "cmbAccountCode"
                    QuickCMBLoad("ACCOUNTCODE", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Table bound in settlement mode. The select-all, checkbox, row indicator and save logic all
    ''' read this same instance, so it must be the one currently bound to GridView1.
    ''' </summary>
    Dim DT As New UnsettleUnitTranDataTable

    ''' <summary>
    ''' Fills the reversal view with settled transactions. Unlike the settlement loader it ignores
    ''' the lookup filters and uses only the settle date guard.
    ''' </summary>
    Private Sub LoadSettlementView()
        Try
            If dtpSettleDate.EditValue.Equals(DateTime.MinValue) Then Exit Sub
            Dim dtUnsettleRev = GetSettledUnitTrn()

            'Add a hidden checkbox column for the grid
            Dim rcheckboxColumn As New DataColumn("Selection", GetType(Boolean))
            ' The default makes every row start unticked, so the Boolean tests in RowStyle and the
            ' summary handler get False rather than DBNull.
            rcheckboxColumn.DefaultValue = False
            dtUnsettleRev.Columns.Add(rcheckboxColumn)
            gcUnsettleTran.DataSource = dtUnsettleRev

            GridViewReversal.BestFitColumns()

        Catch ex As Exception
        End Try
    End Sub


    '-------------------------------------------------------------------------------------------------
    ' Methods handling the output display and display refresh
    '-------------------------------------------------------------------------------------------------
    Private Sub LoadUnsettleTrnIntoGrid()
        Try
            ' Exits if no settle date is set or it is the minimum date. Otherwise each empty
            ' lookup is sent as "%%", agent by its Text and the others by EditValue. The date goes
            ' through ToShortDateString and back, which drops the time of day.
            If dtpSettleDate.EditValue Is Nothing Then Exit Sub
            If dtpSettleDate.EditValue.Equals(DateTime.MinValue) Then Exit Sub

            '...Load Unsettle Data
            DT = URServices.TransactionService.GetUnsettleUnitTrn(IIf(cmbAccountCode.EditValue = "", "%%", cmbAccountCode.EditValue), _
                                        IIf(cmbFundCode.EditValue = "", "%%", cmbFundCode.EditValue), _
                                        IIf(cmbAgentCode.Text = "", "%%", cmbAgentCode.Text), _
                                        CDate(dtpSettleDate.DateTime.ToShortDateString), "DR|DI")

            ' This column has no default value, so the loop below sets Selection to False on every
            ' existing row.
            Dim rcheckboxColumn As New DataColumn("Selection", GetType(Boolean))
            DT.Columns.Add(rcheckboxColumn)

            Dim iCnt As Integer = DT.Rows.Count - 1
            Dim i As Integer = 0
            Do While (i <= iCnt)
                DT.Item(i).Item("Selection") = False
                i += 1
            Loop

            gcUnsettleTran.DataSource = DT
            GridView1.BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Serves both List and Refresh, and the current mode picks the loader. Select-all is enabled
    ''' only when the settlement table has rows, and unticking it clears any earlier selection.
    ''' </summary>
    Private Sub btnListTran_Click(sender As Object, e As EventArgs) Handles btnListTran.Click, btnRefresh.Click
        If CmbAction.SelectedIndex = 0 Then
            LoadUnsettleTrnIntoGrid()
            If DT.Rows.Count > 0 Then
                chkSelectAll.Enabled = True
                chkSelectAll.Checked = False
            End If
        Else
            LoadSettlementView()
        End If
    End Sub

    ''' <summary>
    ''' Writes the checkbox editor's state straight into the focused row's Selection cell. The
    ''' grid's summary and row colour then follow the click.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles RepositoryItemCheckEdit1.CheckedChanged
        Dim iFocusRow As Integer
        iFocusRow = GridView1.FocusedRowHandle
        If DT.Rows.Count > 0 Then
            GridView1.SetRowCellValue(iFocusRow, "Selection", sender.checked)
        End If
    End Sub
    'checkbox Part
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            Dim rowHandle As Integer
            rowHandle = GridView1.GetFocusedDataSourceRowIndex
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Dim bCancel As Boolean
    ''' <summary>
    ''' Running totals for the summary pass. iTtlChecked is the ticked row count that
    ''' btnSaveSett_Click relies on, and iTotal counts the entries actually written to the
    ''' settlement list.
    ''' </summary>
    Private dCustomSum As Double
    Private iTtlChecked As Integer = 0
    Private iTotal As Integer = 0
    ''' <summary>
    ''' Replaces the indicator icon with a 1-based row number: row handle 0 shows "1", handle 4
    ''' shows "5".
    ''' </summary>
    Private Sub GridView1_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        If DT.Rows.Count > 0 Then
            If e.Info.IsRowIndicator Then
                e.Info.DisplayText = (e.RowHandle + 1).ToString()
                e.Info.ImageIndex = -1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides a row when a lookup has text and the row's matching code differs from it. A row whose
    ''' code cell is Nothing stays visible for that filter.
    ''' </summary>
    Private Sub GridView1_CustomRowFilter(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowFilterEventArgs) Handles GridView1.CustomRowFilter
        Dim bFilter As Boolean
        '...Account Code
        If cmbAccountCode.Text <> "" Then
            If Not GridView1.GetRowCellValue(GridView1.GetRowHandle(e.ListSourceRow), "qAccountCode") Is Nothing Then
                If GridView1.GetRowCellValue(GridView1.GetRowHandle(e.ListSourceRow), "qAccountCode").ToString <> cmbAccountCode.Text Then
                    e.Visible = False
                    bFilter = True
                End If
            End If
        End If

        If cmbAgentCode.Text <> "" Then
            If Not GridView1.GetRowCellValue(GridView1.GetRowHandle(e.ListSourceRow), "qAgentCode") Is Nothing Then
                If GridView1.GetRowCellValue(GridView1.GetRowHandle(e.ListSourceRow), "qAgentCode").ToString <> cmbAgentCode.Text Then
                    e.Visible = False
                    bFilter = True
                End If
            End If
        End If

        If cmbFundCode.Text <> "" Then
            If Not GridView1.GetRowCellValue(GridView1.GetRowHandle(e.ListSourceRow), "qFundCode") Is Nothing Then
                If GridView1.GetRowCellValue(GridView1.GetRowHandle(e.ListSourceRow), "qFundCode").ToString <> cmbFundCode.Text Then
                    e.Visible = False
                    bFilter = True
                End If
            End If
        End If
        ' Handled is set only when this code hid the row, so rows it leaves alone still go through
        ' the grid's normal filter.
        e.Handled = bFilter
    End Sub

    ''' <summary>
    ''' Both views share this handler, so a pass on either one resets the shared totals. Start
    ''' zeroes them, and Calculate adds only rows whose Selection is True. For example, ticked rows
    ''' worth 100, 250.5 and 50 give a total of 400.5 and iTtlChecked of 3.
    ''' </summary>
    Private Sub GridView1_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles GridView1.CustomSummaryCalculate, GridViewReversal.CustomSummaryCalculate
        Try
            If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Start Then
                dCustomSum = 0
                iTtlChecked = 0
            End If

            If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Calculate Then
                If sender.GetRowCellValue(e.RowHandle, "Selection") Then
                    iTtlChecked = iTtlChecked + 1
                    dCustomSum = dCustomSum + Convert.ToDecimal(e.FieldValue)
                End If
            End If

            ' The count stays in iTtlChecked for the save button, and only the sum is shown as the
            ' summary value.
            If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Finalize Then
                e.TotalValue = dCustomSum
                sender.BestFitColumns()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both views: ticked rows are painted yellow and all other rows white.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GridView1.RowStyle, GridViewReversal.RowStyle
        Try
            If sender.GetRowCellValue(e.RowHandle, "Selection") Then
                e.Appearance.BackColor = System.Drawing.Color.Yellow
            Else
                e.Appearance.BackColor = System.Drawing.Color.White
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Loops over the visible row handles and maps each one to its index in DT. Rows hidden by
    ''' CustomRowFilter therefore keep their current Selection.
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelectAll.CheckedChanged
        Dim i As Integer
        Dim iRowIdx As Integer
        Try
            For i = 0 To GridView1.RowCount - 1
                iRowIdx = GridView1.ViewRowHandleToDataSourceIndex(i)
                DT.Item(iRowIdx).Item("Selection") = (chkSelectAll.CheckState <> CheckState.Unchecked)
            Next i
            GridView1.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' In settlement mode, each visible ticked row becomes a "qTranID,GrossProceed,SettleBankAcc"
    ''' string. In reversal mode, each ticked row's qTranID is reversed one at a time.
    ''' </summary>
    Private Sub btnSaveSett_Click(sender As Object, e As EventArgs) Handles btnSaveSett.Click
        Dim CheckedList() As String
        Dim Result As MsgBoxResult = MsgBoxResult.Ok

        Try
            If Me.CmbAction.SelectedIndex = 0 Then
                ' ReDim with upper bound iTtlChecked gives iTtlChecked + 1 slots. For example, 2
                ' ticked rows give indices 0 to 2, and iTotal ends at 2, so the callee is told how
                ' many entries are filled.
                iTotal = 0

                '...Define the Array of string to save the details of the record being Settle
                ReDim CheckedList(iTtlChecked)

                '...Check Total column being ticked and proceed with the information
                If iTtlChecked < 1 Then
                    MessageBox.Show("No Selection detected", "Selection", MessageBoxButtons.OK)
                    Exit Sub
                End If
                ' Result starts as Ok, so without back dating the settlement goes ahead with no
                ' prompt. With back dating, Cancel only re-enables the controls.
                If Me.chkBackdated.Checked Then
                    Result = MsgBox("Are you sure to settle back dated?", MsgBoxStyle.OkCancel, "Back Dated Settlement")
                End If
                If Result = MsgBoxResult.Ok Then
                    Dim iRow As Integer
                    For iRow = 0 To GridView1.RowCount - 1
                        If GridView1.GetRowCellValue(iRow, "Selection") Then
                            '...Concatenate the Grid Row Value
                            CheckedList(iTotal) = GridView1.GetRowCellValue(iRow, "qTranID").ToString & "," & _
                                        CStr(GridView1.GetRowCellValue(iRow, "GrossProceed")) & "," & CStr(GridView1.GetRowCellValue(iRow, "SettleBankAcc"))
                            iTotal = iTotal + 1
                        End If
                    Next iRow
                    ' Inputs are disabled before the update, and
                    ' UpdateSettlementTrnbyTrnIDCompleted reloads the grid and enables them again.
                    ' The date passed is the accounting date when back dated, otherwise the
                    ' business date.
                    ChangeControls(False)
                    UpdateSettlementTrnbyTrnID(CheckedList, iTotal, IIf(chkBackdated.Checked, dtpAccDate.DateTime, dtBizDate))
                    UpdateSettlementTrnbyTrnIDCompleted()
                Else
                    ChangeControls(True)
                End If
            Else
                If GridViewReversal.DataSource Is Nothing Then Exit Sub
                Dim dtTempData As DataTable = GridViewReversal.DataSource.ToTable
                ' Filtering the DefaultView and calling ToTable gives a separate table holding
                ' only rows with Selection True. The count in the message is taken from that
                ' table.
                dtTempData.DefaultView.RowFilter = "Selection = True"
                Dim dtTran As DataTable = dtTempData.DefaultView.ToTable
                If dtTran.Rows.Count < 1 Then
                    MsgBox("No record selected", MsgBoxStyle.Information, "No Record")
                    Exit Sub
                End If
                Dim i As Integer
                For i = 0 To dtTran.Rows.Count - 1
                    ReverseSettlementTrnbyTrnID(dtTran.Rows(i)("qTranID"))
                Next
                MsgBox("Reversed " & dtTran.Rows.Count & " records.", MsgBoxStyle.Information, "Reverse Successfully")
                LoadSettlementView()
            End If
        Catch ex As Exception
            ' Controls are re-enabled first, so a failure during settlement does not leave the
            ' form disabled.
            ChangeControls(True)
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Unticking select-all before the reload stops it from marking rows of the new list. The
    ''' reload also rebuilds DT, which resets every Selection to False.
    ''' </summary>
    Public Sub UpdateSettlementTrnbyTrnIDCompleted()
        chkSelectAll.Checked = False
        LoadUnsettleTrnIntoGrid()
        ChangeControls(True)
    End Sub

    ''' <summary>
    ''' One switch for every input and button that could start another load or save while a
    ''' settlement is running.
    ''' </summary>
    Private Sub ChangeControls(ByVal v_bOption As Boolean)
        Try
            Me.dtpSettleDate.Enabled = v_bOption
            Me.cmbAgentCode.Enabled = v_bOption
            Me.cmbFundCode.Enabled = v_bOption
            Me.cmbAccountCode.Enabled = v_bOption
            Me.chkSelectAll.Enabled = v_bOption
            Me.btnListTran.Enabled = v_bOption
            Me.btnSaveSett.Enabled = v_bOption
            Me.btnRefresh.Enabled = v_bOption
            Me.chkBackdated.Enabled = v_bOption
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub SettlementReversalCtrl(ByVal v_bEnable As Boolean)

    End Sub

    ''' <summary>
    ''' Ticking back dating shows the payment reference and remarks fields, enables the accounting
    ''' date and resets it to the business date on every tick.
    ''' </summary>
    Private Sub chkBackdated_CheckedChanged(sender As Object, e As EventArgs) Handles chkBackdated.CheckedChanged
        Try
            If chkBackdated.Checked Then
                LblPayRef.Visible = True
                LblRemarks.Visible = True
                txtPayRef.Visible = True
                lstRemarks.Visible = True
                dtpAccDate.Enabled = True
                dtpAccDate.DateTime = dtBizDate
            Else
                LblPayRef.Visible = False
                LblRemarks.Visible = False
                txtPayRef.Visible = False
                lstRemarks.Visible = False
                dtpAccDate.Enabled = False
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only the Glyph button clears the value. The empty string is what LoadUnsettleTrnIntoGrid and
    ''' CustomRowFilter treat as no filter.
    ''' </summary>
    Private Sub ClearCMB(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbAccountCode.ButtonPressed
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            sender.editvalue = ""
        End If
    End Sub

    Private Sub RepositoryItemDateEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemDateEdit1.EditValueChanged

        Try
            Dim DR As DataRow = GridView1.GetFocusedDataRow()
            DateTime.Compare(sender.editvalue, DR.Item("TradeDate"))
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    Private Sub UcRPSimpleSettlement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Initialize()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Marking Spin as handled stops spin actions from changing the calculator editor's value.
    ''' </summary>
    Private Sub RepositoryItemCalcEdit1_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles RepositoryItemCalcEdit1.Spin
        Try
            e.Handled = True
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbAction_SelectedValueChanged(sender As Object, e As EventArgs) Handles CmbAction.SelectedValueChanged
        ' The grid is unbound before the view is swapped, so rows from one mode are never shown
        ' under the other mode's view. The button caption and back dating are reset to match the
        ' mode.
        gcUnsettleTran.DataSource = Nothing
        If Me.CmbAction.SelectedIndex = 0 Then
            gcUnsettleTran.MainView = GridView1
            btnSaveSett.Text = "Save"
            chkBackdated.Checked = False
            SettlementReversalCtrl(True)
        Else
            gcUnsettleTran.MainView = GridViewReversal
            btnSaveSett.Text = "Reverse"
            chkBackdated.Checked = False
            SettlementReversalCtrl(False)
        End If
    End Sub

    ''' <summary>
    ''' Sets the focused reversal row's RevDate to the business date when ticked, and to the fixed
    ''' date literal below when unticked.
    ''' </summary>
    Private Sub ChkSelectReverse_CheckedChanged(sender As Object, e As EventArgs) Handles ChkSelectReverse.CheckedChanged
        Try
            If sender.Checked = True Then
                GridViewReversal.SetFocusedRowCellValue("RevDate", dtBizDate)
            Else
                GridViewReversal.SetFocusedRowCellValue("RevDate", CDate("1-Jan-3000"))
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
