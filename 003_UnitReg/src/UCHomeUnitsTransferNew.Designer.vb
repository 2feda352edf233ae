<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UCHomeUnitsTransferNew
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
        Me.LblTranID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpAccDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpValueDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAccountFrom = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentFrom = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAccountTo = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentTo = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditUnits = New DevExpress.XtraEditors.CalcEdit()
        Me.ceFullTransfer = New DevExpress.XtraEditors.CheckEdit()
        Me.ceExcludeCost = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditTransferFee = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.CalcEditTransferFeeGST = New DevExpress.XtraEditors.CalcEdit()
        Me.LblAvailableUnit = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReset = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelPad = New DevExpress.XtraEditors.SimpleButton()
        Me.pEntry = New DevExpress.XtraEditors.PanelControl()
        Me.GridControlTransfer = New DevExpress.XtraGrid.GridControl()
        Me.GridViewTransfer = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColqTranID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColqFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccountFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentFrom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccountTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAccDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTransferFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTransferFeeGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvExcludeCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvFullTransfer = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpValueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAccountFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAccountTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceFullTransfer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceExcludeCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditTransferFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEditTransferFeeGST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblHeaderDesc.Text = "Unit Registry Units Transfer Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Text = "Units Transfer"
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
        Me.LabelControl1.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl1.Text = "Transfer ID"
        '
        'LblTranID
        '
        Me.LblTranID.Location = New System.Drawing.Point(110, 12)
        Me.LblTranID.Name = "LblTranID"
        Me.LblTranID.Size = New System.Drawing.Size(60, 16)
        Me.LblTranID.Text = "NEW"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(270, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl2.Text = "Acc Date"
        '
        'dtpAccDate
        '
        Me.dtpAccDate.Location = New System.Drawing.Point(360, 9)
        Me.dtpAccDate.Name = "dtpAccDate"
        Me.dtpAccDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpAccDate.TabIndex = 1
        Me.dtpAccDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpAccDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpAccDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpAccDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpAccDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpAccDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(500, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl3.Text = "Value Date"
        '
        'dtpValueDate
        '
        Me.dtpValueDate.Location = New System.Drawing.Point(590, 9)
        Me.dtpValueDate.Name = "dtpValueDate"
        Me.dtpValueDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpValueDate.TabIndex = 2
        Me.dtpValueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpValueDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpValueDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpValueDate.Properties.EditFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpValueDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtpValueDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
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
        Me.cmbFundCode.Location = New System.Drawing.Point(110, 39)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Size = New System.Drawing.Size(150, 22)
        Me.cmbFundCode.TabIndex = 3
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFundCode.Properties.NullText = ""
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(270, 42)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl5.Text = "Account From"
        '
        'CmbAccountFrom
        '
        Me.CmbAccountFrom.Location = New System.Drawing.Point(360, 39)
        Me.CmbAccountFrom.Name = "CmbAccountFrom"
        Me.CmbAccountFrom.Size = New System.Drawing.Size(150, 22)
        Me.CmbAccountFrom.TabIndex = 4
        Me.CmbAccountFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAccountFrom.Properties.NullText = ""
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(530, 42)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl6.Text = "Agent From"
        '
        'CmbAgentFrom
        '
        Me.CmbAgentFrom.Location = New System.Drawing.Point(620, 39)
        Me.CmbAgentFrom.Name = "CmbAgentFrom"
        Me.CmbAgentFrom.Size = New System.Drawing.Size(150, 22)
        Me.CmbAgentFrom.TabIndex = 5
        Me.CmbAgentFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAgentFrom.Properties.NullText = ""
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(270, 72)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl7.Text = "Account To"
        '
        'CmbAccountTo
        '
        Me.CmbAccountTo.Location = New System.Drawing.Point(360, 69)
        Me.CmbAccountTo.Name = "CmbAccountTo"
        Me.CmbAccountTo.Size = New System.Drawing.Size(150, 22)
        Me.CmbAccountTo.TabIndex = 6
        Me.CmbAccountTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAccountTo.Properties.NullText = ""
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(530, 72)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl8.Text = "Agent To"
        '
        'CmbAgentTo
        '
        Me.CmbAgentTo.Location = New System.Drawing.Point(620, 69)
        Me.CmbAgentTo.Name = "CmbAgentTo"
        Me.CmbAgentTo.Size = New System.Drawing.Size(150, 22)
        Me.CmbAgentTo.TabIndex = 7
        Me.CmbAgentTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAgentTo.Properties.NullText = ""
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(10, 102)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl9.Text = "Units"
        '
        'CalcEditUnits
        '
        Me.CalcEditUnits.Location = New System.Drawing.Point(110, 99)
        Me.CalcEditUnits.Name = "CalcEditUnits"
        Me.CalcEditUnits.Size = New System.Drawing.Size(150, 22)
        Me.CalcEditUnits.TabIndex = 8
        Me.CalcEditUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditUnits.Properties.DisplayFormat.FormatString = "n4"
        Me.CalcEditUnits.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        '
        'ceFullTransfer
        '
        Me.ceFullTransfer.Location = New System.Drawing.Point(270, 99)
        Me.ceFullTransfer.Name = "ceFullTransfer"
        Me.ceFullTransfer.Size = New System.Drawing.Size(120, 22)
        Me.ceFullTransfer.TabIndex = 9
        Me.ceFullTransfer.Properties.Caption = "Full Transfer"
        '
        'ceExcludeCost
        '
        Me.ceExcludeCost.Location = New System.Drawing.Point(400, 99)
        Me.ceExcludeCost.Name = "ceExcludeCost"
        Me.ceExcludeCost.Size = New System.Drawing.Size(120, 22)
        Me.ceExcludeCost.TabIndex = 10
        Me.ceExcludeCost.Properties.Caption = "Without Cost"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(530, 102)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl10.Text = "Transfer Fee"
        '
        'CalcEditTransferFee
        '
        Me.CalcEditTransferFee.Location = New System.Drawing.Point(620, 99)
        Me.CalcEditTransferFee.Name = "CalcEditTransferFee"
        Me.CalcEditTransferFee.Size = New System.Drawing.Size(150, 22)
        Me.CalcEditTransferFee.TabIndex = 11
        Me.CalcEditTransferFee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditTransferFee.Properties.DisplayFormat.FormatString = "n4"
        Me.CalcEditTransferFee.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditTransferFee.Properties.DisplayFormat.FormatString = "n2"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(790, 102)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl11.Text = "Fee Tax"
        '
        'CalcEditTransferFeeGST
        '
        Me.CalcEditTransferFeeGST.Location = New System.Drawing.Point(850, 99)
        Me.CalcEditTransferFeeGST.Name = "CalcEditTransferFeeGST"
        Me.CalcEditTransferFeeGST.Size = New System.Drawing.Size(120, 22)
        Me.CalcEditTransferFeeGST.TabIndex = 12
        Me.CalcEditTransferFeeGST.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEditTransferFeeGST.Properties.DisplayFormat.FormatString = "n4"
        Me.CalcEditTransferFeeGST.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcEditTransferFeeGST.Properties.DisplayFormat.FormatString = "n2"
        '
        'LblAvailableUnit
        '
        Me.LblAvailableUnit.Location = New System.Drawing.Point(110, 72)
        Me.LblAvailableUnit.Name = "LblAvailableUnit"
        Me.LblAvailableUnit.Size = New System.Drawing.Size(60, 16)
        Me.LblAvailableUnit.Text = ""
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(10, 130)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(100, 35)
        Me.BtnSave.TabIndex = 13
        Me.BtnSave.Text = "Save"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(120, 130)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(100, 35)
        Me.btnReset.TabIndex = 14
        Me.btnReset.Text = "Reset"
        '
        'btnCancelPad
        '
        Me.btnCancelPad.Location = New System.Drawing.Point(230, 130)
        Me.btnCancelPad.Name = "btnCancelPad"
        Me.btnCancelPad.Size = New System.Drawing.Size(130, 35)
        Me.btnCancelPad.TabIndex = 15
        Me.btnCancelPad.Text = "Cancel Transfer"
        '
        'pEntry
        '
        Me.pEntry.Controls.Add(Me.LabelControl1)
        Me.pEntry.Controls.Add(Me.LblTranID)
        Me.pEntry.Controls.Add(Me.LabelControl2)
        Me.pEntry.Controls.Add(Me.dtpAccDate)
        Me.pEntry.Controls.Add(Me.LabelControl3)
        Me.pEntry.Controls.Add(Me.dtpValueDate)
        Me.pEntry.Controls.Add(Me.LabelControl4)
        Me.pEntry.Controls.Add(Me.cmbFundCode)
        Me.pEntry.Controls.Add(Me.LabelControl5)
        Me.pEntry.Controls.Add(Me.CmbAccountFrom)
        Me.pEntry.Controls.Add(Me.LabelControl6)
        Me.pEntry.Controls.Add(Me.CmbAgentFrom)
        Me.pEntry.Controls.Add(Me.LabelControl7)
        Me.pEntry.Controls.Add(Me.CmbAccountTo)
        Me.pEntry.Controls.Add(Me.LabelControl8)
        Me.pEntry.Controls.Add(Me.CmbAgentTo)
        Me.pEntry.Controls.Add(Me.LabelControl9)
        Me.pEntry.Controls.Add(Me.CalcEditUnits)
        Me.pEntry.Controls.Add(Me.ceFullTransfer)
        Me.pEntry.Controls.Add(Me.ceExcludeCost)
        Me.pEntry.Controls.Add(Me.LabelControl10)
        Me.pEntry.Controls.Add(Me.CalcEditTransferFee)
        Me.pEntry.Controls.Add(Me.LabelControl11)
        Me.pEntry.Controls.Add(Me.CalcEditTransferFeeGST)
        Me.pEntry.Controls.Add(Me.LblAvailableUnit)
        Me.pEntry.Controls.Add(Me.BtnSave)
        Me.pEntry.Controls.Add(Me.btnReset)
        Me.pEntry.Controls.Add(Me.btnCancelPad)
        Me.pEntry.Dock = System.Windows.Forms.DockStyle.Top
        Me.pEntry.Name = "pEntry"
        Me.pEntry.Size = New System.Drawing.Size(990, 172)
        '
        'GridControlTransfer
        '
        Me.GridControlTransfer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlTransfer.Location = New System.Drawing.Point(0, 0)
        Me.GridControlTransfer.MainView = Me.GridViewTransfer
        Me.GridControlTransfer.Name = "GridControlTransfer"
        Me.GridControlTransfer.Size = New System.Drawing.Size(600, 300)
        Me.GridControlTransfer.TabIndex = 0
        Me.GridControlTransfer.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewTransfer})
        '
        'GridViewTransfer
        '
        Me.GridViewTransfer.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColqTranID, Me.gvColqFundCode, Me.gvColAccountFrom, Me.gvColAgentFrom, Me.gvColAccountTo, Me.gvColAgentTo, Me.gvColAccDate, Me.gvColValueDate, Me.gvColUnits, Me.gvColTransferFee, Me.gvColTransferFeeGST, Me.gvColStatus, Me.gvExcludeCost, Me.gvFullTransfer})
        Me.GridViewTransfer.GridControl = Me.GridControlTransfer
        Me.GridViewTransfer.Name = "GridViewTransfer"
        Me.GridViewTransfer.OptionsBehavior.Editable = False
        Me.GridViewTransfer.OptionsView.ColumnAutoWidth = False
        Me.GridViewTransfer.OptionsView.ShowGroupPanel = False
        '
        'gvColqTranID
        '
        Me.gvColqTranID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColqTranID.AppearanceHeader.Options.UseFont = True
        Me.gvColqTranID.Caption = "Transfer ID"
        Me.gvColqTranID.FieldName = "qTranID"
        Me.gvColqTranID.Name = "gvColqTranID"
        Me.gvColqTranID.Visible = True
        Me.gvColqTranID.VisibleIndex = 0
        '
        'gvColqFundCode
        '
        Me.gvColqFundCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColqFundCode.AppearanceHeader.Options.UseFont = True
        Me.gvColqFundCode.Caption = "Fund Code"
        Me.gvColqFundCode.FieldName = "qFundCode"
        Me.gvColqFundCode.Name = "gvColqFundCode"
        Me.gvColqFundCode.Visible = True
        Me.gvColqFundCode.VisibleIndex = 1
        '
        'gvColAccountFrom
        '
        Me.gvColAccountFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAccountFrom.AppearanceHeader.Options.UseFont = True
        Me.gvColAccountFrom.Caption = "Account From"
        Me.gvColAccountFrom.FieldName = "AccountFrom"
        Me.gvColAccountFrom.Name = "gvColAccountFrom"
        Me.gvColAccountFrom.Visible = True
        Me.gvColAccountFrom.VisibleIndex = 2
        '
        'gvColAgentFrom
        '
        Me.gvColAgentFrom.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAgentFrom.AppearanceHeader.Options.UseFont = True
        Me.gvColAgentFrom.Caption = "Agent From"
        Me.gvColAgentFrom.FieldName = "AgentFrom"
        Me.gvColAgentFrom.Name = "gvColAgentFrom"
        Me.gvColAgentFrom.Visible = True
        Me.gvColAgentFrom.VisibleIndex = 3
        '
        'gvColAccountTo
        '
        Me.gvColAccountTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAccountTo.AppearanceHeader.Options.UseFont = True
        Me.gvColAccountTo.Caption = "Account To"
        Me.gvColAccountTo.FieldName = "AccountTo"
        Me.gvColAccountTo.Name = "gvColAccountTo"
        Me.gvColAccountTo.Visible = True
        Me.gvColAccountTo.VisibleIndex = 4
        '
        'gvColAgentTo
        '
        Me.gvColAgentTo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAgentTo.AppearanceHeader.Options.UseFont = True
        Me.gvColAgentTo.Caption = "Agent To"
        Me.gvColAgentTo.FieldName = "AgentTo"
        Me.gvColAgentTo.Name = "gvColAgentTo"
        Me.gvColAgentTo.Visible = True
        Me.gvColAgentTo.VisibleIndex = 5
        '
        'gvColAccDate
        '
        Me.gvColAccDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColAccDate.AppearanceHeader.Options.UseFont = True
        Me.gvColAccDate.Caption = "Acc Date"
        Me.gvColAccDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gvColAccDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gvColAccDate.FieldName = "AccDate"
        Me.gvColAccDate.Name = "gvColAccDate"
        Me.gvColAccDate.Visible = True
        Me.gvColAccDate.VisibleIndex = 6
        '
        'gvColValueDate
        '
        Me.gvColValueDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColValueDate.AppearanceHeader.Options.UseFont = True
        Me.gvColValueDate.Caption = "Value Date"
        Me.gvColValueDate.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.gvColValueDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gvColValueDate.FieldName = "ValueDate"
        Me.gvColValueDate.Name = "gvColValueDate"
        Me.gvColValueDate.Visible = True
        Me.gvColValueDate.VisibleIndex = 7
        '
        'gvColUnits
        '
        Me.gvColUnits.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColUnits.AppearanceHeader.Options.UseFont = True
        Me.gvColUnits.Caption = "Units"
        Me.gvColUnits.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.gvColUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColUnits.FieldName = "Units"
        Me.gvColUnits.Name = "gvColUnits"
        Me.gvColUnits.Visible = True
        Me.gvColUnits.VisibleIndex = 8
        '
        'gvColTransferFee
        '
        Me.gvColTransferFee.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColTransferFee.AppearanceHeader.Options.UseFont = True
        Me.gvColTransferFee.Caption = "Transfer Fee"
        Me.gvColTransferFee.DisplayFormat.FormatString = "{0:n}"
        Me.gvColTransferFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColTransferFee.FieldName = "TransferFee"
        Me.gvColTransferFee.Name = "gvColTransferFee"
        Me.gvColTransferFee.Visible = True
        Me.gvColTransferFee.VisibleIndex = 9
        '
        'gvColTransferFeeGST
        '
        Me.gvColTransferFeeGST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColTransferFeeGST.AppearanceHeader.Options.UseFont = True
        Me.gvColTransferFeeGST.Caption = "Transfer Fee Tax"
        Me.gvColTransferFeeGST.DisplayFormat.FormatString = "{0:n}"
        Me.gvColTransferFeeGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColTransferFeeGST.FieldName = "TransferFeeGST"
        Me.gvColTransferFeeGST.Name = "gvColTransferFeeGST"
        Me.gvColTransferFeeGST.Visible = True
        Me.gvColTransferFeeGST.VisibleIndex = 10
        '
        'gvColStatus
        '
        Me.gvColStatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvColStatus.AppearanceHeader.Options.UseFont = True
        Me.gvColStatus.Caption = "Status"
        Me.gvColStatus.FieldName = "status"
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 11
        '
        'gvExcludeCost
        '
        Me.gvExcludeCost.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvExcludeCost.AppearanceHeader.Options.UseFont = True
        Me.gvExcludeCost.Caption = "Without Cost"
        Me.gvExcludeCost.FieldName = "ExcludeCost"
        Me.gvExcludeCost.Name = "gvExcludeCost"
        Me.gvExcludeCost.Visible = True
        Me.gvExcludeCost.VisibleIndex = 12
        '
        'gvFullTransfer
        '
        Me.gvFullTransfer.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.gvFullTransfer.AppearanceHeader.Options.UseFont = True
        Me.gvFullTransfer.Caption = "Full Transfer"
        Me.gvFullTransfer.FieldName = "FullTransfer"
        Me.gvFullTransfer.Name = "gvFullTransfer"
        Me.gvFullTransfer.Visible = True
        Me.gvFullTransfer.VisibleIndex = 13
        '
        'UCHomeUnitsTransferNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControlTransfer)
        Me.Controls.Add(Me.pEntry)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UCHomeUnitsTransferNew"
        Me.Size = New System.Drawing.Size(990, 610)
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAccDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpValueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFundCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAccountFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAccountTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceFullTransfer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceExcludeCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditTransferFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcEditTransferFeeGST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pEntry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblTranID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpAccDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpValueDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAccountFrom As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentFrom As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAccountTo As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentTo As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditUnits As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceFullTransfer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceExcludeCost As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditTransferFee As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CalcEditTransferFeeGST As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LblAvailableUnit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelPad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pEntry As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControlTransfer As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewTransfer As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColqTranID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColqFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccountFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentFrom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccountTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAccDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColValueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTransferFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTransferFeeGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvExcludeCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvFullTransfer As DevExpress.XtraGrid.Columns.GridColumn

End Class
