Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
''' Agent commission payment for a month close: the agents' commission summary of the close date
''' (earned, paid, outstanding) and the payments made; the ticked agents are paid on the payment
''' date, the ticked payments are reversed on it.
''' </summary>
Public Class UcHomeAgentPayment

    ''' <summary>
    ''' Both lookups share one ButtonPressed and one ProcessNewValue handler, which LoadCmb tells
    ''' apart by control name. The lists are filled before the defaults are set: the last month
    ''' close before the business date, and "ALL" agents. Nothing here fills the grids; only List,
    ''' Refresh, Pay and Reverse run LoadGrid.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        AddHandler cmbCloseDate.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbCloseDate.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        LoadCmb(cmbCloseDate)
        LoadCmb(CmbAgentCode)
        cmbCloseDate.SetMyValue(URServices.UtilitiesService.GetLastMthCloseDate(g_dtBizDate))
        CmbAgentCode.SetMyValue("ALL")
    End Sub

    ''' <summary>The summary and the payments of the close date, each with an unticked Select column.</summary>
    Private Sub LoadGrid()
        Try
            ' Both grids are emptied first, so a missing close date or a failed service call
            ' leaves them blank instead of showing the previous close.
            Grid_Data.DataSource = Nothing
            Grid_Payment.DataSource = Nothing
            If cmbCloseDate.EditValue Is Nothing Then Exit Sub
            ' No agent or "ALL" becomes "%%", which takes every agent; any other choice passes its
            ' own code, e.g. EditValue "A01" gives sAgent "A01".
            Dim sAgent As String = IIf(CmbAgentCode.EditValue Is Nothing OrElse CStr(CmbAgentCode.EditValue) = "ALL", "%%", CmbAgentCode.EditValue)
            Dim dtSum As DataTable = URServices.AgentService.GetAgentAccountSummary(CDate(cmbCloseDate.EditValue), sAgent)
            dtSum.Columns.Add("Select", GetType(Boolean)).DefaultValue = False
            Grid_Data.DataSource = dtSum
            ' The payment call takes the agent before the date, the reverse of the summary call
            ' above.
            Dim dtPay As DataTable = URServices.AgentService.GetAgentPaymentTran(sAgent, CDate(cmbCloseDate.EditValue))
            dtPay.Columns.Add("Select", GetType(Boolean)).DefaultValue = False
            Grid_Payment.DataSource = dtPay
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The list source is chosen by the control's Name in upper case, so a name not matched here
    ''' loads nothing. Only the agent list uses v_sKey; the close-date list is always the
    ''' closing-date history the service returns for the business date.
    ''' </summary>
    Private Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBAGENTCODE"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
                Case "CMBCLOSEDATE"
                    Dim dtTemp As New RS_UtilitiesService.dsCommonCalsavo.ClosingDateHstDataTable
                    dtTemp = URServices.UtilitiesService.GetPrevClosingDateHst(g_dtBizDate)
                    SetCMB(v_ObjCmb, dtTemp, "ClosingDate", "Closing Date", "200", 0, 0)
            End Select
        Catch ex As Exception
            ' Load errors are reported and swallowed, so the constructor still goes on to set the
            ' defaults.
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' sender is late-bound and is one of the two LookUpEdits wired in New. Only the dropdown
    ''' button reloads the full list before the popup opens; other buttons are ignored.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCmb(sender, "")
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Text not in the list reloads it filtered by that text and reopens the popup. For the close
    ''' date LoadCmb ignores the key, so the whole date list comes back.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            If sender.Text IsNot Nothing Then
                LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' The ticked rows of a grid's table (a copy under the table's name), or Nothing after telling
    ''' the user what is missing: the date or a ticked row.
    ''' </summary>
    Private Function TickedRows(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal sWhat As String) As DataTable
        ' The payment date is checked before any tick, for reversal as well as payment, since both
        ' service calls take it.
        If dtPaymentDate.EditValue Is Nothing Then
            MessageBox.Show("Please enter the Payment Date.", "Agent Payment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End If
        ' A grid not bound to a DataTable (never listed, or cleared by a failed LoadGrid) yields
        ' Nothing here. Clone copies only the schema, so the copy keeps every column, Select
        ' included, and the table's name.
        Dim dt As DataTable = TryCast(grid.DataSource, DataTable)
        Dim dtSel As DataTable = If(dt Is Nothing, Nothing, dt.Clone())
        If dt IsNot Nothing Then
            For Each dr As DataRow In dt.Rows
                ' A DBNull Select counts as unticked: rows with Select True, DBNull and False give
                ' a copy holding one row.
                If dr("Select") IsNot DBNull.Value AndAlso CBool(dr("Select")) Then dtSel.ImportRow(dr)
            Next
        End If
        If dtSel Is Nothing OrElse dtSel.Rows.Count = 0 Then
            MessageBox.Show("Please tick at least one " & sWhat & ".", "Agent Payment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End If
        Return dtSel
    End Function

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click, BtnRefresh.Click
        Try
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>Pays the outstanding commission of the ticked agents for the close date.</summary>
    Private Sub BtnPay_Click(sender As Object, e As EventArgs) Handles BtnPay.Click
        Try
            ' Commits a check box still in edit, so the tick just clicked is counted.
            GridView1.PostEditor()
            Dim dtSel As DataTable = TickedRows(Grid_Data, "Agent to pay")
            If dtSel Is Nothing Then Exit Sub
            If MessageBox.Show("Confirm to PAY the commission of " & dtSel.Rows.Count & " Agent(s) for Close Date " & Format(cmbCloseDate.EditValue, "dd-MMM-yyyy") & "?", "Agent Payment", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The whole ticked summary rows go to the service, with the payment date and the
                ' close date.
                URServices.AgentService.AddAgentPayment(dtSel, CDate(dtPaymentDate.EditValue), CDate(cmbCloseDate.EditValue))
                MessageBox.Show("Payment Saved.", "Agent Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Reloading rebuilds both tables, so every tick is cleared.
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>Reverses the ticked payments on the date entered.</summary>
    Private Sub BtnReverse_Click(sender As Object, e As EventArgs) Handles BtnReverse.Click
        Try
            GridView2.PostEditor()
            Dim dtSel As DataTable = TickedRows(Grid_Payment, "Payment to reverse")
            If dtSel Is Nothing Then Exit Sub
            If MessageBox.Show("Confirm to REVERSE " & dtSel.Rows.Count & " Payment(s)?", "Agent Payment", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                URServices.AgentService.RevAgentPayment(dtSel, CDate(dtPaymentDate.EditValue))
                MessageBox.Show("Payment Reversed.", "Agent Payment", MessageBoxButtons.OK, MessageBoxIcon.Information)
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim FileDialog As New SaveFileDialog
            FileDialog.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            FileDialog.ShowDialog()
            If FileDialog.FileName <> "" Then
                ' Only the summary grid is exported, not the payments. A cancelled dialog leaves
                ' FileName empty, so nothing is written.
                Grid_Data.ExportToXls(FileDialog.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
