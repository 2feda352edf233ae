Partial Class UcHomeOrderScreen
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeOrderListLayout()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim gridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue8 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue9 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue7 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue6 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim gridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        '
        'LabelControl10
        '
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.MinimumSize = New System.Drawing.Size(111, 25)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(111, 25)
        Me.LabelControl10.TabIndex = 92
        Me.LabelControl10.Text = "Reference Id"
        '
        'txtActualCommRate
        '
        Me.txtActualCommRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtActualCommRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtActualCommRate.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.txtActualCommRate.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtActualCommRate.Location = New System.Drawing.Point(720, 427)
        Me.txtActualCommRate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtActualCommRate.Name = "txtActualCommRate"
        Me.txtActualCommRate.ReadOnly = True
        Me.txtActualCommRate.Size = New System.Drawing.Size(100, 16)
        Me.txtActualCommRate.TabIndex = 90
        Me.txtActualCommRate.Text = "txtActualCommRate"
        '
        'txtCpgCommRate
        '
        Me.txtCpgCommRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtCpgCommRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCpgCommRate.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.txtCpgCommRate.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtCpgCommRate.Location = New System.Drawing.Point(720, 370)
        Me.txtCpgCommRate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCpgCommRate.Name = "txtCpgCommRate"
        Me.txtCpgCommRate.ReadOnly = True
        Me.txtCpgCommRate.Size = New System.Drawing.Size(100, 16)
        Me.txtCpgCommRate.TabIndex = 89
        Me.txtCpgCommRate.Text = "txtCpgCommRate"
        Me.txtCpgCommRate.Visible = False
        '
        'txtCpgUpFrontRate
        '
        Me.txtCpgUpFrontRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtCpgUpFrontRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCpgUpFrontRate.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.txtCpgUpFrontRate.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtCpgUpFrontRate.Location = New System.Drawing.Point(720, 229)
        Me.txtCpgUpFrontRate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCpgUpFrontRate.Name = "txtCpgUpFrontRate"
        Me.txtCpgUpFrontRate.ReadOnly = True
        Me.txtCpgUpFrontRate.Size = New System.Drawing.Size(100, 16)
        Me.txtCpgUpFrontRate.TabIndex = 88
        Me.txtCpgUpFrontRate.Text = "txtCpgUpFrontRate"
        Me.txtCpgUpFrontRate.Visible = False
        '
        'txtBaseCommRate
        '
        Me.txtBaseCommRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtBaseCommRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBaseCommRate.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.txtBaseCommRate.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtBaseCommRate.Location = New System.Drawing.Point(720, 343)
        Me.txtBaseCommRate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtBaseCommRate.Name = "txtBaseCommRate"
        Me.txtBaseCommRate.ReadOnly = True
        Me.txtBaseCommRate.Size = New System.Drawing.Size(100, 16)
        Me.txtBaseCommRate.TabIndex = 87
        Me.txtBaseCommRate.Text = "txtBaseCommRate"
        '
        'txtActualUpfRate
        '
        Me.txtActualUpfRate.BackColor = System.Drawing.SystemColors.Window
        Me.txtActualUpfRate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtActualUpfRate.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        Me.txtActualUpfRate.ForeColor = System.Drawing.Color.DodgerBlue
        Me.txtActualUpfRate.Location = New System.Drawing.Point(720, 286)
        Me.txtActualUpfRate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtActualUpfRate.Name = "txtActualUpfRate"
        Me.txtActualUpfRate.ReadOnly = True
        Me.txtActualUpfRate.Size = New System.Drawing.Size(100, 16)
        Me.txtActualUpfRate.TabIndex = 85
        Me.txtActualUpfRate.Text = "txtActualUpfRate"
        '
        'calcTotCommAmt
        '
        Me.calcTotCommAmt.Enabled = False
        Me.calcTotCommAmt.Location = New System.Drawing.Point(570, 423)
        Me.calcTotCommAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcTotCommAmt.Name = "calcTotCommAmt"
        Me.calcTotCommAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcTotCommAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcTotCommAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcTotCommAmt.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem53.Text = "Total Commission Amount"
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Total Commission Amount"
        SuperToolTip53.Items.Add(ToolTipTitleItem53)
        SuperToolTip53.Items.Add(ToolTipItem53)
        Me.calcTotCommAmt.SuperTip = SuperToolTip53
        Me.calcTotCommAmt.TabIndex = 32
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(415, 426)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl13.TabIndex = 83
        Me.LabelControl13.Text = "Total Comm Amount"
        '
        'calcCpgCommAmt
        '
        Me.calcCpgCommAmt.Location = New System.Drawing.Point(570, 368)
        Me.calcCpgCommAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcCpgCommAmt.Name = "calcCpgCommAmt"
        Me.calcCpgCommAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcCpgCommAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcCpgCommAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcCpgCommAmt.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem50.Text = "Campaign Commission Amount"
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Campaign Commission Amount"
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        SuperToolTip50.Items.Add(ToolTipItem50)
        Me.calcCpgCommAmt.SuperTip = SuperToolTip50
        Me.calcCpgCommAmt.TabIndex = 30
        '
        'lblCpgCommAmt
        '
        Me.lblCpgCommAmt.Location = New System.Drawing.Point(415, 370)
        Me.lblCpgCommAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblCpgCommAmt.Name = "lblCpgCommAmt"
        Me.lblCpgCommAmt.Size = New System.Drawing.Size(146, 16)
        Me.lblCpgCommAmt.TabIndex = 82
        Me.lblCpgCommAmt.Text = "Campaign Comm Amount"
        '
        'LblTotalUpfront
        '
        Me.LblTotalUpfront.Location = New System.Drawing.Point(415, 286)
        Me.LblTotalUpfront.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblTotalUpfront.Name = "LblTotalUpfront"
        Me.LblTotalUpfront.Size = New System.Drawing.Size(120, 16)
        Me.LblTotalUpfront.TabIndex = 80
        Me.LblTotalUpfront.Text = "Total Upfront Charge"
        '
        'calcTotUpfCharge
        '
        Me.calcTotUpfCharge.Enabled = False
        Me.calcTotUpfCharge.Location = New System.Drawing.Point(570, 282)
        Me.calcTotUpfCharge.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcTotUpfCharge.Name = "calcTotUpfCharge"
        Me.calcTotUpfCharge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcTotUpfCharge.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcTotUpfCharge.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcTotUpfCharge.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem51.Text = "Total Upfront Charge Amount"
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Total Upfront Charge Amount"
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        SuperToolTip51.Items.Add(ToolTipItem51)
        Me.calcTotUpfCharge.SuperTip = SuperToolTip51
        Me.calcTotUpfCharge.TabIndex = 27
        '
        'calcCpgUpfrontAmt
        '
        Me.calcCpgUpfrontAmt.Location = New System.Drawing.Point(570, 226)
        Me.calcCpgUpfrontAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcCpgUpfrontAmt.Name = "calcCpgUpfrontAmt"
        Me.calcCpgUpfrontAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcCpgUpfrontAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcCpgUpfrontAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcCpgUpfrontAmt.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem48.Text = "Campaign Upfront Amount"
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Campaign Upfront Amount"
        SuperToolTip48.Items.Add(ToolTipTitleItem48)
        SuperToolTip48.Items.Add(ToolTipItem48)
        Me.calcCpgUpfrontAmt.SuperTip = SuperToolTip48
        Me.calcCpgUpfrontAmt.TabIndex = 25
        '
        'lblCpgUpFrontAmt
        '
        Me.lblCpgUpFrontAmt.Location = New System.Drawing.Point(415, 229)
        Me.lblCpgUpFrontAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblCpgUpFrontAmt.Name = "lblCpgUpFrontAmt"
        Me.lblCpgUpFrontAmt.Size = New System.Drawing.Size(134, 16)
        Me.lblCpgUpFrontAmt.TabIndex = 78
        Me.lblCpgUpFrontAmt.Text = "Campaign Disc. Upfront"
        '
        'LblUpfrontGST
        '
        Me.LblUpfrontGST.Location = New System.Drawing.Point(415, 313)
        Me.LblUpfrontGST.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LblUpfrontGST.Name = "LblUpfrontGST"
        Me.LblUpfrontGST.Size = New System.Drawing.Size(68, 16)
        Me.LblUpfrontGST.TabIndex = 76
        Me.LblUpfrontGST.Text = "Upfront Tax"
        '
        'CalcUpfrontGSTAmt
        '
        Me.CalcUpfrontGSTAmt.Location = New System.Drawing.Point(570, 313)
        Me.CalcUpfrontGSTAmt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CalcUpfrontGSTAmt.Name = "CalcUpfrontGSTAmt"
        Me.CalcUpfrontGSTAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcUpfrontGSTAmt.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.CalcUpfrontGSTAmt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.CalcUpfrontGSTAmt.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem52.Text = "Upfront Charge GST Amount"
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Upfront Charge GST Amount"
        SuperToolTip52.Items.Add(ToolTipTitleItem52)
        SuperToolTip52.Items.Add(ToolTipItem52)
        Me.CalcUpfrontGSTAmt.SuperTip = SuperToolTip52
        Me.CalcUpfrontGSTAmt.TabIndex = 28
        '
        'lblOrderID
        '
        Me.lblOrderID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOrderID.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblOrderID.Appearance.Options.UseFont = True
        Me.lblOrderID.Appearance.Options.UseForeColor = True
        Me.lblOrderID.Location = New System.Drawing.Point(34, 17)
        Me.lblOrderID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblOrderID.Name = "lblOrderID"
        Me.lblOrderID.Size = New System.Drawing.Size(72, 17)
        Me.lblOrderID.TabIndex = 74
        Me.lblOrderID.Text = "lblOrderID"
        '
        'txtChargeCode
        '
        Me.txtChargeCode.Enabled = False
        Me.txtChargeCode.Location = New System.Drawing.Point(760, 520)
        Me.txtChargeCode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtChargeCode.Name = "txtChargeCode"
        Me.txtChargeCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtChargeCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtChargeCode.Size = New System.Drawing.Size(69, 22)
        ToolTipTitleItem43.Text = "Order ID"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Order ID"
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        SuperToolTip43.Items.Add(ToolTipItem43)
        Me.txtChargeCode.SuperTip = SuperToolTip43
        Me.txtChargeCode.TabIndex = 58
        Me.txtChargeCode.Visible = False
        '
        'calcNetProceed
        '
        Me.calcNetProceed.Location = New System.Drawing.Point(570, 506)
        Me.calcNetProceed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcNetProceed.Name = "calcNetProceed"
        Me.calcNetProceed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcNetProceed.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcNetProceed.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcNetProceed.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem46.Text = "Net Amount"
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Order Amount - Upfront Charges - Bank Charges"
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        SuperToolTip46.Items.Add(ToolTipItem46)
        Me.calcNetProceed.SuperTip = SuperToolTip46
        Me.calcNetProceed.TabIndex = 35
        '
        'calcGrossProceed
        '
        Me.calcGrossProceed.Location = New System.Drawing.Point(570, 78)
        Me.calcGrossProceed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.calcGrossProceed.Name = "calcGrossProceed"
        Me.calcGrossProceed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcGrossProceed.Properties.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.calcGrossProceed.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calcGrossProceed.Size = New System.Drawing.Size(145, 22)
        ToolTipTitleItem49.Text = "Order Amount"
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Please Enter Order Amount"
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        SuperToolTip49.Items.Add(ToolTipItem49)
        Me.calcGrossProceed.SuperTip = SuperToolTip49
        Me.calcGrossProceed.TabIndex = 19
        '
        'lblInvestMode
        '
        Me.lblInvestMode.Location = New System.Drawing.Point(415, 50)
        Me.lblInvestMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblInvestMode.Name = "lblInvestMode"
        Me.lblInvestMode.Size = New System.Drawing.Size(51, 16)
        Me.lblInvestMode.TabIndex = 62
        Me.lblInvestMode.Text = "Invest By"
        '
        'RGInvestMode
        '
        Me.RGInvestMode.Location = New System.Drawing.Point(570, 46)
        Me.RGInvestMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RGInvestMode.Name = "RGInvestMode"
        Me.RGInvestMode.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Amount"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Units")})
        Me.RGInvestMode.Size = New System.Drawing.Size(173, 27)
        ToolTipTitleItem45.Text = "Investment Type"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Please Select Investment Type"
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        Me.RGInvestMode.SuperTip = SuperToolTip45
        Me.RGInvestMode.TabIndex = 18
        '
        'cmbTrnCode
        '
        Me.cmbTrnCode.Location = New System.Drawing.Point(177, 106)
        Me.cmbTrnCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTrnCode.Name = "cmbTrnCode"
        Me.cmbTrnCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbTrnCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbTrnCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrnCode.Properties.Items.AddRange(New Object() {"Purchase", "Redeem"})
        Me.cmbTrnCode.Properties.Tag = "TRN"
        Me.cmbTrnCode.Size = New System.Drawing.Size(129, 22)
        ToolTipTitleItem39.Text = "Transaction Code"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Please Select Transaction Type"
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        SuperToolTip39.Items.Add(ToolTipItem39)
        Me.cmbTrnCode.SuperTip = SuperToolTip39
        Me.cmbTrnCode.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnRefresh)
        Me.Panel2.Controls.Add(Me.btnAddToGrid)
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 641)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(861, 58)
        Me.Panel2.TabIndex = 57
        '
        'btnRefresh
        '
        Me.btnRefresh.Appearance.Options.UseTextOptions = True
        Me.btnRefresh.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[False]
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRefresh.ImageOptions.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.btnRefresh.Location = New System.Drawing.Point(0, 0)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(110, 58)
        ToolTipTitleItem47.Text = "Refresh"
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Click to Refresh Commission Calculation and Holding Status"
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        SuperToolTip47.Items.Add(ToolTipItem47)
        Me.btnRefresh.SuperTip = SuperToolTip47
        Me.btnRefresh.TabIndex = 35
        Me.btnRefresh.Text = "Refresh Limit && Status"
        '
        'btnAddToGrid
        '
        Me.btnAddToGrid.Appearance.Options.UseTextOptions = True
        Me.btnAddToGrid.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[False]
        Me.btnAddToGrid.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnAddToGrid.ImageOptions.Image = My.Resources.Resources.Fendaren_Booking
        Me.btnAddToGrid.Location = New System.Drawing.Point(520, 0)
        Me.btnAddToGrid.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnAddToGrid.Name = "btnAddToGrid"
        Me.btnAddToGrid.Size = New System.Drawing.Size(110, 58)
        ToolTipTitleItem44.Text = "Add to Grid"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Click to add order to Grid"
        SuperToolTip44.Items.Add(ToolTipTitleItem44)
        SuperToolTip44.Items.Add(ToolTipItem44)
        Me.btnAddToGrid.SuperTip = SuperToolTip44
        Me.btnAddToGrid.TabIndex = 36
        Me.btnAddToGrid.Text = "Add to Grid"
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.btnSave.Location = New System.Drawing.Point(630, 0)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(110, 58)
        ToolTipTitleItem41.Text = "Save Orders"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Click to Save Orders"
        SuperToolTip41.Items.Add(ToolTipTitleItem41)
        SuperToolTip41.Items.Add(ToolTipItem41)
        Me.btnSave.SuperTip = SuperToolTip41
        Me.btnSave.TabIndex = 37
        Me.btnSave.Text = "Save"
        '
        'btnReset
        '
        Me.btnReset.Appearance.Options.UseTextOptions = True
        Me.btnReset.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.[False]
        Me.btnReset.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnReset.ImageOptions.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.btnReset.Location = New System.Drawing.Point(740, 0)
        Me.btnReset.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(121, 58)
        ToolTipTitleItem42.Text = "Reset"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Click to Reset the Screen"
        SuperToolTip42.Items.Add(ToolTipTitleItem42)
        SuperToolTip42.Items.Add(ToolTipItem42)
        Me.btnReset.SuperTip = SuperToolTip42
        Me.btnReset.TabIndex = 38
        Me.btnReset.Text = "Reset|Refresh Screen"
        '
        'cmbEAgentCode
        '
        Me.cmbEAgentCode.Location = New System.Drawing.Point(177, 159)
        Me.cmbEAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbEAgentCode.Name = "cmbEAgentCode"
        Me.cmbEAgentCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbEAgentCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbEAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbEAgentCode.Properties.DropDownRows = 8
        Me.cmbEAgentCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbEAgentCode.Properties.HotTrackItems = False
        Me.cmbEAgentCode.Properties.NullText = ""
        Me.cmbEAgentCode.Properties.PopupWidth = 408
        Me.cmbEAgentCode.Properties.SearchMode = CType(0, DevExpress.XtraEditors.Controls.SearchMode)
        Me.cmbEAgentCode.Properties.ShowDropDown = CType(0, DevExpress.XtraEditors.Controls.ShowDropDown)
        Me.cmbEAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbEAgentCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem54.Text = "Agent Code"
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Please Enter Agent Code"
        SuperToolTip54.Items.Add(ToolTipTitleItem54)
        SuperToolTip54.Items.Add(ToolTipItem54)
        Me.cmbEAgentCode.SuperTip = SuperToolTip54
        Me.cmbEAgentCode.TabIndex = 4
        '
        'cmbEAccountCode
        '
        Me.cmbEAccountCode.Location = New System.Drawing.Point(177, 127)
        Me.cmbEAccountCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbEAccountCode.Name = "cmbEAccountCode"
        Me.cmbEAccountCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbEAccountCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbEAccountCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbEAccountCode.Properties.DropDownRows = 8
        Me.cmbEAccountCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbEAccountCode.Properties.HotTrackItems = False
        Me.cmbEAccountCode.Properties.NullText = ""
        Me.cmbEAccountCode.Properties.PopupWidth = 408
        Me.cmbEAccountCode.Properties.SearchMode = CType(0, DevExpress.XtraEditors.Controls.SearchMode)
        Me.cmbEAccountCode.Properties.ShowDropDown = CType(0, DevExpress.XtraEditors.Controls.ShowDropDown)
        Me.cmbEAccountCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbEAccountCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem55.Text = "Account Code"
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = "Please Enter Account Code"
        SuperToolTip55.Items.Add(ToolTipTitleItem55)
        SuperToolTip55.Items.Add(ToolTipItem55)
        Me.cmbEAccountCode.SuperTip = SuperToolTip55
        Me.cmbEAccountCode.TabIndex = 3
        '
        'cmbEFundCode
        '
        Me.cmbEFundCode.Location = New System.Drawing.Point(177, 95)
        Me.cmbEFundCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbEFundCode.Name = "cmbEFundCode"
        Me.cmbEFundCode.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cmbEFundCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbEFundCode.Properties.Appearance.Options.UseBackColor = True
        Me.cmbEFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(CType(4, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cmbEFundCode.Properties.DropDownRows = 8
        Me.cmbEFundCode.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.cmbEFundCode.Properties.HotTrackItems = False
        Me.cmbEFundCode.Properties.NullText = ""
        Me.cmbEFundCode.Properties.PopupWidth = 408
        Me.cmbEFundCode.Properties.SearchMode = CType(0, DevExpress.XtraEditors.Controls.SearchMode)
        Me.cmbEFundCode.Properties.ShowDropDown = CType(0, DevExpress.XtraEditors.Controls.ShowDropDown)
        Me.cmbEFundCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbEFundCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem56.Text = "Fund Code"
        ToolTipItem56.LeftIndent = 6
        ToolTipItem56.Text = "Please Enter Fund Code"
        SuperToolTip56.Items.Add(ToolTipTitleItem56)
        SuperToolTip56.Items.Add(ToolTipItem56)
        Me.cmbEFundCode.SuperTip = SuperToolTip56
        Me.cmbEFundCode.TabIndex = 2
        '
        'gcOrderList
        '
        Me.gcOrderList.Cursor = System.Windows.Forms.Cursors.Default
        Me.gcOrderList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcOrderList.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcOrderList.Location = New System.Drawing.Point(0, 0)
        Me.gcOrderList.MainView = Me.gvOrderList
        Me.gcOrderList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gcOrderList.Name = "gcOrderList"
        Me.gcOrderList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RPBtnDelete})
        Me.gcOrderList.Size = New System.Drawing.Size(525, 676)
        Me.gcOrderList.TabIndex = 32
        Me.gcOrderList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOrderList})
        '
        'gvOrderList
        '
        Me.gvOrderList.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvOrderList.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvOrderList.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvOrderList.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvOrderList.Appearance.OddRow.BackColor = System.Drawing.Color.LightCyan
        Me.gvOrderList.Appearance.OddRow.Options.UseBackColor = True
        Me.gvOrderList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gccDelete, Me.gccStatusDesc, Me.gccOrderID, Me.gccAccountCode, Me.gccOriAccCode, Me.gccAccName, Me.gccFundCode, Me.gccAgentCode, Me.gccTrnDesc, Me.gccOrderUnits, Me.gccFullRedeem, Me.gccOrderPrice, Me.gccGrossProceed, Me.gccTradeDate, Me.gccValueDate, Me.gccActSettleDate, Me.gccUPFrCharRate, Me.gccTotUPFrCharge, Me.gccBankCharges, Me.gccNetProceed, Me.gccTotCommAmt, Me.gccBankAccNo, Me.gccReferenceNo, Me.gccReleaseControl, Me.gccEPFTransactionCode, Me.gccBreachFlag, Me.gccBreachDesc, Me.gccRemarks, Me.gccUPFrChargeAmt, Me.gccCpgCommAmt, Me.gccBaseCommAmt, Me.gccCpgUpfrontAmt, Me.gccTrnCode, Me.gccUpfrontRebate, Me.gccUpfrontGST, Me.gccPlanCode, Me.gccCampaignCode, Me.gccExpSettleDate, Me.gccSettleMethod, Me.gccBaseCommRate, Me.gccChargeCode, Me.gccCommAdj, Me.gccSettleReconKey, Me.gccRemark, Me.gccStatus, Me.gccTransMode, Me.gccCommGST})
        Me.gvOrderList.DetailHeight = 431
        gridFormatRule5.Column = Me.gccGrossProceed
        gridFormatRule5.Description = Nothing
        gridFormatRule5.Name = "Format0"
        formatConditionRuleValue8.Appearance.ForeColor = System.Drawing.Color.Red
        formatConditionRuleValue8.Appearance.Options.UseForeColor = True
        formatConditionRuleValue8.Condition = DevExpress.XtraEditors.FormatCondition.Less
        formatConditionRuleValue8.Value1 = "0"
        gridFormatRule5.Rule = formatConditionRuleValue8
        gridFormatRule2.Column = Me.gccUPFrChargeAmt
        gridFormatRule2.Description = Nothing
        gridFormatRule2.Name = "Format1"
        formatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.Red
        formatConditionRuleValue2.Appearance.Options.UseForeColor = True
        formatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Less
        formatConditionRuleValue2.Value1 = "0"
        gridFormatRule2.Rule = formatConditionRuleValue2
        gridFormatRule2.Tag = ""
        gridFormatRule3.Column = Me.gccBaseCommAmt
        gridFormatRule3.Description = Nothing
        gridFormatRule3.Name = "Format2"
        formatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.Red
        formatConditionRuleValue3.Appearance.Options.UseForeColor = True
        formatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Less
        formatConditionRuleValue3.Value1 = "0"
        gridFormatRule3.Rule = formatConditionRuleValue3
        gridFormatRule1.Column = Me.gccBankCharges
        gridFormatRule1.Description = Nothing
        gridFormatRule1.Name = "Format3"
        formatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Red
        formatConditionRuleValue1.Appearance.Options.UseForeColor = True
        formatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Less
        formatConditionRuleValue1.Value1 = "0"
        gridFormatRule1.Rule = formatConditionRuleValue1
        gridFormatRule9.Column = Me.gccUpfrontRebate
        gridFormatRule9.Description = Nothing
        gridFormatRule9.Name = "Format4"
        formatConditionRuleValue9.Appearance.ForeColor = System.Drawing.Color.Red
        formatConditionRuleValue9.Appearance.Options.UseForeColor = True
        formatConditionRuleValue9.Condition = DevExpress.XtraEditors.FormatCondition.Less
        formatConditionRuleValue9.Value1 = "0"
        gridFormatRule9.Rule = formatConditionRuleValue9
        gridFormatRule4.Column = Me.gccNetProceed
        gridFormatRule4.Description = Nothing
        gridFormatRule4.Name = "Format5"
        formatConditionRuleValue4.Appearance.ForeColor = System.Drawing.Color.Red
        formatConditionRuleValue4.Appearance.Options.UseForeColor = True
        formatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Less
        formatConditionRuleValue4.Value1 = "0"
        gridFormatRule4.Rule = formatConditionRuleValue4
        gridFormatRule7.Column = Me.gccOrderUnits
        gridFormatRule7.Description = Nothing
        gridFormatRule7.Name = "Format6"
        formatConditionRuleValue7.Appearance.ForeColor = System.Drawing.Color.Red
        formatConditionRuleValue7.Appearance.Options.UseForeColor = True
        formatConditionRuleValue7.Condition = DevExpress.XtraEditors.FormatCondition.Less
        formatConditionRuleValue7.Value1 = "0"
        gridFormatRule7.Rule = formatConditionRuleValue7
        gridFormatRule8.Column = Me.gccBreachFlag
        gridFormatRule8.ColumnApplyTo = Me.gccOrderID
        gridFormatRule8.Description = Nothing
        gridFormatRule8.Name = "Format7"
        formatConditionRuleValue6.Appearance.BackColor = System.Drawing.Color.Red
        formatConditionRuleValue6.Appearance.ForeColor = System.Drawing.Color.White
        formatConditionRuleValue6.Appearance.Options.UseBackColor = True
        formatConditionRuleValue6.Appearance.Options.UseForeColor = True
        formatConditionRuleValue6.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        formatConditionRuleValue6.Value1 = CType(1, Short)
        gridFormatRule8.Rule = formatConditionRuleValue6
        gridFormatRule6.Column = Me.gccStatus
        gridFormatRule6.ColumnApplyTo = Me.gccStatusDesc
        gridFormatRule6.Description = Nothing
        gridFormatRule6.Name = "Format8"
        formatConditionRuleValue5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        formatConditionRuleValue5.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold)
        formatConditionRuleValue5.Appearance.Options.UseBackColor = True
        formatConditionRuleValue5.Appearance.Options.UseFont = True
        formatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        formatConditionRuleValue5.Value1 = "N"
        gridFormatRule6.Rule = formatConditionRuleValue5
        Me.gvOrderList.FormatRules.Add(gridFormatRule5)
        Me.gvOrderList.FormatRules.Add(gridFormatRule2)
        Me.gvOrderList.FormatRules.Add(gridFormatRule3)
        Me.gvOrderList.FormatRules.Add(gridFormatRule1)
        Me.gvOrderList.FormatRules.Add(gridFormatRule9)
        Me.gvOrderList.FormatRules.Add(gridFormatRule4)
        Me.gvOrderList.FormatRules.Add(gridFormatRule7)
        Me.gvOrderList.FormatRules.Add(gridFormatRule8)
        Me.gvOrderList.FormatRules.Add(gridFormatRule6)
        Me.gvOrderList.GridControl = Me.gcOrderList
        Me.gvOrderList.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "GrossProceed", Me.gccGrossProceed, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NetProceed", Me.gccNetProceed, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "BankChargesAmt", Me.gccBankCharges, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "OrderUnits", Me.gccOrderUnits, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "qOrderID", Me.gccOrderID, "Total:"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotCommAmt", Me.gccTotCommAmt, "{0:n2}"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotUPFrCharge", Me.gccTotUPFrCharge, "{0:n2}")})
        Me.gvOrderList.Name = "gvOrderList"
        Me.gvOrderList.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvOrderList.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.gvOrderList.OptionsView.ColumnAutoWidth = False
        Me.gvOrderList.OptionsView.ShowFooter = True
        '
        'gccDelete
        '
        Me.gccDelete.Caption = "Delete"
        Me.gccDelete.ColumnEdit = Me.RPBtnDelete
        Me.gccDelete.FieldName = "Delete"
        Me.gccDelete.MinWidth = 23
        Me.gccDelete.Name = "gccDelete"
        Me.gccDelete.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.gccDelete.OptionsColumn.AllowMove = False
        Me.gccDelete.ToolTip = "Click Delete to delete record"
        Me.gccDelete.Visible = True
        Me.gccDelete.VisibleIndex = 0
        Me.gccDelete.Width = 87
        '
        'RPBtnDelete
        '
        Me.RPBtnDelete.AutoHeight = False
    End Sub

End Class
