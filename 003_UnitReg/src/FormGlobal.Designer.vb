<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGlobal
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
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule16 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGlobal))
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.dtLstBizDate = New DevExpress.XtraEditors.DateEdit()
        Me.TxtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.txtMthEndDay = New DevExpress.XtraEditors.TextEdit()
        Me.dtBizDate = New DevExpress.XtraEditors.DateEdit()
        Me.CmbCurrSequence = New FendarenControls.FendarenLookUpEdit()
        Me.CmbEODLock = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TxtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.TxtPostCode = New DevExpress.XtraEditors.TextEdit()
        Me.TxtCity = New DevExpress.XtraEditors.TextEdit()
        Me.TxtState = New DevExpress.XtraEditors.TextEdit()
        Me.TxtTel = New DevExpress.XtraEditors.TextEdit()
        Me.TxtFax = New DevExpress.XtraEditors.TextEdit()
        Me.CmbProcessType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnReportPath = New DevExpress.XtraEditors.ButtonEdit()
        Me.TxtGSTNumber = New DevExpress.XtraEditors.TextEdit()
        Me.DtGSTRegDate = New DevExpress.XtraEditors.DateEdit()
        Me.cmbCountry = New FendarenControls.FendarenLookUpEdit()
        Me.CmbCloseCurrSequence = New FendarenControls.FendarenLookUpEdit()
        Me.dtCloseDate = New DevExpress.XtraEditors.DateEdit()
        Me.dtRollCheckDate = New DevExpress.XtraEditors.DateEdit()
        Me.cmbGlobalCurrency = New FendarenControls.FendarenLookUpEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.LblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkSkipWeekendHoliday = New DevExpress.XtraEditors.CheckEdit()
        Me.lblGSTRate = New DevExpress.XtraEditors.LabelControl()
        Me.calcGSTRate = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.picCompanyLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.btnCompanyLogo = New DevExpress.XtraEditors.ButtonEdit()
        Me.LblCompanyLogo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLstBizDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLstBizDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMthEndDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBizDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBizDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCurrSequence.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbEODLock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtPostCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbProcessType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnReportPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGSTNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtGSTRegDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtGSTRegDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCloseCurrSequence.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCloseDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCloseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRollCheckDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRollCheckDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGlobalCurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ChkSkipWeekendHoliday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcGSTRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCompanyLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCompanyLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(883, 80)
        Me.PcHeader.TabIndex = 10
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Appearance.Options.UseFont = True
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(53, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Global"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(36, 2)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(75, 75)
        Me.PicLogo.TabIndex = 0
        '
        'dvpData
        '
        Me.dvpData.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Manual
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(204, 47)
        Me.TxtCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCode.Properties.MaxLength = 15
        Me.TxtCode.Size = New System.Drawing.Size(150, 22)
        Me.TxtCode.TabIndex = 1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, ConditionValidationRule2)
        '
        'dtLstBizDate
        '
        Me.dtLstBizDate.EditValue = Nothing
        Me.dtLstBizDate.Location = New System.Drawing.Point(663, 166)
        Me.dtLstBizDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtLstBizDate.Name = "dtLstBizDate"
        Me.dtLstBizDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtLstBizDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtLstBizDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtLstBizDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtLstBizDate.Size = New System.Drawing.Size(133, 22)
        Me.dtLstBizDate.TabIndex = 17
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtLstBizDate, ConditionValidationRule3)
        '
        'TxtDescription
        '
        Me.TxtDescription.Location = New System.Drawing.Point(204, 76)
        Me.TxtDescription.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtDescription.Name = "TxtDescription"
        Me.TxtDescription.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtDescription.Properties.Appearance.Options.UseBackColor = True
        Me.TxtDescription.Properties.MaxLength = 50
        Me.TxtDescription.Size = New System.Drawing.Size(314, 22)
        Me.TxtDescription.TabIndex = 2
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtDescription, ConditionValidationRule4)
        '
        'txtMthEndDay
        '
        Me.txtMthEndDay.Location = New System.Drawing.Point(204, 400)
        Me.txtMthEndDay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMthEndDay.Name = "txtMthEndDay"
        Me.txtMthEndDay.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtMthEndDay.Properties.Appearance.Options.UseBackColor = True
        Me.txtMthEndDay.Properties.Mask.EditMask = "n0"
        Me.txtMthEndDay.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtMthEndDay.Size = New System.Drawing.Size(50, 22)
        Me.txtMthEndDay.TabIndex = 13
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Between
        ConditionValidationRule5.ErrorText = "This value is not valid"
        ConditionValidationRule5.Value1 = 1
        ConditionValidationRule5.Value2 = 31
        Me.dvpData.SetValidationRule(Me.txtMthEndDay, ConditionValidationRule5)
        '
        'dtBizDate
        '
        Me.dtBizDate.EditValue = Nothing
        Me.dtBizDate.Location = New System.Drawing.Point(663, 196)
        Me.dtBizDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtBizDate.Name = "dtBizDate"
        Me.dtBizDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtBizDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtBizDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtBizDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtBizDate.Size = New System.Drawing.Size(133, 22)
        Me.dtBizDate.TabIndex = 18
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtBizDate, ConditionValidationRule6)
        '
        'CmbCurrSequence
        '
        Me.CmbCurrSequence.Location = New System.Drawing.Point(663, 226)
        Me.CmbCurrSequence.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCurrSequence.Name = "CmbCurrSequence"
        Me.CmbCurrSequence.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCurrSequence.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCurrSequence.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCurrSequence.Properties.DropDownRows = 8
        Me.CmbCurrSequence.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbCurrSequence.Properties.HotTrackItems = False
        Me.CmbCurrSequence.Properties.NullText = ""
        Me.CmbCurrSequence.Properties.PopupWidth = 408
        Me.CmbCurrSequence.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbCurrSequence.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCurrSequence.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCurrSequence.Size = New System.Drawing.Size(133, 22)
        Me.CmbCurrSequence.TabIndex = 19
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCurrSequence, ConditionValidationRule7)
        '
        'CmbEODLock
        '
        Me.CmbEODLock.Location = New System.Drawing.Point(663, 256)
        Me.CmbEODLock.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbEODLock.Name = "CmbEODLock"
        Me.CmbEODLock.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbEODLock.Properties.Appearance.Options.UseBackColor = True
        Me.CmbEODLock.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbEODLock.Properties.Items.AddRange(New Object() {"False", "True"})
        Me.CmbEODLock.Size = New System.Drawing.Size(100, 22)
        Me.CmbEODLock.TabIndex = 20
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbEODLock, ConditionValidationRule8)
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(204, 106)
        Me.TxtAddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtAddress.Properties.Appearance.Options.UseBackColor = True
        Me.TxtAddress.Properties.MaxLength = 250
        Me.TxtAddress.Size = New System.Drawing.Size(334, 22)
        Me.TxtAddress.TabIndex = 3
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtAddress, ConditionValidationRule9)
        '
        'TxtPostCode
        '
        Me.TxtPostCode.Location = New System.Drawing.Point(204, 135)
        Me.TxtPostCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtPostCode.Name = "TxtPostCode"
        Me.TxtPostCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtPostCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtPostCode.Properties.MaxLength = 10
        Me.TxtPostCode.Size = New System.Drawing.Size(119, 22)
        Me.TxtPostCode.TabIndex = 4
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtPostCode, ConditionValidationRule10)
        '
        'TxtCity
        '
        Me.TxtCity.Location = New System.Drawing.Point(204, 165)
        Me.TxtCity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCity.Name = "TxtCity"
        Me.TxtCity.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCity.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCity.Properties.MaxLength = 25
        Me.TxtCity.Size = New System.Drawing.Size(174, 22)
        Me.TxtCity.TabIndex = 5
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCity, ConditionValidationRule11)
        '
        'TxtState
        '
        Me.TxtState.Location = New System.Drawing.Point(204, 194)
        Me.TxtState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtState.Name = "TxtState"
        Me.TxtState.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtState.Properties.Appearance.Options.UseBackColor = True
        Me.TxtState.Properties.MaxLength = 25
        Me.TxtState.Size = New System.Drawing.Size(174, 22)
        Me.TxtState.TabIndex = 6
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtState, ConditionValidationRule12)
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(204, 254)
        Me.TxtTel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtTel.Properties.Appearance.Options.UseBackColor = True
        Me.TxtTel.Properties.MaxLength = 25
        Me.TxtTel.Size = New System.Drawing.Size(156, 22)
        Me.TxtTel.TabIndex = 8
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtTel, ConditionValidationRule13)
        '
        'TxtFax
        '
        Me.TxtFax.Location = New System.Drawing.Point(204, 283)
        Me.TxtFax.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtFax.Name = "TxtFax"
        Me.TxtFax.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtFax.Properties.Appearance.Options.UseBackColor = True
        Me.TxtFax.Properties.MaxLength = 25
        Me.TxtFax.Size = New System.Drawing.Size(156, 22)
        Me.TxtFax.TabIndex = 9
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtFax, ConditionValidationRule14)
        '
        'CmbProcessType
        '
        Me.CmbProcessType.Location = New System.Drawing.Point(663, 344)
        Me.CmbProcessType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CmbProcessType.Name = "CmbProcessType"
        Me.CmbProcessType.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbProcessType.Properties.Appearance.Options.UseBackColor = True
        Me.CmbProcessType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbProcessType.Properties.Items.AddRange(New Object() {"DAILY"})
        Me.CmbProcessType.Size = New System.Drawing.Size(100, 22)
        Me.CmbProcessType.TabIndex = 23
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbProcessType, ConditionValidationRule15)
        '
        'BtnReportPath
        '
        Me.BtnReportPath.Location = New System.Drawing.Point(204, 431)
        Me.BtnReportPath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnReportPath.Name = "BtnReportPath"
        Me.BtnReportPath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.BtnReportPath.Properties.MaxLength = 50
        Me.BtnReportPath.Size = New System.Drawing.Size(216, 22)
        Me.BtnReportPath.TabIndex = 15
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.BtnReportPath, ConditionValidationRule16)
        '
        'TxtGSTNumber
        '
        Me.TxtGSTNumber.Location = New System.Drawing.Point(204, 313)
        Me.TxtGSTNumber.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtGSTNumber.Name = "TxtGSTNumber"
        Me.TxtGSTNumber.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtGSTNumber.Properties.Appearance.Options.UseBackColor = True
        Me.TxtGSTNumber.Properties.MaxLength = 20
        Me.TxtGSTNumber.Size = New System.Drawing.Size(175, 22)
        Me.TxtGSTNumber.TabIndex = 10
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtGSTNumber, ConditionValidationRule17)
        '
        'DtGSTRegDate
        '
        Me.DtGSTRegDate.EditValue = Nothing
        Me.DtGSTRegDate.Location = New System.Drawing.Point(204, 341)
        Me.DtGSTRegDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DtGSTRegDate.Name = "DtGSTRegDate"
        Me.DtGSTRegDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DtGSTRegDate.Properties.Appearance.Options.UseBackColor = True
        Me.DtGSTRegDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtGSTRegDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DtGSTRegDate.Size = New System.Drawing.Size(125, 22)
        Me.DtGSTRegDate.TabIndex = 11
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.DtGSTRegDate, ConditionValidationRule18)
        '
        'cmbCountry
        '
        Me.cmbCountry.Location = New System.Drawing.Point(204, 224)
        Me.cmbCountry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbCountry.Name = "cmbCountry"
        Me.cmbCountry.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCountry.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbCountry.Properties.DropDownRows = 8
        Me.cmbCountry.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbCountry.Properties.HotTrackItems = False
        Me.cmbCountry.Properties.NullText = ""
        Me.cmbCountry.Properties.PopupWidth = 408
        Me.cmbCountry.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbCountry.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbCountry.Size = New System.Drawing.Size(133, 22)
        Me.cmbCountry.TabIndex = 7
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.cmbCountry, ConditionValidationRule19)
        '
        'CmbCloseCurrSequence
        '
        Me.CmbCloseCurrSequence.Location = New System.Drawing.Point(663, 316)
        Me.CmbCloseCurrSequence.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbCloseCurrSequence.Name = "CmbCloseCurrSequence"
        Me.CmbCloseCurrSequence.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbCloseCurrSequence.Properties.Appearance.Options.UseBackColor = True
        Me.CmbCloseCurrSequence.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CmbCloseCurrSequence.Properties.DropDownRows = 8
        Me.CmbCloseCurrSequence.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.CmbCloseCurrSequence.Properties.HotTrackItems = False
        Me.CmbCloseCurrSequence.Properties.NullText = ""
        Me.CmbCloseCurrSequence.Properties.PopupWidth = 408
        Me.CmbCloseCurrSequence.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.CmbCloseCurrSequence.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.CmbCloseCurrSequence.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCloseCurrSequence.Size = New System.Drawing.Size(133, 22)
        Me.CmbCloseCurrSequence.TabIndex = 22
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbCloseCurrSequence, ConditionValidationRule20)
        '
        'dtCloseDate
        '
        Me.dtCloseDate.EditValue = Nothing
        Me.dtCloseDate.Location = New System.Drawing.Point(663, 286)
        Me.dtCloseDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtCloseDate.Name = "dtCloseDate"
        Me.dtCloseDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtCloseDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtCloseDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtCloseDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtCloseDate.Size = New System.Drawing.Size(133, 22)
        Me.dtCloseDate.TabIndex = 21
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtCloseDate, ConditionValidationRule1)
        '
        'dtRollCheckDate
        '
        Me.dtRollCheckDate.EditValue = Nothing
        Me.dtRollCheckDate.Location = New System.Drawing.Point(663, 372)
        Me.dtRollCheckDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtRollCheckDate.Name = "dtRollCheckDate"
        Me.dtRollCheckDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtRollCheckDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtRollCheckDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtRollCheckDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtRollCheckDate.Size = New System.Drawing.Size(133, 22)
        Me.dtRollCheckDate.TabIndex = 24
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.dtRollCheckDate, ConditionValidationRule21)
        '
        'cmbGlobalCurrency
        '
        Me.cmbGlobalCurrency.Location = New System.Drawing.Point(663, 401)
        Me.cmbGlobalCurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbGlobalCurrency.Name = "cmbGlobalCurrency"
        Me.cmbGlobalCurrency.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbGlobalCurrency.Properties.Appearance.Options.UseBackColor = True
        Me.cmbGlobalCurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbGlobalCurrency.Properties.DropDownRows = 8
        Me.cmbGlobalCurrency.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbGlobalCurrency.Properties.HotTrackItems = False
        Me.cmbGlobalCurrency.Properties.NullText = ""
        Me.cmbGlobalCurrency.Properties.PopupWidth = 408
        Me.cmbGlobalCurrency.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbGlobalCurrency.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.cmbGlobalCurrency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbGlobalCurrency.Size = New System.Drawing.Size(133, 22)
        Me.cmbGlobalCurrency.TabIndex = 25
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.cmbGlobalCurrency, ConditionValidationRule22)
        '
        'BtnSave
        '
        Me.BtnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(679, 498)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(153, 69)
        Me.BtnSave.TabIndex = 26
        Me.BtnSave.Text = "Save"
        '
        'LblDesc
        '
        Me.LblDesc.Location = New System.Drawing.Point(36, 404)
        Me.LblDesc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblDesc.Name = "LblDesc"
        Me.LblDesc.Size = New System.Drawing.Size(90, 16)
        Me.LblDesc.TabIndex = 7
        Me.LblDesc.Text = "Month End Day:"
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(36, 50)
        Me.LblCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(74, 16)
        Me.LblCode.TabIndex = 6
        Me.LblCode.Text = "Company ID:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(36, 79)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Company Name:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(495, 170)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl9.TabIndex = 28
        Me.LabelControl9.Text = "Last Business Date:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmbGlobalCurrency)
        Me.GroupControl1.Controls.Add(Me.LabelControl18)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.dtRollCheckDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl15)
        Me.GroupControl1.Controls.Add(Me.CmbCloseCurrSequence)
        Me.GroupControl1.Controls.Add(Me.LabelControl16)
        Me.GroupControl1.Controls.Add(Me.dtCloseDate)
        Me.GroupControl1.Controls.Add(Me.ChkSkipWeekendHoliday)
        Me.GroupControl1.Controls.Add(Me.cmbCountry)
        Me.GroupControl1.Controls.Add(Me.lblGSTRate)
        Me.GroupControl1.Controls.Add(Me.calcGSTRate)
        Me.GroupControl1.Controls.Add(Me.LabelControl19)
        Me.GroupControl1.Controls.Add(Me.TxtGSTNumber)
        Me.GroupControl1.Controls.Add(Me.LabelControl20)
        Me.GroupControl1.Controls.Add(Me.DtGSTRegDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.CmbProcessType)
        Me.GroupControl1.Controls.Add(Me.TxtFax)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.TxtTel)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.TxtState)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.TxtCity)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.TxtPostCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.TxtAddress)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.picCompanyLogo)
        Me.GroupControl1.Controls.Add(Me.btnCompanyLogo)
        Me.GroupControl1.Controls.Add(Me.LblCompanyLogo)
        Me.GroupControl1.Controls.Add(Me.BtnReportPath)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.CmbEODLock)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.CmbCurrSequence)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.dtBizDate)
        Me.GroupControl1.Controls.Add(Me.txtMthEndDay)
        Me.GroupControl1.Controls.Add(Me.TxtDescription)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.dtLstBizDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.TxtCode)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.LblDesc)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(883, 605)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Global Details"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(495, 404)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl18.TabIndex = 82
        Me.LabelControl18.Text = "Global Currency:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(495, 375)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl17.TabIndex = 81
        Me.LabelControl17.Text = "Roll Check Date:"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(495, 320)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(143, 16)
        Me.LabelControl15.TabIndex = 79
        Me.LabelControl15.Text = "Current Close Sequence:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(495, 289)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl16.TabIndex = 77
        Me.LabelControl16.Text = "Close Date:"
        '
        'ChkSkipWeekendHoliday
        '
        Me.ChkSkipWeekendHoliday.Location = New System.Drawing.Point(261, 402)
        Me.ChkSkipWeekendHoliday.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkSkipWeekendHoliday.Name = "ChkSkipWeekendHoliday"
        Me.ChkSkipWeekendHoliday.Properties.Caption = "Skip Weekend and Holiday"
        Me.ChkSkipWeekendHoliday.Size = New System.Drawing.Size(180, 21)
        Me.ChkSkipWeekendHoliday.TabIndex = 14
        '
        'lblGSTRate
        '
        Me.lblGSTRate.Location = New System.Drawing.Point(36, 375)
        Me.lblGSTRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblGSTRate.Name = "lblGSTRate"
        Me.lblGSTRate.Size = New System.Drawing.Size(54, 16)
        Me.lblGSTRate.TabIndex = 73
        Me.lblGSTRate.Text = "GST Rate"
        '
        'calcGSTRate
        '
        Me.calcGSTRate.Location = New System.Drawing.Point(204, 372)
        Me.calcGSTRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcGSTRate.Name = "calcGSTRate"
        Me.calcGSTRate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.calcGSTRate.Properties.Appearance.Options.UseBackColor = True
        Me.calcGSTRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcGSTRate.Properties.DisplayFormat.FormatString = "#,##0.00%;(#,##0.00)%;0.00%"
        Me.calcGSTRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcGSTRate.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem1.Text = "Upfront Charge Rate"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Upfront Charge Rate"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.calcGSTRate.SuperTip = SuperToolTip1
        Me.calcGSTRate.TabIndex = 12
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(36, 316)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl19.TabIndex = 71
        Me.LabelControl19.Text = "GST Reg no.:"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(36, 345)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl20.TabIndex = 69
        Me.LabelControl20.Text = "GST Reg Date:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(495, 347)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl13.TabIndex = 67
        Me.LabelControl13.Text = "Process Type:"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(36, 287)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl11.TabIndex = 64
        Me.LabelControl11.Text = "Fax:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(36, 257)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl10.TabIndex = 62
        Me.LabelControl10.Text = "Tel:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(36, 228)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl8.TabIndex = 60
        Me.LabelControl8.Text = "Country:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(36, 198)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl7.TabIndex = 58
        Me.LabelControl7.Text = "State:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(36, 169)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(26, 16)
        Me.LabelControl6.TabIndex = 56
        Me.LabelControl6.Text = "City:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(36, 139)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl5.TabIndex = 54
        Me.LabelControl5.Text = "Postcode:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(36, 110)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl4.TabIndex = 52
        Me.LabelControl4.Text = "Address:"
        '
        'picCompanyLogo
        '
        Me.picCompanyLogo.Location = New System.Drawing.Point(609, 32)
        Me.picCompanyLogo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picCompanyLogo.Name = "picCompanyLogo"
        Me.picCompanyLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.picCompanyLogo.Size = New System.Drawing.Size(223, 96)
        Me.picCompanyLogo.TabIndex = 51
        '
        'btnCompanyLogo
        '
        Me.btnCompanyLogo.Location = New System.Drawing.Point(204, 461)
        Me.btnCompanyLogo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCompanyLogo.Name = "btnCompanyLogo"
        Me.btnCompanyLogo.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btnCompanyLogo.Properties.Appearance.Options.UseBackColor = True
        Me.btnCompanyLogo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnCompanyLogo.Properties.ReadOnly = True
        Me.btnCompanyLogo.Size = New System.Drawing.Size(216, 22)
        Me.btnCompanyLogo.TabIndex = 16
        '
        'LblCompanyLogo
        '
        Me.LblCompanyLogo.Location = New System.Drawing.Point(36, 465)
        Me.LblCompanyLogo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblCompanyLogo.Name = "LblCompanyLogo"
        Me.LblCompanyLogo.Size = New System.Drawing.Size(84, 16)
        Me.LblCompanyLogo.TabIndex = 50
        Me.LblCompanyLogo.Text = "Company Logo"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(36, 435)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl3.TabIndex = 47
        Me.LabelControl3.Text = "Report Path:"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(495, 260)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl14.TabIndex = 46
        Me.LabelControl14.Text = "EOD Lock:"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(495, 230)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl12.TabIndex = 44
        Me.LabelControl12.Text = "Current Sequence:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(495, 199)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl2.TabIndex = 42
        Me.LabelControl2.Text = "Business Date:"
        '
        'FormGlobal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 685)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FormGlobal.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MaximizeBox = False
        Me.Name = "FormGlobal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Global CALSAVO"
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLstBizDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLstBizDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMthEndDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBizDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBizDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCurrSequence.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbEODLock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtPostCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbProcessType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnReportPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGSTNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtGSTRegDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtGSTRegDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCloseCurrSequence.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCloseDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCloseDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRollCheckDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRollCheckDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGlobalCurrency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ChkSkipWeekendHoliday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcGSTRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCompanyLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCompanyLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtLstBizDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMthEndDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtBizDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCurrSequence As FendarenControls.FendarenLookUpEdit
    Friend WithEvents BtnReportPath As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbEODLock As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnCompanyLogo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LblCompanyLogo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picCompanyLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TxtState As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtPostCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbProcessType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtGSTNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DtGSTRegDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblGSTRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcGSTRate As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cmbCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents ChkSkipWeekendHoliday As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCloseCurrSequence As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtCloseDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtRollCheckDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmbGlobalCurrency As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
End Class
