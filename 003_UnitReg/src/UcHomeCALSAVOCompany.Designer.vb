<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeCALSAVOCompany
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcHomeCALSAVOCompany))
        Me.LblSearch = New DevExpress.XtraEditors.LabelControl()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnDelete = New System.Windows.Forms.ToolStripButton()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.TxtSearch = New DevExpress.XtraEditors.TextEdit()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BtnExcel = New System.Windows.Forms.ToolStripButton()
        Me.gvColKeyInBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColKeyInDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCompanyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCompanyName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCompanyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pHeader = New System.Windows.Forms.Panel()
        CType(Me.TxtSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblSearch
        '
        Me.LblSearch.Location = New System.Drawing.Point(204, 73)
        Me.LblSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSearch.Name = "LblSearch"
        Me.LblSearch.Size = New System.Drawing.Size(72, 16)
        Me.LblSearch.TabIndex = 31
        Me.LblSearch.Text = "Search CALSAVO:"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'BtnDelete
        '
        Me.BtnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDelete.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Delete_S
        Me.BtnDelete.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(29, 24)
        Me.BtnDelete.ToolTipText = "Delete Selected Record"
        '
        'BtnEdit
        '
        Me.BtnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnEdit.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Edit_S
        Me.BtnEdit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(29, 24)
        Me.BtnEdit.ToolTipText = "Edit Selected Record"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BtnRefresh
        '
        Me.BtnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnRefresh.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Refresh_S
        Me.BtnRefresh.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(29, 24)
        Me.BtnRefresh.ToolTipText = "Click To Refresh Data"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'BtnNew
        '
        Me.BtnNew.Image = CType(resources.GetObject("BtnNew.Image"), System.Drawing.Image)
        Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(29, 24)
        Me.BtnNew.ToolTipText = "New Record"
        '
        'TxtSearch
        '
        Me.TxtSearch.Location = New System.Drawing.Point(280, 69)
        Me.TxtSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSearch.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSearch.Size = New System.Drawing.Size(199, 22)
        Me.TxtSearch.TabIndex = 27
        '
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNew, Me.ToolStripSeparator2, Me.BtnRefresh, Me.ToolStripSeparator1, Me.BtnEdit, Me.BtnDelete, Me.ToolStripSeparator3, Me.BtnExcel})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 65)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(1144, 27)
        Me.ToolStrip.TabIndex = 29
        Me.ToolStrip.Text = "ToolStrip"
        '
        'BtnExcel
        '
        Me.BtnExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnExcel.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Excel_S
        Me.BtnExcel.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(29, 24)
        Me.BtnExcel.ToolTipText = "Export Data To Excel"
        '
        'gvColKeyInBy
        '
        Me.gvColKeyInBy.Caption = "Key In By"
        Me.gvColKeyInBy.FieldName = "KeyInBy"
        Me.gvColKeyInBy.Name = "gvColKeyInBy"
        Me.gvColKeyInBy.Visible = True
        Me.gvColKeyInBy.VisibleIndex = 6
        '
        'gvColKeyInDate
        '
        Me.gvColKeyInDate.Caption = "Key In Date"
        Me.gvColKeyInDate.FieldName = "KeyInDate"
        Me.gvColKeyInDate.Name = "gvColKeyInDate"
        Me.gvColKeyInDate.Visible = True
        Me.gvColKeyInDate.VisibleIndex = 5
        '
        'gvColTel
        '
        Me.gvColTel.Caption = "Tel"
        Me.gvColTel.FieldName = "Tel"
        Me.gvColTel.Name = "gvColTel"
        Me.gvColTel.Visible = True
        Me.gvColTel.VisibleIndex = 4
        '
        'gvColAddress
        '
        Me.gvColAddress.Caption = "Address"
        Me.gvColAddress.FieldName = "Address"
        Me.gvColAddress.Name = "gvColAddress"
        Me.gvColAddress.Visible = True
        Me.gvColAddress.VisibleIndex = 3
        '
        'gvColCompanyCode
        '
        Me.gvColCompanyCode.Caption = "Company Code"
        Me.gvColCompanyCode.FieldName = "CompanyCode"
        Me.gvColCompanyCode.Name = "gvColCompanyCode"
        Me.gvColCompanyCode.Visible = True
        Me.gvColCompanyCode.VisibleIndex = 1
        '
        'gvColCompanyName
        '
        Me.gvColCompanyName.Caption = "Company Name"
        Me.gvColCompanyName.FieldName = "CompanyName"
        Me.gvColCompanyName.MinWidth = 23
        Me.gvColCompanyName.Name = "gvColCompanyName"
        Me.gvColCompanyName.Visible = True
        Me.gvColCompanyName.VisibleIndex = 2
        '
        'gvColCompanyID
        '
        Me.gvColCompanyID.Caption = "Company ID"
        Me.gvColCompanyID.FieldName = "qCompanyID"
        Me.gvColCompanyID.Name = "gvColCompanyID"
        Me.gvColCompanyID.Visible = True
        Me.gvColCompanyID.VisibleIndex = 0
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColCompanyID, Me.gvColCompanyCode, Me.gvColCompanyName, Me.gvColAddress, Me.gvColTel, Me.gvColKeyInDate, Me.gvColKeyInBy})
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Location = New System.Drawing.Point(0, 92)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(1144, 544)
        Me.Grid_Data.TabIndex = 30
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(486, 70)
        Me.BtnSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(100, 23)
        Me.BtnSearch.TabIndex = 28
        Me.BtnSearch.Text = "Search"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = Global.UnitReg.My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(59, 60)
        Me.PicLogo.TabIndex = 5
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
        Me.LblHeaderDesc.Size = New System.Drawing.Size(232, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Company Details Maintenance Screen"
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
        Me.LblHeader.Size = New System.Drawing.Size(117, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Company CALSAVO"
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
        Me.pHeader.Size = New System.Drawing.Size(1144, 65)
        Me.pHeader.TabIndex = 26
        '
        'UcHomeCALSAVOCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.LblSearch)
        Me.Controls.Add(Me.TxtSearch)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeCALSAVOCompany"
        Me.Size = New System.Drawing.Size(1144, 636)
        CType(Me.TxtSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BtnDelete As ToolStripButton
    Friend WithEvents BtnEdit As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BtnRefresh As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BtnNew As ToolStripButton
    Friend WithEvents TxtSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolStrip As ToolStrip
    Friend WithEvents BtnExcel As ToolStripButton
    Friend WithEvents gvColKeyInBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColKeyInDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCompanyCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCompanyName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCompanyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pHeader As Panel
End Class
