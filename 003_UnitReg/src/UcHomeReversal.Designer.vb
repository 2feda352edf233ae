<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcHomeReversal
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
        Me.cmbTrnCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpStartDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpEndDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAccountCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgentCode = New FendarenControls.FendarenLookUpEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.pFilter = New DevExpress.XtraEditors.PanelControl()
        Me.gcEdit = New DevExpress.XtraGrid.GridControl()
        Me.gvEdit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccETranID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccETrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEAccDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccETranUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccETranrPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccENetProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEPayDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccEBankAccountNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccESettleReconKey = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccERemarks = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSaveEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.pEditFooter = New DevExpress.XtraEditors.PanelControl()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.gcReversal = New DevExpress.XtraGrid.GridControl()
        Me.gvReversal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gccRSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRTranID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRAccountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRAccDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRTranUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRTranrPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccRNetProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gccREffectiveCancelPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpRevDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnReverse = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelTrn = New DevExpress.XtraEditors.SimpleButton()
        Me.pRevFooter = New DevExpress.XtraEditors.PanelControl()
        Me.xtpEdit = New DevExpress.XtraTab.XtraTabPage()
        Me.xtpReversal = New DevExpress.XtraTab.XtraTabPage()
        Me.xtcReversal = New DevExpress.XtraTab.XtraTabControl()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrnCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pEditFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcReversal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvReversal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpRevDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pRevFooter, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblHeaderDesc.Text = "Unit Registry Edit, Cancel and Reversal of Unit Transactions"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Text = "Edit and Reversal"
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
        Me.LabelControl1.Text = "Trn Code"
        '
        'cmbTrnCode
        '
        Me.cmbTrnCode.Location = New System.Drawing.Point(100, 9)
        Me.cmbTrnCode.Name = "cmbTrnCode"
        Me.cmbTrnCode.Size = New System.Drawing.Size(100, 22)
        Me.cmbTrnCode.TabIndex = 1
        Me.cmbTrnCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrnCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(220, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl2.Text = "Acc Date From"
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Location = New System.Drawing.Point(320, 9)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpStartDate.TabIndex = 2
        Me.dtpStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStartDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpStartDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpStartDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpStartDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpStartDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(450, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl3.Text = "To"
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Location = New System.Drawing.Point(480, 9)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpEndDate.TabIndex = 3
        Me.dtpEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpEndDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpEndDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpEndDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpEndDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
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
        Me.pFilter.Controls.Add(Me.cmbTrnCode)
        Me.pFilter.Controls.Add(Me.LabelControl2)
        Me.pFilter.Controls.Add(Me.dtpStartDate)
        Me.pFilter.Controls.Add(Me.LabelControl3)
        Me.pFilter.Controls.Add(Me.dtpEndDate)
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
        'gcEdit
        '
        Me.gcEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcEdit.Location = New System.Drawing.Point(0, 0)
        Me.gcEdit.MainView = Me.gvEdit
        Me.gcEdit.Name = "gcEdit"
        Me.gcEdit.Size = New System.Drawing.Size(600, 300)
        Me.gcEdit.TabIndex = 0
        Me.gcEdit.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvEdit})
        '
        'gvEdit
        '
        Me.gvEdit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccETranID, Me.gccETrnCode, Me.gccEFundCode, Me.gccEAccountCode, Me.gccEAgentCode, Me.gccEAccDate, Me.gccEValueDate, Me.gccETranUnits, Me.gccETranrPrice, Me.gccENetProceed, Me.gccEPayDate, Me.gccEBankAccountNo, Me.gccESettleReconKey, Me.gccERemarks})
        Me.gvEdit.GridControl = Me.gcEdit
        Me.gvEdit.Name = "gvEdit"
        Me.gvEdit.OptionsBehavior.Editable = True
        Me.gvEdit.OptionsView.ColumnAutoWidth = False
        Me.gvEdit.OptionsView.ShowGroupPanel = False
        '
        'gccETranID
        '
        Me.gccETranID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccETranID.AppearanceHeader.Options.UseFont = True
        Me.gccETranID.Caption = "Tran ID"
        Me.gccETranID.FieldName = "qTranID"
        Me.gccETranID.Name = "gccETranID"
        Me.gccETranID.OptionsColumn.AllowEdit = False
        Me.gccETranID.Visible = True
        Me.gccETranID.VisibleIndex = 0
        '
        'gccETrnCode
        '
        Me.gccETrnCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccETrnCode.AppearanceHeader.Options.UseFont = True
        Me.gccETrnCode.Caption = "Trn Code"
        Me.gccETrnCode.FieldName = "qTrnCode"
        Me.gccETrnCode.Name = "gccETrnCode"
        Me.gccETrnCode.OptionsColumn.AllowEdit = False
        Me.gccETrnCode.Visible = True
        Me.gccETrnCode.VisibleIndex = 1
        '
        'gccEFundCode
        '
        Me.gccEFundCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccEFundCode.AppearanceHeader.Options.UseFont = True
        Me.gccEFundCode.Caption = "Fund Code"
        Me.gccEFundCode.FieldName = "qFundCode"
        Me.gccEFundCode.Name = "gccEFundCode"
        Me.gccEFundCode.OptionsColumn.AllowEdit = False
        Me.gccEFundCode.Visible = True
        Me.gccEFundCode.VisibleIndex = 2
        '
        'gccEAccountCode
        '
        Me.gccEAccountCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccEAccountCode.AppearanceHeader.Options.UseFont = True
        Me.gccEAccountCode.Caption = "Account Code"
        Me.gccEAccountCode.FieldName = "qAccountCode"
        Me.gccEAccountCode.Name = "gccEAccountCode"
        Me.gccEAccountCode.OptionsColumn.AllowEdit = False
        Me.gccEAccountCode.Visible = True
        Me.gccEAccountCode.VisibleIndex = 3
        '
        'gccEAgentCode
        '
        Me.gccEAgentCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccEAgentCode.AppearanceHeader.Options.UseFont = True
        Me.gccEAgentCode.Caption = "Agent Code"
        Me.gccEAgentCode.FieldName = "qAgentCode"
        Me.gccEAgentCode.Name = "gccEAgentCode"
        Me.gccEAgentCode.OptionsColumn.AllowEdit = False
        Me.gccEAgentCode.Visible = True
        Me.gccEAgentCode.VisibleIndex = 4
        '
        'gccEAccDate
        '
        Me.gccEAccDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccEAccDate.AppearanceHeader.Options.UseFont = True
        Me.gccEAccDate.Caption = "Acc Date"
        Me.gccEAccDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccEAccDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccEAccDate.FieldName = "AccDate"
        Me.gccEAccDate.Name = "gccEAccDate"
        Me.gccEAccDate.OptionsColumn.AllowEdit = False
        Me.gccEAccDate.Visible = True
        Me.gccEAccDate.VisibleIndex = 5
        '
        'gccEValueDate
        '
        Me.gccEValueDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccEValueDate.AppearanceHeader.Options.UseFont = True
        Me.gccEValueDate.Caption = "Value Date"
        Me.gccEValueDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccEValueDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccEValueDate.FieldName = "ValueDate"
        Me.gccEValueDate.Name = "gccEValueDate"
        Me.gccEValueDate.OptionsColumn.AllowEdit = False
        Me.gccEValueDate.Visible = True
        Me.gccEValueDate.VisibleIndex = 6
        '
        'gccETranUnits
        '
        Me.gccETranUnits.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccETranUnits.AppearanceHeader.Options.UseFont = True
        Me.gccETranUnits.Caption = "Units"
        Me.gccETranUnits.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccETranUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccETranUnits.FieldName = "TranUnits"
        Me.gccETranUnits.Name = "gccETranUnits"
        Me.gccETranUnits.OptionsColumn.AllowEdit = False
        Me.gccETranUnits.Visible = True
        Me.gccETranUnits.VisibleIndex = 7
        '
        'gccETranrPrice
        '
        Me.gccETranrPrice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccETranrPrice.AppearanceHeader.Options.UseFont = True
        Me.gccETranrPrice.Caption = "Price"
        Me.gccETranrPrice.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccETranrPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccETranrPrice.FieldName = "TranrPrice"
        Me.gccETranrPrice.Name = "gccETranrPrice"
        Me.gccETranrPrice.OptionsColumn.AllowEdit = False
        Me.gccETranrPrice.Visible = True
        Me.gccETranrPrice.VisibleIndex = 8
        '
        'gccENetProceed
        '
        Me.gccENetProceed.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccENetProceed.AppearanceHeader.Options.UseFont = True
        Me.gccENetProceed.Caption = "Net Proceed"
        Me.gccENetProceed.DisplayFormat.FormatString = "{0:n}"
        Me.gccENetProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccENetProceed.FieldName = "NetProceed"
        Me.gccENetProceed.Name = "gccENetProceed"
        Me.gccENetProceed.OptionsColumn.AllowEdit = False
        Me.gccENetProceed.Visible = True
        Me.gccENetProceed.VisibleIndex = 9
        '
        'gccEPayDate
        '
        Me.gccEPayDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccEPayDate.AppearanceHeader.Options.UseFont = True
        Me.gccEPayDate.Caption = "Pay Date"
        Me.gccEPayDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccEPayDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccEPayDate.FieldName = "PayDate"
        Me.gccEPayDate.Name = "gccEPayDate"
        Me.gccEPayDate.Visible = True
        Me.gccEPayDate.VisibleIndex = 10
        '
        'gccEBankAccountNo
        '
        Me.gccEBankAccountNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccEBankAccountNo.AppearanceHeader.Options.UseFont = True
        Me.gccEBankAccountNo.Caption = "Bank Acc No"
        Me.gccEBankAccountNo.FieldName = "BankAccountNo"
        Me.gccEBankAccountNo.Name = "gccEBankAccountNo"
        Me.gccEBankAccountNo.Visible = True
        Me.gccEBankAccountNo.VisibleIndex = 11
        '
        'gccESettleReconKey
        '
        Me.gccESettleReconKey.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccESettleReconKey.AppearanceHeader.Options.UseFont = True
        Me.gccESettleReconKey.Caption = "Payment Reference"
        Me.gccESettleReconKey.FieldName = "SettleReconKey"
        Me.gccESettleReconKey.Name = "gccESettleReconKey"
        Me.gccESettleReconKey.Visible = True
        Me.gccESettleReconKey.VisibleIndex = 12
        '
        'gccERemarks
        '
        Me.gccERemarks.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccERemarks.AppearanceHeader.Options.UseFont = True
        Me.gccERemarks.Caption = "Remarks"
        Me.gccERemarks.FieldName = "Remarks"
        Me.gccERemarks.Name = "gccERemarks"
        Me.gccERemarks.Visible = True
        Me.gccERemarks.VisibleIndex = 13
        '
        'btnSaveEdit
        '
        Me.btnSaveEdit.Location = New System.Drawing.Point(10, 8)
        Me.btnSaveEdit.Name = "btnSaveEdit"
        Me.btnSaveEdit.Size = New System.Drawing.Size(100, 35)
        Me.btnSaveEdit.TabIndex = 9
        Me.btnSaveEdit.Text = "Save"
        '
        'pEditFooter
        '
        Me.pEditFooter.Controls.Add(Me.btnSaveEdit)
        Me.pEditFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pEditFooter.Name = "pEditFooter"
        Me.pEditFooter.Size = New System.Drawing.Size(990, 50)
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'gcReversal
        '
        Me.gcReversal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcReversal.Location = New System.Drawing.Point(0, 0)
        Me.gcReversal.MainView = Me.gvReversal
        Me.gcReversal.Name = "gcReversal"
        Me.gcReversal.Size = New System.Drawing.Size(600, 300)
        Me.gcReversal.TabIndex = 0
        Me.gcReversal.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReversal})
        '
        'gvReversal
        '
        Me.gvReversal.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccRSelect, Me.gccRTranID, Me.gccRTrnCode, Me.gccRFundCode, Me.gccRAccountCode, Me.gccRAgentCode, Me.gccRAccDate, Me.gccRValueDate, Me.gccRTranUnits, Me.gccRTranrPrice, Me.gccRNetProceed, Me.gccREffectiveCancelPrice})
        Me.gvReversal.GridControl = Me.gcReversal
        Me.gvReversal.Name = "gvReversal"
        Me.gvReversal.OptionsBehavior.Editable = True
        Me.gvReversal.OptionsView.ColumnAutoWidth = False
        Me.gvReversal.OptionsView.ShowGroupPanel = False
        '
        'gccRSelect
        '
        Me.gccRSelect.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRSelect.AppearanceHeader.Options.UseFont = True
        Me.gccRSelect.Caption = "Select"
        Me.gccRSelect.FieldName = "sCheck"
        Me.gccRSelect.Name = "gccRSelect"
        Me.gccRSelect.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.gccRSelect.Visible = True
        Me.gccRSelect.VisibleIndex = 0
        '
        'gccRTranID
        '
        Me.gccRTranID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRTranID.AppearanceHeader.Options.UseFont = True
        Me.gccRTranID.Caption = "Tran ID"
        Me.gccRTranID.FieldName = "TranID"
        Me.gccRTranID.Name = "gccRTranID"
        Me.gccRTranID.OptionsColumn.AllowEdit = False
        Me.gccRTranID.Visible = True
        Me.gccRTranID.VisibleIndex = 1
        '
        'gccRTrnCode
        '
        Me.gccRTrnCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRTrnCode.AppearanceHeader.Options.UseFont = True
        Me.gccRTrnCode.Caption = "Trn Code"
        Me.gccRTrnCode.FieldName = "TrnCode"
        Me.gccRTrnCode.Name = "gccRTrnCode"
        Me.gccRTrnCode.OptionsColumn.AllowEdit = False
        Me.gccRTrnCode.Visible = True
        Me.gccRTrnCode.VisibleIndex = 2
        '
        'gccRFundCode
        '
        Me.gccRFundCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRFundCode.AppearanceHeader.Options.UseFont = True
        Me.gccRFundCode.Caption = "Fund Code"
        Me.gccRFundCode.FieldName = "FundCode"
        Me.gccRFundCode.Name = "gccRFundCode"
        Me.gccRFundCode.OptionsColumn.AllowEdit = False
        Me.gccRFundCode.Visible = True
        Me.gccRFundCode.VisibleIndex = 3
        '
        'gccRAccountCode
        '
        Me.gccRAccountCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRAccountCode.AppearanceHeader.Options.UseFont = True
        Me.gccRAccountCode.Caption = "Account Code"
        Me.gccRAccountCode.FieldName = "AccountCode"
        Me.gccRAccountCode.Name = "gccRAccountCode"
        Me.gccRAccountCode.OptionsColumn.AllowEdit = False
        Me.gccRAccountCode.Visible = True
        Me.gccRAccountCode.VisibleIndex = 4
        '
        'gccRAgentCode
        '
        Me.gccRAgentCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRAgentCode.AppearanceHeader.Options.UseFont = True
        Me.gccRAgentCode.Caption = "Agent Code"
        Me.gccRAgentCode.FieldName = "AgentCode"
        Me.gccRAgentCode.Name = "gccRAgentCode"
        Me.gccRAgentCode.OptionsColumn.AllowEdit = False
        Me.gccRAgentCode.Visible = True
        Me.gccRAgentCode.VisibleIndex = 5
        '
        'gccRAccDate
        '
        Me.gccRAccDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRAccDate.AppearanceHeader.Options.UseFont = True
        Me.gccRAccDate.Caption = "Acc Date"
        Me.gccRAccDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccRAccDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccRAccDate.FieldName = "AccDate"
        Me.gccRAccDate.Name = "gccRAccDate"
        Me.gccRAccDate.OptionsColumn.AllowEdit = False
        Me.gccRAccDate.Visible = True
        Me.gccRAccDate.VisibleIndex = 6
        '
        'gccRValueDate
        '
        Me.gccRValueDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRValueDate.AppearanceHeader.Options.UseFont = True
        Me.gccRValueDate.Caption = "Value Date"
        Me.gccRValueDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gccRValueDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gccRValueDate.FieldName = "ValueDate"
        Me.gccRValueDate.Name = "gccRValueDate"
        Me.gccRValueDate.OptionsColumn.AllowEdit = False
        Me.gccRValueDate.Visible = True
        Me.gccRValueDate.VisibleIndex = 7
        '
        'gccRTranUnits
        '
        Me.gccRTranUnits.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRTranUnits.AppearanceHeader.Options.UseFont = True
        Me.gccRTranUnits.Caption = "Units"
        Me.gccRTranUnits.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccRTranUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccRTranUnits.FieldName = "TranUnits"
        Me.gccRTranUnits.Name = "gccRTranUnits"
        Me.gccRTranUnits.OptionsColumn.AllowEdit = False
        Me.gccRTranUnits.Visible = True
        Me.gccRTranUnits.VisibleIndex = 8
        '
        'gccRTranrPrice
        '
        Me.gccRTranrPrice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRTranrPrice.AppearanceHeader.Options.UseFont = True
        Me.gccRTranrPrice.Caption = "Price"
        Me.gccRTranrPrice.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccRTranrPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccRTranrPrice.FieldName = "TranrPrice"
        Me.gccRTranrPrice.Name = "gccRTranrPrice"
        Me.gccRTranrPrice.OptionsColumn.AllowEdit = False
        Me.gccRTranrPrice.Visible = True
        Me.gccRTranrPrice.VisibleIndex = 9
        '
        'gccRNetProceed
        '
        Me.gccRNetProceed.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccRNetProceed.AppearanceHeader.Options.UseFont = True
        Me.gccRNetProceed.Caption = "Net Proceed"
        Me.gccRNetProceed.DisplayFormat.FormatString = "{0:n}"
        Me.gccRNetProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccRNetProceed.FieldName = "NetProceed"
        Me.gccRNetProceed.Name = "gccRNetProceed"
        Me.gccRNetProceed.OptionsColumn.AllowEdit = False
        Me.gccRNetProceed.Visible = True
        Me.gccRNetProceed.VisibleIndex = 10
        '
        'gccREffectiveCancelPrice
        '
        Me.gccREffectiveCancelPrice.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gccREffectiveCancelPrice.AppearanceHeader.Options.UseFont = True
        Me.gccREffectiveCancelPrice.Caption = "Cancel Price"
        Me.gccREffectiveCancelPrice.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gccREffectiveCancelPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gccREffectiveCancelPrice.FieldName = "EffectiveCancelPrice"
        Me.gccREffectiveCancelPrice.Name = "gccREffectiveCancelPrice"
        Me.gccREffectiveCancelPrice.Visible = True
        Me.gccREffectiveCancelPrice.VisibleIndex = 11
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(10, 18)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl7.Text = "Reversal Date"
        '
        'dtpRevDate
        '
        Me.dtpRevDate.Location = New System.Drawing.Point(110, 15)
        Me.dtpRevDate.Name = "dtpRevDate"
        Me.dtpRevDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpRevDate.TabIndex = 10
        Me.dtpRevDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpRevDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpRevDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpRevDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpRevDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpRevDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        '
        'btnReverse
        '
        Me.btnReverse.Location = New System.Drawing.Point(250, 8)
        Me.btnReverse.Name = "btnReverse"
        Me.btnReverse.Size = New System.Drawing.Size(100, 35)
        Me.btnReverse.TabIndex = 11
        Me.btnReverse.Text = "Reverse"
        '
        'btnCancelTrn
        '
        Me.btnCancelTrn.Location = New System.Drawing.Point(360, 8)
        Me.btnCancelTrn.Name = "btnCancelTrn"
        Me.btnCancelTrn.Size = New System.Drawing.Size(100, 35)
        Me.btnCancelTrn.TabIndex = 12
        Me.btnCancelTrn.Text = "Cancel"
        '
        'pRevFooter
        '
        Me.pRevFooter.Controls.Add(Me.LabelControl7)
        Me.pRevFooter.Controls.Add(Me.dtpRevDate)
        Me.pRevFooter.Controls.Add(Me.btnReverse)
        Me.pRevFooter.Controls.Add(Me.btnCancelTrn)
        Me.pRevFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pRevFooter.Name = "pRevFooter"
        Me.pRevFooter.Size = New System.Drawing.Size(990, 50)
        '
        'xtpEdit
        '
        Me.xtpEdit.Controls.Add(Me.gcEdit)
        Me.xtpEdit.Controls.Add(Me.pEditFooter)
        Me.xtpEdit.Name = "xtpEdit"
        Me.xtpEdit.Text = "Edit"
        '
        'xtpReversal
        '
        Me.xtpReversal.Controls.Add(Me.gcReversal)
        Me.xtpReversal.Controls.Add(Me.pRevFooter)
        Me.xtpReversal.Name = "xtpReversal"
        Me.xtpReversal.Text = "Cancel / Reversal"
        '
        'xtcReversal
        '
        Me.xtcReversal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcReversal.Name = "xtcReversal"
        Me.xtcReversal.SelectedTabPage = Me.xtpEdit
        Me.xtcReversal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpEdit, Me.xtpReversal})
        '
        'UcHomeReversal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.xtcReversal)
        Me.Controls.Add(Me.pFilter)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeReversal"
        Me.Size = New System.Drawing.Size(990, 610)
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrnCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pEditFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcReversal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvReversal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpRevDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pRevFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTrnCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpEndDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAccountCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgentCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pFilter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcEdit As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvEdit As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccETranID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccETrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEAccDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEValueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccETranUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccETranrPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccENetProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEPayDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccEBankAccountNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccESettleReconKey As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccERemarks As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSaveEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pEditFooter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents gcReversal As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvReversal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gccRSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRTranID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRAccountCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRAccDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRValueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRTranUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRTranrPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccRNetProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gccREffectiveCancelPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpRevDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnReverse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelTrn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pRevFooter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents xtpEdit As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpReversal As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtcReversal As DevExpress.XtraTab.XtraTabControl

End Class
