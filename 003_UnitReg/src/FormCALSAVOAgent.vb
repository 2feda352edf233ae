<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCALSAVOAgent
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' When checked, the postal address is copied once from TxtAddress and the mail box is locked.
    ''' Later edits to TxtAddress are not mirrored.
    ''' </summary>
    Friend WithEvents ChkMailAddress As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TxtIncorNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgencyCode As FendarenControls.FendarenLookUpEdit
    ''' <summary>
    ''' The settlement lag is typed into a plain TextEdit, not a numeric editor, so its text has to
    ''' be parsed before use. Empty or non-numeric input will not convert.
    ''' </summary>
    Friend WithEvents TxtCrSettLag As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSubAgentType As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCompanyID As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFXSource As FendarenControls.FendarenLookUpEdit
    Friend WithEvents chkUpAgtCode As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCrSettType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Read by both Load and BtnSave_Click. An empty value means the save path inserts a new row
    ''' keyed by TxtCode.
    ''' </summary>
    Private m_Code As String
    ''' <summary>
    ''' Only the exact value "Dup" is compared. Any other value, including Nothing, means a plain
    ''' edit.
    ''' </summary>
    Private m_Mode As String

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are released only when disposing is True, not on the finalizer path.
        ' Components can be Nothing when the designer created none that needed the container, so
        ' the check avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths so that the form and its window handle are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>The agent to edit (Load reads it); an empty code means a new agent.</summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    ''' <summary>"Dup": the agent of setCode is copied into a new agent under a new code.</summary>
    Public Sub setMode(ByVal v_sMode As String)
        m_Mode = v_sMode
    End Sub

    ''' <summary>The editors and the AgentCalsavo columns they show.</summary>
    Private Function FieldMap() As Dictionary(Of String, Control)
        Return New Dictionary(Of String, Control) From {
            {"AgentName", TxtAgentName}, {"qAgentComCategory", CmbAgentCom}, {"qAgentType", cmbAgentType}, {"SubAgentType", cmbSubAgentType},
            {"qAgencyCode", CmbAgencyCode}, {"qCompanyID", CmbCompanyID}, {"FUTMRegoDate", dtRegDate}, {"FUTMRenewalDate", dtRenewDate},
            {"FMUTM", TxtFMUTM}, {"StartDate", dtStartDate}, {"Status", CmbStatus}, {"IncorporationNo", TxtIncorNo},
            {"Recruiter", CmbRecruiter}, {"Upline", CmbUpline}, {"Rank", CmbRank}, {"TrailerFlag", ChkTrailerFlag},
            {"BankAccount1", CmbBankAccount}, {"BankAccount2", CmbBankAccount1}, {"GSTRegNo", TxtGSTNumber}, {"GSTRegDate", DtGSTRegDate},
            {"BaseRateOvr", calcBaseRateOvr}, {"CrSettlementLag", TxtCrSettLag}, {"FXSource", CmbFXSource},
            {"ContactPerson", TxtConPerson}, {"Designation", TxtDesignation}, {"ICNumber", TxtIC}, {"Address", TxtAddress},
            {"MailAddress", TxtMailAddress}, {"Tel", TxtTel}, {"Mobile", TxtMobile}, {"Email", TxtEmail},
            {"SecContactPerson", TxtSecConPerson}, {"SecDesignation", TxtSecDesignation}, {"SecICNumber", TxtSecIC},
            {"SecTel", TxtSecTel}, {"SecMobile", TxtSecMobile}, {"SecEmail", TxtSecEmail}}
    End Function

    ''' <summary>
    ''' Chooses a loader by the control's Name string, so names must match exactly. A name not
    ''' listed loads nothing and raises no error. v_sKey is passed through to the loader unchanged.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbAgentCom"
                    QuickCMBLoad("AGENTCOMMCAT", v_ObjCmb, v_sKey)
                Case "CmbRecruiter", "CmbUpline"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey)
                Case "CmbBankAccount", "CmbBankAccount1"
                    QuickCMBLoad("BANKACCOUNT", v_ObjCmb, v_sKey)
                Case "CmbCompanyID"
                    QuickCMBLoad("COMPANYSDF", v_ObjCmb, v_sKey)
                Case "CmbFXSource"
                    ' The extra condition limits the shared attribute list to rows whose
                    ' AttributeCode is FXSource.
                    QuickCMBLoad("ATTRIBUTE", v_ObjCmb, v_sKey, "AttributeCode = 'FXSource'")
                Case "cmbAgentType"
                    ' The pipe-separated arguments line up by position. The field qAgentType has
                    ' caption "Agent Type" and width 100, and Description has width 200.
                    SetCMB(v_ObjCmb, CalteNia.URServices.UtilitiesService.GetLookUpData("qAgentType|Description", "AgentTypeCalsavo", v_sKey, Nothing, Nothing, Nothing), "qAgentType|Description", "Agent Type|Description", "100|200")
                Case "cmbSubAgentType"
                    SetCMB(v_ObjCmb, CalteNia.URServices.UtilitiesService.GetLookUpData("SubAgentType|Description", "SubAgentTypeCalsavo", v_sKey, Nothing, Nothing, Nothing), "SubAgentType|Description", "Sub Agent Type|Description", "100|200")
                Case "CmbAgencyCode"
                    SetCMB(v_ObjCmb, CalteNia.URServices.UtilitiesService.GetLookUpData("qAgencyCode|AgencyName", "AgencyCalsavo", v_sKey, Nothing, Nothing, Nothing), "qAgencyCode|AgencyName", "Agency Code|Agency Name", "100|200")
            End Select
        Catch ex As Exception
            ' The policy decides what happens to the error. The exception is rethrown only when
            ' HandleException returns True, and is otherwise swallowed.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Marking Spin as handled stops the mouse wheel and arrow keys from stepping a lookup to a
    ''' neighbouring value.
    ''' </summary>
    Private Sub CmbControl_Spin(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The ellipsis button reloads the full, unfiltered list and then opens it. The plus button
    ''' opens an entry dialog: CmbAgentCom gets the commission-category form, and every other combo
    ''' gets the bank-account form.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                ' The call is late-bound because sender is typed as Object. No key is passed, so
                ' the whole list is fetched.
                LoadCmb(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
                If sender.Name = "CmbAgentCom" Then
                    Dim frm As New FormCALSAVOAgentCommissionCategory
                    frm.ShowDialog()
                    ' A form shown with ShowDialog is not disposed on close, so it is released
                    ' here. The combo is not reloaded afterwards.
                    frm.Dispose()
                Else
                    Dim frm As New FormCALSAVOBankAccount
                    frm.ShowDialog()
                    frm.Dispose()
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Typed text that is not in the list triggers a reload filtered by that text, and the popup
    ''' then shows the matches. Nothing in Text skips the step.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        If sender.Text Is Nothing Then Exit Sub
        LoadCmb(sender, sender.Text)
        sender.ShowPopup()
    End Sub

    ''' <summary>
    ''' Handlers are attached after InitializeComponent because the controls are created there. A
    ''' lookup added to the form must also be added to this array to get the shared behaviour.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        For Each cmb As FendarenControls.FendarenLookUpEdit In {CmbAgentCom, cmbAgentType, cmbSubAgentType, CmbAgencyCode, CmbCompanyID, CmbRecruiter, CmbUpline, CmbBankAccount, CmbBankAccount1, CmbFXSource}
            AddHandler cmb.ButtonPressed, AddressOf CmbControl_ButtonPressed
            AddHandler cmb.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
            AddHandler cmb.Spin, AddressOf CmbControl_Spin
        Next
    End Sub

    ''' <summary>
    ''' Runs only when setCode supplied a non-empty code. Each lookup gets its list loaded before
    ''' its value is set, so the value has rows to match. Other editors are cast to BaseEdit, so
    ''' every non-lookup control in FieldMap must derive from it. A DBNull column is skipped,
    ''' leaving the editor as the designer set it.
    ''' </summary>
    Private Sub FormCALSAVOAgent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                Dim dt As CalteNia.RS_AgentService.dsAgent.AgentCalsavoDataTable = CalteNia.URServices.AgentService.GetAgentbyAgentCode(m_Code)
                ' With no matching agent, the form stays blank and TxtCode stays editable.
                If dt.Rows.Count = 0 Then Exit Sub
                ' Duplicate keeps the details but asks for a new code.
                If m_Mode <> "Dup" Then
                    TxtCode.Text = m_Code
                    ' The code is locked in edit mode because the save path fetches the row again
                    ' by m_Code.
                    TxtCode.Enabled = False
                End If
                For Each kv As KeyValuePair(Of String, Control) In FieldMap()
                    ' Each FieldMap key must be a column of the AgentCalsavo table; otherwise
                    ' reading the row by that name throws.
                    Dim v As Object = dt.Rows(0)(kv.Key)
                    If TypeOf kv.Value Is FendarenControls.FendarenLookUpEdit Then
                        LoadCmb(kv.Value)
                        CType(kv.Value, FendarenControls.FendarenLookUpEdit).SetMyValue(v)
                    ElseIf Not IsDBNull(v) Then
                        CType(kv.Value, DevExpress.XtraEditors.BaseEdit).EditValue = v
                    End If
                Next
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The copy is a snapshot taken at the moment of checking. Unchecking keeps the copied text but
    ''' makes the box editable again.
    ''' </summary>
    Private Sub ChkMailAddress_CheckedChanged(sender As Object, e As EventArgs) Handles ChkMailAddress.CheckedChanged
        If ChkMailAddress.Checked Then TxtMailAddress.Text = TxtAddress.Text
        TxtMailAddress.Enabled = Not ChkMailAddress.Checked
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Nothing is written unless every rule in dvpData passes.
            If dvpData.Validate = True Then
                Dim dt As CalteNia.RS_AgentService.dsAgent.AgentCalsavoDataTable
                Dim dr As CalteNia.RS_AgentService.dsAgent.AgentCalsavoRow
                ' New and Dup share the same path. For example, duplicating A01 as A02 fetches
                ' A02, finds 0 rows and adds a row keyed A02. If A02 exists, a message is shown
                ' and the form stays open.
                If m_Code = "" OrElse m_Mode = "Dup" Then
                    dt = CalteNia.URServices.AgentService.GetAgentbyAgentCode(TxtCode.Text)
                    If dt.Rows.Count > 0 Then
                        MessageBox.Show(TxtCode.Text + " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    dr = dt.NewAgentCalsavoRow
                    dr("qAgentCode") = TxtCode.Text
                    ' The row is added to the same table that was fetched, so the update call sees
                    ' it as an added row.
                    dt.Rows.Add(dr)
                Else
                    dt = CalteNia.URServices.AgentService.GetAgentbyAgentCode(m_Code)
                    ' The row is fetched again by the original code. If the agent no longer
                    ' exists, dt(0) throws and the exception policy handles it.
                    dr = dt(0)
                End If
                For Each kv As KeyValuePair(Of String, Control) In FieldMap()
                    Dim v As Object = CType(kv.Value, DevExpress.XtraEditors.BaseEdit).EditValue
                    ' Nothing or an empty string becomes DBNull, so clearing an editor clears the
                    ' column. Any other value is stored as the editor holds it.
                    dr(kv.Key) = If(v Is Nothing OrElse v.ToString() = "", DBNull.Value, v)
                Next
                ' The audit fields are stamped on both the insert and the update paths,
                ' overwriting any earlier values.
                dr("LastKeyInDate") = CalteNia.URServices.UtilitiesService.G_dtSysNow
                dr("LastKeyInBy") = CalteNia.SecurityManager.CurrentUser.qUserID

                ' One call sends the table, holding either one added row or one modified row.
                CalteNia.URServices.AgentService.UpdateAgentCalsavo(dt)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after a successful save. Validation failures and duplicate
                ' codes leave it open.
                Me.Close()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
