' Edits one campaign record. A code passed to setCode before the form loads puts it in edit mode:
' the load handler fills the editors from the stored rows and locks the code box. With no code,
' the form starts empty for a new entry. The three category combos share handlers wired in the
' constructor, which reload lists, block spinning and open maintenance dialogs. Saving validates,
' then adds a new row or overwrites the stored rows, and sends the table back through the general
' service.
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class FormCALSAVOCampaign

    ''' <summary>
    ''' An empty string means new-record mode and any other value means edit mode for that code;
    ''' Load and BtnSave_Click both branch on it.
    ''' </summary>
    Private m_Code As String = ""
    ''' <summary>
    ''' Must be called before the form is shown, because the Load handler reads m_Code only once.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    ''' <summary>
    ''' Chooses the lookup source from the control's name and passes v_sKey on as the key argument;
    ''' a control whose name matches no case is left unchanged.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbAccountCat"
                    QuickCMBLoad("ACCOUNTCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFundCode"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbAgentCom"
                    QuickCMBLoad("AGENTCOMMCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFundCom"
                    QuickCMBLoad("FUNDCOMMCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' The policy decides whether the exception propagates; when it returns False the error
            ' is absorbed here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        ' Marking the spin as handled stops the editor from stepping its value with the wheel or
        ' arrow keys.
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                ' sender is an Object, so these calls bind late; reloading with no key refreshes
                ' the full list before the popup opens.
                LoadCmb(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
                ' The dialogs are modal and the list is not reloaded afterwards, so entries added
                ' there show up on the next dropdown press.
                Select Case sender.Name
                    Case "CmbAccountCat"
                        Using ofrm = New FormCALSAVOAccountCAT
                            ofrm.ShowDialog()
                        End Using
                    Case "CmbAgentCom"
                        Using ofrm = New FormCALSAVOAgentCommissionCategory
                            ofrm.ShowDialog()
                        End Using
                    Case "CmbFundCom"
                        Using ofrm = New FormCALSAVOFundCommissionCategory
                            ofrm.ShowDialog()
                        End Using
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        If Not sender.Text Is Nothing Then
            ' The typed text becomes the lookup key, so the reopened popup reflects what was
            ' entered.
            LoadCmb(sender, sender.text)
            sender.ShowPopup()
        End If
    End Sub


    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler CmbAccountCat.ButtonPressed, AddressOf CmbControl_ButtonPressed
        ' Only these three combos share the handlers; each also gets ProcessNewValue and Spin.
        AddHandler CmbAccountCat.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAccountCat.Spin, AddressOf CmbControl_Spin
        AddHandler CmbAgentCom.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCom.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentCom.Spin, AddressOf CmbControl_Spin
        AddHandler CmbFundCom.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbFundCom.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbFundCom.Spin, AddressOf CmbControl_Spin
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Nothing is saved and the form stays open unless every rule on the validation
            ' provider passes.
            If dvpData.Validate Then

                Dim oCampaignSDFDA As New CalteNia.RS_GeneralService.dsGeneralCALSAVO.CampaignCalsavoDataTable
                If m_Code = "" Then
                    ' The returned table serves both as the duplicate check and as the container
                    ' for the new row. For example, if code "A1" returns no rows, a row is
                    ' appended; if it returns one, the message shows and the form stays open.
                    oCampaignSDFDA = URServices.GeneralService.GetCampaignSdfbyCampaignCode(TxtCode.Text)
                    ' Any stored row with this code is treated as a duplicate.
                    If oCampaignSDFDA.Rows.Count > 0 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If

                    Dim nrow = oCampaignSDFDA.NewCampaignCalsavoRow
                    With nrow
                        .qCampaignCode = TxtCode.Text
                        .AccountCAT = CmbAccountCat.Text
                        .StartDate = dtStartDate.DateTime
                        .EndDate = dtEndDate.DateTime
                        .qAgentComCategory = CmbAgentCom.Text
                        .qFundComCategory = CmbFundCom.Text
                        ' The rate boxes' text is assigned straight to the row columns; text that
                        ' cannot convert throws and reaches the catch below.
                        .upfrontRate = TxtUpfrontRate.Text
                        .CommissionRate = TxtCommissionRate.Text
                        ' Audit fields come from the utilities service clock and the signed-in
                        ' user, in both branches.
                        .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    End With

                    oCampaignSDFDA.Rows.Add(nrow)
                Else
                    ' In edit mode every row returned for the code receives the same values; the
                    ' code column is never rewritten.
                    oCampaignSDFDA = URServices.GeneralService.GetCampaignSdfbyCampaignCode(m_Code)
                    For Each nrow In oCampaignSDFDA
                        With nrow

                            .AccountCAT = CmbAccountCat.Text
                            .StartDate = dtStartDate.DateTime
                            .EndDate = dtEndDate.DateTime
                            .qAgentComCategory = CmbAgentCom.Text
                            .qFundComCategory = CmbFundCom.Text
                            .upfrontRate = TxtUpfrontRate.Text
                            .CommissionRate = TxtCommissionRate.Text
                            .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                            .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                        End With
                    Next
                End If
                ' A single call persists either the added row or the modified rows.
                URServices.GeneralService.UpdateCampaignCalsavo(oCampaignSDFDA)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Reached only after a successful update, so a failure leaves the form open with
                ' its input.
                Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormCALSAVOCampaign_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If m_Code <> "" Then
                ' Disabling the box keeps the key fixed while editing.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim oCampaigndt As New CalteNia.RS_GeneralService.dsGeneralCALSAVO.CampaignCalsavoDataTable
                oCampaigndt = URServices.GeneralService.GetCampaignSdfbyCampaignCode(m_Code)
                ' If several rows come back, the last one's values stay on screen; if none do, the
                ' editors remain blank.
                For Each oCampaign In oCampaigndt
                    CmbAccountCat.SetMyValue(oCampaign.AccountCAT)
                    dtStartDate.DateTime = oCampaign.StartDate
                    dtEndDate.DateTime = oCampaign.EndDate
                    CmbAgentCom.SetMyValue(oCampaign.qAgentComCategory)
                    CmbFundCom.SetMyValue(oCampaign.qFundComCategory)
                    TxtUpfrontRate.Text = oCampaign.upfrontRate
                    TxtCommissionRate.Text = oCampaign.CommissionRate

                Next

            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
