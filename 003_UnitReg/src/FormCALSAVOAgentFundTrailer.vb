' A WinForms dialog that adds or edits the two trailer rates stored for one agent group code and
' fund code pair. The caller picks the mode with setCode before showing the form: if both codes
' are blank it adds, otherwise it edits. In edit mode the Load handler locks both lookups and
' fills the rate boxes from the service. The save handler then inserts a new row or rewrites the
' fetched rows, using AgentFundTrailerValidation to check whether the pair already exists. Both
' lookups share one set of button, typing and spin handlers, which tell them apart by control
' name.
Imports CalteNia.RS_AgentService
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class FormCALSAVOAgentFundTrailer
    ''' <summary>
    ''' Empty strings mean add mode; Load and Save both test these two fields against "".
    ''' </summary>
    Dim m_AgentGroupCode As String = ""
    Dim m_FundCode As String = ""

    ''' <summary>
    ''' Edit mode needs this call before the form's Load event, because Load reads the fields only
    ''' once.
    ''' </summary>
    Sub setCode(ByVal v_sAgentGroupCode As String, v_sFundCode As String)
        m_AgentGroupCode = v_sAgentGroupCode
        m_FundCode = v_sFundCode
    End Sub

    ''' <summary>
    ''' Picks the lookup source from the control's upper-cased Name, and does nothing for any other
    ''' control; v_sKey passes typed text on to QuickCMBLoad.
    ''' </summary>
    Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional v_sKey As String = "")
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBAGENTGROUPCODE"
                    QuickCMBLoad("AGENTGROUPSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CMBFUNDCODE"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' The policy decides whether the exception is rethrown or swallowed here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        'This is to disable mouse wheel to change value
        e.Handled = True
    End Sub
    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Ellipsis reloads the list and opens it; Redo opens the matching maintenance form
            ' modally and disposes it after it closes.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                LoadCmb(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Redo Then
                Select Case UCase(sender.Name)
                    Case "CMBAGENTGROUPCODE"
                        Dim frm As New FormCALSAVOAgentGroup
                        frm.ShowDialog()
                        frm.Dispose()
                    Case "CMBFUNDCODE"
                        Dim frm As New FormCALSAVOFund
                        frm.ShowDialog()
                        frm.Dispose()
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        If sender.Text Is Nothing Then Exit Sub 'To stop looping in datachanged event when NULL, because the NULL object will never update
        ' Reloads the list keyed on the text just typed, then reopens the popup so the user can
        ' pick from the filtered result.
        LoadCmb(sender, sender.text)
        sender.ShowPopup()
    End Sub

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler CmbAgentGroupCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentGroupCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentGroupCode.Spin, AddressOf CmbControl_Spin
        ' The fund lookup uses the same three handlers, which branch on sender.Name.
        AddHandler CmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbFundCode.Spin, AddressOf CmbControl_Spin
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' If the validation provider rejects any input, nothing is saved and the form stays
            ' open.
            If Me.dvpAgentFundTrailer.Validate Then
                ' And evaluates both sides, so one blank code with one filled code still takes the
                ' edit branch.
                If m_AgentGroupCode = "" And m_FundCode = "" Then
                    ' False means the service found no row for the typed pair, so a new row is
                    ' inserted.
                    If AgentFundTrailerValidation(CmbAgentGroupCode.Text, CmbFundCode.Text) = False Then
                        Dim dtAgentFundTrailer = New dsAgent.AgentFundTrailerCalsavoDataTable
                        Dim dr As dsAgent.AgentFundTrailerCalsavoRow = dtAgentFundTrailer.NewAgentFundTrailerCalsavoRow

                        dr.qAgentGroupCode = CmbAgentGroupCode.Text
                        dr.qFundCode = CmbFundCode.Text
                        dr.TrailerRate1 = TxtTrailerRate1.Text
                        dr.TrailerRate2 = TxtTrailerRate2.Text
                        dr.KeyInDate = URServices.UtilitiesService.G_dtSysNow
                        dr.KeyInBy = SecurityManager.CurrentUser.qUserID
                        dtAgentFundTrailer.Rows.Add(dr)
                        ' The table holds just the one added row, so the update call only performs
                        ' this insert.
                        URServices.AgentService.UpdateAgentFundTrailerCalsavo(dtAgentFundTrailer)

                        MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.Close()
                    Else
                        ' The form closes after this message as well, so the user has to reopen
                        ' the record through Edit.
                        MessageBox.Show(String.Format("{0} and {1} already exists in the system.{2}Please click Edit button to edit existing Agent Group Code and Fund Code.", CmbAgentGroupCode.EditValue, CmbFundCode.EditValue, vbNewLine), "Data exists", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.Close()
                    End If
                Else
                    ' Edit mode only saves if the pair shown in the lookups still exists in the
                    ' service.
                    If AgentFundTrailerValidation(CmbAgentGroupCode.Text, CmbFundCode.Text) = True Then
                        Dim dtAgentFundTrailer = New dsAgent.AgentFundTrailerCalsavoDataTable
                        ' The fetched table replaces the empty one created on the line above.
                        dtAgentFundTrailer = URServices.AgentService.GetFundTrailerByAgentGrpCodeNFundCode(m_AgentGroupCode, m_FundCode)

                        ' Every row returned for the stored pair gets the same rates, time stamp
                        ' and user.
                        For Each dr As dsAgent.AgentFundTrailerCalsavoRow In dtAgentFundTrailer
                            dr.TrailerRate1 = TxtTrailerRate1.Text
                            dr.TrailerRate2 = TxtTrailerRate2.Text
                            dr.KeyInDate = URServices.UtilitiesService.G_dtSysNow
                            dr.KeyInBy = SecurityManager.CurrentUser.qUserID
                        Next

                        URServices.AgentService.UpdateAgentFundTrailerCalsavo(dtAgentFundTrailer)

                        MessageBox.Show("Edit Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Me.Close()
                    Else
                        ' This message appears when the pair has vanished since the form opened.
                        MessageBox.Show(String.Format("Fund Trailer is not in the system, please refresh the data"), "Data not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.Close()
                    End If
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormCalsavoAgentFundTrailer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' In add mode the lookups stay editable and the rate boxes stay empty.
            If m_AgentGroupCode = "" And m_FundCode = "" Then Exit Sub

            ' Disabling the lookups keeps the key pair fixed while editing.
            CmbFundCode.Enabled = False
            CmbFundCode.SetMyValue(m_FundCode)
            CmbAgentGroupCode.Enabled = False
            CmbAgentGroupCode.SetMyValue(m_AgentGroupCode)

            Dim dtAgentFundTrailer = New dsAgent.AgentFundTrailerCalsavoDataTable
            dtAgentFundTrailer = URServices.AgentService.GetFundTrailerByAgentGrpCodeNFundCode(m_AgentGroupCode, m_FundCode)

            ' If several rows come back, the last row's rates stay in the boxes; if none come
            ' back, the boxes stay empty.
            For Each dr As dsAgent.AgentFundTrailerCalsavoRow In dtAgentFundTrailer
                TxtTrailerRate1.Text = dr.TrailerRate1
                TxtTrailerRate2.Text = dr.TrailerRate2
            Next

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when the service returns at least one row for the pair and False when it
    ''' returns none. Save reads this as "already exists", not as a check that the inputs are valid.
    ''' </summary>
    Private Function AgentFundTrailerValidation(ByVal v_sAgentGroupCode As String, v_sFundCode As String) As Boolean
        Dim v_bOutcome As Boolean
        Dim dr As New dsAgent.AgentFundTrailerCalsavoDataTable
        Dim agentgroupCode, fundCode As String

        agentgroupCode = v_sAgentGroupCode
        fundCode = v_sFundCode
        dr = URServices.AgentService.GetFundTrailerByAgentGrpCodeNFundCode(agentgroupCode, fundCode)


        If dr.Rows.Count > 0 Then
            v_bOutcome = (True)
        Else
            v_bOutcome = (False)
        End If

        AgentFundTrailerValidation = v_bOutcome
    End Function
End Class
