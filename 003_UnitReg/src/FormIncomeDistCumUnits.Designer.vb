<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormIncomeDistCumUnits
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormIncomeDistCumUnits))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.gcHolDetails = New DevExpress.XtraGrid.GridControl()
        Me.gvHolDetails = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccOriAccCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccDistMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccWTHTaxFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDistNo = New DevExpress.XtraEditors.LabelControl()
        Me.lblExDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblEntitlementDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFundName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFundCode = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblEventID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.FlyoutPanelControl1 = New DevExpress.Utils.FlyoutPanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcHolDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHolDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.FlyoutPanel1)
        Me.GroupControl1.Controls.Add(Me.gcHolDetails)
        Me.GroupControl1.Controls.Add(Me.PanelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 156)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(2045, 838)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Holding Details"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(20, 22)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(470, 25)
        Me.LabelControl4.TabIndex = 41
        Me.LabelControl4.Text = "* Distribution Method: R - Reinvestment; C - Cash"
        '
        'gcHolDetails
        '
        Me.gcHolDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcHolDetails.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(5)
        Me.gcHolDetails.Location = New System.Drawing.Point(3, 45)
        Me.gcHolDetails.MainView = Me.gvHolDetails
        Me.gcHolDetails.Margin = New System.Windows.Forms.Padding(5)
        Me.gcHolDetails.Name = "gcHolDetails"
        Me.gcHolDetails.Size = New System.Drawing.Size(2039, 705)
        Me.gcHolDetails.TabIndex = 0
        Me.gcHolDetails.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHolDetails})
        '
        'gvHolDetails
        '
        Me.gvHolDetails.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccFundCode, Me.gccAccountCode, Me.gccOriAccCode, Me.gccAccName, Me.gccAgentCode, Me.gccUnit, Me.gccDistMethod, Me.gccWTHTaxFlag})
        Me.gvHolDetails.DetailHeight = 547
        Me.gvHolDetails.FixedLineWidth = 3
        Me.gvHolDetails.GridControl = Me.gcHolDetails
        Me.gvHolDetails.Name = "gvHolDetails"
        Me.gvHolDetails.OptionsBehavior.ReadOnly = True
        Me.gvHolDetails.OptionsView.ColumnAutoWidth = False
        Me.gvHolDetails.OptionsView.ShowFooter = True
        '
        'gccFundCode
        '
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "qFundCode"
        Me.gccFundCode.MinWidth = 43
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 0
        Me.gccFundCode.Width = 161
        '
        'gccAccountCode
        '
        Me.gccAccountCode.Caption = "Account Code"
        Me.gccAccountCode.FieldName = "qAccountCode"
        Me.gccAccountCode.MinWidth = 43
        Me.gccAccountCode.Name = "gccAccountCode"
        Me.gccAccountCode.Visible = True
        Me.gccAccountCode.VisibleIndex = 1
        Me.gccAccountCode.Width = 161
        '
        'gccOriAccCode
        '
        Me.gccOriAccCode.Caption = "Ori. Account Code"
        Me.gccOriAccCode.FieldName = "OriAccCode"
        Me.gccOriAccCode.MinWidth = 43
        Me.gccOriAccCode.Name = "gccOriAccCode"
        Me.gccOriAccCode.Visible = True
        Me.gccOriAccCode.VisibleIndex = 2
        Me.gccOriAccCode.Width = 161
        '
        'gccAccName
        '
        Me.gccAccName.Caption = "Account Name"
        Me.gccAccName.FieldName = "AccountName"
        Me.gccAccName.MinWidth = 43
        Me.gccAccName.Name = "gccAccName"
        Me.gccAccName.Visible = True
        Me.gccAccName.VisibleIndex = 3
        Me.gccAccName.Width = 161
        '
        'gccAgentCode
        '
        Me.gccAgentCode.Caption = "Agent Code"
        Me.gccAgentCode.FieldName = "qAgentCode"
        Me.gccAgentCode.MinWidth = 43
        Me.gccAgentCode.Name = "gccAgentCode"
        Me.gccAgentCode.Visible = True
        Me.gccAgentCode.VisibleIndex = 4
        Me.gccAgentCode.Width = 161
        '
        'gccUnit
        '
        Me.gccUnit.Caption = "Units"
        Me.gccUnit.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gccUnit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUnit.FieldName = "Units"
        Me.gccUnit.MinWidth = 43
        Me.gccUnit.Name = "gccUnit"
        Me.gccUnit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Units", "{0:n2}")})
        Me.gccUnit.Visible = True
        Me.gccUnit.VisibleIndex = 5
        Me.gccUnit.Width = 161
        '
        'gccDistMethod
        '
        Me.gccDistMethod.Caption = "Dist. Method *"
        Me.gccDistMethod.FieldName = "DistMethod"
        Me.gccDistMethod.MinWidth = 43
        Me.gccDistMethod.Name = "gccDistMethod"
        Me.gccDistMethod.Visible = True
        Me.gccDistMethod.VisibleIndex = 6
        Me.gccDistMethod.Width = 161
        '
        'gccWTHTaxFlag
        '
        Me.gccWTHTaxFlag.Caption = "WTH Tax Flag ^"
        Me.gccWTHTaxFlag.FieldName = "DistWTHTaxFlag"
        Me.gccWTHTaxFlag.MinWidth = 40
        Me.gccWTHTaxFlag.Name = "gccWTHTaxFlag"
        Me.gccWTHTaxFlag.Visible = True
        Me.gccWTHTaxFlag.VisibleIndex = 7
        Me.gccWTHTaxFlag.Width = 129
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.lblDistNo)
        Me.PanelControl1.Controls.Add(Me.lblExDate)
        Me.PanelControl1.Controls.Add(Me.lblEntitlementDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.lblFundName)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.lblFundCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.lblEventID)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnExcel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(2045, 156)
        Me.PanelControl1.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(1099, 25)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(152, 25)
        Me.LabelControl2.TabIndex = 40
        Me.LabelControl2.Text = "Distribution No.:"
        '
        'lblDistNo
        '
        Me.lblDistNo.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDistNo.Appearance.Options.UseForeColor = True
        Me.lblDistNo.Location = New System.Drawing.Point(1286, 25)
        Me.lblDistNo.Margin = New System.Windows.Forms.Padding(5)
        Me.lblDistNo.Name = "lblDistNo"
        Me.lblDistNo.Size = New System.Drawing.Size(82, 25)
        Me.lblDistNo.TabIndex = 39
        Me.lblDistNo.Text = "lblDistNo"
        '
        'lblExDate
        '
        Me.lblExDate.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblExDate.Appearance.Options.UseForeColor = True
        Me.lblExDate.Location = New System.Drawing.Point(756, 59)
        Me.lblExDate.Margin = New System.Windows.Forms.Padding(5)
        Me.lblExDate.Name = "lblExDate"
        Me.lblExDate.Size = New System.Drawing.Size(87, 25)
        Me.lblExDate.TabIndex = 38
        Me.lblExDate.Text = "lblExDate"
        '
        'lblEntitlementDate
        '
        Me.lblEntitlementDate.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEntitlementDate.Appearance.Options.UseForeColor = True
        Me.lblEntitlementDate.Location = New System.Drawing.Point(756, 25)
        Me.lblEntitlementDate.Margin = New System.Windows.Forms.Padding(5)
        Me.lblEntitlementDate.Name = "lblEntitlementDate"
        Me.lblEntitlementDate.Size = New System.Drawing.Size(172, 25)
        Me.lblEntitlementDate.TabIndex = 37
        Me.lblEntitlementDate.Text = "lblEntitlementDate"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(38, 94)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(115, 25)
        Me.LabelControl8.TabIndex = 36
        Me.LabelControl8.Text = "Fund Name:"
        '
        'lblFundName
        '
        Me.lblFundName.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFundName.Appearance.Options.UseForeColor = True
        Me.lblFundName.Location = New System.Drawing.Point(213, 94)
        Me.lblFundName.Margin = New System.Windows.Forms.Padding(5)
        Me.lblFundName.Name = "lblFundName"
        Me.lblFundName.Size = New System.Drawing.Size(123, 25)
        Me.lblFundName.TabIndex = 35
        Me.lblFundName.Text = "lblFundName"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(559, 59)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(79, 25)
        Me.LabelControl6.TabIndex = 34
        Me.LabelControl6.Text = "Ex Date:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(559, 25)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(164, 25)
        Me.LabelControl5.TabIndex = 33
        Me.LabelControl5.Text = "Entitlement Date:"
        '
        'lblFundCode
        '
        Me.lblFundCode.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblFundCode.Appearance.Options.UseForeColor = True
        Me.lblFundCode.Location = New System.Drawing.Point(213, 59)
        Me.lblFundCode.Margin = New System.Windows.Forms.Padding(5)
        Me.lblFundCode.Name = "lblFundCode"
        Me.lblFundCode.Size = New System.Drawing.Size(116, 25)
        Me.lblFundCode.TabIndex = 32
        Me.lblFundCode.Text = "lblFundCode"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(38, 59)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(108, 25)
        Me.LabelControl3.TabIndex = 31
        Me.LabelControl3.Text = "Fund Code:"
        '
        'lblEventID
        '
        Me.lblEventID.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblEventID.Appearance.Options.UseForeColor = True
        Me.lblEventID.Location = New System.Drawing.Point(213, 25)
        Me.lblEventID.Margin = New System.Windows.Forms.Padding(5)
        Me.lblEventID.Name = "lblEventID"
        Me.lblEventID.Size = New System.Drawing.Size(96, 25)
        Me.lblEventID.TabIndex = 30
        Me.lblEventID.Text = "lblEventID"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(38, 25)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(88, 25)
        Me.LabelControl1.TabIndex = 29
        Me.LabelControl1.Text = "Event ID:"
        '
        'btnExcel
        '
        Me.btnExcel.ImageOptions.Image = CType(resources.GetObject("btnExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExcel.Location = New System.Drawing.Point(1743, 34)
        Me.btnExcel.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(231, 84)
        ToolTipTitleItem1.Text = "Excel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Click Here to Export to Excel"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnExcel.SuperTip = SuperToolTip1
        Me.btnExcel.TabIndex = 28
        Me.btnExcel.Text = "Export to Excel"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(20, 52)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(503, 25)
        Me.LabelControl7.TabIndex = 42
        Me.LabelControl7.Text = "^ Withholding Tax Flag: 0 - Non-Taxable; 1 - Taxable"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.FlyoutPanelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Size = New System.Drawing.Size(150, 150)
        Me.FlyoutPanel1.TabIndex = 43
        '
        'FlyoutPanelControl1
        '
        Me.FlyoutPanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlyoutPanelControl1.FlyoutPanel = Me.FlyoutPanel1
        Me.FlyoutPanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.FlyoutPanelControl1.Name = "FlyoutPanelControl1"
        Me.FlyoutPanelControl1.Size = New System.Drawing.Size(150, 150)
        Me.FlyoutPanelControl1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(3, 750)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(2039, 85)
        Me.PanelControl2.TabIndex = 44
        '
        'FormIncomeDistCumUnits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2045, 994)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "FormIncomeDistCumUnits"
        Me.Text = "FormIncomeDistCumUnits"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.gcHolDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHolDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.FlyoutPanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcHolDetails As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHolDetails As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFundCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEventID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblExDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEntitlementDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFundName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDistNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccOriAccCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccDistMethod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gccWTHTaxFlag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents FlyoutPanelControl1 As DevExpress.Utils.FlyoutPanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
End Class
