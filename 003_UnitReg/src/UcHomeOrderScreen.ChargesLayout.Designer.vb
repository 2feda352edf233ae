Partial Class UcHomeOrderScreen
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeChargesLayout()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ToolTipTitleItem2.Text = "Actual Settle Date"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Please Enter Actual Settle Date"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.dtpActualSettle.SuperTip = SuperToolTip2
        Me.dtpActualSettle.TabIndex = 8
        Me.calcOrderUnits.Location = New System.Drawing.Point(570, 106)
        Me.calcOrderUnits.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcOrderUnits.Name = "calcOrderUnits"
        Me.calcOrderUnits.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcOrderUnits.Properties.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.calcOrderUnits.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcOrderUnits.Properties.Mask.EditMask = "n4"
        Me.calcOrderUnits.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem3.Text = "Order Units"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Please Enter Order Units"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.calcOrderUnits.SuperTip = SuperToolTip3
        Me.calcOrderUnits.TabIndex = 20
        Me.calcOrderPrice.Location = New System.Drawing.Point(570, 135)
        Me.calcOrderPrice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcOrderPrice.Name = "calcOrderPrice"
        Me.calcOrderPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcOrderPrice.Properties.Mask.EditMask = "f12"
        Me.calcOrderPrice.Properties.Precision = 12
        Me.calcOrderPrice.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem4.Text = "Order Price"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Please Enter Order Price"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.calcOrderPrice.SuperTip = SuperToolTip4
        Me.calcOrderPrice.TabIndex = 22
        Me.lblGrossProceed.Location = New System.Drawing.Point(415, 81)
        Me.lblGrossProceed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblGrossProceed.Name = "lblGrossProceed"
        Me.lblGrossProceed.Size = New System.Drawing.Size(81, 16)
        Me.lblGrossProceed.TabIndex = 29
        Me.lblGrossProceed.Text = "Order Amount"
        Me.lblCampaign.Location = New System.Drawing.Point(34, 313)
        Me.lblCampaign.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblCampaign.Name = "lblCampaign"
        Me.lblCampaign.Size = New System.Drawing.Size(57, 16)
        Me.lblCampaign.TabIndex = 31
        Me.lblCampaign.Text = "Campaign"
        Me.lblUpfrontChargeAmt.Location = New System.Drawing.Point(415, 199)
        Me.lblUpfrontChargeAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblUpfrontChargeAmt.Name = "lblUpfrontChargeAmt"
        Me.lblUpfrontChargeAmt.Size = New System.Drawing.Size(135, 16)
        Me.lblUpfrontChargeAmt.TabIndex = 33
        Me.lblUpfrontChargeAmt.Text = "Upfront Charge Amount"
        Me.lblBaseCommAmt.Location = New System.Drawing.Point(415, 343)
        Me.lblBaseCommAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBaseCommAmt.Name = "lblBaseCommAmt"
        Me.lblBaseCommAmt.Size = New System.Drawing.Size(116, 16)
        Me.lblBaseCommAmt.TabIndex = 36
        Me.lblBaseCommAmt.Text = "Base Comm Amount"
        Me.lblBankCharges.Location = New System.Drawing.Point(415, 481)
        Me.lblBankCharges.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBankCharges.Name = "lblBankCharges"
        Me.lblBankCharges.Size = New System.Drawing.Size(78, 16)
        Me.lblBankCharges.TabIndex = 37
        Me.lblBankCharges.Text = "Bank Charges"
        Me.lblUpfrontRebate.Location = New System.Drawing.Point(415, 257)
        Me.lblUpfrontRebate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblUpfrontRebate.Name = "lblUpfrontRebate"
        Me.lblUpfrontRebate.Size = New System.Drawing.Size(111, 16)
        Me.lblUpfrontRebate.TabIndex = 38
        Me.lblUpfrontRebate.Text = "Upfront Adjustment"
        Me.lblCommAdjustment.Location = New System.Drawing.Point(415, 399)
        Me.lblCommAdjustment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblCommAdjustment.Name = "lblCommAdjustment"
        Me.lblCommAdjustment.Size = New System.Drawing.Size(106, 16)
        Me.lblCommAdjustment.TabIndex = 39
        Me.lblCommAdjustment.Text = "Comm Adjustment"
        Me.lblNetProceed.Location = New System.Drawing.Point(415, 508)
        Me.lblNetProceed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNetProceed.Name = "lblNetProceed"
        Me.lblNetProceed.Size = New System.Drawing.Size(67, 16)
        Me.lblNetProceed.TabIndex = 40
        Me.lblNetProceed.Text = "Net Amount"
        Me.cmbPlanCode.Location = New System.Drawing.Point(774, 520)
        Me.cmbPlanCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbPlanCode.Name = "cmbPlanCode"
        Me.cmbPlanCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbPlanCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbPlanCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmbPlanCode.Properties.DropDownRows = 8
        Me.cmbPlanCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbPlanCode.Properties.HotTrackItems = False
        Me.cmbPlanCode.Properties.NullText = ""
        Me.cmbPlanCode.Properties.PopupWidth = 408
        Me.cmbPlanCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbPlanCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbPlanCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbPlanCode.Size = New System.Drawing.Size(69, 22)
        ToolTipTitleItem5.Text = "Plan Code"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Please Enter Plan Code"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.cmbPlanCode.SuperTip = SuperToolTip5
        Me.cmbPlanCode.TabIndex = 10
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Please Enter Plan Code"
        Me.DxValidateOrder.SetValidationRule(Me.cmbPlanCode, ConditionValidationRule1)
        Me.cmbPlanCode.Visible = False
        Me.cmbCampaignCode.Location = New System.Drawing.Point(177, 313)
        Me.cmbCampaignCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbCampaignCode.Name = "cmbCampaignCode"
        Me.cmbCampaignCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCampaignCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCampaignCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.cmbCampaignCode.Properties.DropDownRows = 8
        Me.cmbCampaignCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbCampaignCode.Properties.HotTrackItems = False
        Me.cmbCampaignCode.Properties.NullText = ""
        Me.cmbCampaignCode.Properties.PopupWidth = 408
        Me.cmbCampaignCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbCampaignCode.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbCampaignCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbCampaignCode.Size = New System.Drawing.Size(171, 22)
        ToolTipTitleItem6.Text = "Campaign"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Please Enter Campaign Code"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.cmbCampaignCode.SuperTip = SuperToolTip6
        Me.cmbCampaignCode.TabIndex = 11
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "Please Enter Campaign Code"
        Me.DxValidateOrder.SetValidationRule(Me.cmbCampaignCode, ConditionValidationRule2)
        Me.calcUpfChargeAmt.Location = New System.Drawing.Point(570, 196)
        Me.calcUpfChargeAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcUpfChargeAmt.Name = "calcUpfChargeAmt"
        Me.calcUpfChargeAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcUpfChargeAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcUpfChargeAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcUpfChargeAmt.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem7.Text = "Upfront Charge Amount"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Upfront Charge Amount"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.calcUpfChargeAmt.SuperTip = SuperToolTip7
        Me.calcUpfChargeAmt.TabIndex = 24
        Me.calcBaseCommAmt.Location = New System.Drawing.Point(570, 340)
        Me.calcBaseCommAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcBaseCommAmt.Name = "calcBaseCommAmt"
        Me.calcBaseCommAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcBaseCommAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcBaseCommAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcBaseCommAmt.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem8.Text = "Base Commission Amount"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Base Commission Amount"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.calcBaseCommAmt.SuperTip = SuperToolTip8
        Me.calcBaseCommAmt.TabIndex = 29
        Me.calcBankCharges.Location = New System.Drawing.Point(570, 478)
        Me.calcBankCharges.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcBankCharges.Name = "calcBankCharges"
        Me.calcBankCharges.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcBankCharges.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcBankCharges.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcBankCharges.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem9.Text = "Bank Charges"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Please Enter Bank Charges Amount"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.calcBankCharges.SuperTip = SuperToolTip9
        Me.calcBankCharges.TabIndex = 34
        Me.calcUpfRebate.Location = New System.Drawing.Point(570, 254)
        Me.calcUpfRebate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcUpfRebate.Name = "calcUpfRebate"
        Me.calcUpfRebate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcUpfRebate.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcUpfRebate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcUpfRebate.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem10.Text = "Upfront Adjustment"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Please Enter Upfront Charge Adjustment Amount"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.calcUpfRebate.SuperTip = SuperToolTip10
        Me.calcUpfRebate.TabIndex = 26
        Me.calcCommAdj.Location = New System.Drawing.Point(570, 396)
        Me.calcCommAdj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcCommAdj.Name = "calcCommAdj"
        Me.calcCommAdj.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcCommAdj.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcCommAdj.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcCommAdj.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem11.Text = "Base Commission Adjustment"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Please Enter Commission Adjustment Amount"
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.calcCommAdj.SuperTip = SuperToolTip11
        Me.calcCommAdj.TabIndex = 31
        Me.lblChequeNumber.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblChequeNumber.Appearance.Options.UseBackColor = True
        Me.lblChequeNumber.Location = New System.Drawing.Point(34, 370)
        Me.lblChequeNumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblChequeNumber.MinimumSize = New System.Drawing.Size(111, 25)
        Me.lblChequeNumber.Name = "lblChequeNumber"
        Me.lblChequeNumber.Size = New System.Drawing.Size(111, 25)
        Me.lblChequeNumber.TabIndex = 55
        Me.lblChequeNumber.Text = "Payment Reference"
        Me.txtChequeNo.Location = New System.Drawing.Point(177, 370)
        Me.txtChequeNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(171, 22)
        ToolTipTitleItem12.Text = "Cheque No"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Please Enter Cheque No"
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.txtChequeNo.SuperTip = SuperToolTip12
        Me.txtChequeNo.TabIndex = 13
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LabelControl15)
        Me.Panel1.Controls.Add(Me.CalcGSTCommAmt)
        Me.Panel1.Controls.Add(Me.cmbTransMode)
        Me.Panel1.Controls.Add(Me.LblTransMode)
        Me.Panel1.Controls.Add(Me.cmbSettleMethod)
        Me.Panel1.Controls.Add(Me.chkFullRedeem)
        Me.Panel1.Controls.Add(Me.calcUpfChargeRate)
        Me.Panel1.Controls.Add(Me.lblUpfChargeRate)
        Me.Panel1.Controls.Add(Me.LabelControl9)
        Me.Panel1.Controls.Add(Me.mmRemarks)
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.cmbBankAccNo)
        Me.Panel1.Controls.Add(Me.LabelControl14)
        Me.Panel1.Controls.Add(Me.txtEPFTransactionCode)
        Me.Panel1.Controls.Add(Me.LabelControl12)
        Me.Panel1.Controls.Add(Me.txtReleaseControl)
        Me.Panel1.Controls.Add(Me.LabelControl11)
        Me.Panel1.Controls.Add(Me.txtReferenceId)
        Me.Panel1.Controls.Add(Me.LabelControl10)
        Me.Panel1.Controls.Add(Me.txtActualCommRate)
        Me.Panel1.Controls.Add(Me.txtCpgCommRate)
        Me.Panel1.Controls.Add(Me.txtCpgUpFrontRate)
        Me.Panel1.Controls.Add(Me.txtBaseCommRate)
        Me.Panel1.Controls.Add(Me.txtActualUpfRate)
        Me.Panel1.Controls.Add(Me.calcTotCommAmt)
        Me.Panel1.Controls.Add(Me.LabelControl13)
        Me.Panel1.Controls.Add(Me.calcCpgCommAmt)
        Me.Panel1.Controls.Add(Me.lblCpgCommAmt)
        Me.Panel1.Controls.Add(Me.LblTotalUpfront)
        Me.Panel1.Controls.Add(Me.calcTotUpfCharge)
        Me.Panel1.Controls.Add(Me.calcCpgUpfrontAmt)
        Me.Panel1.Controls.Add(Me.lblCpgUpFrontAmt)
        Me.Panel1.Controls.Add(Me.LblUpfrontGST)
        Me.Panel1.Controls.Add(Me.CalcUpfrontGSTAmt)
        Me.Panel1.Controls.Add(Me.lblOrderID)
        Me.Panel1.Controls.Add(Me.txtOrderID)
        Me.Panel1.Controls.Add(Me.txtChargeCode)
        Me.Panel1.Controls.Add(Me.calcNetProceed)
        Me.Panel1.Controls.Add(Me.calcGrossProceed)
        Me.Panel1.Controls.Add(Me.lblInvestMode)
        Me.Panel1.Controls.Add(Me.RGInvestMode)
        Me.Panel1.Controls.Add(Me.cmbTrnCode)
        Me.Panel1.Controls.Add(Me.lblOrderPrice)
        Me.Panel1.Controls.Add(Me.lblOrderUnits)
        Me.Panel1.Controls.Add(Me.calcOrderUnits)
        Me.Panel1.Controls.Add(Me.lblCampaign)
        Me.Panel1.Controls.Add(Me.calcOrderPrice)
        Me.Panel1.Controls.Add(Me.lblTradeDate)
        Me.Panel1.Controls.Add(Me.lblValueDate)
        Me.Panel1.Controls.Add(Me.lblGrossProceed)
        Me.Panel1.Controls.Add(Me.txtChequeNo)
        Me.Panel1.Controls.Add(Me.lblTrnCode)
        Me.Panel1.Controls.Add(Me.lblChequeNumber)
        Me.Panel1.Controls.Add(Me.lblUpfrontChargeAmt)
        Me.Panel1.Controls.Add(Me.dtpActualSettle)
        Me.Panel1.Controls.Add(Me.calcCommAdj)
        Me.Panel1.Controls.Add(Me.dtpExpSettleDate)
        Me.Panel1.Controls.Add(Me.calcUpfRebate)
        Me.Panel1.Controls.Add(Me.lblFundCode)
        Me.Panel1.Controls.Add(Me.cmbPlanCode)
        Me.Panel1.Controls.Add(Me.calcBankCharges)
        Me.Panel1.Controls.Add(Me.lblBaseCommAmt)
        Me.Panel1.Controls.Add(Me.lblAccountCode)
        Me.Panel1.Controls.Add(Me.cmbAgentCode)
        Me.Panel1.Controls.Add(Me.calcBaseCommAmt)
        Me.Panel1.Controls.Add(Me.lblBankCharges)
        Me.Panel1.Controls.Add(Me.lblAgentCode)
        Me.Panel1.Controls.Add(Me.cmbCampaignCode)
        Me.Panel1.Controls.Add(Me.lblUpfrontRebate)
        Me.Panel1.Controls.Add(Me.lblExpSettleDate)
        Me.Panel1.Controls.Add(Me.cmbAccountCode)
        Me.Panel1.Controls.Add(Me.lblCommAdjustment)
        Me.Panel1.Controls.Add(Me.lblActualDate)
        Me.Panel1.Controls.Add(Me.cmbFundCode)
        Me.Panel1.Controls.Add(Me.calcUpfChargeAmt)
        Me.Panel1.Controls.Add(Me.lblNetProceed)
        Me.Panel1.Controls.Add(Me.lblSettleMethod)
        Me.Panel1.Controls.Add(Me.dtpValueDate)
        Me.Panel1.Controls.Add(Me.dtpTradeDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(861, 641)
        Me.Panel1.TabIndex = 2
        Me.LabelControl15.Location = New System.Drawing.Point(415, 453)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl15.TabIndex = 107
        Me.LabelControl15.Text = "Comm Tax"
        Me.CalcGSTCommAmt.Location = New System.Drawing.Point(570, 450)
        Me.CalcGSTCommAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CalcGSTCommAmt.Name = "CalcGSTCommAmt"
        Me.CalcGSTCommAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcGSTCommAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.CalcGSTCommAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcGSTCommAmt.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem13.Text = "Upfront Charge GST Amount"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Upfront Charge GST Amount"
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.CalcGSTCommAmt.SuperTip = SuperToolTip13
        Me.CalcGSTCommAmt.TabIndex = 33
        Me.cmbTransMode.Location = New System.Drawing.Point(177, 518)
        Me.cmbTransMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTransMode.Name = "cmbTransMode"
        Me.cmbTransMode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbTransMode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbTransMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTransMode.Properties.Items.AddRange(New Object() {"Online", "Offline"})
        Me.cmbTransMode.Properties.Tag = "TRN"
        Me.cmbTransMode.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem14.Text = "Transaction Code"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Please Select Transaction Type"
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.cmbTransMode.SuperTip = SuperToolTip14
        Me.cmbTransMode.TabIndex = 105
        Me.LblTransMode.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LblTransMode.Appearance.Options.UseBackColor = True
        Me.LblTransMode.Location = New System.Drawing.Point(34, 515)
        Me.LblTransMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblTransMode.MinimumSize = New System.Drawing.Size(111, 25)
        Me.LblTransMode.Name = "LblTransMode"
        Me.LblTransMode.Size = New System.Drawing.Size(111, 25)
        Me.LblTransMode.TabIndex = 104
        Me.LblTransMode.Text = "Transaction Mode"
        Me.cmbSettleMethod.Location = New System.Drawing.Point(177, 281)
        Me.cmbSettleMethod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbSettleMethod.Name = "cmbSettleMethod"
        Me.cmbSettleMethod.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cmbSettleMethod.Properties.Appearance.Options.UseBackColor = True
        Me.cmbSettleMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbSettleMethod.Properties.DropDownRows = 8
        Me.cmbSettleMethod.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbSettleMethod.Properties.HotTrackItems = False
        Me.cmbSettleMethod.Properties.NullText = ""
        Me.cmbSettleMethod.Properties.PopupWidth = 408
        Me.cmbSettleMethod.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbSettleMethod.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbSettleMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbSettleMethod.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem15.Text = "Bank Account No"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Please Select Bank Account No"
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        Me.cmbSettleMethod.SuperTip = SuperToolTip15
        Me.cmbSettleMethod.TabIndex = 103
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidateOrder.SetValidationRule(Me.cmbSettleMethod, ConditionValidationRule3)
        Me.chkFullRedeem.Location = New System.Drawing.Point(722, 107)
        Me.chkFullRedeem.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkFullRedeem.Name = "chkFullRedeem"
        Me.chkFullRedeem.Properties.AutoWidth = True
        Me.chkFullRedeem.Properties.Caption = "Full Redemption"
        Me.chkFullRedeem.Size = New System.Drawing.Size(117, 21)
        Me.chkFullRedeem.TabIndex = 21
        Me.calcUpfChargeRate.Location = New System.Drawing.Point(570, 166)
        Me.calcUpfChargeRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcUpfChargeRate.Name = "calcUpfChargeRate"
        Me.calcUpfChargeRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcUpfChargeRate.Properties.DisplayFormat.FormatString = "#,##0.00%;(#,##0.00%);0.00%"
        Me.calcUpfChargeRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcUpfChargeRate.Properties.Mask.EditMask = "p8"
        Me.calcUpfChargeRate.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem16.Text = "Upfront Charge Rate"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Upfront Charge Rate"
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        Me.calcUpfChargeRate.SuperTip = SuperToolTip16
        Me.calcUpfChargeRate.TabIndex = 23
        Me.lblUpfChargeRate.Location = New System.Drawing.Point(414, 169)
        Me.lblUpfChargeRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblUpfChargeRate.Name = "lblUpfChargeRate"
        Me.lblUpfChargeRate.Size = New System.Drawing.Size(117, 16)
        Me.lblUpfChargeRate.TabIndex = 101
        Me.lblUpfChargeRate.Text = "Upfront Charge Rate"
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(34, 486)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.MinimumSize = New System.Drawing.Size(111, 25)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(111, 25)
        Me.LabelControl9.TabIndex = 100
        Me.LabelControl9.Text = "Remarks"
        Me.mmRemarks.Location = New System.Drawing.Point(177, 480)
        Me.mmRemarks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mmRemarks.Name = "mmRemarks"
        Me.mmRemarks.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.mmRemarks.Properties.Appearance.Options.UseBackColor = True
        Me.mmRemarks.Size = New System.Drawing.Size(219, 34)
        Me.mmRemarks.TabIndex = 17
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 544)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(861, 97)
        Me.PanelControl1.TabIndex = 98
        Me.GroupControl2.Controls.Add(Me.ListBreachDetails)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(372, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(487, 93)
        Me.GroupControl2.TabIndex = 99
        Me.GroupControl2.Text = "Minimum Requirement Check"
        Me.ListBreachDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBreachDetails.HorizontalScrollbar = True
        Me.ListBreachDetails.Location = New System.Drawing.Point(2, 28)
        Me.ListBreachDetails.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ListBreachDetails.Name = "ListBreachDetails"
        Me.ListBreachDetails.Size = New System.Drawing.Size(483, 63)
        Me.ListBreachDetails.TabIndex = 74
        Me.GroupControl3.Controls.Add(Me.ListRemarks)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(370, 93)
        Me.GroupControl3.TabIndex = 100
        Me.GroupControl3.Text = "Holding Status"
        Me.ListRemarks.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListRemarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListRemarks.Location = New System.Drawing.Point(2, 28)
        Me.ListRemarks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListRemarks.Name = "ListRemarks"
        Me.ListRemarks.Size = New System.Drawing.Size(366, 63)
        Me.ListRemarks.TabIndex = 73
        Me.cmbBankAccNo.Location = New System.Drawing.Point(177, 343)
        Me.cmbBankAccNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBankAccNo.Name = "cmbBankAccNo"
        Me.cmbBankAccNo.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbBankAccNo.Properties.Appearance.Options.UseBackColor = True
        Me.cmbBankAccNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph), New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.cmbBankAccNo.Properties.DropDownRows = 8
        Me.cmbBankAccNo.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.cmbBankAccNo.Properties.HotTrackItems = False
        Me.cmbBankAccNo.Properties.NullText = ""
        Me.cmbBankAccNo.Properties.PopupWidth = 408
        Me.cmbBankAccNo.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cmbBankAccNo.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.SingleClick
        Me.cmbBankAccNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbBankAccNo.Size = New System.Drawing.Size(171, 22)
        ToolTipTitleItem17.Text = "Bank Account No"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Please Select Bank Account No"
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        Me.cmbBankAccNo.SuperTip = SuperToolTip17
        Me.cmbBankAccNo.TabIndex = 12
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidateOrder.SetValidationRule(Me.cmbBankAccNo, ConditionValidationRule4)
        Me.LabelControl14.Location = New System.Drawing.Point(34, 346)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(99, 16)
        Me.LabelControl14.TabIndex = 97
        Me.LabelControl14.Text = "Bank Account No."
        Me.txtEPFTransactionCode.Location = New System.Drawing.Point(177, 454)
        Me.txtEPFTransactionCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtEPFTransactionCode.Name = "txtEPFTransactionCode"
        Me.txtEPFTransactionCode.Properties.MaxLength = 10
        Me.txtEPFTransactionCode.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem18.Text = "Cheque No"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Please Enter Cheque No"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.txtEPFTransactionCode.SuperTip = SuperToolTip18
        Me.txtEPFTransactionCode.TabIndex = 16
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(34, 453)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.MinimumSize = New System.Drawing.Size(111, 25)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(121, 25)
        Me.LabelControl12.TabIndex = 96
        Me.LabelControl12.Text = "EPF TransactionCode"
        Me.txtReleaseControl.Location = New System.Drawing.Point(177, 426)
        Me.txtReleaseControl.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtReleaseControl.Name = "txtReleaseControl"
        Me.txtReleaseControl.Properties.MaxLength = 2
        Me.txtReleaseControl.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem19.Text = "Cheque No"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Please Enter Cheque No"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.txtReleaseControl.SuperTip = SuperToolTip19
        Me.txtReleaseControl.TabIndex = 15
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(34, 425)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.MinimumSize = New System.Drawing.Size(111, 25)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(111, 25)
        Me.LabelControl11.TabIndex = 94
        Me.LabelControl11.Text = "Release Control"
        Me.txtReferenceId.Location = New System.Drawing.Point(177, 398)
        Me.txtReferenceId.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtReferenceId.Name = "txtReferenceId"
        Me.txtReferenceId.Properties.MaxLength = 50
        Me.txtReferenceId.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem20.Text = "Cheque No"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Please Enter Cheque No"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.txtReferenceId.SuperTip = SuperToolTip20
        Me.txtReferenceId.TabIndex = 14
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(34, 396)
    End Sub

End Class
