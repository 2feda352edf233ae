<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormCALSAVOAgentGroupAssign
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCALSAVOAgentGroupAssign))
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.WizardControl1 = New DevExpress.XtraWizard.WizardControl()
        Me.PageMode = New DevExpress.XtraWizard.WizardPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CmbMode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CmbAgentGroupCode = New RiskkControls.RiskkLookUpEdit()
        Me.CmbAgentCode = New RiskkControls.RiskkLookUpEdit()
        Me.lblStep2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStep1 = New DevExpress.XtraEditors.LabelControl()
        Me.FinishPage = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.ByAgentPage = New DevExpress.XtraWizard.WizardPage()
        Me.grpAgent = New DevExpress.XtraEditors.GroupControl()
        Me.gcAgentGrpListSelected = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAgentGrpSelected = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.AgentGroupCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAgentGrpRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgentGrpAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.gcAgentGrpList = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAgentGrp = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColAgentGrpCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvcolDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.ByGroupPage = New DevExpress.XtraWizard.WizardPage()
        Me.grpFundGroup = New DevExpress.XtraEditors.GroupControl()
        Me.gcAgentListSelected = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAgentSelected = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAgentRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgentAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.gcAgentList = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAgent = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dvpAgentCode = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.dvpAgentGroupCode = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControl1.SuspendLayout()
        Me.PageMode.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CmbMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentGroupCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ByAgentPage.SuspendLayout()
        CType(Me.grpAgent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAgent.SuspendLayout()
        CType(Me.gcAgentGrpListSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAgentGrpSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.gcAgentGrpList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAgentGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.ByGroupPage.SuspendLayout()
        CType(Me.grpFundGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFundGroup.SuspendLayout()
        CType(Me.gcAgentListSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAgentSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.gcAgentList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAgent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.dvpAgentCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpAgentGroupCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(0, 0)
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(496, 325)
        '
        'WizardControl1
        '
        Me.WizardControl1.Appearance.PageTitle.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.WizardControl1.Appearance.PageTitle.Options.UseFont = True
        Me.WizardControl1.Controls.Add(Me.PageMode)
        Me.WizardControl1.Controls.Add(Me.FinishPage)
        Me.WizardControl1.Controls.Add(Me.ByAgentPage)
        Me.WizardControl1.Controls.Add(Me.ByGroupPage)
        Me.WizardControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControl1.Image = CType(resources.GetObject("WizardControl1.Image"), System.Drawing.Image)
        Me.WizardControl1.Location = New System.Drawing.Point(0, 0)
        Me.WizardControl1.Name = "WizardControl1"
        Me.WizardControl1.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.PageMode, Me.ByAgentPage, Me.ByGroupPage, Me.FinishPage})
        Me.WizardControl1.Size = New System.Drawing.Size(856, 721)
        Me.WizardControl1.Text = "Agent Group Edit by Agent Group Code"
        '
        'PageMode
        '
        Me.PageMode.Controls.Add(Me.GroupControl1)
        Me.PageMode.DescriptionText = ""
        Me.PageMode.Name = "PageMode"
        Me.PageMode.Size = New System.Drawing.Size(824, 547)
        Me.PageMode.Text = "Agent Group Assign"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.CmbMode)
        Me.GroupControl1.Controls.Add(Me.CmbAgentGroupCode)
        Me.GroupControl1.Controls.Add(Me.CmbAgentCode)
        Me.GroupControl1.Controls.Add(Me.lblStep2)
        Me.GroupControl1.Controls.Add(Me.lblStep1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(824, 547)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Select Mode"
        '
        'CmbMode
        '
        Me.CmbMode.Location = New System.Drawing.Point(174, 118)
        Me.CmbMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbMode.Name = "CmbMode"
        Me.CmbMode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbMode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbMode.Properties.Items.AddRange(New Object() {"Edit By Agent Code", "Edit By Agent Group Code"})
        Me.CmbMode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CmbMode.Size = New System.Drawing.Size(215, 22)
        ToolTipTitleItem25.Text = "Mode"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Select mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Create New or Edit Existing)"
        SuperToolTip13.Items.Add(ToolTipTitleItem25)
        SuperToolTip13.Items.Add(ToolTipItem25)
        Me.CmbMode.SuperTip = SuperToolTip13
        Me.CmbMode.TabIndex = 3
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpAgentGroupCode.SetValidationRule(Me.CmbMode, ConditionValidationRule13)
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpAgentCode.SetValidationRule(Me.CmbMode, ConditionValidationRule14)
        '
        'CmbAgentGroupCode
        '
        Me.CmbAgentGroupCode.Location = New System.Drawing.Point(174, 188)
        Me.CmbAgentGroupCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgentGroupCode.Name = "CmbAgentGroupCode"
        Me.CmbAgentGroupCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAgentGroupCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentGroupCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.CmbAgentGroupCode.Properties.DropDownRows = 8
        Me.CmbAgentGroupCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAgentGroupCode.Properties.HotTrackItems = False
        Me.CmbAgentGroupCode.Properties.NullText = ""
        Me.CmbAgentGroupCode.Properties.PopupWidth = 350
        Me.CmbAgentGroupCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbAgentGroupCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbAgentGroupCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentGroupCode.Size = New System.Drawing.Size(215, 22)
        ToolTipTitleItem26.Text = "Agent Group Code"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Option-1. Key in Agent Group Code and Press Enter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option-2. Click the ... for Agen" &
    "t Group Code List."
        SuperToolTip14.Items.Add(ToolTipTitleItem26)
        SuperToolTip14.Items.Add(ToolTipItem26)
        Me.CmbAgentGroupCode.SuperTip = SuperToolTip14
        Me.CmbAgentGroupCode.TabIndex = 2
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpAgentGroupCode.SetValidationRule(Me.CmbAgentGroupCode, ConditionValidationRule11)
        '
        'CmbAgentCode
        '
        Me.CmbAgentCode.Location = New System.Drawing.Point(174, 188)
        Me.CmbAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgentCode.Name = "CmbAgentCode"
        Me.CmbAgentCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbAgentCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.CmbAgentCode.Properties.DropDownRows = 8
        Me.CmbAgentCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.CmbAgentCode.Properties.HotTrackItems = False
        Me.CmbAgentCode.Properties.NullText = ""
        Me.CmbAgentCode.Properties.PopupWidth = 350
        Me.CmbAgentCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.CmbAgentCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentCode.Size = New System.Drawing.Size(215, 22)
        ToolTipTitleItem27.Text = "Agent Code"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Option-1. Key in Agent Code and Press Enter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Option-2. Click the ... for Agent" &
    " Code List."
        SuperToolTip15.Items.Add(ToolTipTitleItem27)
        SuperToolTip15.Items.Add(ToolTipItem27)
        Me.CmbAgentCode.SuperTip = SuperToolTip15
        Me.CmbAgentCode.TabIndex = 1
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpAgentCode.SetValidationRule(Me.CmbAgentCode, ConditionValidationRule12)
        '
        'lblStep2
        '
        Me.lblStep2.Location = New System.Drawing.Point(117, 164)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.Size = New System.Drawing.Size(37, 16)
        Me.lblStep2.TabIndex = 1
        Me.lblStep2.Text = "Step 2"
        '
        'lblStep1
        '
        Me.lblStep1.Location = New System.Drawing.Point(117, 95)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.Size = New System.Drawing.Size(198, 16)
        Me.lblStep1.TabIndex = 0
        Me.lblStep1.Text = "Step 1:     Please Select Edit Mode"
        '
        'FinishPage
        '
        Me.FinishPage.Name = "FinishPage"
        Me.FinishPage.ProceedText = "To Save the Changes, Click Finish"
        Me.FinishPage.Size = New System.Drawing.Size(639, 571)
        '
        'ByAgentPage
        '
        Me.ByAgentPage.Controls.Add(Me.grpAgent)
        Me.ByAgentPage.DescriptionText = ""
        Me.ByAgentPage.Name = "ByAgentPage"
        Me.ByAgentPage.Size = New System.Drawing.Size(824, 547)
        Me.ByAgentPage.Text = "Agent Group Edit By Agent Code"
        '
        'grpAgent
        '
        Me.grpAgent.Controls.Add(Me.gcAgentGrpListSelected)
        Me.grpAgent.Controls.Add(Me.PanelControl5)
        Me.grpAgent.Controls.Add(Me.gcAgentGrpList)
        Me.grpAgent.Controls.Add(Me.PanelControl2)
        Me.grpAgent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpAgent.Location = New System.Drawing.Point(0, 0)
        Me.grpAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpAgent.Name = "grpAgent"
        Me.grpAgent.Size = New System.Drawing.Size(824, 547)
        Me.grpAgent.TabIndex = 1
        Me.grpAgent.Text = "-"
        '
        'gcAgentGrpListSelected
        '
        Me.gcAgentGrpListSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAgentGrpListSelected.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentGrpListSelected.Location = New System.Drawing.Point(438, 52)
        Me.gcAgentGrpListSelected.MainView = Me.GridViewAgentGrpSelected
        Me.gcAgentGrpListSelected.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentGrpListSelected.Name = "gcAgentGrpListSelected"
        Me.gcAgentGrpListSelected.Size = New System.Drawing.Size(384, 493)
        Me.gcAgentGrpListSelected.TabIndex = 3
        Me.gcAgentGrpListSelected.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAgentGrpSelected, Me.GridView3})
        '
        'GridViewAgentGrpSelected
        '
        Me.GridViewAgentGrpSelected.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.AgentGroupCode})
        Me.GridViewAgentGrpSelected.GridControl = Me.gcAgentGrpListSelected
        Me.GridViewAgentGrpSelected.Name = "GridViewAgentGrpSelected"
        Me.GridViewAgentGrpSelected.OptionsBehavior.Editable = False
        Me.GridViewAgentGrpSelected.OptionsCustomization.AllowGroup = False
        Me.GridViewAgentGrpSelected.OptionsFind.AlwaysVisible = True
        Me.GridViewAgentGrpSelected.OptionsView.ShowGroupPanel = False
        Me.GridViewAgentGrpSelected.OptionsView.ShowIndicator = False
        '
        'AgentGroupCode
        '
        Me.AgentGroupCode.Caption = "Agent Group Code"
        Me.AgentGroupCode.FieldName = "qAgentGroupCode"
        Me.AgentGroupCode.Name = "AgentGroupCode"
        Me.AgentGroupCode.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.AgentGroupCode.Visible = True
        Me.AgentGroupCode.VisibleIndex = 0
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.gcAgentGrpListSelected
        Me.GridView3.Name = "GridView3"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.btnAgentGrpRemove)
        Me.PanelControl5.Controls.Add(Me.btnAgentGrpAdd)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(380, 52)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(58, 493)
        Me.PanelControl5.TabIndex = 22
        '
        'btnAgentGrpRemove
        '
        Me.btnAgentGrpRemove.ImageOptions.Image = CType(resources.GetObject("btnAgentGrpRemove.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAgentGrpRemove.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgentGrpRemove.Location = New System.Drawing.Point(6, 207)
        Me.btnAgentGrpRemove.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgentGrpRemove.Name = "btnAgentGrpRemove"
        Me.btnAgentGrpRemove.Size = New System.Drawing.Size(47, 49)
        ToolTipTitleItem21.Text = "Remove"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Remove Fund Group from List"
        SuperToolTip9.Items.Add(ToolTipTitleItem21)
        SuperToolTip9.Items.Add(ToolTipItem21)
        Me.btnAgentGrpRemove.SuperTip = SuperToolTip9
        Me.btnAgentGrpRemove.TabIndex = 1
        Me.btnAgentGrpRemove.Text = "ight"
        '
        'btnAgentGrpAdd
        '
        Me.btnAgentGrpAdd.ImageOptions.Image = CType(resources.GetObject("btnAgentGrpAdd.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAgentGrpAdd.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgentGrpAdd.Location = New System.Drawing.Point(6, 150)
        Me.btnAgentGrpAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgentGrpAdd.Name = "btnAgentGrpAdd"
        Me.btnAgentGrpAdd.Size = New System.Drawing.Size(47, 49)
        ToolTipTitleItem22.Text = "Add"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Add Fund Group to List"
        SuperToolTip10.Items.Add(ToolTipTitleItem22)
        SuperToolTip10.Items.Add(ToolTipItem22)
        Me.btnAgentGrpAdd.SuperTip = SuperToolTip10
        Me.btnAgentGrpAdd.TabIndex = 0
        Me.btnAgentGrpAdd.Text = "ight"
        '
        'gcAgentGrpList
        '
        Me.gcAgentGrpList.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcAgentGrpList.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentGrpList.Location = New System.Drawing.Point(2, 52)
        Me.gcAgentGrpList.MainView = Me.GridViewAgentGrp
        Me.gcAgentGrpList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentGrpList.Name = "gcAgentGrpList"
        Me.gcAgentGrpList.Size = New System.Drawing.Size(378, 493)
        Me.gcAgentGrpList.TabIndex = 2
        Me.gcAgentGrpList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAgentGrp, Me.GridView2})
        '
        'GridViewAgentGrp
        '
        Me.GridViewAgentGrp.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColAgentGrpCode, Me.gvcolDescription})
        Me.GridViewAgentGrp.GridControl = Me.gcAgentGrpList
        Me.GridViewAgentGrp.Name = "GridViewAgentGrp"
        Me.GridViewAgentGrp.OptionsBehavior.Editable = False
        Me.GridViewAgentGrp.OptionsCustomization.AllowGroup = False
        Me.GridViewAgentGrp.OptionsFind.AlwaysVisible = True
        Me.GridViewAgentGrp.OptionsView.ColumnAutoWidth = False
        Me.GridViewAgentGrp.OptionsView.ShowGroupPanel = False
        Me.GridViewAgentGrp.OptionsView.ShowIndicator = False
        '
        'gvColAgentGrpCode
        '
        Me.gvColAgentGrpCode.Caption = "Agent Group Code"
        Me.gvColAgentGrpCode.FieldName = "qAgentGroupCode"
        Me.gvColAgentGrpCode.Name = "gvColAgentGrpCode"
        Me.gvColAgentGrpCode.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvColAgentGrpCode.Visible = True
        Me.gvColAgentGrpCode.VisibleIndex = 0
        Me.gvColAgentGrpCode.Width = 98
        '
        'gvcolDescription
        '
        Me.gvcolDescription.Caption = "Description"
        Me.gvcolDescription.FieldName = "Description"
        Me.gvcolDescription.Name = "gvcolDescription"
        Me.gvcolDescription.OptionsColumn.AllowFocus = False
        Me.gvcolDescription.Visible = True
        Me.gvcolDescription.VisibleIndex = 1
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcAgentGrpList
        Me.GridView2.Name = "GridView2"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(820, 27)
        Me.PanelControl2.TabIndex = 20
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(6, 6)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(172, 17)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "Available Agent Group(s)"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(436, 6)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(228, 17)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Current Selected Agent Group(s)"
        '
        'ByGroupPage
        '
        Me.ByGroupPage.Controls.Add(Me.grpFundGroup)
        Me.ByGroupPage.DescriptionText = ""
        Me.ByGroupPage.Name = "ByGroupPage"
        Me.ByGroupPage.Size = New System.Drawing.Size(824, 547)
        Me.ByGroupPage.Text = "Agent Group Edit by Agent Group Code"
        '
        'grpFundGroup
        '
        Me.grpFundGroup.Controls.Add(Me.gcAgentListSelected)
        Me.grpFundGroup.Controls.Add(Me.PanelControl3)
        Me.grpFundGroup.Controls.Add(Me.gcAgentList)
        Me.grpFundGroup.Controls.Add(Me.PanelControl1)
        Me.grpFundGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpFundGroup.Location = New System.Drawing.Point(0, 0)
        Me.grpFundGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpFundGroup.Name = "grpFundGroup"
        Me.grpFundGroup.Size = New System.Drawing.Size(824, 547)
        Me.grpFundGroup.TabIndex = 1
        Me.grpFundGroup.Text = "-"
        '
        'gcAgentListSelected
        '
        Me.gcAgentListSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAgentListSelected.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentListSelected.Location = New System.Drawing.Point(438, 52)
        Me.gcAgentListSelected.MainView = Me.GridViewAgentSelected
        Me.gcAgentListSelected.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentListSelected.Name = "gcAgentListSelected"
        Me.gcAgentListSelected.Size = New System.Drawing.Size(384, 493)
        Me.gcAgentListSelected.TabIndex = 24
        Me.gcAgentListSelected.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAgentSelected, Me.GridView4})
        '
        'GridViewAgentSelected
        '
        Me.GridViewAgentSelected.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2})
        Me.GridViewAgentSelected.GridControl = Me.gcAgentListSelected
        Me.GridViewAgentSelected.Name = "GridViewAgentSelected"
        Me.GridViewAgentSelected.OptionsBehavior.Editable = False
        Me.GridViewAgentSelected.OptionsCustomization.AllowGroup = False
        Me.GridViewAgentSelected.OptionsFind.AlwaysVisible = True
        Me.GridViewAgentSelected.OptionsView.ShowGroupPanel = False
        Me.GridViewAgentSelected.OptionsView.ShowIndicator = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Agent Code"
        Me.GridColumn2.FieldName = "qAgentCode"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gcAgentListSelected
        Me.GridView4.Name = "GridView4"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnAgentRemove)
        Me.PanelControl3.Controls.Add(Me.btnAgentAdd)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(380, 52)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(58, 493)
        Me.PanelControl3.TabIndex = 25
        '
        'btnAgentRemove
        '
        Me.btnAgentRemove.ImageOptions.Image = CType(resources.GetObject("btnAgentRemove.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAgentRemove.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgentRemove.Location = New System.Drawing.Point(6, 207)
        Me.btnAgentRemove.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgentRemove.Name = "btnAgentRemove"
        Me.btnAgentRemove.Size = New System.Drawing.Size(47, 49)
        ToolTipTitleItem23.Text = "Remove"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Remove Fund from List"
        SuperToolTip11.Items.Add(ToolTipTitleItem23)
        SuperToolTip11.Items.Add(ToolTipItem23)
        Me.btnAgentRemove.SuperTip = SuperToolTip11
        Me.btnAgentRemove.TabIndex = 1
        Me.btnAgentRemove.Text = "ight"
        '
        'btnAgentAdd
        '
        Me.btnAgentAdd.ImageOptions.Image = CType(resources.GetObject("btnAgentAdd.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAgentAdd.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgentAdd.Location = New System.Drawing.Point(6, 150)
        Me.btnAgentAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAgentAdd.Name = "btnAgentAdd"
        Me.btnAgentAdd.Size = New System.Drawing.Size(47, 49)
        ToolTipTitleItem24.Text = "Add"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Add Fund to List"
        SuperToolTip12.Items.Add(ToolTipTitleItem24)
        SuperToolTip12.Items.Add(ToolTipItem24)
        Me.btnAgentAdd.SuperTip = SuperToolTip12
        Me.btnAgentAdd.TabIndex = 0
        Me.btnAgentAdd.Text = "ight"
        '
        'gcAgentList
        '
        Me.gcAgentList.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcAgentList.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentList.Location = New System.Drawing.Point(2, 52)
        Me.gcAgentList.MainView = Me.GridViewAgent
        Me.gcAgentList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcAgentList.Name = "gcAgentList"
        Me.gcAgentList.Size = New System.Drawing.Size(378, 493)
        Me.gcAgentList.TabIndex = 23
        Me.gcAgentList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAgent, Me.GridView6})
        '
        'GridViewAgent
        '
        Me.GridViewAgent.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4})
        Me.GridViewAgent.GridControl = Me.gcAgentList
        Me.GridViewAgent.Name = "GridViewAgent"
        Me.GridViewAgent.OptionsBehavior.Editable = False
        Me.GridViewAgent.OptionsCustomization.AllowGroup = False
        Me.GridViewAgent.OptionsFind.AlwaysVisible = True
        Me.GridViewAgent.OptionsView.ColumnAutoWidth = False
        Me.GridViewAgent.OptionsView.ShowGroupPanel = False
        Me.GridViewAgent.OptionsView.ShowIndicator = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Agent Code"
        Me.GridColumn3.FieldName = "qAgentCode"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 95
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Agent Name"
        Me.GridColumn4.FieldName = "AgentName"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.gcAgentList
        Me.GridView6.Name = "GridView6"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(820, 27)
        Me.PanelControl1.TabIndex = 21
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(6, 6)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(125, 17)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Available Agent(s)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(436, 6)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(181, 17)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Current Selected Agent(s)"
        '
        'FormCALSAVOAgentGroupAssign
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 721)
        Me.Controls.Add(Me.WizardControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOAgentGroupAssign"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agent Group Assign"
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControl1.ResumeLayout(False)
        Me.PageMode.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.CmbMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentGroupCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ByAgentPage.ResumeLayout(False)
        CType(Me.grpAgent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAgent.ResumeLayout(False)
        CType(Me.gcAgentGrpListSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAgentGrpSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.gcAgentGrpList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAgentGrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ByGroupPage.ResumeLayout(False)
        CType(Me.grpFundGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFundGroup.ResumeLayout(False)
        CType(Me.gcAgentListSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAgentSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.gcAgentList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAgent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.dvpAgentCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpAgentGroupCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Friend WithEvents PageMode As DevExpress.XtraWizard.WizardPage
    Friend WithEvents FinishPage As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblStep2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStep1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentGroupCode As RiskkControls.RiskkLookUpEdit
    Friend WithEvents CmbAgentCode As RiskkControls.RiskkLookUpEdit
    Friend WithEvents CmbMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ByAgentPage As DevExpress.XtraWizard.WizardPage
    Friend WithEvents grpAgent As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAgentGrpListSelected As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAgentGrpSelected As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AgentGroupCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnAgentGrpRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgentGrpAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcAgentGrpList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAgentGrp As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColAgentGrpCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvcolDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ByGroupPage As DevExpress.XtraWizard.WizardPage
    Friend WithEvents grpFundGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcAgentListSelected As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAgentSelected As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnAgentRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgentAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcAgentList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAgent As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dvpAgentGroupCode As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents dvpAgentCode As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
