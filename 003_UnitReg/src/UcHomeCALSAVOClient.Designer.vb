<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeCALSAVOClient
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
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColClientCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColFirstname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColICNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColKeyInDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColKeyInBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TxtSearch = New DevExpress.XtraEditors.TextEdit()
        Me.LblSearchLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.BtnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnExcel = New System.Windows.Forms.ToolStripButton()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(1100, 65)
        Me.pHeader.TabIndex = 12
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(60, 60)
        Me.PicLogo.TabIndex = 12
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 35)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(199, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Client Details Maintenance Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(73, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Client CALSAVO"
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(487, 66)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(100, 23)
        Me.BtnSearch.TabIndex = 22
        Me.BtnSearch.Text = "Search"
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.Location = New System.Drawing.Point(0, 90)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(1100, 510)
        Me.Grid_Data.TabIndex = 24
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColClientCode, Me.gvColDesc, Me.gvColFirstname, Me.gvColICNumber, Me.gvColKeyInDate, Me.gvColKeyInBy})
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'gvColClientCode
        '
        Me.gvColClientCode.Caption = "Client Code"
        Me.gvColClientCode.FieldName = "qClientCode"
        Me.gvColClientCode.Name = "gvColClientCode"
        Me.gvColClientCode.Visible = True
        Me.gvColClientCode.VisibleIndex = 0
        '
        'gvColDesc
        '
        Me.gvColDesc.Caption = "Surname"
        Me.gvColDesc.FieldName = "Surname"
        Me.gvColDesc.Name = "gvColDesc"
        Me.gvColDesc.Visible = True
        Me.gvColDesc.VisibleIndex = 1
        '
        'gvColFirstname
        '
        Me.gvColFirstname.Caption = "First Name"
        Me.gvColFirstname.FieldName = "Firstname"
        Me.gvColFirstname.Name = "gvColFirstname"
        Me.gvColFirstname.Visible = True
        Me.gvColFirstname.VisibleIndex = 2
        '
        'gvColICNumber
        '
        Me.gvColICNumber.Caption = "IC Number"
        Me.gvColICNumber.FieldName = "ICNumber"
        Me.gvColICNumber.Name = "gvColICNumber"
        Me.gvColICNumber.Visible = True
        Me.gvColICNumber.VisibleIndex = 3
        '
        'gvColKeyInDate
        '
        Me.gvColKeyInDate.Caption = "Last Key In Date"
        Me.gvColKeyInDate.FieldName = "LastKeyInDate"
        Me.gvColKeyInDate.Name = "gvColKeyInDate"
        Me.gvColKeyInDate.Visible = True
        Me.gvColKeyInDate.VisibleIndex = 4
        '
        'gvColKeyInBy
        '
        Me.gvColKeyInBy.Caption = "Last Key In By"
        Me.gvColKeyInBy.FieldName = "LastKeyInBy"
        Me.gvColKeyInBy.Name = "gvColKeyInBy"
        Me.gvColKeyInBy.Visible = True
        Me.gvColKeyInBy.VisibleIndex = 5
        '
        'TxtSearch
        '
        Me.TxtSearch.Location = New System.Drawing.Point(281, 66)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSearch.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSearch.Size = New System.Drawing.Size(200, 22)
        Me.TxtSearch.TabIndex = 21
        '
        'LblSearchLabel
        '
        Me.LblSearchLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LblSearchLabel.Location = New System.Drawing.Point(200, 68)
        Me.LblSearchLabel.Name = "LblSearchLabel"
        Me.LblSearchLabel.Size = New System.Drawing.Size(72, 16)
        Me.LblSearchLabel.TabIndex = 20
        Me.LblSearchLabel.Text = "Search CALSAVO:"
        '
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNew, Me.ToolStripSeparator2, Me.BtnRefresh, Me.ToolStripSeparator1, Me.BtnEdit, Me.BtnDelete, Me.ToolStripSeparator3, Me.BtnExcel})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 65)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(1100, 25)
        Me.ToolStrip.TabIndex = 23
        Me.ToolStrip.Text = "ToolStrip"
        '
        'BtnNew
        '
        Me.BtnNew.Image = My.Resources.Fendaren_Add
        Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(23, 22)
        Me.BtnNew.ToolTipText = "New Record"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BtnRefresh
        '
        Me.BtnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnRefresh.Image = My.Resources.Fendaren_Refresh_S
        Me.BtnRefresh.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(23, 22)
        Me.BtnRefresh.ToolTipText = "Click To Refresh Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BtnEdit
        '
        Me.BtnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnEdit.Image = My.Resources.Fendaren_Edit_S
        Me.BtnEdit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(23, 22)
        Me.BtnEdit.ToolTipText = "Edit Selected Record"
        '
        'BtnDelete
        '
        Me.BtnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDelete.Image = My.Resources.Fendaren_Delete_S
        Me.BtnDelete.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(23, 22)
        Me.BtnDelete.ToolTipText = "Delete Selected Record"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BtnExcel
        '
        Me.BtnExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnExcel.Image = My.Resources.Fendaren_Excel_S
        Me.BtnExcel.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(23, 22)
        Me.BtnExcel.ToolTipText = "Export Data To Excel"
        '
        'UcHomeCALSAVOClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.TxtSearch)
        Me.Controls.Add(Me.LblSearchLabel)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeCALSAVOClient"
        Me.Size = New System.Drawing.Size(1100, 600)
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColClientCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColFirstname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColICNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColKeyInDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColKeyInBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TxtSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblSearchLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnExcel As System.Windows.Forms.ToolStripButton
End Class
