<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeCALSAVOCommissionChart
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.BtnExcel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColFundComCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentComCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccountCAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCommRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColLastKeyInBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColLastKeyInDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.CmbFundCommCat = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentCommCat = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAccountCat = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolStrip.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CmbFundCommCat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentCommCat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAccountCat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnExcel
        '
        Me.BtnExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnExcel.Image = My.Resources.Resources.Fendaren_Excel_S
        Me.BtnExcel.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(29, 24)
        Me.BtnExcel.ToolTipText = "Export Data To Excel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BtnRefresh
        '
        Me.BtnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnRefresh.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.BtnRefresh.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(29, 24)
        Me.BtnRefresh.ToolTipText = "Click To Refresh Data"
        '
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnRefresh, Me.ToolStripSeparator1, Me.BtnExcel})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 65)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(1025, 27)
        Me.ToolStrip.TabIndex = 29
        Me.ToolStrip.Text = "ToolStrip"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColFundComCategory, Me.gvColAgentComCategory, Me.gvColAccountCAT, Me.gvColRank, Me.gvColCommRate, Me.gvColLastKeyInBy, Me.gvColLastKeyInDate})
        Me.GridView1.DetailHeight = 431
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = True
        '
        'gvColFundComCategory
        '
        Me.gvColFundComCategory.Caption = "Fund Comm. Category"
        Me.gvColFundComCategory.FieldName = "qFundComCategory"
        Me.gvColFundComCategory.MinWidth = 25
        Me.gvColFundComCategory.Name = "gvColFundComCategory"
        Me.gvColFundComCategory.OptionsColumn.AllowEdit = False
        Me.gvColFundComCategory.Visible = True
        Me.gvColFundComCategory.VisibleIndex = 0
        Me.gvColFundComCategory.Width = 120
        '
        'gvColAgentComCategory
        '
        Me.gvColAgentComCategory.Caption = "Agent Comm. Category"
        Me.gvColAgentComCategory.FieldName = "qAgentComCategory"
        Me.gvColAgentComCategory.MinWidth = 25
        Me.gvColAgentComCategory.Name = "gvColAgentComCategory"
        Me.gvColAgentComCategory.OptionsColumn.AllowEdit = False
        Me.gvColAgentComCategory.Visible = True
        Me.gvColAgentComCategory.VisibleIndex = 1
        Me.gvColAgentComCategory.Width = 120
        '
        'gvColAccountCAT
        '
        Me.gvColAccountCAT.Caption = "Account Category"
        Me.gvColAccountCAT.FieldName = "AccountCAT"
        Me.gvColAccountCAT.MinWidth = 25
        Me.gvColAccountCAT.Name = "gvColAccountCAT"
        Me.gvColAccountCAT.OptionsColumn.AllowEdit = False
        Me.gvColAccountCAT.Visible = True
        Me.gvColAccountCAT.VisibleIndex = 2
        Me.gvColAccountCAT.Width = 120
        '
        'gvColRank
        '
        Me.gvColRank.Caption = "Rank"
        Me.gvColRank.FieldName = "Rank"
        Me.gvColRank.MinWidth = 25
        Me.gvColRank.Name = "gvColRank"
        Me.gvColRank.OptionsColumn.AllowEdit = False
        Me.gvColRank.Visible = True
        Me.gvColRank.VisibleIndex = 3
        Me.gvColRank.Width = 120
        '
        'gvColCommRate
        '
        Me.gvColCommRate.Caption = "Comm. Rate (%)"
        Me.gvColCommRate.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColCommRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColCommRate.FieldName = "CommRate"
        Me.gvColCommRate.MinWidth = 25
        Me.gvColCommRate.Name = "gvColCommRate"
        Me.gvColCommRate.Visible = True
        Me.gvColCommRate.VisibleIndex = 4
        Me.gvColCommRate.Width = 120
        '
        'gvColLastKeyInBy
        '
        Me.gvColLastKeyInBy.Caption = "Last Key In By"
        Me.gvColLastKeyInBy.FieldName = "LastKeyInBy"
        Me.gvColLastKeyInBy.MinWidth = 25
        Me.gvColLastKeyInBy.Name = "gvColLastKeyInBy"
        Me.gvColLastKeyInBy.OptionsColumn.AllowEdit = False
        Me.gvColLastKeyInBy.Visible = True
        Me.gvColLastKeyInBy.VisibleIndex = 5
        Me.gvColLastKeyInBy.Width = 120
        '
        'gvColLastKeyInDate
        '
        Me.gvColLastKeyInDate.Caption = "Last Key In Date"
        Me.gvColLastKeyInDate.FieldName = "LastKeyInDate"
        Me.gvColLastKeyInDate.MinWidth = 25
        Me.gvColLastKeyInDate.Name = "gvColLastKeyInDate"
        Me.gvColLastKeyInDate.OptionsColumn.AllowEdit = False
        Me.gvColLastKeyInDate.Visible = True
        Me.gvColLastKeyInDate.VisibleIndex = 6
        Me.gvColLastKeyInDate.Width = 120
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Location = New System.Drawing.Point(0, 191)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(1025, 453)
        Me.Grid_Data.TabIndex = 9
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(59, 60)
        Me.PicLogo.TabIndex = 12
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 34)
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(237, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Commission Rates by Category and Rank"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(188, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Commission Chart CALSAVO"
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1025, 65)
        Me.pHeader.TabIndex = 25
        '
        'PanelControl1
        Me.PanelControl1.Controls.Add(Me.btnList)
        Me.PanelControl1.Controls.Add(Me.BtnSave)
        Me.PanelControl1.Controls.Add(Me.btnGenerate)
        Me.PanelControl1.Controls.Add(Me.CmbFundCommCat)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.CmbAgentCommCat)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.CmbAccountCat)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 92)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1025, 99)
        Me.PanelControl1.TabIndex = 31
        '
        'CmbFundCommCat
        '
        Me.CmbFundCommCat.Location = New System.Drawing.Point(184, 12)
        Me.CmbFundCommCat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbFundCommCat.Name = "CmbFundCommCat"
        Me.CmbFundCommCat.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbFundCommCat.Properties.Appearance.Options.UseBackColor = True
        Me.CmbFundCommCat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbFundCommCat.Properties.DropDownRows = 8
        Me.CmbFundCommCat.Properties.NullText = ""
        Me.CmbFundCommCat.Properties.PopupWidth = 408
        Me.CmbFundCommCat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbFundCommCat.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem1.Text = "Fund Commission Category"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Please Select Fund Commission Category"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.CmbFundCommCat.SuperTip = SuperToolTip1
        Me.CmbFundCommCat.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 15)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl1.TabIndex = 50
        Me.LabelControl1.Text = "Fund Comm. Category:"
        '
        'CmbAgentCommCat
        '
        Me.CmbAgentCommCat.Location = New System.Drawing.Point(184, 38)
        Me.CmbAgentCommCat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgentCommCat.Name = "CmbAgentCommCat"
        Me.CmbAgentCommCat.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbAgentCommCat.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentCommCat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAgentCommCat.Properties.DropDownRows = 8
        Me.CmbAgentCommCat.Properties.NullText = ""
        Me.CmbAgentCommCat.Properties.PopupWidth = 408
        Me.CmbAgentCommCat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentCommCat.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem2.Text = "Agent Commission Category"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Please Select Agent Commission Category (ALL for every one)"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.CmbAgentCommCat.SuperTip = SuperToolTip2
        Me.CmbAgentCommCat.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(27, 41)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl2.TabIndex = 51
        Me.LabelControl2.Text = "Agent Comm. Category:"
        '
        'CmbAccountCat
        '
        Me.CmbAccountCat.Location = New System.Drawing.Point(184, 65)
        Me.CmbAccountCat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAccountCat.Name = "CmbAccountCat"
        Me.CmbAccountCat.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbAccountCat.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAccountCat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAccountCat.Properties.DropDownRows = 8
        Me.CmbAccountCat.Properties.NullText = ""
        Me.CmbAccountCat.Properties.PopupWidth = 408
        Me.CmbAccountCat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAccountCat.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem3.Text = "Account Category"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Please Select Account Category (ALL for every one)"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.CmbAccountCat.SuperTip = SuperToolTip3
        Me.CmbAccountCat.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(27, 68)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl3.TabIndex = 52
        Me.LabelControl3.Text = "Account Category:"
        '
        'btnList
        '
        Me.btnList.ImageOptions.Image = My.Resources.Resources.Fendaren_ListAll
        Me.btnList.Location = New System.Drawing.Point(362, 44)
        Me.btnList.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(118, 43)
        ToolTipTitleItem4.Text = "List Commission Chart"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Click to List the Commission Chart by Choosen Criterias"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnList.SuperTip = SuperToolTip4
        Me.btnList.TabIndex = 6
        Me.btnList.Text = "List"
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(486, 44)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(118, 43)
        ToolTipTitleItem5.Text = "Save Commission Rates"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Save the Commission Rates changed in the grid"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.BtnSave.SuperTip = SuperToolTip5
        Me.BtnSave.TabIndex = 7
        Me.BtnSave.Text = "Save"
        '
        'btnGenerate
        '
        Me.btnGenerate.ImageOptions.Image = My.Resources.Resources.Fendaren_Process
        Me.btnGenerate.Location = New System.Drawing.Point(610, 44)
        Me.btnGenerate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(118, 43)
        ToolTipTitleItem6.Text = "Generate Commission Chart"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Add the missing rows for every category and rank"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnGenerate.SuperTip = SuperToolTip6
        Me.btnGenerate.TabIndex = 8
        Me.btnGenerate.Text = "Generate"
        '
        'UcHomeCALSAVOCommissionChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeCALSAVOCommissionChart"
        Me.Size = New System.Drawing.Size(1025, 644)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.CmbFundCommCat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentCommCat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAccountCat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnExcel As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BtnRefresh As ToolStripButton
    Friend WithEvents ToolStrip As ToolStrip
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvColFundComCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentComCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccountCAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColRank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCommRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColLastKeyInBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColLastKeyInDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pHeader As Panel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CmbFundCommCat As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentCommCat As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAccountCat As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGenerate As DevExpress.XtraEditors.SimpleButton
End Class
