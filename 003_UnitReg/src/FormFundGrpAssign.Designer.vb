<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFundGrpAssign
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFundGrpAssign))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.grpFund = New DevExpress.XtraEditors.GroupControl()
        Me.LblFundGrpCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.gcFundListSelected = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFundSelected = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btnFundRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFundAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.gcFundList = New DevExpress.XtraGrid.GridControl()
        Me.GridViewFund = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColFundGrpCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvcolFundGrpName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grpFund, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFund.SuspendLayout()
        CType(Me.gcFundListSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFundSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.gcFundList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFund, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpFund
        '
        Me.grpFund.Controls.Add(Me.LblFundGrpCode)
        Me.grpFund.Controls.Add(Me.LblCode)
        Me.grpFund.Controls.Add(Me.gcFundListSelected)
        Me.grpFund.Controls.Add(Me.PanelControl5)
        Me.grpFund.Controls.Add(Me.gcFundList)
        Me.grpFund.Controls.Add(Me.PanelControl2)
        Me.grpFund.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpFund.Location = New System.Drawing.Point(0, 0)
        Me.grpFund.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpFund.Name = "grpFund"
        Me.grpFund.Size = New System.Drawing.Size(1009, 553)
        Me.grpFund.TabIndex = 1
        Me.grpFund.Text = "-"
        '
        'LblFundGrpCode
        '
        Me.LblFundGrpCode.Appearance.Font = New System.Drawing.Font("Tahoma", 8.5!, System.Drawing.FontStyle.Bold)
        Me.LblFundGrpCode.Appearance.Options.UseFont = True
        Me.LblFundGrpCode.Location = New System.Drawing.Point(145, 6)
        Me.LblFundGrpCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblFundGrpCode.Name = "LblFundGrpCode"
        Me.LblFundGrpCode.Size = New System.Drawing.Size(0, 17)
        Me.LblFundGrpCode.TabIndex = 24
        '
        'LblCode
        '
        Me.LblCode.Appearance.Font = New System.Drawing.Font("Tahoma", 8.5!, System.Drawing.FontStyle.Bold)
        Me.LblCode.Appearance.Options.UseFont = True
        Me.LblCode.Location = New System.Drawing.Point(12, 6)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(127, 17)
        Me.LblCode.TabIndex = 23
        Me.LblCode.Text = "Fund Group Code:"
        '
        'gcFundListSelected
        '
        Me.gcFundListSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFundListSelected.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcFundListSelected.Location = New System.Drawing.Point(556, 55)
        Me.gcFundListSelected.MainView = Me.GridViewFundSelected
        Me.gcFundListSelected.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcFundListSelected.Name = "gcFundListSelected"
        Me.gcFundListSelected.Size = New System.Drawing.Size(451, 496)
        Me.gcFundListSelected.TabIndex = 3
        Me.gcFundListSelected.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFundSelected, Me.GridView3})
        '
        'GridViewFundSelected
        '
        Me.GridViewFundSelected.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1})
        Me.GridViewFundSelected.DetailHeight = 431
        Me.GridViewFundSelected.GridControl = Me.gcFundListSelected
        Me.GridViewFundSelected.Name = "GridViewFundSelected"
        Me.GridViewFundSelected.OptionsBehavior.Editable = False
        Me.GridViewFundSelected.OptionsCustomization.AllowGroup = False
        Me.GridViewFundSelected.OptionsFind.AlwaysVisible = True
        Me.GridViewFundSelected.OptionsView.ShowGroupPanel = False
        Me.GridViewFundSelected.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Fund Code"
        Me.GridColumn1.FieldName = "qFundCode"
        Me.GridColumn1.MinWidth = 23
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 87
        '
        'GridView3
        '
        Me.GridView3.DetailHeight = 431
        Me.GridView3.GridControl = Me.gcFundListSelected
        Me.GridView3.Name = "GridView3"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.btnFundRemove)
        Me.PanelControl5.Controls.Add(Me.btnFundAdd)
        Me.PanelControl5.Controls.Add(Me.BtnSave)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(459, 55)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(97, 496)
        Me.PanelControl5.TabIndex = 22
        '
        'btnFundRemove
        '
        Me.btnFundRemove.ImageOptions.Image = CType(resources.GetObject("btnFundRemove.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFundRemove.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.btnFundRemove.Location = New System.Drawing.Point(5, 220)
        Me.btnFundRemove.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnFundRemove.Name = "btnFundRemove"
        Me.btnFundRemove.Size = New System.Drawing.Size(85, 49)
        ToolTipTitleItem1.Text = "Remove"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Remove Fund Group from List"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnFundRemove.SuperTip = SuperToolTip1
        Me.btnFundRemove.TabIndex = 1
        Me.btnFundRemove.Text = "ight"
        '
        'btnFundAdd
        '
        Me.btnFundAdd.ImageOptions.Image = CType(resources.GetObject("btnFundAdd.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFundAdd.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.btnFundAdd.Location = New System.Drawing.Point(5, 163)
        Me.btnFundAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnFundAdd.Name = "btnFundAdd"
        Me.btnFundAdd.Size = New System.Drawing.Size(85, 49)
        ToolTipTitleItem2.Text = "Add"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Add Fund Group to List"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnFundAdd.SuperTip = SuperToolTip2
        Me.btnFundAdd.TabIndex = 0
        Me.btnFundAdd.Text = "ight"
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(5, 440)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(86, 47)
        Me.BtnSave.TabIndex = 6
        Me.BtnSave.Text = "Save"
        '
        'gcFundList
        '
        Me.gcFundList.Dock = System.Windows.Forms.DockStyle.Left
        Me.gcFundList.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcFundList.Location = New System.Drawing.Point(2, 55)
        Me.gcFundList.MainView = Me.GridViewFund
        Me.gcFundList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcFundList.Name = "gcFundList"
        Me.gcFundList.Size = New System.Drawing.Size(457, 496)
        Me.gcFundList.TabIndex = 2
        Me.gcFundList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFund, Me.GridView2})
        '
        'GridViewFund
        '
        Me.GridViewFund.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColFundGrpCode, Me.gvcolFundGrpName})
        Me.GridViewFund.DetailHeight = 431
        Me.GridViewFund.GridControl = Me.gcFundList
        Me.GridViewFund.Name = "GridViewFund"
        Me.GridViewFund.OptionsBehavior.Editable = False
        Me.GridViewFund.OptionsCustomization.AllowGroup = False
        Me.GridViewFund.OptionsFind.AlwaysVisible = True
        Me.GridViewFund.OptionsView.ColumnAutoWidth = False
        Me.GridViewFund.OptionsView.ShowGroupPanel = False
        Me.GridViewFund.OptionsView.ShowIndicator = False
        '
        'gvColFundGrpCode
        '
        Me.gvColFundGrpCode.Caption = "Fund Code"
        Me.gvColFundGrpCode.FieldName = "qFundCode"
        Me.gvColFundGrpCode.MinWidth = 23
        Me.gvColFundGrpCode.Name = "gvColFundGrpCode"
        Me.gvColFundGrpCode.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvColFundGrpCode.Visible = True
        Me.gvColFundGrpCode.VisibleIndex = 0
        Me.gvColFundGrpCode.Width = 114
        '
        'gvcolFundGrpName
        '
        Me.gvcolFundGrpName.Caption = "Fund Name"
        Me.gvcolFundGrpName.FieldName = "FundName"
        Me.gvcolFundGrpName.MinWidth = 23
        Me.gvcolFundGrpName.Name = "gvcolFundGrpName"
        Me.gvcolFundGrpName.OptionsColumn.AllowFocus = False
        Me.gvcolFundGrpName.Visible = True
        Me.gvcolFundGrpName.VisibleIndex = 1
        Me.gvcolFundGrpName.Width = 87
        '
        'GridView2
        '
        Me.GridView2.DetailHeight = 431
        Me.GridView2.GridControl = Me.gcFundList
        Me.GridView2.Name = "GridView2"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 28)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1005, 27)
        Me.PanelControl2.TabIndex = 20
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(6, 6)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(118, 17)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "Available Fund(s)"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(554, 6)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(174, 17)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Current Selected Fund(s)"
        '
        'FormFundGrpAssign
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1009, 553)
        Me.Controls.Add(Me.grpFund)
        Me.IconOptions.Image = My.Resources.Resources.Fendaren_Background
        Me.Name = "FormFundGrpAssign"
        Me.Text = "Fund Group Assign"
        CType(Me.grpFund, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFund.ResumeLayout(False)
        Me.grpFund.PerformLayout()
        CType(Me.gcFundListSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFundSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.gcFundList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFund, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpFund As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcFundListSelected As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFundSelected As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnFundRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFundAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcFundList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFund As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColFundGrpCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvcolFundGrpName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblFundGrpCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
End Class
