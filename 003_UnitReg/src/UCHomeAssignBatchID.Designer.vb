<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCHomeAssignBatchID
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
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpAccDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbSelection = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAccountCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgentCode = New FendarenControls.FendarenLookUpEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.pFilter = New DevExpress.XtraEditors.PanelControl()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gcBatch = New DevExpress.XtraGrid.GridControl()
        Me.gvBatch = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAccDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccBatchID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkCheckAll = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBatchID = New DevExpress.XtraEditors.TextEdit()
        Me.btnGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbNewStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnAssign = New DevExpress.XtraEditors.SimpleButton()
        Me.pFooter = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSelection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcBatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCheckAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNewStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(59, 60)
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 34)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Text = "Unit Registry Transaction Batching Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Text = "Transaction Batching"
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(990, 65)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl1.Text = "Type"
        '
        'cmbType
        '
        Me.cmbType.Location = New System.Drawing.Point(100, 9)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(120, 22)
        Me.cmbType.TabIndex = 1
        Me.cmbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(240, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl2.Text = "Acc Date"
        '
        'dtpAccDate
        '
        Me.dtpAccDate.Location = New System.Drawing.Point(320, 9)
        Me.dtpAccDate.Name = "dtpAccDate"
        Me.dtpAccDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpAccDate.TabIndex = 2
        Me.dtpAccDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpAccDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpAccDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpAccDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpAccDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpAccDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(460, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl3.Text = "Selection"
        '
        'cmbSelection
        '
        Me.cmbSelection.Location = New System.Drawing.Point(540, 9)
        Me.cmbSelection.Name = "cmbSelection"
        Me.cmbSelection.Size = New System.Drawing.Size(120, 22)
        Me.cmbSelection.TabIndex = 3
        Me.cmbSelection.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSelection.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(10, 42)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl4.Text = "Fund"
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(100, 39)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Size = New System.Drawing.Size(150, 22)
        Me.cmbFundCode.TabIndex = 4
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFundCode.Properties.NullText = ""
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(270, 42)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl5.Text = "Account"
        '
        'cmbAccountCode
        '
        Me.cmbAccountCode.Location = New System.Drawing.Point(340, 39)
        Me.cmbAccountCode.Name = "cmbAccountCode"
        Me.cmbAccountCode.Size = New System.Drawing.Size(150, 22)
        Me.cmbAccountCode.TabIndex = 5
        Me.cmbAccountCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccountCode.Properties.NullText = ""
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(510, 42)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl6.Text = "Agent"
        '
        'cmbAgentCode
        '
        Me.cmbAgentCode.Location = New System.Drawing.Point(560, 39)
        Me.cmbAgentCode.Name = "cmbAgentCode"
        Me.cmbAgentCode.Size = New System.Drawing.Size(150, 22)
        Me.cmbAgentCode.TabIndex = 6
        Me.cmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAgentCode.Properties.NullText = ""
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(760, 9)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(100, 55)
        Me.btnRefresh.TabIndex = 7
        Me.btnRefresh.Text = "Refresh"
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(870, 9)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(100, 55)
        Me.btnExcel.TabIndex = 8
        Me.btnExcel.Text = "Excel"
        '
        'pFilter
        '
        Me.pFilter.Controls.Add(Me.LabelControl1)
        Me.pFilter.Controls.Add(Me.cmbType)
        Me.pFilter.Controls.Add(Me.LabelControl2)
        Me.pFilter.Controls.Add(Me.dtpAccDate)
        Me.pFilter.Controls.Add(Me.LabelControl3)
        Me.pFilter.Controls.Add(Me.cmbSelection)
        Me.pFilter.Controls.Add(Me.LabelControl4)
        Me.pFilter.Controls.Add(Me.cmbFundCode)
        Me.pFilter.Controls.Add(Me.LabelControl5)
        Me.pFilter.Controls.Add(Me.cmbAccountCode)
        Me.pFilter.Controls.Add(Me.LabelControl6)
        Me.pFilter.Controls.Add(Me.cmbAgentCode)
        Me.pFilter.Controls.Add(Me.btnRefresh)
        Me.pFilter.Controls.Add(Me.btnExcel)
        Me.pFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.pFilter.Name = "pFilter"
        Me.pFilter.Size = New System.Drawing.Size(990, 72)
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'gcBatch
        '
        Me.gcBatch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBatch.Location = New System.Drawing.Point(0, 0)
        Me.gcBatch.MainView = Me.gvBatch
        Me.gcBatch.Name = "gcBatch"
        Me.gcBatch.Size = New System.Drawing.Size(600, 300)
        Me.gcBatch.TabIndex = 0
        Me.gcBatch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBatch})
        '
        'gvBatch
        '
        Me.gvBatch.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccSelect, Me.gccID, Me.gccStatus, Me.gccFundCode, Me.gccAccountCode, Me.gccAgentCode, Me.gccAccDate, Me.gccUnits, Me.gccAmount, Me.gccBatchID})
        Me.gvBatch.GridControl = Me.gcBatch
        Me.gvBatch.Name = "gvBatch"
        Me.gvBatch.OptionsBehavior.Editable = True
        Me.gvBatch.OptionsView.ColumnAutoWidth = False
        Me.gvBatch.OptionsView.ShowGroupPanel = False
        '
        'gccSelect
        '
        Me.gccSelect.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccSelect.AppearanceHeader.Options.UseFont = True
        Me.gccSelect.Caption = "Select"
        Me.gccSelect.FieldName = "Select"
        Me.gccSelect.Name = "gccSelect"
        Me.gccSelect.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.gccSelect.Visible = True
        Me.gccSelect.VisibleIndex = 0
        '
        'gccID
        '
        Me.gccID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccID.AppearanceHeader.Options.UseFont = True
        Me.gccID.Caption = "ID"
        Me.gccID.FieldName = "ID"
        Me.gccID.Name = "gccID"
        Me.gccID.OptionsColumn.AllowEdit = False
        Me.gccID.Visible = True
        Me.gccID.VisibleIndex = 1
        '
        'gccStatus
        '
        Me.gccStatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccStatus.AppearanceHeader.Options.UseFont = True
        Me.gccStatus.Caption = "Status"
        Me.gccStatus.FieldName = "Status"
        Me.gccStatus.Name = "gccStatus"
        Me.gccStatus.OptionsColumn.AllowEdit = False
        Me.gccStatus.Visible = True
        Me.gccStatus.VisibleIndex = 2
        '
        'gccFundCode
        '
        Me.gccFundCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccFundCode.AppearanceHeader.Options.UseFont = True
        Me.gccFundCode.Caption = "Fund Code"
        Me.gccFundCode.FieldName = "FundCode"
        Me.gccFundCode.Name = "gccFundCode"
        Me.gccFundCode.OptionsColumn.AllowEdit = False
        Me.gccFundCode.Visible = True
        Me.gccFundCode.VisibleIndex = 3
        '
        'gccAccountCode
        '
        Me.gccAccountCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAccountCode.AppearanceHeader.Options.UseFont = True
        Me.gccAccountCode.Caption = "Account Code"
        Me.gccAccountCode.FieldName = "AccountCode"
        Me.gccAccountCode.Name = "gccAccountCode"
        Me.gccAccountCode.OptionsColumn.AllowEdit = False
        Me.gccAccountCode.Visible = True
        Me.gccAccountCode.VisibleIndex = 4
        '
        'gccAgentCode
        '
        Me.gccAgentCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAgentCode.AppearanceHeader.Options.UseFont = True
        Me.gccAgentCode.Caption = "Agent Code"
        Me.gccAgentCode.FieldName = "AgentCode"
        Me.gccAgentCode.Name = "gccAgentCode"
        Me.gccAgentCode.OptionsColumn.AllowEdit = False
        Me.gccAgentCode.Visible = True
        Me.gccAgentCode.VisibleIndex = 5
        '
        'gccAccDate
        '
        Me.gccAccDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAccDate.AppearanceHeader.Options.UseFont = True
        Me.gccAccDate.Caption = "Date"
        Me.gccAccDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccAccDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccAccDate.FieldName = "AccDate"
        Me.gccAccDate.Name = "gccAccDate"
        Me.gccAccDate.OptionsColumn.AllowEdit = False
        Me.gccAccDate.Visible = True
        Me.gccAccDate.VisibleIndex = 6
        '
        'gccUnits
        '
        Me.gccUnits.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccUnits.AppearanceHeader.Options.UseFont = True
        Me.gccUnits.Caption = "Units"
        Me.gccUnits.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccUnits.FieldName = "Units"
        Me.gccUnits.Name = "gccUnits"
        Me.gccUnits.OptionsColumn.AllowEdit = False
        Me.gccUnits.Visible = True
        Me.gccUnits.VisibleIndex = 7
        '
        'gccAmount
        '
        Me.gccAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccAmount.AppearanceHeader.Options.UseFont = True
        Me.gccAmount.Caption = "Amount"
        Me.gccAmount.DisplayFormat.FormatString = "{0:n}"
        Me.gccAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccAmount.FieldName = "Amount"
        Me.gccAmount.Name = "gccAmount"
        Me.gccAmount.OptionsColumn.AllowEdit = False
        Me.gccAmount.Visible = True
        Me.gccAmount.VisibleIndex = 8
        '
        'gccBatchID
        '
        Me.gccBatchID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccBatchID.AppearanceHeader.Options.UseFont = True
        Me.gccBatchID.Caption = "Batch ID"
        Me.gccBatchID.FieldName = "BatchID"
        Me.gccBatchID.Name = "gccBatchID"
        Me.gccBatchID.OptionsColumn.AllowEdit = False
        Me.gccBatchID.Visible = True
        Me.gccBatchID.VisibleIndex = 9
        '
        'chkCheckAll
        '
        Me.chkCheckAll.Location = New System.Drawing.Point(10, 15)
        Me.chkCheckAll.Name = "chkCheckAll"
        Me.chkCheckAll.Size = New System.Drawing.Size(100, 22)
        Me.chkCheckAll.TabIndex = 9
        Me.chkCheckAll.Properties.Caption = "Check All"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(130, 18)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl7.Text = "Batch ID"
        '
        'txtBatchID
        '
        Me.txtBatchID.Location = New System.Drawing.Point(200, 15)
        Me.txtBatchID.Name = "txtBatchID"
        Me.txtBatchID.Size = New System.Drawing.Size(140, 22)
        Me.txtBatchID.TabIndex = 10
        '
        'btnGenerate
        '
        Me.btnGenerate.Location = New System.Drawing.Point(350, 8)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(110, 35)
        Me.btnGenerate.TabIndex = 11
        Me.btnGenerate.Text = "Generate ID"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(480, 18)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl8.Text = "New Status"
        '
        'cmbNewStatus
        '
        Me.cmbNewStatus.Location = New System.Drawing.Point(560, 15)
        Me.cmbNewStatus.Name = "cmbNewStatus"
        Me.cmbNewStatus.Size = New System.Drawing.Size(140, 22)
        Me.cmbNewStatus.TabIndex = 12
        Me.cmbNewStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNewStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'btnAssign
        '
        Me.btnAssign.Location = New System.Drawing.Point(720, 8)
        Me.btnAssign.Name = "btnAssign"
        Me.btnAssign.Size = New System.Drawing.Size(110, 35)
        Me.btnAssign.TabIndex = 13
        Me.btnAssign.Text = "Assign"
        '
        'pFooter
        '
        Me.pFooter.Controls.Add(Me.chkCheckAll)
        Me.pFooter.Controls.Add(Me.LabelControl7)
        Me.pFooter.Controls.Add(Me.txtBatchID)
        Me.pFooter.Controls.Add(Me.btnGenerate)
        Me.pFooter.Controls.Add(Me.LabelControl8)
        Me.pFooter.Controls.Add(Me.cmbNewStatus)
        Me.pFooter.Controls.Add(Me.btnAssign)
        Me.pFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pFooter.Name = "pFooter"
        Me.pFooter.Size = New System.Drawing.Size(990, 50)
        '
        'UCHomeAssignBatchID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcBatch)
        Me.Controls.Add(Me.pFooter)
        Me.Controls.Add(Me.pFilter)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UCHomeAssignBatchID"
        Me.Size = New System.Drawing.Size(990, 610)
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSelection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcBatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCheckAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNewStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpAccDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSelection As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAccountCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgentCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pFilter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents gcBatch As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBatch As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAccDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccBatchID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkCheckAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBatchID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnGenerate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbNewStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnAssign As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pFooter As DevExpress.XtraEditors.PanelControl

End Class
