Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
''' <summary>
''' One trailer commission rate of a fund and agent commission category, rank and effective date.
''' </summary>
Public Class FormCALSAVOTrailerComm
    ''' <summary>
    ''' An empty fund category means a new rate. Otherwise the four fields together form the key
    ''' that both the Load and BtnSave_Click handlers look up.
    ''' </summary>
    Dim m_FundCommCat As String = ""
    Dim m_AgentCommCat As String = ""
    Dim m_Rank As String = ""
    Dim m_EffectiveDate As Date

    ''' <summary>
    ''' A non-empty fund category puts the form in edit mode, so it must be set before the form loads.
    ''' </summary>
    Public Sub setCode(ByVal v_sFundCommCat As String, ByVal v_sAgentCommCat As String, ByVal v_sRank As String, ByVal v_dtEffectiveDate As Date)
        m_FundCommCat = v_sFundCommCat
        m_AgentCommCat = v_sAgentCommCat
        m_Rank = v_sRank
        m_EffectiveDate = v_dtEffectiveDate
    End Sub

    ''' <summary>
    ''' Dispatches on the control's Name, and any other name loads nothing. The key is passed
    ''' through to the loader, and the trailer type list gets two columns headed Trailer Comm. Type
    ''' and Description with widths 100 and 200.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbFundComCat"
                    MainModule.QuickCMBLoad("FUNDCOMMCAT", v_ObjCmb, v_sKey)
                Case "CmbAgentComCat"
                    MainModule.QuickCMBLoad("AGENTCOMMCAT", v_ObjCmb, v_sKey)
                Case "CmbTrailerComType"
                    MainModule.SetCMB(v_ObjCmb, URServices.UtilitiesService.GetLookUpData("qTrailerComType|Description", "TrailerComTypeCalsavo", v_sKey, Nothing, Nothing, Nothing), "qTrailerComType|Description", "Trailer Comm. Type|Description", "100|200")
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Marking Spin as handled stops the mouse wheel and arrow keys from stepping through the list
    ''' items of the three lookups.
    ''' </summary>
    Private Sub CmbControl_Spin(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Ellipsis fills the list before opening it. Plus opens the maintenance dialog for
            ' that list modally and disposes of it once it closes.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                ' The sender is typed Object, so LoadCmb, ShowPopup and Name are bound late at run
                ' time.
                LoadCmb(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
                Select Case sender.Name
                    Case "CmbFundComCat"
                        Dim frm As New FormCALSAVOFundCommissionCategory
                        ' The open list is not refilled after the dialog. Codes added there show
                        ' up at the next Ellipsis press.
                        frm.ShowDialog()
                        frm.Dispose()
                    Case "CmbAgentComCat"
                        Dim frm As New FormCALSAVOAgentCommissionCategory
                        frm.ShowDialog()
                        frm.Dispose()
                    Case "CmbTrailerComType"
                        Dim frm As New FormCALSAVOTrailerCommissionType
                        frm.ShowDialog()
                        frm.Dispose()
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        ' Fires when typed text matches no list item. The list is reloaded with that text as its
        ' key, and the popup is then opened.
        If sender.Text IsNot Nothing Then
            LoadCmb(sender, sender.Text)
            sender.ShowPopup()
        End If
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Only the three lookups get these handlers, so CmbRank keeps its default behaviour.
        For Each cmb As FendarenControls.FendarenLookUpEdit In {CmbFundComCat, CmbAgentComCat, CmbTrailerComType}
            AddHandler cmb.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler cmb.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
            AddHandler cmb.Spin, AddressOf CmbControl_Spin
        Next
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If dvpData.Validate() = True Then
                Dim dtTrailerComm As RS_AgentService.dsAgent.TrailerCommCalsavoDataTable

                If m_FundCommCat = "" Then
                    ' The duplicate check uses the editor values, with the rank passed as text.
                    dtTrailerComm = URServices.AgentService.GetTrailerCommByFundNAgentCommCat(CmbFundComCat.EditValue, CmbAgentComCat.EditValue, CmbRank.Text, dtEffectiveDate.EditValue)
                    If dtTrailerComm.Rows.Count >= 1 Then
                        MessageBox.Show(CmbFundComCat.EditValue & " - " & CmbAgentComCat.EditValue & " - Rank: " & CmbRank.Text & " - " & CDate(dtEffectiveDate.EditValue).ToString("dd-MMM-yyyy") & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    Dim rNew As RS_AgentService.dsAgent.TrailerCommCalsavoRow = dtTrailerComm.NewTrailerCommCalsavoRow
                    ' .Date strips any time part, so an effective date entered with a time is
                    ' stored as that day's midnight.
                    rNew("EffectiveDate") = CDate(dtEffectiveDate.EditValue).Date
                    rNew("qFundComCategory") = CmbFundComCat.EditValue
                    rNew("qAgentComCategory") = CmbAgentComCat.EditValue
                    ' The rank is stored as an integer, so non-numeric text in CmbRank makes CInt
                    ' throw. The exception goes to the policy and nothing is saved.
                    rNew("Rank") = CInt(CmbRank.Text)
                    SetRates(rNew)
                    dtTrailerComm.Rows.Add(rNew)
                Else
                    ' Edit mode looks the row up by the stored key rather than by the editors,
                    ' which are locked in this mode.
                    dtTrailerComm = URServices.AgentService.GetTrailerCommByFundNAgentCommCat(m_FundCommCat, m_AgentCommCat, m_Rank, m_EffectiveDate)
                    For Each rTrailer As RS_AgentService.dsAgent.TrailerCommCalsavoRow In dtTrailerComm
                        SetRates(rTrailer)
                    Next
                End If
                URServices.AgentService.UpdateTrailerCommCalsavo(dtTrailerComm)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Writes the editable rate fields and the audit columns, shared by new and edited rows. CDec
    ''' throws on non-numeric text, so a bad rate stops the save before UpdateTrailerCommCalsavo
    ''' runs.
    ''' </summary>
    Private Sub SetRates(ByVal r As RS_AgentService.dsAgent.TrailerCommCalsavoRow)
        r("qTrailerComType") = CmbTrailerComType.EditValue
        ' The flag is stored as 1 or 0, and Load reads any nonzero value as checked.
        r("BaseFlag") = If(ChkBaseFlag.Checked, 1, 0)
        r("TrailerRate") = CDec(TxtTrailerRate.Text)
        r("Threshold") = CDec(TxtThreshold.Text)
        r("ThTrailerRate") = CDec(TxtThTrailerRate.Text)
        r("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
        r("LastKeyInDate") = URServices.UtilitiesService.G_dtSysNow
    End Sub

    Private Sub FormCALSAVOTrailerComm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_FundCommCat <> "" Then
                dtEffectiveDate.Enabled = False
                CmbFundComCat.Enabled = False
                CmbAgentComCat.Enabled = False
                CmbRank.Enabled = False

                Dim dtTrailerComm As RS_AgentService.dsAgent.TrailerCommCalsavoDataTable = URServices.AgentService.GetTrailerCommByFundNAgentCommCat(m_FundCommCat, m_AgentCommCat, m_Rank, m_EffectiveDate)
                For Each rTrailer As RS_AgentService.dsAgent.TrailerCommCalsavoRow In dtTrailerComm
                    dtEffectiveDate.EditValue = rTrailer("EffectiveDate")
                    CmbFundComCat.SetMyValue(rTrailer("qFundComCategory"))
                    CmbAgentComCat.SetMyValue(rTrailer("qAgentComCategory"))
                    CmbRank.Text = rTrailer("Rank")
                    ' The trailer type list is filled before SetMyValue selects the stored type.
                    ' The two category lookups are set without a load.
                    LoadCmb(CmbTrailerComType)
                    CmbTrailerComType.SetMyValue(rTrailer("qTrailerComType"))
                    ChkBaseFlag.Checked = rTrailer("BaseFlag") <> 0
                    ' Numeric columns reach the text boxes through implicit conversion, and
                    ' SetRates reads them back with CDec.
                    TxtTrailerRate.Text = rTrailer("TrailerRate")
                    TxtThreshold.Text = rTrailer("Threshold")
                    TxtThTrailerRate.Text = rTrailer("ThTrailerRate")
                Next
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
