<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeCALSAVOEmailSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcHomeCALSAVOEmailSetting))
        Me.BtnExcel = New System.Windows.Forms.ToolStripButton()
        Me.BtnDelete = New System.Windows.Forms.ToolStripButton()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.gvColEmailFilePath = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColEmailLine5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvCoEmailLine4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColEmailLine3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColEmailLine2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColEmailLine1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColClientAccName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColEmailSettingID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.ToolStrip.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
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
        'BtnDelete
        '
        Me.BtnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDelete.Image = My.Resources.Resources.Fendaren_Delete_S
        Me.BtnDelete.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(29, 24)
        Me.BtnDelete.ToolTipText = "Delete Selected Record"
        '
        'BtnEdit
        '
        Me.BtnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnEdit.Image = My.Resources.Resources.Fendaren_Edit_S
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
        Me.BtnRefresh.Image = My.Resources.Resources.Fendaren_Refresh_S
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
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNew, Me.ToolStripSeparator2, Me.BtnRefresh, Me.ToolStripSeparator1, Me.BtnEdit, Me.BtnDelete, Me.ToolStripSeparator3, Me.BtnExcel})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 65)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(1054, 27)
        Me.ToolStrip.TabIndex = 29
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'gvColEmailFilePath
        '
        Me.gvColEmailFilePath.Caption = "Email File Path"
        Me.gvColEmailFilePath.FieldName = "EmailFilePath"
        Me.gvColEmailFilePath.MinWidth = 23
        Me.gvColEmailFilePath.Name = "gvColEmailFilePath"
        Me.gvColEmailFilePath.Visible = True
        Me.gvColEmailFilePath.VisibleIndex = 7
        Me.gvColEmailFilePath.Width = 87
        '
        'gvColEmailLine5
        '
        Me.gvColEmailLine5.Caption = "Email Line 5"
        Me.gvColEmailLine5.FieldName = "EmailLine5"
        Me.gvColEmailLine5.MinWidth = 23
        Me.gvColEmailLine5.Name = "gvColEmailLine5"
        Me.gvColEmailLine5.Visible = True
        Me.gvColEmailLine5.VisibleIndex = 6
        Me.gvColEmailLine5.Width = 87
        '
        'gvCoEmailLine4
        '
        Me.gvCoEmailLine4.Caption = "Email Line 4"
        Me.gvCoEmailLine4.FieldName = "EmailLine4"
        Me.gvCoEmailLine4.MinWidth = 23
        Me.gvCoEmailLine4.Name = "gvCoEmailLine4"
        Me.gvCoEmailLine4.Visible = True
        Me.gvCoEmailLine4.VisibleIndex = 5
        Me.gvCoEmailLine4.Width = 87
        '
        'gvColEmailLine3
        '
        Me.gvColEmailLine3.Caption = "Email Line 3"
        Me.gvColEmailLine3.FieldName = "EmailLine3"
        Me.gvColEmailLine3.MinWidth = 23
        Me.gvColEmailLine3.Name = "gvColEmailLine3"
        Me.gvColEmailLine3.Visible = True
        Me.gvColEmailLine3.VisibleIndex = 4
        Me.gvColEmailLine3.Width = 87
        '
        'gvColEmailLine2
        '
        Me.gvColEmailLine2.Caption = "Email Line 2"
        Me.gvColEmailLine2.FieldName = "EmailLine2"
        Me.gvColEmailLine2.MinWidth = 23
        Me.gvColEmailLine2.Name = "gvColEmailLine2"
        Me.gvColEmailLine2.Visible = True
        Me.gvColEmailLine2.VisibleIndex = 3
        Me.gvColEmailLine2.Width = 87
        '
        'gvColEmailLine1
        '
        Me.gvColEmailLine1.Caption = "Email Line 1"
        Me.gvColEmailLine1.FieldName = "EmailLine1"
        Me.gvColEmailLine1.MinWidth = 23
        Me.gvColEmailLine1.Name = "gvColEmailLine1"
        Me.gvColEmailLine1.Visible = True
        Me.gvColEmailLine1.VisibleIndex = 2
        Me.gvColEmailLine1.Width = 87
        '
        'gvColClientAccName
        '
        Me.gvColClientAccName.Caption = "Email Subject"
        Me.gvColClientAccName.FieldName = "EmailSubject"
        Me.gvColClientAccName.MinWidth = 23
        Me.gvColClientAccName.Name = "gvColClientAccName"
        Me.gvColClientAccName.Visible = True
        Me.gvColClientAccName.VisibleIndex = 1
        Me.gvColClientAccName.Width = 87
        '
        'gvColEmailSettingID
        '
        Me.gvColEmailSettingID.Caption = "ID"
        Me.gvColEmailSettingID.FieldName = "qEmailSettingID"
        Me.gvColEmailSettingID.MinWidth = 23
        Me.gvColEmailSettingID.Name = "gvColEmailSettingID"
        Me.gvColEmailSettingID.Visible = True
        Me.gvColEmailSettingID.VisibleIndex = 0
        Me.gvColEmailSettingID.Width = 87
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 4.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColEmailSettingID, Me.gvColClientAccName, Me.gvColEmailLine1, Me.gvColEmailLine2, Me.gvColEmailLine3, Me.gvCoEmailLine4, Me.gvColEmailLine5, Me.gvColEmailFilePath})
        Me.GridView1.DetailHeight = 431
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'Grid_Data
        '
        Me.Grid_Data.Cursor = System.Windows.Forms.Cursors.Default
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Location = New System.Drawing.Point(0, 65)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(1054, 672)
        Me.Grid_Data.TabIndex = 30
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(486, 66)
        Me.BtnSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(100, 23)
        Me.BtnSearch.TabIndex = 28
        Me.BtnSearch.Text = "Search"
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
        Me.PicLogo.TabIndex = 16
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
        Me.LblHeaderDesc.Size = New System.Drawing.Size(298, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Email Format Setting Details Maintenance Screen"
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
        Me.LblHeader.Size = New System.Drawing.Size(208, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Email Format Setting CALSAVO"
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
        Me.pHeader.Size = New System.Drawing.Size(1054, 65)
        Me.pHeader.TabIndex = 25
        '
        'UcHomeCALSAVOEmailSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeCALSAVOEmailSetting"
        Me.Size = New System.Drawing.Size(1054, 737)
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
    Friend WithEvents BtnExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents gvColEmailFilePath As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEmailLine5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvCoEmailLine4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEmailLine3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEmailLine2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEmailLine1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColClientAccName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEmailSettingID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pHeader As System.Windows.Forms.Panel

End Class
