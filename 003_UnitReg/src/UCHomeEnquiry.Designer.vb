<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCHomeEnquiry
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCHomeEnquiry))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TcEnquiry = New DevExpress.XtraTab.XtraTabControl()
        Me.TcpEnquiry = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnSQLEnquiry = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.LueTable = New DevExpress.XtraEditors.LookUpEdit()
        Me.BtnEnquiry = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CeMaxRecord = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.meSQL = New DevExpress.XtraEditors.MemoEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.tcpSupport = New DevExpress.XtraTab.XtraTabPage()
        Me.lblAgentCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.lblAccountCode = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgentCode = New FendarenControls.FendarenLookUpEdit()
        Me.cmbAccountCode = New FendarenControls.FendarenLookUpEdit()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.btnSupportStatic = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSupportData = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.deEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GcEnquiry = New DevExpress.XtraGrid.GridControl()
        Me.GvEnquiry = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tempGrid = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grpQueryText = New DevExpress.XtraEditors.GroupControl()
        Me.MmeQuery = New DevExpress.XtraEditors.MemoEdit()
        Me.pFitler = New DevExpress.XtraEditors.PanelControl()
        Me.chkRawData = New System.Windows.Forms.CheckBox()
        Me.rbGrid = New System.Windows.Forms.RadioButton()
        Me.picEditFilterOK = New DevExpress.XtraEditors.PictureEdit()
        Me.picEditFilter = New DevExpress.XtraEditors.PictureEdit()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.meMsg = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TcEnquiry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TcEnquiry.SuspendLayout()
        Me.TcpEnquiry.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.LueTable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CeMaxRecord.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.meSQL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.tcpSupport.SuspendLayout()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GcEnquiry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GvEnquiry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tempGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpQueryText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpQueryText.SuspendLayout()
        CType(Me.MmeQuery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pFitler, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pFitler.SuspendLayout()
        CType(Me.picEditFilterOK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEditFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.meMsg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.PanelControl2)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PanelControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(952, 658)
        Me.SplitContainerControl1.SplitterPosition = 309
        Me.SplitContainerControl1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.TcEnquiry)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(309, 658)
        Me.PanelControl2.TabIndex = 1
        '
        'TcEnquiry
        '
        Me.TcEnquiry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TcEnquiry.Location = New System.Drawing.Point(2, 2)
        Me.TcEnquiry.Name = "TcEnquiry"
        Me.TcEnquiry.SelectedTabPage = Me.TcpEnquiry
        Me.TcEnquiry.Size = New System.Drawing.Size(305, 654)
        Me.TcEnquiry.TabIndex = 1
        Me.TcEnquiry.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TcpEnquiry, Me.tcpSupport})
        '
        'TcpEnquiry
        '
        Me.TcpEnquiry.Controls.Add(Me.SplitContainerControl2)
        Me.TcpEnquiry.Name = "TcpEnquiry"
        Me.TcpEnquiry.Size = New System.Drawing.Size(303, 626)
        Me.TcpEnquiry.Text = "Enquiry"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.btnSQLEnquiry)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl1)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BtnExcel)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LueTable)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.BtnEnquiry)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.CeMaxRecord)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.LabelControl3)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.PanelControl4)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.PanelControl3)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(303, 626)
        Me.SplitContainerControl2.SplitterPosition = 280
        Me.SplitContainerControl2.TabIndex = 107
        '
        'btnSQLEnquiry
        '
        Me.btnSQLEnquiry.ImageOptions.Image = CType(resources.GetObject("btnSQLEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSQLEnquiry.Location = New System.Drawing.Point(15, 214)
        Me.btnSQLEnquiry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnSQLEnquiry.Name = "btnSQLEnquiry"
        Me.btnSQLEnquiry.Size = New System.Drawing.Size(133, 47)
        Me.btnSQLEnquiry.TabIndex = 95
        Me.btnSQLEnquiry.Text = "SQL Enquiry"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(35, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(201, 36)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Enquiry Screen"
        '
        'BtnExcel
        '
        Me.BtnExcel.ImageOptions.Image = CType(resources.GetObject("BtnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnExcel.Location = New System.Drawing.Point(154, 163)
        Me.BtnExcel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(133, 47)
        Me.BtnExcel.TabIndex = 93
        Me.BtnExcel.Text = "To Excel"
        '
        'LueTable
        '
        Me.LueTable.Location = New System.Drawing.Point(112, 80)
        Me.LueTable.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LueTable.Name = "LueTable"
        Me.LueTable.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.LueTable.Properties.Appearance.Options.UseBackColor = True
        Me.LueTable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueTable.Properties.MaxLength = 15
        Me.LueTable.Properties.NullText = ""
        Me.LueTable.Size = New System.Drawing.Size(161, 22)
        Me.LueTable.TabIndex = 94
        '
        'BtnEnquiry
        '
        Me.BtnEnquiry.ImageOptions.Image = CType(resources.GetObject("BtnEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnEnquiry.Location = New System.Drawing.Point(15, 163)
        Me.BtnEnquiry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnEnquiry.Name = "BtnEnquiry"
        Me.BtnEnquiry.Size = New System.Drawing.Size(133, 47)
        Me.BtnEnquiry.TabIndex = 92
        Me.BtnEnquiry.Text = "Enquiry"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 83)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Table"
        '
        'CeMaxRecord
        '
        Me.CeMaxRecord.Location = New System.Drawing.Point(112, 114)
        Me.CeMaxRecord.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CeMaxRecord.Name = "CeMaxRecord"
        Me.CeMaxRecord.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CeMaxRecord.Properties.Appearance.Options.UseBackColor = True
        Me.CeMaxRecord.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CeMaxRecord.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.CeMaxRecord.Properties.MaxLength = 15
        Me.CeMaxRecord.Size = New System.Drawing.Size(161, 22)
        Me.CeMaxRecord.TabIndex = 91
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(19, 117)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl3.TabIndex = 90
        Me.LabelControl3.Text = "Max Record"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.meSQL)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 27)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(303, 307)
        Me.PanelControl4.TabIndex = 108
        '
        'meSQL
        '
        Me.meSQL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.meSQL.Location = New System.Drawing.Point(2, 2)
        Me.meSQL.Name = "meSQL"
        Me.meSQL.Size = New System.Drawing.Size(299, 303)
        Me.meSQL.TabIndex = 107
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(303, 27)
        Me.PanelControl3.TabIndex = 107
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(5, 6)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(176, 16)
        Me.LabelControl4.TabIndex = 95
        Me.LabelControl4.Text = "SQL Query Script (Customize):"
        '
        'tcpSupport
        '
        Me.tcpSupport.Controls.Add(Me.lblAgentCode)
        Me.tcpSupport.Controls.Add(Me.lblFundCode)
        Me.tcpSupport.Controls.Add(Me.lblAccountCode)
        Me.tcpSupport.Controls.Add(Me.cmbAgentCode)
        Me.tcpSupport.Controls.Add(Me.cmbAccountCode)
        Me.tcpSupport.Controls.Add(Me.cmbFundCode)
        Me.tcpSupport.Controls.Add(Me.btnSupportStatic)
        Me.tcpSupport.Controls.Add(Me.btnSupportData)
        Me.tcpSupport.Controls.Add(Me.LabelControl7)
        Me.tcpSupport.Controls.Add(Me.LabelControl6)
        Me.tcpSupport.Controls.Add(Me.LabelControl5)
        Me.tcpSupport.Controls.Add(Me.deStartDate)
        Me.tcpSupport.Controls.Add(Me.deEndDate)
        Me.tcpSupport.Name = "tcpSupport"
        Me.tcpSupport.Size = New System.Drawing.Size(303, 626)
        Me.tcpSupport.Text = "Support"
        '
        'lblAgentCode
        '
        Me.lblAgentCode.Location = New System.Drawing.Point(16, 219)
        Me.lblAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAgentCode.Name = "lblAgentCode"
        Me.lblAgentCode.Size = New System.Drawing.Size(66, 16)
        Me.lblAgentCode.TabIndex = 106
        Me.lblAgentCode.Text = "Agent Code"
        '
        'lblFundCode
        '
        Me.lblFundCode.Location = New System.Drawing.Point(16, 159)
        Me.lblFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(61, 16)
        Me.lblFundCode.TabIndex = 104
        Me.lblFundCode.Text = "Fund Code"
        '
        'lblAccountCode
        '
        Me.lblAccountCode.Location = New System.Drawing.Point(16, 189)
        Me.lblAccountCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAccountCode.Name = "lblAccountCode"
        Me.lblAccountCode.Size = New System.Drawing.Size(78, 16)
        Me.lblAccountCode.TabIndex = 105
        Me.lblAccountCode.Text = "Account Code"
        '
        'cmbAgentCode
        '
        Me.cmbAgentCode.Location = New System.Drawing.Point(109, 216)
        Me.cmbAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAgentCode.Name = "cmbAgentCode"
        Me.cmbAgentCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbAgentCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbAgentCode.Properties.DropDownRows = 8
        Me.cmbAgentCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbAgentCode.Properties.HotTrackItems = False
        Me.cmbAgentCode.Properties.NullText = ""
        Me.cmbAgentCode.Properties.PopupWidth = 408
        Me.cmbAgentCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbAgentCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAgentCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem1.Text = "Agent Code"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Please Enter Agent Code"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.cmbAgentCode.SuperTip = SuperToolTip1
        Me.cmbAgentCode.TabIndex = 103
        '
        'cmbAccountCode
        '
        Me.cmbAccountCode.Location = New System.Drawing.Point(109, 186)
        Me.cmbAccountCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAccountCode.Name = "cmbAccountCode"
        Me.cmbAccountCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbAccountCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbAccountCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbAccountCode.Properties.DropDownRows = 8
        Me.cmbAccountCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbAccountCode.Properties.HotTrackItems = False
        Me.cmbAccountCode.Properties.NullText = ""
        Me.cmbAccountCode.Properties.PopupWidth = 408
        Me.cmbAccountCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbAccountCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbAccountCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbAccountCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem2.Text = "Account Code"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Please Enter Account Code"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.cmbAccountCode.SuperTip = SuperToolTip2
        Me.cmbAccountCode.TabIndex = 102
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(109, 156)
        Me.cmbFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cmbFundCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cmbFundCode.Properties.DropDownRows = 8
        Me.cmbFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbFundCode.Properties.HotTrackItems = False
        Me.cmbFundCode.Properties.NullText = ""
        Me.cmbFundCode.Properties.PopupWidth = 408
        Me.cmbFundCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.cmbFundCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbFundCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem3.Text = "Fund Code"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Please Enter Fund Code"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.cmbFundCode.SuperTip = SuperToolTip3
        Me.cmbFundCode.TabIndex = 101
        '
        'btnSupportStatic
        '
        Me.btnSupportStatic.ImageOptions.Image = CType(resources.GetObject("btnSupportStatic.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSupportStatic.Location = New System.Drawing.Point(79, 335)
        Me.btnSupportStatic.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnSupportStatic.Name = "btnSupportStatic"
        Me.btnSupportStatic.Size = New System.Drawing.Size(133, 47)
        Me.btnSupportStatic.TabIndex = 100
        Me.btnSupportStatic.Text = "Support Static"
        '
        'btnSupportData
        '
        Me.btnSupportData.ImageOptions.Image = CType(resources.GetObject("btnSupportData.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSupportData.Location = New System.Drawing.Point(79, 268)
        Me.btnSupportData.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnSupportData.Name = "btnSupportData"
        Me.btnSupportData.Size = New System.Drawing.Size(133, 47)
        Me.btnSupportData.TabIndex = 96
        Me.btnSupportData.Text = "Support Data"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(16, 124)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl7.TabIndex = 98
        Me.LabelControl7.Text = "End Date"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(16, 88)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl6.TabIndex = 96
        Me.LabelControl6.Text = "Start Date"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(34, 18)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(205, 36)
        Me.LabelControl5.TabIndex = 96
        Me.LabelControl5.Text = "Support Screen"
        '
        'deStartDate
        '
        Me.deStartDate.EditValue = Nothing
        Me.deStartDate.Location = New System.Drawing.Point(109, 85)
        Me.deStartDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.deStartDate.Name = "deStartDate"
        Me.deStartDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.deStartDate.Properties.Appearance.Options.UseBackColor = True
        Me.deStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deStartDate.Properties.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.deStartDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deStartDate.Properties.EditFormat.FormatString = "dd-MM-yyyy"
        Me.deStartDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deStartDate.Properties.Mask.EditMask = ""
        Me.deStartDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deStartDate.Properties.MaxLength = 15
        Me.deStartDate.Size = New System.Drawing.Size(150, 22)
        Me.deStartDate.TabIndex = 97
        '
        'deEndDate
        '
        Me.deEndDate.EditValue = Nothing
        Me.deEndDate.Location = New System.Drawing.Point(109, 121)
        Me.deEndDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.deEndDate.Name = "deEndDate"
        Me.deEndDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.deEndDate.Properties.Appearance.Options.UseBackColor = True
        Me.deEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deEndDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deEndDate.Properties.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.deEndDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deEndDate.Properties.EditFormat.FormatString = "dd-MM-yyyy"
        Me.deEndDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deEndDate.Properties.Mask.EditMask = ""
        Me.deEndDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deEndDate.Properties.MaxLength = 15
        Me.deEndDate.Size = New System.Drawing.Size(150, 22)
        Me.deEndDate.TabIndex = 99
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.SplitContainerControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(631, 658)
        Me.PanelControl1.TabIndex = 0
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.PanelControl5)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.PanelControl6)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(631, 658)
        Me.SplitContainerControl3.SplitterPosition = 545
        Me.SplitContainerControl3.TabIndex = 109
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GcEnquiry)
        Me.PanelControl5.Controls.Add(Me.tempGrid)
        Me.PanelControl5.Controls.Add(Me.grpQueryText)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(631, 545)
        Me.PanelControl5.TabIndex = 107
        '
        'GcEnquiry
        '
        Me.GcEnquiry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcEnquiry.Location = New System.Drawing.Point(2, 2)
        Me.GcEnquiry.MainView = Me.GvEnquiry
        Me.GcEnquiry.Name = "GcEnquiry"
        Me.GcEnquiry.Size = New System.Drawing.Size(627, 541)
        Me.GcEnquiry.TabIndex = 0
        Me.GcEnquiry.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GvEnquiry})
        '
        'GvEnquiry
        '
        Me.GvEnquiry.GridControl = Me.GcEnquiry
        Me.GvEnquiry.Name = "GvEnquiry"
        Me.GvEnquiry.OptionsBehavior.Editable = False
        Me.GvEnquiry.OptionsView.ColumnAutoWidth = False
        Me.GvEnquiry.OptionsView.ShowGroupPanel = False
        '
        'tempGrid
        '
        Me.tempGrid.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tempGrid.Location = New System.Drawing.Point(47, 100)
        Me.tempGrid.MainView = Me.GridView1
        Me.tempGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tempGrid.Name = "tempGrid"
        Me.tempGrid.Size = New System.Drawing.Size(432, 210)
        Me.tempGrid.TabIndex = 106
        Me.tempGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.tempGrid.Visible = False
        '
        'GridView1
        '
        Me.GridView1.DetailHeight = 431
        Me.GridView1.GridControl = Me.tempGrid
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFilter.UseNewCustomFilterDialog = True
        '
        'grpQueryText
        '
        Me.grpQueryText.Controls.Add(Me.MmeQuery)
        Me.grpQueryText.Controls.Add(Me.pFitler)
        Me.grpQueryText.Enabled = False
        Me.grpQueryText.Location = New System.Drawing.Point(158, 0)
        Me.grpQueryText.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpQueryText.Name = "grpQueryText"
        Me.grpQueryText.Size = New System.Drawing.Size(447, 207)
        Me.grpQueryText.TabIndex = 100
        Me.grpQueryText.Text = "grpQueryText"
        Me.grpQueryText.Visible = False
        '
        'MmeQuery
        '
        Me.MmeQuery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MmeQuery.Location = New System.Drawing.Point(2, 83)
        Me.MmeQuery.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MmeQuery.Name = "MmeQuery"
        Me.MmeQuery.Properties.ReadOnly = True
        Me.MmeQuery.Size = New System.Drawing.Size(443, 122)
        Me.MmeQuery.TabIndex = 20
        '
        'pFitler
        '
        Me.pFitler.Controls.Add(Me.chkRawData)
        Me.pFitler.Controls.Add(Me.rbGrid)
        Me.pFitler.Controls.Add(Me.picEditFilterOK)
        Me.pFitler.Controls.Add(Me.picEditFilter)
        Me.pFitler.Dock = System.Windows.Forms.DockStyle.Top
        Me.pFitler.Location = New System.Drawing.Point(2, 28)
        Me.pFitler.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pFitler.Name = "pFitler"
        Me.pFitler.Size = New System.Drawing.Size(443, 55)
        Me.pFitler.TabIndex = 5
        '
        'chkRawData
        '
        Me.chkRawData.AutoSize = True
        Me.chkRawData.Checked = True
        Me.chkRawData.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRawData.Location = New System.Drawing.Point(208, 17)
        Me.chkRawData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkRawData.Name = "chkRawData"
        Me.chkRawData.Size = New System.Drawing.Size(89, 21)
        Me.chkRawData.TabIndex = 13
        Me.chkRawData.Text = "Raw Data"
        Me.chkRawData.UseVisualStyleBackColor = True
        '
        'rbGrid
        '
        Me.rbGrid.AutoSize = True
        Me.rbGrid.Checked = True
        Me.rbGrid.Location = New System.Drawing.Point(333, 16)
        Me.rbGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbGrid.Name = "rbGrid"
        Me.rbGrid.Size = New System.Drawing.Size(84, 21)
        Me.rbGrid.TabIndex = 12
        Me.rbGrid.TabStop = True
        Me.rbGrid.Text = "Grid View"
        Me.rbGrid.UseVisualStyleBackColor = True
        '
        'picEditFilterOK
        '
        Me.picEditFilterOK.Dock = System.Windows.Forms.DockStyle.Left
        Me.picEditFilterOK.EditValue = CType(resources.GetObject("picEditFilterOK.EditValue"), Object)
        Me.picEditFilterOK.Location = New System.Drawing.Point(47, 2)
        Me.picEditFilterOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picEditFilterOK.Name = "picEditFilterOK"
        Me.picEditFilterOK.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picEditFilterOK.Properties.Appearance.Options.UseBackColor = True
        Me.picEditFilterOK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picEditFilterOK.Size = New System.Drawing.Size(45, 51)
        Me.picEditFilterOK.TabIndex = 11
        '
        'picEditFilter
        '
        Me.picEditFilter.Dock = System.Windows.Forms.DockStyle.Left
        Me.picEditFilter.EditValue = CType(resources.GetObject("picEditFilter.EditValue"), Object)
        Me.picEditFilter.Location = New System.Drawing.Point(2, 2)
        Me.picEditFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picEditFilter.Name = "picEditFilter"
        Me.picEditFilter.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picEditFilter.Properties.Appearance.Options.UseBackColor = True
        Me.picEditFilter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picEditFilter.Size = New System.Drawing.Size(45, 51)
        Me.picEditFilter.TabIndex = 10
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.meMsg)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(631, 101)
        Me.PanelControl6.TabIndex = 108
        '
        'meMsg
        '
        Me.meMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.meMsg.Location = New System.Drawing.Point(2, 2)
        Me.meMsg.Name = "meMsg"
        Me.meMsg.Size = New System.Drawing.Size(627, 97)
        Me.meMsg.TabIndex = 108
        '
        'UCHomeEnquiry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "UCHomeEnquiry"
        Me.Size = New System.Drawing.Size(952, 658)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TcEnquiry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TcEnquiry.ResumeLayout(False)
        Me.TcpEnquiry.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.LueTable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CeMaxRecord.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.meSQL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.tcpSupport.ResumeLayout(False)
        Me.tcpSupport.PerformLayout()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEndDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GcEnquiry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GvEnquiry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tempGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpQueryText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpQueryText.ResumeLayout(False)
        CType(Me.MmeQuery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pFitler, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pFitler.ResumeLayout(False)
        Me.pFitler.PerformLayout()
        CType(Me.picEditFilterOK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEditFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.meMsg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CeMaxRecord As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents BtnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnEnquiry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GcEnquiry As DevExpress.XtraGrid.GridControl
    Friend WithEvents GvEnquiry As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TcEnquiry As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TcpEnquiry As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tcpSupport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpQueryText As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MmeQuery As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents pFitler As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkRawData As CheckBox
    Friend WithEvents rbGrid As RadioButton
    Friend WithEvents picEditFilterOK As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picEditFilter As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents tempGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LueTable As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents meSQL As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnSQLEnquiry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents meMsg As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSupportStatic As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSupportData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deEndDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblAgentCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAccountCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgentCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents cmbAccountCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit

End Class
