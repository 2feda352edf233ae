<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeCALSAVOTrailerComm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcHomeCALSAVOTrailerComm))
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColFundComCat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentComCat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColBaseFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTrailerRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColThreshold = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColThTrailerRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColKeyInDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColKeyInBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTrailerComType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.BtnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnExcel = New System.Windows.Forms.ToolStripButton()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtSearch = New DevExpress.XtraEditors.TextEdit()
        Me.LblSearchLabel = New DevExpress.XtraEditors.LabelControl()
        Me.gvColEffectiveDate = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip.SuspendLayout()
        Me.pHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.Location = New System.Drawing.Point(0, 92)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(817, 447)
        Me.Grid_Data.TabIndex = 28
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColEffectiveDate, Me.gvColFundComCat, Me.gvColAgentComCat, Me.gvColRank, Me.gvColBaseFlag, Me.gvColTrailerRate, Me.gvColThreshold, Me.gvColThTrailerRate, Me.gvColKeyInDate, Me.gvColKeyInBy, Me.gvColTrailerComType})
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'gvColFundComCat
        '
        Me.gvColFundComCat.Caption = "Fund Comm Category"
        Me.gvColFundComCat.FieldName = "qFundComCategory"
        Me.gvColFundComCat.Name = "gvColFundComCat"
        Me.gvColFundComCat.Visible = True
        Me.gvColFundComCat.VisibleIndex = 1
        '
        'gvColAgentComCat
        '
        Me.gvColAgentComCat.Caption = "Agent Comm Category"
        Me.gvColAgentComCat.FieldName = "qAgentComCategory"
        Me.gvColAgentComCat.Name = "gvColAgentComCat"
        Me.gvColAgentComCat.Visible = True
        Me.gvColAgentComCat.VisibleIndex = 2
        '
        'gvColRank
        '
        Me.gvColRank.Caption = "Rank"
        Me.gvColRank.FieldName = "Rank"
        Me.gvColRank.MinWidth = 25
        Me.gvColRank.Name = "gvColRank"
        Me.gvColRank.Visible = True
        Me.gvColRank.VisibleIndex = 4
        Me.gvColRank.Width = 94
        '
        'gvColBaseFlag
        '
        Me.gvColBaseFlag.Caption = "Base Flag"
        Me.gvColBaseFlag.FieldName = "BaseFlag"
        Me.gvColBaseFlag.MinWidth = 25
        Me.gvColBaseFlag.Name = "gvColBaseFlag"
        Me.gvColBaseFlag.Visible = True
        Me.gvColBaseFlag.VisibleIndex = 5
        Me.gvColBaseFlag.Width = 94
        '
        'gvColTrailerRate
        '
        Me.gvColTrailerRate.Caption = "Trailer Rate"
        Me.gvColTrailerRate.DisplayFormat.FormatString = "p6"
        Me.gvColTrailerRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColTrailerRate.FieldName = "TrailerRate"
        Me.gvColTrailerRate.MinWidth = 25
        Me.gvColTrailerRate.Name = "gvColTrailerRate"
        Me.gvColTrailerRate.Visible = True
        Me.gvColTrailerRate.VisibleIndex = 6
        Me.gvColTrailerRate.Width = 94
        '
        'gvColThreshold
        '
        Me.gvColThreshold.Caption = "Threshold"
        Me.gvColThreshold.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.gvColThreshold.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColThreshold.FieldName = "Threshold"
        Me.gvColThreshold.MinWidth = 25
        Me.gvColThreshold.Name = "gvColThreshold"
        Me.gvColThreshold.Visible = True
        Me.gvColThreshold.VisibleIndex = 7
        Me.gvColThreshold.Width = 94
        '
        'gvColThTrailerRate
        '
        Me.gvColThTrailerRate.Caption = "Trailer Rate (Threshold)"
        Me.gvColThTrailerRate.DisplayFormat.FormatString = "p6"
        Me.gvColThTrailerRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColThTrailerRate.FieldName = "ThTrailerRate"
        Me.gvColThTrailerRate.MinWidth = 25
        Me.gvColThTrailerRate.Name = "gvColThTrailerRate"
        Me.gvColThTrailerRate.Visible = True
        Me.gvColThTrailerRate.VisibleIndex = 8
        Me.gvColThTrailerRate.Width = 94
        '
        'gvColKeyInDate
        '
        Me.gvColKeyInDate.Caption = "Last Key In Date"
        Me.gvColKeyInDate.FieldName = "LastKeyInDate"
        Me.gvColKeyInDate.Name = "gvColKeyInDate"
        Me.gvColKeyInDate.Visible = True
        Me.gvColKeyInDate.VisibleIndex = 9
        '
        'gvColKeyInBy
        '
        Me.gvColKeyInBy.Caption = "Last Key In By"
        Me.gvColKeyInBy.FieldName = "LastKeyInBy"
        Me.gvColKeyInBy.Name = "gvColKeyInBy"
        Me.gvColKeyInBy.Visible = True
        Me.gvColKeyInBy.VisibleIndex = 10
        '
        'gvColTrailerComType
        '
        Me.gvColTrailerComType.Caption = "Trailer Comm Type"
        Me.gvColTrailerComType.FieldName = "qTrailerComType"
        Me.gvColTrailerComType.MinWidth = 25
        Me.gvColTrailerComType.Name = "gvColTrailerComType"
        Me.gvColTrailerComType.Visible = True
        Me.gvColTrailerComType.VisibleIndex = 3
        Me.gvColTrailerComType.Width = 94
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
        Me.ToolStrip.Size = New System.Drawing.Size(817, 27)
        Me.ToolStrip.TabIndex = 27
        Me.ToolStrip.Text = "ToolStrip"
        '
        'BtnNew
        '
        Me.BtnNew.Image = CType(resources.GetObject("BtnNew.Image"), System.Drawing.Image)
        Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(29, 24)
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
        Me.BtnRefresh.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Refresh_S
        Me.BtnRefresh.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(29, 24)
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
        Me.BtnEdit.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Edit_S
        Me.BtnEdit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(29, 24)
        Me.BtnEdit.ToolTipText = "Edit Selected Record"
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 27)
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
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 35)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(290, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Trailer Commission Details Maintenance Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(195, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Trailer Commission CALSAVO"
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
        Me.pHeader.Size = New System.Drawing.Size(817, 65)
        Me.pHeader.TabIndex = 26
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = Global.UnitReg.My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(60, 60)
        Me.PicLogo.TabIndex = 18
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(480, 68)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(100, 23)
        Me.BtnSearch.TabIndex = 31
        Me.BtnSearch.Text = "Search"
        '
        'TxtSearch
        '
        Me.TxtSearch.Location = New System.Drawing.Point(274, 68)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSearch.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSearch.Size = New System.Drawing.Size(200, 22)
        Me.TxtSearch.TabIndex = 30
        '
        'LblSearchLabel
        '
        Me.LblSearchLabel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LblSearchLabel.Appearance.Options.UseBackColor = True
        Me.LblSearchLabel.Location = New System.Drawing.Point(193, 70)
        Me.LblSearchLabel.Name = "LblSearchLabel"
        Me.LblSearchLabel.Size = New System.Drawing.Size(72, 16)
        Me.LblSearchLabel.TabIndex = 29
        Me.LblSearchLabel.Text = "Search CALSAVO:"
        '
        'gvColEffectiveDate
        '
        Me.gvColEffectiveDate.Caption = "Effective Date"
        Me.gvColEffectiveDate.FieldName = "EffectiveDate"
        Me.gvColEffectiveDate.MinWidth = 25
        Me.gvColEffectiveDate.Name = "gvColEffectiveDate"
        Me.gvColEffectiveDate.Visible = True
        Me.gvColEffectiveDate.VisibleIndex = 0
        Me.gvColEffectiveDate.Width = 94
        '
        'UcHomeCALSAVOTrailerComm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.TxtSearch)
        Me.Controls.Add(Me.LblSearchLabel)
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeCALSAVOTrailerComm"
        Me.Size = New System.Drawing.Size(817, 539)
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColFundComCat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentComCat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColKeyInDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColKeyInBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnExcel As System.Windows.Forms.ToolStripButton
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents gvColBaseFlag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTrailerRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColThreshold As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblSearchLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gvColRank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColThTrailerRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTrailerComType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEffectiveDate As DevExpress.XtraGrid.Columns.GridColumn
End Class
