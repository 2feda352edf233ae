' Creates or edits a commission relationship record that links an agent commission category, a
' master rank and a sub rank to an override rate. Call setCode before the form loads to put it in
' edit mode: Load then fetches the matching rows, fills the controls and locks the key fields.
' Save either adds a new row after a duplicate check or rewrites the rate on the fetched rows,
' then sends the table to the agent service. The category lookup is filled on demand, from its
' ellipsis button or from typed text.
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Public Class FormCALSAVOCommissionRelationship
    ''' <summary>
    ''' An empty m_Code means create mode and any other value means edit mode; both Load and Save
    ''' branch on it.
    ''' </summary>
    Dim m_Code As String = ""
    Dim m_MasterRank As String = ""
    Dim m_SubRank As String = ""
    ''' <summary>
    ''' Must be called before the form is shown, because Load reads these fields only once.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String, v_sMasterRank As String, v_sSubRank As String)
        m_Code = v_sCode
        m_MasterRank = v_sMasterRank
        m_SubRank = v_sSubRank
    End Sub
    ''' <summary>
    ''' Only the control named CmbAgentCom is handled; a lookup with any other name is left
    ''' unloaded. v_sKey is passed straight to the loader.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbAgentCom"
                    MainModule.QuickCMBLoad("AGENTCOMMCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' The policy's return value decides whether the exception is rethrown; a bare Throw
            ' keeps the original stack trace.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Marking spin events as handled stops the arrow keys and the mouse wheel from stepping
    ''' through the lookup's values.
    ''' </summary>
    Private Sub CmbControl_Spin(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Ellipsis reloads the list and then opens it. Plus opens the category maintenance
            ' dialog modally. The list is not reloaded after that dialog, so new categories appear
            ' on the next ellipsis press.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                LoadCmb(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
                If sender.Name = "CmbAgentCom" Then
                    Dim frm As New FormCALSAVOAgentCommissionCategory
                    frm.ShowDialog()
                    frm.Dispose()
                End If
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' sender is typed as Object, so Text and ShowPopup are resolved at run time. The typed text
    ''' becomes the load key.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        If sender.Text IsNot Nothing Then
            LoadCmb(sender, sender.text)
            sender.ShowPopup()
        End If
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        AddHandler CmbAgentCom.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCom.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentCom.Spin, AddressOf CmbControl_Spin
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' If validation fails, nothing is saved and the form stays open.
            If dvpData.Validate() = True Then


                Dim dtRelationship As New RS_AgentService.dsAgent.CommRelationshipCalsavoDataTable

                If m_Code = "" Then
                    ' To save new Data
                    dtRelationship = URServices.AgentService.GetCommRalationshipbyMstSubRankAgentCom(CmbMasterRank.SelectedIndex, CmbSubRank.SelectedIndex, CmbAgentCom.EditValue)
                    ' Save is refused when the lookup returns any row for this category and
                    ' rank pair.
                    If dtRelationship.Rows.Count >= 1 Then
                        MessageBox.Show(CmbAgentCom.EditValue & "- Master Rank: " & CmbMasterRank.SelectedIndex & " - Sub Rank: " & CmbSubRank.SelectedIndex & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    ' At this point the returned table has no rows, so it is reused as the
                    ' container for the single new row.
                    Dim rCommRelationship As RS_AgentService.dsAgent.CommRelationshipCalsavoRow = dtRelationship.NewCommRelationshipCalsavoRow
                    rCommRelationship.qAgentComCategory = CmbAgentCom.Text
                    rCommRelationship.MasterRank = CmbMasterRank.SelectedIndex
                    rCommRelationship.SubRank = CmbSubRank.SelectedIndex
                    ' CDbl throws on text that is not numeric, and the exception handler below
                    ' then deals with it.
                    rCommRelationship.OvrRate = CDbl(TxtRate.Text)
                    dtRelationship.Rows.Add(rCommRelationship)
                Else
                    'To change Data
                    dtRelationship = URServices.AgentService.GetCommRalationshipbyMstSubRankAgentCom(m_MasterRank, m_SubRank, m_Code)

                    ' Only the rate changes; the key fields cannot change because Load disabled
                    ' their controls.
                    For Each rCalsavo In dtRelationship
                        rCalsavo.OvrRate = TxtRate.Text
                    Next
                End If
                ' One call sends either the added row or the modified rows.
                URServices.AgentService.UpdateCommRelationshiop(dtRelationship)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOCommissionRelationship_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                ' To Load existing data in the GUI
                CmbAgentCom.Enabled = False
                CmbMasterRank.Enabled = False
                CmbSubRank.Enabled = False

                Dim dtRelationship As New RS_AgentService.dsAgent.CommRelationshipCalsavoDataTable

                dtRelationship = URServices.AgentService.GetCommRalationshipbyMstSubRankAgentCom(m_MasterRank, m_SubRank, m_Code)
                ' If the lookup returns several rows, the last row's values stay in the controls.
                ' If it returns none, the controls stay blank and locked.
                For Each rCalsavo In dtRelationship
                    CmbAgentCom.SetMyValue(rCalsavo.qAgentComCategory)
                    CmbMasterRank.SelectedIndex = rCalsavo.MasterRank
                    CmbSubRank.SelectedIndex = rCalsavo.SubRank
                    TxtRate.Text = rCalsavo.OvrRate
                Next
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
End Class
