' A form for adding or editing one agent history entry, keyed by close date, agent code and sub
' agent code, with the last linked agent, three ranks and an override rate. Calling setCode before
' the form loads switches it to edit mode: Load locks the key combos and fills every field from
' the stored row. The lookup combos fill their lists only when their dropdown button is pressed or
' text is typed, and ranks are looked up as agent combos change. Save either checks for a
' duplicate and inserts a new row, or rewrites the stored row, and then closes the form.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class FormMasterAgentHst

#Region "Declaration"

    'Getter/Setter
    Private m_HistoryDate As Date = Nothing
    Private m_AgentCode As String = ""
    Private m_SubAgentCode As String = ""

#End Region


#Region "Setter"

    ''' <summary>
    ''' This must run before the form is shown, because Load and BtnSave_Click read these fields to
    ''' choose between edit mode and add mode.
    ''' </summary>
    Public Sub setCode(v_dtHistoryDate As Date, v_sAgentCode As String, v_sSubAgentCode As String)
        m_HistoryDate = v_dtHistoryDate
        m_AgentCode = v_sAgentCode
        m_SubAgentCode = v_sSubAgentCode

    End Sub

#End Region

#Region "Function/Subs"

    ''' <summary>
    ''' The list source is chosen by the control's upper-cased name, and any other name does
    ''' nothing. The three agent combos share one source, filtered by v_sKey. The close date combo
    ''' lists previous closing dates relative to g_dtBizDate and ignores v_sKey.
    ''' </summary>
    Sub LoadCmb(v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")

        Try

            Select Case UCase(v_ObjCmb.Name)
                Case "CMBAGENTCODE", "CMBSUBAGENTCODE", "CMBLSTLINKAGENTCODE"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey)
                Case "CMBCLOSEDATE"
                    Dim dtClosingdate As New CalteNia.RS_UtilitiesService.dsCommonCalsavo.ClosingDateHstDataTable
                    dtClosingdate = URServices.UtilitiesService.GetPrevClosingDateHst(g_dtBizDate)
                    SetCMB(v_ObjCmb, dtClosingdate, "ClosingDate", "Closing Date", "200")
            End Select

        Catch ex As Exception
            ' The exception is rethrown only when the presentation policy asks for it. Otherwise
            ' it is swallowed here after the policy handles it.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        ' Marking the spin as handled keeps the editor's default spin behavior from stepping
        ' through the list values.
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                ' The sender is passed as Object and called late-bound, so this relies on every
                ' wired sender being a LookUpEdit.
                LoadCmb(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.OK Then
                ' Unlike LoadCmb, this match is case-sensitive, so it must use the controls' exact
                ' names. The agent dialog's selection is not read back here.
                Select Case sender.Name
                    Case "CmbAgentCode", "CmbSubAgentCode", "CmbLstLinkAgentCode"
                        Dim frmCALSAVOAgentCode As New FormCALSAVOAgent()
                        With frmCALSAVOAgentCode
                            .ShowDialog()
                            .Dispose()
                        End With
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)

        ' Typed text becomes the filter key. Typing part of a code in an agent combo reloads that
        ' combo's list filtered by the text, then opens the list.
        If sender.Text Is Nothing = False Then
            LoadCmb(sender, sender.text)
            sender.ShowPopup()
        End If

    End Sub


    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The same three handlers serve all four combos and branch on control name. A new combo
        ' needs both this wiring and a name case in each handler.
        AddHandler CmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentCode.Spin, AddressOf CmbControl_Spin
        AddHandler CmbSubAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbSubAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbSubAgentCode.Spin, AddressOf CmbControl_Spin
        AddHandler CmbLstLinkAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbLstLinkAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbLstLinkAgentCode.Spin, AddressOf CmbControl_Spin
        AddHandler cmbCloseDate.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbCloseDate.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler cmbCloseDate.Spin, AddressOf CmbControl_Spin

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click

        If dvpData.Validate() = False Then
            Return
        End If

        Dim dt As New CalteNia.RS_AgentService.dsAgent.MasterAgentHstDataTable
        Dim dr As CalteNia.RS_AgentService.dsAgent.MasterAgentHstRow

        ' In add mode, a row that already exists for the chosen close date, agent and sub agent
        ' blocks the save. The three values and the word "already exist" are listed on separate
        ' lines of the message.
        If m_AgentCode = "" Then
            dt = URServices.AgentService.GetMasterAgentHst(cmbCloseDate.EditValue, CmbAgentCode.EditValue, CmbSubAgentCode.EditValue)

            If dt.Rows.Count >= 1 Then
                MessageBox.Show(String.Format("Close Date : {0}{3}Entitled Agent Code : {1}{3}Base Agent Code : {2}{3}", cmbCloseDate.EditValue, CmbAgentCode.EditValue, CmbSubAgentCode.EditValue, vbCrLf) & "already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            Else
                dr = dt.NewMasterAgentHstRow
                dr.HistoryDate = cmbCloseDate.EditValue
                dr.qAgentCode = CmbAgentCode.EditValue
                dr.qSubAgentCode = CmbSubAgentCode.EditValue
                dr.qLstLinkAgentCode = CmbLstLinkAgentCode.EditValue
                ' The text box values are assigned to the typed row columns by implicit
                ' conversion.
                dr.AgentRank = txtAgentRank.Text
                dr.SubAgentRank = txtSubAgentRank.Text
                dr.LstLinkAgentRank = txtLstLinkAgentRank.Text
                dr.OverrideRate = TxtOverrideRate.Text
                dr.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                dr.lastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                dt.Rows.Add(dr)
            End If
        Else
            ' In edit mode the row is fetched again by the stored key. The key columns are left
            ' unchanged, and only the link agent, ranks, rate and key-in audit fields are
            ' rewritten.
            dt = URServices.AgentService.GetMasterAgentHst(m_HistoryDate, m_AgentCode, m_SubAgentCode)
            For Each dr In dt
                dr.qLstLinkAgentCode = CmbLstLinkAgentCode.EditValue
                dr.AgentRank = txtAgentRank.Text
                dr.SubAgentRank = txtSubAgentRank.Text
                dr.LstLinkAgentRank = txtLstLinkAgentRank.Text
                dr.OverrideRate = TxtOverrideRate.Text
                dr.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                dr.lastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
            Next
        End If

        ' The inserted row from the add branch and the modified rows from the edit branch both go
        ' through this one update call.
        URServices.AgentService.UpdateMasterAgentHst(dt)

        MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()

    End Sub

    Private Sub FormCALSAVOCommissionChart_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' The key combos are disabled, so the key used by BtnSave_Click's edit branch stays
            ' the one from setCode.
            If m_AgentCode <> "" Then
                CmbAgentCode.Enabled = False
                CmbSubAgentCode.Enabled = False
                cmbCloseDate.Enabled = False

                Dim dtAgent As New CalteNia.RS_AgentService.dsAgent.MasterAgentHstDataTable
                dtAgent = URServices.AgentService.GetMasterAgentHst(m_HistoryDate, m_AgentCode, m_SubAgentCode)

                For Each dr In dtAgent

                    ' If several rows come back, the values from the last row are the ones left
                    ' showing.
                    cmbCloseDate.SetMyValue(dr.HistoryDate)
                    CmbAgentCode.SetMyValue(dr.qAgentCode)
                    CmbSubAgentCode.SetMyValue(dr.qSubAgentCode)
                    CmbLstLinkAgentCode.SetMyValue(dr.qLstLinkAgentCode)
                    txtAgentRank.Text = dr.AgentRank
                    txtSubAgentRank.Text = dr.SubAgentRank
                    ' The stored rank is assigned after the link agent combo is set, so the stored
                    ' value is what shows once loading finishes.
                    txtLstLinkAgentRank.Text = dr.LstLinkAgentRank
                    TxtOverrideRate.Text = dr.OverrideRate

                Next

            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    Private Sub CmbAgentCode_EditValueChanged(sender As Object, e As EventArgs) Handles CmbAgentCode.EditValueChanged, CmbSubAgentCode.EditValueChanged, CmbLstLinkAgentCode.EditValueChanged
        Try
            ' Ranks are looked up for a new pairing. In edit mode they come from the stored row in
            ' Load, except the last linked agent's rank, which follows that combo when it changes.
            If m_AgentCode = "" OrElse UCase(sender.name) = "CMBLSTLINKAGENTCODE" Then
                Dim Rank As Integer = 0

                ' The rank is read from AgentCalsavo for the combo's current agent code and stored
                ' as an Integer. For example, an agent whose rank is 3 puts "3" into the matching
                ' rank box.
                Rank = URServices.UtilitiesService.GetDesc("Rank", "AgentCalsavo", "qAgentCode", sender.editvalue, "")

                Select Case UCase(sender.name)
                    Case "CMBAGENTCODE"
                        txtAgentRank.Text = Rank
                    Case "CMBSUBAGENTCODE"
                        txtSubAgentRank.Text = Rank
                    Case "CMBLSTLINKAGENTCODE"
                        txtLstLinkAgentRank.Text = Rank
                End Select

            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

End Class
