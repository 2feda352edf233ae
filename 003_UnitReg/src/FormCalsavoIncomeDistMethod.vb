Imports CalteNia.RS_TransactionService
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
''' <summary>
''' Edits the distribution method of one account and fund pair. Two empty codes open a new entry;
''' otherwise both lookups are locked and the stored method is edited.
''' </summary>
Public Class FormCalsavoIncomeDistMethod
    Dim m_AccountCode As String = ""
    Dim m_FundCode As String = ""

    ''' <summary>
    ''' Call before the form loads, because the Load handler reads both codes to choose the mode.
    ''' </summary>
    Sub setCode(ByVal v_sAccountCode As String, v_sFundCode As String)
        m_AccountCode = v_sAccountCode
        m_FundCode = v_sFundCode
    End Sub

    Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional v_sKey As String = "")
        Try
            ' UCase makes the name match case-insensitive, and any other control name loads
            ' nothing.
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBACCOUNTCODE"
                    QuickCMBLoad("ACCOUNTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CMBFUNDCODE"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Handling Spin stops the mouse wheel and arrow keys from stepping through the account and
    ''' fund lists.
    ''' </summary>
    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        ' Typed text that is not in the list reloads the lookup with that text as its key and then
        ' opens the popup.
        If sender.Text Is Nothing Then Exit Sub
        LoadCmb(sender, sender.text)
        sender.ShowPopup()
    End Sub

    Sub New()
        InitializeComponent()
        ' Only the account and fund lookups get these handlers, so CmbDistMethod keeps its default
        ' behaviour.
        For Each cmb As DevExpress.XtraEditors.LookUpEdit In {CmbAccountCode, CmbFundCode}
            AddHandler cmb.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler cmb.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
            AddHandler cmb.Spin, AddressOf CmbControl_Spin
        Next
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If Me.dvpIncomeDistMethod.Validate Then
                Dim dtMethod As dsTransaction.IncomeDistMethodCalsavoDataTable
                ' New mode needs both codes empty. If either one was set through setCode, the form
                ' saves in edit mode.
                If m_AccountCode = "" And m_FundCode = "" Then
                    ' The duplicate check is on the account and fund pair. An existing pair stops
                    ' the save and points the user to the Edit button.
                    dtMethod = URServices.TransactionService.GetIncomeDistMethod(CmbAccountCode.EditValue, CmbFundCode.EditValue)
                    If dtMethod.Rows.Count > 0 Then
                        MessageBox.Show(String.Format("{0} and {1} already exists in the system.{2}Please click Edit button to edit existing Account Code and Fund Code.", CmbAccountCode.EditValue, CmbFundCode.EditValue, vbNewLine), "Data exists", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    Dim dr As dsTransaction.IncomeDistMethodCalsavoRow = dtMethod.NewIncomeDistMethodCalsavoRow
                    dr("qAccountCode") = CmbAccountCode.EditValue
                    dr("qFundCode") = CmbFundCode.EditValue
                    ' The method is taken from the editor's text, while Load sets it through
                    ' EditValue.
                    dr("DistMethod") = CmbDistMethod.Text
                    ' This table's audit columns are KeyInDate and KeyInBy.
                    dr("KeyInDate") = URServices.UtilitiesService.G_dtSysNow
                    dr("KeyInBy") = SecurityManager.CurrentUser.qUserID
                    dtMethod.Rows.Add(dr)
                Else
                    ' Edit mode uses the stored codes, and every returned row gets the new method
                    ' and audit values.
                    dtMethod = URServices.TransactionService.GetIncomeDistMethod(m_AccountCode, m_FundCode)
                    For Each dr As dsTransaction.IncomeDistMethodCalsavoRow In dtMethod
                        dr("DistMethod") = CmbDistMethod.Text
                        dr("KeyInDate") = URServices.UtilitiesService.G_dtSysNow
                        dr("KeyInBy") = SecurityManager.CurrentUser.qUserID
                    Next
                End If
                URServices.TransactionService.UpdateIncomeDisMethod(dtMethod)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormCalsavoIncomeDistMethod_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Nothing is preloaded for a new entry, and the lookups stay enabled for the user to
            ' choose a pair.
            If m_AccountCode = "" And m_FundCode = "" Then Exit Sub
            CmbAccountCode.Enabled = False
            CmbAccountCode.SetMyValue(m_AccountCode)
            CmbFundCode.Enabled = False
            CmbFundCode.SetMyValue(m_FundCode)
            ' If more than one row is returned, the last row's method is the one shown.
            For Each dr As dsTransaction.IncomeDistMethodCalsavoRow In URServices.TransactionService.GetIncomeDistMethod(m_AccountCode, m_FundCode)
                CmbDistMethod.EditValue = dr("DistMethod")
            Next
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
