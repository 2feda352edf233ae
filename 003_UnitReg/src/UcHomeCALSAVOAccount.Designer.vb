<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeCALSAVOAccount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcHomeCALSAVOAccount))
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColClientCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccountCAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccountName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColOriAccCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCompanyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColJoint = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColWholesale = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColEPFFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColLastKeyInDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColLastKeyInBy = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.BtnDuplicate = New System.Windows.Forms.ToolStripButton()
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
        Me.pHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(943, 53)
        Me.pHeader.TabIndex = 11
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(43, 1)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(51, 49)
        Me.PicLogo.TabIndex = 12
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(107, 28)
        Me.LblHeaderDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(211, 15)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Account Static Details Maintenance Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(107, 4)
        Me.LblHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(126, 21)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Account Static CALSAVO"
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(417, 58)
        Me.BtnSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(86, 19)
        Me.BtnSearch.TabIndex = 22
        Me.BtnSearch.Text = "Search"
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Location = New System.Drawing.Point(0, 80)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(943, 408)
        Me.Grid_Data.TabIndex = 24
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColAccountCode, Me.gvColClientCode, Me.gvColAgentCode, Me.gvColAccountCAT, Me.gvColAccountName, Me.gvColOriAccCode, Me.gvColCompanyID, Me.gvColJoint, Me.gvColWholesale, Me.gvColEPFFlag, Me.gvColStatus, Me.gvColLastKeyInDate, Me.gvColLastKeyInBy})
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'gvColAccountCode
        '
        Me.gvColAccountCode.Caption = "Account Code"
        Me.gvColAccountCode.FieldName = "qAccountCode"
        Me.gvColAccountCode.Name = "gvColAccountCode"
        Me.gvColAccountCode.Visible = True
        Me.gvColAccountCode.VisibleIndex = 0
        '
        'gvColClientCode
        '
        Me.gvColClientCode.Caption = "Client Code"
        Me.gvColClientCode.FieldName = "qClientCode"
        Me.gvColClientCode.Name = "gvColClientCode"
        Me.gvColClientCode.Visible = True
        Me.gvColClientCode.VisibleIndex = 1
        '
        'gvColAgentCode
        '
        Me.gvColAgentCode.Caption = "Agent Code"
        Me.gvColAgentCode.FieldName = "qAgentCode"
        Me.gvColAgentCode.Name = "gvColAgentCode"
        Me.gvColAgentCode.Visible = True
        Me.gvColAgentCode.VisibleIndex = 2
        '
        'gvColAccountCAT
        '
        Me.gvColAccountCAT.Caption = "Account CAT"
        Me.gvColAccountCAT.FieldName = "AccountCAT"
        Me.gvColAccountCAT.Name = "gvColAccountCAT"
        Me.gvColAccountCAT.Visible = True
        Me.gvColAccountCAT.VisibleIndex = 4
        '
        'gvColAccountName
        '
        Me.gvColAccountName.Caption = "Account Name"
        Me.gvColAccountName.FieldName = "AccountName"
        Me.gvColAccountName.Name = "gvColAccountName"
        Me.gvColAccountName.Visible = True
        Me.gvColAccountName.VisibleIndex = 3
        '
        'gvColOriAccCode
        '
        Me.gvColOriAccCode.Caption = "Original Account Code"
        Me.gvColOriAccCode.FieldName = "OriAccCode"
        Me.gvColOriAccCode.Name = "gvColOriAccCode"
        Me.gvColOriAccCode.Visible = True
        Me.gvColOriAccCode.VisibleIndex = 5
        '
        'gvColCompanyID
        '
        Me.gvColCompanyID.Caption = "Company ID"
        Me.gvColCompanyID.FieldName = "qCompanyID"
        Me.gvColCompanyID.Name = "gvColCompanyID"
        Me.gvColCompanyID.Visible = True
        Me.gvColCompanyID.VisibleIndex = 6
        '
        'gvColJoint
        '
        Me.gvColJoint.Caption = "Joint Flag"
        Me.gvColJoint.FieldName = "JointFlag"
        Me.gvColJoint.Name = "gvColJoint"
        Me.gvColJoint.Visible = True
        Me.gvColJoint.VisibleIndex = 7
        '
        'gvColWholesale
        '
        Me.gvColWholesale.Caption = "Wholesale Flag"
        Me.gvColWholesale.FieldName = "WholesaleFlag"
        Me.gvColWholesale.MinWidth = 21
        Me.gvColWholesale.Name = "gvColWholesale"
        Me.gvColWholesale.Visible = True
        Me.gvColWholesale.VisibleIndex = 8
        '
        'gvColEPFFlag
        '
        Me.gvColEPFFlag.Caption = "EPF Flag"
        Me.gvColEPFFlag.FieldName = "EPFFlag"
        Me.gvColEPFFlag.Name = "gvColEPFFlag"
        Me.gvColEPFFlag.Visible = True
        Me.gvColEPFFlag.VisibleIndex = 9
        Me.gvColEPFFlag.Width = 64
        '
        'gvColStatus
        '
        Me.gvColStatus.Caption = "Status"
        Me.gvColStatus.FieldName = "Status"
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 10
        '
        'gvColLastKeyInDate
        '
        Me.gvColLastKeyInDate.Caption = "Last Key In Date"
        Me.gvColLastKeyInDate.FieldName = "LastKeyInDate"
        Me.gvColLastKeyInDate.Name = "gvColLastKeyInDate"
        Me.gvColLastKeyInDate.Visible = True
        Me.gvColLastKeyInDate.VisibleIndex = 11
        '
        'gvColLastKeyInBy
        '
        Me.gvColLastKeyInBy.Caption = "Last Key In By"
        Me.gvColLastKeyInBy.FieldName = "LastKeyInBy"
        Me.gvColLastKeyInBy.Name = "gvColLastKeyInBy"
        Me.gvColLastKeyInBy.Visible = True
        Me.gvColLastKeyInBy.VisibleIndex = 12
        '
        'TxtSearch
        '
        Me.TxtSearch.Location = New System.Drawing.Point(240, 57)
        Me.TxtSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSearch.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSearch.Size = New System.Drawing.Size(171, 20)
        Me.TxtSearch.TabIndex = 21
        '
        'LblSearchLabel
        '
        Me.LblSearchLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LblSearchLabel.Appearance.Options.UseBackColor = True
        Me.LblSearchLabel.Location = New System.Drawing.Point(174, 60)
        Me.LblSearchLabel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSearchLabel.Name = "LblSearchLabel"
        Me.LblSearchLabel.Size = New System.Drawing.Size(59, 13)
        Me.LblSearchLabel.TabIndex = 20
        Me.LblSearchLabel.Text = "Search CALSAVO:"
        '
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNew, Me.ToolStripSeparator2, Me.BtnRefresh, Me.ToolStripSeparator1, Me.BtnEdit, Me.BtnDelete, Me.ToolStripSeparator3, Me.BtnExcel, Me.BtnDuplicate})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 53)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(943, 27)
        Me.ToolStrip.TabIndex = 23
        Me.ToolStrip.Text = "ToolStrip"
        '
        'BtnNew
        '
        Me.BtnNew.Image = CType(resources.GetObject("BtnNew.Image"), System.Drawing.Image)
        Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(24, 24)
        Me.BtnNew.ToolTipText = "New Record"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'BtnRefresh
        '
        Me.BtnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnRefresh.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.BtnRefresh.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(24, 24)
        Me.BtnRefresh.ToolTipText = "Click To Refresh Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BtnEdit
        '
        Me.BtnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnEdit.Image = My.Resources.Resources.Fendaren_Edit_S
        Me.BtnEdit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(24, 24)
        Me.BtnEdit.ToolTipText = "Edit Selected Record"
        '
        'BtnDelete
        '
        Me.BtnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDelete.Image = My.Resources.Resources.Fendaren_Delete_S
        Me.BtnDelete.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(24, 24)
        Me.BtnDelete.ToolTipText = "Delete Selected Record"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'BtnExcel
        '
        Me.BtnExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnExcel.Image = My.Resources.Resources.Fendaren_Excel_S
        Me.BtnExcel.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(24, 24)
        Me.BtnExcel.ToolTipText = "Export Data To Excel"
        '
        'BtnDuplicate
        '
        Me.BtnDuplicate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDuplicate.Image = My.Resources.Resources.Fendaren_Duplicate_S
        Me.BtnDuplicate.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnDuplicate.Name = "BtnDuplicate"
        Me.BtnDuplicate.Size = New System.Drawing.Size(24, 24)
        Me.BtnDuplicate.ToolTipText = "Duplicate Selected Record"
        '
        'UcHomeCALSAVOAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.TxtSearch)
        Me.Controls.Add(Me.LblSearchLabel)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.pHeader)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UcHomeCALSAVOAccount"
        Me.Size = New System.Drawing.Size(943, 488)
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

    Friend WithEvents pHeader As Windows.Forms.Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColClientCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColJoint As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColLastKeyInDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColLastKeyInBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TxtSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblSearchLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolStrip As Windows.Forms.ToolStrip
    Friend WithEvents BtnNew As Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnRefresh As Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnEdit As Windows.Forms.ToolStripButton
    Friend WithEvents BtnDelete As Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnExcel As Windows.Forms.ToolStripButton
    Friend WithEvents gvColAccountCAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccountName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColWholesale As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEPFFlag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnDuplicate As Windows.Forms.ToolStripButton
    Friend WithEvents gvColOriAccCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCompanyID As DevExpress.XtraGrid.Columns.GridColumn
End Class
