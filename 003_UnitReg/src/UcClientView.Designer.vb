<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcClientView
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
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblAccount = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAccountCode = New FendarenControls.FendarenLookUpEdit()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.gcDetails = New DevExpress.XtraEditors.GroupControl()
        Me.LblAccountName = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAccountName = New DevExpress.XtraEditors.TextEdit()
        Me.LblClient = New DevExpress.XtraEditors.LabelControl()
        Me.TxtClient = New DevExpress.XtraEditors.TextEdit()
        Me.LblAgent = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.TxtStatus = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageHoldings = New DevExpress.XtraTab.XtraTabPage()
        Me.gcHoldings = New DevExpress.XtraGrid.GridControl()
        Me.gvHoldings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPageTransactions = New DevExpress.XtraTab.XtraTabPage()
        Me.gcTransactions = New DevExpress.XtraGrid.GridControl()
        Me.gvTransactions = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colHqFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHqAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTqTranID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTqTrnCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTqFundCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTAccDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTTranUnits = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTTranrPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTNetProceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTReversalFlag = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAccountName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtClient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcHoldings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHoldings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.gcDetails.SuspendLayout()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPageHoldings.SuspendLayout()
        Me.XtraTabPageTransactions.SuspendLayout()
        Me.SuspendLayout()
        '
        'pHeader
        '
        Me.pHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.pHeader.Controls.Add(Me.CmbAccountCode)
        Me.pHeader.Controls.Add(Me.LblAccount)
        Me.pHeader.Controls.Add(Me.ToolStrip)
        Me.pHeader.Controls.Add(Me.PicLogo)
        Me.pHeader.Controls.Add(Me.LblHeaderDesc)
        Me.pHeader.Controls.Add(Me.LblHeader)
        Me.pHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pHeader.Location = New System.Drawing.Point(0, 0)
        Me.pHeader.Name = "pHeader"
        Me.pHeader.Size = New System.Drawing.Size(943, 92)
        Me.pHeader.TabIndex = 0
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(43, 1)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(51, 49)
        Me.PicLogo.TabIndex = 2
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Appearance.Options.UseFont = True
        Me.LblHeader.Appearance.Options.UseForeColor = True
        Me.LblHeader.Location = New System.Drawing.Point(107, 4)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(80, 21)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Client View"
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Appearance.Options.UseFont = True
        Me.LblHeaderDesc.Appearance.Options.UseForeColor = True
        Me.LblHeaderDesc.Location = New System.Drawing.Point(107, 28)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Size = New System.Drawing.Size(260, 15)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "An account's details, holdings and transactions"
        '
        'LblAccount
        '
        Me.LblAccount.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblAccount.Appearance.Options.UseForeColor = True
        Me.LblAccount.Location = New System.Drawing.Point(420, 20)
        Me.LblAccount.Name = "LblAccount"
        Me.LblAccount.Size = New System.Drawing.Size(43, 13)
        Me.LblAccount.TabIndex = 3
        Me.LblAccount.Text = "Account:"
        '
        'CmbAccountCode
        '
        Me.CmbAccountCode.Location = New System.Drawing.Point(475, 17)
        Me.CmbAccountCode.Name = "CmbAccountCode"
        Me.CmbAccountCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAccountCode.Properties.NullText = ""
        Me.CmbAccountCode.Size = New System.Drawing.Size(200, 20)
        Me.CmbAccountCode.TabIndex = 4
        '
        'ToolStrip
        '
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnRefresh})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 65)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(943, 27)
        Me.ToolStrip.TabIndex = 5
        Me.ToolStrip.Text = "ToolStrip"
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
        'gcDetails
        
        '
        Me.gcDetails.Controls.Add(Me.TxtStatus)
        Me.gcDetails.Controls.Add(Me.LblStatus)
        Me.gcDetails.Controls.Add(Me.TxtAgent)
        Me.gcDetails.Controls.Add(Me.LblAgent)
        Me.gcDetails.Controls.Add(Me.TxtClient)
        Me.gcDetails.Controls.Add(Me.LblClient)
        Me.gcDetails.Controls.Add(Me.TxtAccountName)
        Me.gcDetails.Controls.Add(Me.LblAccountName)
        Me.gcDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcDetails.Location = New System.Drawing.Point(0, 92)
        Me.gcDetails.Name = "gcDetails"
        Me.gcDetails.Size = New System.Drawing.Size(943, 80)
        Me.gcDetails.TabIndex = 1
        Me.gcDetails.Text = "Account Details"
        '
        'LblAccountName
        '
        Me.LblAccountName.Location = New System.Drawing.Point(20, 33)
        Me.LblAccountName.Name = "LblAccountName"
        Me.LblAccountName.Size = New System.Drawing.Size(80, 13)
        Me.LblAccountName.TabIndex = 0
        Me.LblAccountName.Text = "Account Name:"
        '
        'TxtAccountName
        '
        Me.TxtAccountName.Location = New System.Drawing.Point(110, 30)
        Me.TxtAccountName.Name = "TxtAccountName"
        Me.TxtAccountName.Properties.ReadOnly = True
        Me.TxtAccountName.Size = New System.Drawing.Size(300, 20)
        Me.TxtAccountName.TabIndex = 1
        '
        'LblClient
        '
        Me.LblClient.Location = New System.Drawing.Point(470, 33)
        Me.LblClient.Name = "LblClient"
        Me.LblClient.Size = New System.Drawing.Size(80, 13)
        Me.LblClient.TabIndex = 2
        Me.LblClient.Text = "Client:"
        '
        'TxtClient
        '
        Me.TxtClient.Location = New System.Drawing.Point(560, 30)
        Me.TxtClient.Name = "TxtClient"
        Me.TxtClient.Properties.ReadOnly = True
        Me.TxtClient.Size = New System.Drawing.Size(150, 20)
        Me.TxtClient.TabIndex = 3
        '
        'LblAgent
        '
        Me.LblAgent.Location = New System.Drawing.Point(20, 58)
        Me.LblAgent.Name = "LblAgent"
        Me.LblAgent.Size = New System.Drawing.Size(80, 13)
        Me.LblAgent.TabIndex = 4
        Me.LblAgent.Text = "Agent:"
        '
        'TxtAgent
        '
        Me.TxtAgent.Location = New System.Drawing.Point(110, 55)
        Me.TxtAgent.Name = "TxtAgent"
        Me.TxtAgent.Properties.ReadOnly = True
        Me.TxtAgent.Size = New System.Drawing.Size(150, 20)
        Me.TxtAgent.TabIndex = 5
        '
        'LblStatus
        '
        Me.LblStatus.Location = New System.Drawing.Point(470, 58)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(80, 13)
        Me.LblStatus.TabIndex = 6
        Me.LblStatus.Text = "Status:"
        '
        'TxtStatus
        '
        Me.TxtStatus.Location = New System.Drawing.Point(560, 55)
        Me.TxtStatus.Name = "TxtStatus"
        Me.TxtStatus.Properties.ReadOnly = True
        Me.TxtStatus.Size = New System.Drawing.Size(150, 20)
        Me.TxtStatus.TabIndex = 7
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 172)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPageHoldings
        Me.XtraTabControl1.Size = New System.Drawing.Size(943, 316)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageHoldings, Me.XtraTabPageTransactions})
        '
        'XtraTabPageHoldings
        '
        Me.XtraTabPageHoldings.Controls.Add(Me.gcHoldings)
        Me.XtraTabPageHoldings.Name = "XtraTabPageHoldings"
        Me.XtraTabPageHoldings.Size = New System.Drawing.Size(937, 288)
        Me.XtraTabPageHoldings.Text = "Holdings"
        '
        'gcHoldings
        '
        Me.gcHoldings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcHoldings.Location = New System.Drawing.Point(0, 0)
        Me.gcHoldings.MainView = Me.gvHoldings
        Me.gcHoldings.Name = "gcHoldings"
        Me.gcHoldings.Size = New System.Drawing.Size(937, 288)
        Me.gcHoldings.TabIndex = 0
        Me.gcHoldings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHoldings})
        '
        'gvHoldings
        '
        Me.gvHoldings.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colHqFundCode, Me.colHqAgentCode, Me.colHUnits, Me.colHCost, Me.colHValue})
        Me.gvHoldings.GridControl = Me.gcHoldings
        Me.gvHoldings.Name = "gvHoldings"
        Me.gvHoldings.OptionsBehavior.Editable = False
        Me.gvHoldings.OptionsView.ShowGroupPanel = False
        '
        'colHqFundCode
        '
        Me.colHqFundCode.Caption = "Fund"
        Me.colHqFundCode.FieldName = "qFundCode"
        Me.colHqFundCode.Name = "colHqFundCode"
        Me.colHqFundCode.Visible = True
        Me.colHqFundCode.VisibleIndex = 0
        '
        'colHqAgentCode
        '
        Me.colHqAgentCode.Caption = "Agent"
        Me.colHqAgentCode.FieldName = "qAgentCode"
        Me.colHqAgentCode.Name = "colHqAgentCode"
        Me.colHqAgentCode.Visible = True
        Me.colHqAgentCode.VisibleIndex = 1
        '
        'colHUnits
        '
        Me.colHUnits.Caption = "Units"
        Me.colHUnits.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.colHUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHUnits.FieldName = "Units"
        Me.colHUnits.Name = "colHUnits"
        Me.colHUnits.Visible = True
        Me.colHUnits.VisibleIndex = 2
        '
        'colHCost
        '
        Me.colHCost.Caption = "Cost"
        Me.colHCost.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.colHCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHCost.FieldName = "Cost"
        Me.colHCost.Name = "colHCost"
        Me.colHCost.Visible = True
        Me.colHCost.VisibleIndex = 3
        '
        'colHValue
        '
        Me.colHValue.Caption = "Value"
        Me.colHValue.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.colHValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colHValue.FieldName = "Value"
        Me.colHValue.Name = "colHValue"
        Me.colHValue.Visible = True
        Me.colHValue.VisibleIndex = 4
        '
        'XtraTabPageTransactions
        '
        Me.XtraTabPageTransactions.Controls.Add(Me.gcTransactions)
        Me.XtraTabPageTransactions.Name = "XtraTabPageTransactions"
        Me.XtraTabPageTransactions.Size = New System.Drawing.Size(937, 288)
        Me.XtraTabPageTransactions.Text = "Transactions"
        '
        'gcTransactions
        '
        Me.gcTransactions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTransactions.Location = New System.Drawing.Point(0, 0)
        Me.gcTransactions.MainView = Me.gvTransactions
        Me.gcTransactions.Name = "gcTransactions"
        Me.gcTransactions.Size = New System.Drawing.Size(937, 288)
        Me.gcTransactions.TabIndex = 0
        Me.gcTransactions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTransactions})
        '
        'gvTransactions
        '
        Me.gvTransactions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTqTranID, Me.colTqTrnCode, Me.colTqFundCode, Me.colTAccDate, Me.colTTranUnits, Me.colTTranrPrice, Me.colTNetProceed, Me.colTReversalFlag})
        Me.gvTransactions.GridControl = Me.gcTransactions
        Me.gvTransactions.Name = "gvTransactions"
        Me.gvTransactions.OptionsBehavior.Editable = False
        Me.gvTransactions.OptionsView.ShowGroupPanel = False
        '
        'colTqTranID
        '
        Me.colTqTranID.Caption = "Tran ID"
        Me.colTqTranID.FieldName = "qTranID"
        Me.colTqTranID.Name = "colTqTranID"
        Me.colTqTranID.Visible = True
        Me.colTqTranID.VisibleIndex = 0
        '
        'colTqTrnCode
        '
        Me.colTqTrnCode.Caption = "Tran Code"
        Me.colTqTrnCode.FieldName = "qTrnCode"
        Me.colTqTrnCode.Name = "colTqTrnCode"
        Me.colTqTrnCode.Visible = True
        Me.colTqTrnCode.VisibleIndex = 1
        '
        'colTqFundCode
        '
        Me.colTqFundCode.Caption = "Fund"
        Me.colTqFundCode.FieldName = "qFundCode"
        Me.colTqFundCode.Name = "colTqFundCode"
        Me.colTqFundCode.Visible = True
        Me.colTqFundCode.VisibleIndex = 2
        '
        'colTAccDate
        '
        Me.colTAccDate.Caption = "Acc Date"
        Me.colTAccDate.FieldName = "AccDate"
        Me.colTAccDate.Name = "colTAccDate"
        Me.colTAccDate.Visible = True
        Me.colTAccDate.VisibleIndex = 3
        '
        'colTTranUnits
        '
        Me.colTTranUnits.Caption = "Units"
        Me.colTTranUnits.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.colTTranUnits.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTTranUnits.FieldName = "TranUnits"
        Me.colTTranUnits.Name = "colTTranUnits"
        Me.colTTranUnits.Visible = True
        Me.colTTranUnits.VisibleIndex = 4
        '
        'colTTranrPrice
        '
        Me.colTTranrPrice.Caption = "Price"
        Me.colTTranrPrice.DisplayFormat.FormatString = "#,##0.0000;(#,##0.0000);0.0000"
        Me.colTTranrPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTTranrPrice.FieldName = "TranrPrice"
        Me.colTTranrPrice.Name = "colTTranrPrice"
        Me.colTTranrPrice.Visible = True
        Me.colTTranrPrice.VisibleIndex = 5
        '
        'colTNetProceed
        '
        Me.colTNetProceed.Caption = "Net Proceed"
        Me.colTNetProceed.DisplayFormat.FormatString = "#,##0.00;(#,##0.00);0.00"
        Me.colTNetProceed.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTNetProceed.FieldName = "NetProceed"
        Me.colTNetProceed.Name = "colTNetProceed"
        Me.colTNetProceed.Visible = True
        Me.colTNetProceed.VisibleIndex = 6
        '
        'colTReversalFlag
        '
        Me.colTReversalFlag.Caption = "Reversed"
        Me.colTReversalFlag.FieldName = "ReversalFlag"
        Me.colTReversalFlag.Name = "colTReversalFlag"
        Me.colTReversalFlag.Visible = True
        Me.colTReversalFlag.VisibleIndex = 7
        '
        'UcClientView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.gcDetails)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcClientView"
        Me.Size = New System.Drawing.Size(943, 488)
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAccountCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAccountName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtClient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcHoldings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHoldings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.gcDetails.ResumeLayout(False)
        Me.gcDetails.PerformLayout()
        Me.XtraTabPageHoldings.ResumeLayout(False)
        Me.XtraTabPageTransactions.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAccountCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents gcDetails As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LblAccountName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAccountName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblClient As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtClient As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblAgent As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtStatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPageHoldings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcHoldings As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHoldings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPageTransactions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcTransactions As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTransactions As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colHqFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHqAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTqTranID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTqTrnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTqFundCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAccDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTTranUnits As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTTranrPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTNetProceed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTReversalFlag As DevExpress.XtraGrid.Columns.GridColumn
End Class
