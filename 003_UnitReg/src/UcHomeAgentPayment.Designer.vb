<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeAgentPayment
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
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
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.BtnExcel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColSelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAgentName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColSaleVolume = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColBaseComm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTrailerComm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColOverrideSaleComm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTotalCommEarn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCommPaid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColOutstanding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColPaySelect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColPaymentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColPayAgentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColPaymentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColPaymentAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColRevDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Grid_Payment = New DevExpress.XtraGrid.GridControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmbCloseDate = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CmbAgentCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtPaymentDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPay = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnReverse = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolStrip.SuspendLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Payment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pHeader.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cmbCloseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPaymentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnRefresh, Me.ToolStripSeparator1, Me.BtnExcel})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 65)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(1025, 27)
        Me.ToolStrip.TabIndex = 29
        Me.ToolStrip.Text = "ToolStrip"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColSelect, Me.gvColAgentCode, Me.gvColAgentName, Me.gvColSaleVolume, Me.gvColBaseComm, Me.gvColTrailerComm, Me.gvColOverrideSaleComm, Me.gvColTotalCommEarn, Me.gvColCommPaid, Me.gvColOutstanding})
        Me.GridView1.DetailHeight = 431
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = True
        '
        'gvColSelect
        '
        Me.gvColSelect.Caption = "Select"
        Me.gvColSelect.FieldName = "Select"
        Me.gvColSelect.MinWidth = 25
        Me.gvColSelect.Name = "gvColSelect"
        Me.gvColSelect.Visible = True
        Me.gvColSelect.VisibleIndex = 0
        Me.gvColSelect.Width = 60
        '
        'gvColAgentCode
        '
        Me.gvColAgentCode.Caption = "Agent Code"
        Me.gvColAgentCode.FieldName = "AgentCode"
        Me.gvColAgentCode.MinWidth = 25
        Me.gvColAgentCode.Name = "gvColAgentCode"
        Me.gvColAgentCode.OptionsColumn.AllowEdit = False
        Me.gvColAgentCode.Visible = True
        Me.gvColAgentCode.VisibleIndex = 1
        Me.gvColAgentCode.Width = 100
        '
        'gvColAgentName
        '
        Me.gvColAgentName.Caption = "Agent Name"
        Me.gvColAgentName.FieldName = "AgentName"
        Me.gvColAgentName.MinWidth = 25
        Me.gvColAgentName.Name = "gvColAgentName"
        Me.gvColAgentName.OptionsColumn.AllowEdit = False
        Me.gvColAgentName.Visible = True
        Me.gvColAgentName.VisibleIndex = 2
        Me.gvColAgentName.Width = 100
        '
        'gvColSaleVolume
        '
        Me.gvColSaleVolume.Caption = "Sale Volume"
        Me.gvColSaleVolume.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColSaleVolume.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColSaleVolume.FieldName = "SaleVolume"
        Me.gvColSaleVolume.MinWidth = 25
        Me.gvColSaleVolume.Name = "gvColSaleVolume"
        Me.gvColSaleVolume.OptionsColumn.AllowEdit = False
        Me.gvColSaleVolume.Visible = True
        Me.gvColSaleVolume.VisibleIndex = 3
        Me.gvColSaleVolume.Width = 100
        '
        'gvColBaseComm
        '
        Me.gvColBaseComm.Caption = "Base Comm."
        Me.gvColBaseComm.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColBaseComm.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColBaseComm.FieldName = "BaseComm"
        Me.gvColBaseComm.MinWidth = 25
        Me.gvColBaseComm.Name = "gvColBaseComm"
        Me.gvColBaseComm.OptionsColumn.AllowEdit = False
        Me.gvColBaseComm.Visible = True
        Me.gvColBaseComm.VisibleIndex = 4
        Me.gvColBaseComm.Width = 100
        '
        'gvColTrailerComm
        '
        Me.gvColTrailerComm.Caption = "Trailer Comm."
        Me.gvColTrailerComm.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColTrailerComm.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColTrailerComm.FieldName = "TrailerComm"
        Me.gvColTrailerComm.MinWidth = 25
        Me.gvColTrailerComm.Name = "gvColTrailerComm"
        Me.gvColTrailerComm.OptionsColumn.AllowEdit = False
        Me.gvColTrailerComm.Visible = True
        Me.gvColTrailerComm.VisibleIndex = 5
        Me.gvColTrailerComm.Width = 100
        '
        'gvColOverrideSaleComm
        '
        Me.gvColOverrideSaleComm.Caption = "Override Comm."
        Me.gvColOverrideSaleComm.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColOverrideSaleComm.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColOverrideSaleComm.FieldName = "OverrideSaleComm"
        Me.gvColOverrideSaleComm.MinWidth = 25
        Me.gvColOverrideSaleComm.Name = "gvColOverrideSaleComm"
        Me.gvColOverrideSaleComm.OptionsColumn.AllowEdit = False
        Me.gvColOverrideSaleComm.Visible = True
        Me.gvColOverrideSaleComm.VisibleIndex = 6
        Me.gvColOverrideSaleComm.Width = 100
        '
        'gvColTotalCommEarn
        '
        Me.gvColTotalCommEarn.Caption = "Total Comm. Earned"
        Me.gvColTotalCommEarn.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColTotalCommEarn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColTotalCommEarn.FieldName = "TotalCommEarn"
        Me.gvColTotalCommEarn.MinWidth = 25
        Me.gvColTotalCommEarn.Name = "gvColTotalCommEarn"
        Me.gvColTotalCommEarn.OptionsColumn.AllowEdit = False
        Me.gvColTotalCommEarn.Visible = True
        Me.gvColTotalCommEarn.VisibleIndex = 7
        Me.gvColTotalCommEarn.Width = 100
        '
        'gvColCommPaid
        '
        Me.gvColCommPaid.Caption = "Comm. Paid"
        Me.gvColCommPaid.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColCommPaid.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColCommPaid.FieldName = "CommPaid"
        Me.gvColCommPaid.MinWidth = 25
        Me.gvColCommPaid.Name = "gvColCommPaid"
        Me.gvColCommPaid.OptionsColumn.AllowEdit = False
        Me.gvColCommPaid.Visible = True
        Me.gvColCommPaid.VisibleIndex = 8
        Me.gvColCommPaid.Width = 100
        '
        'gvColOutstanding
        '
        Me.gvColOutstanding.Caption = "Outstanding"
        Me.gvColOutstanding.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColOutstanding.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColOutstanding.FieldName = "Outstanding"
        Me.gvColOutstanding.MinWidth = 25
        Me.gvColOutstanding.Name = "gvColOutstanding"
        Me.gvColOutstanding.OptionsColumn.AllowEdit = False
        Me.gvColOutstanding.Visible = True
        Me.gvColOutstanding.VisibleIndex = 9
        Me.gvColOutstanding.Width = 100
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Location = New System.Drawing.Point(0, 191)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(1025, 253)
        Me.Grid_Data.TabIndex = 9
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColPaySelect, Me.gvColPaymentID, Me.gvColPayAgentCode, Me.gvColPaymentDate, Me.gvColPaymentAmount, Me.gvColStatus, Me.gvColRevDate, Me.gvColReference})
        Me.GridView2.DetailHeight = 431
        Me.GridView2.GridControl = Me.Grid_Payment
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = True
        '
        'gvColPaySelect
        '
        Me.gvColPaySelect.Caption = "Select"
        Me.gvColPaySelect.FieldName = "Select"
        Me.gvColPaySelect.MinWidth = 25
        Me.gvColPaySelect.Name = "gvColPaySelect"
        Me.gvColPaySelect.Visible = True
        Me.gvColPaySelect.VisibleIndex = 0
        Me.gvColPaySelect.Width = 60
        '
        'gvColPaymentID
        '
        Me.gvColPaymentID.Caption = "Payment ID"
        Me.gvColPaymentID.FieldName = "qPaymentID"
        Me.gvColPaymentID.MinWidth = 25
        Me.gvColPaymentID.Name = "gvColPaymentID"
        Me.gvColPaymentID.OptionsColumn.AllowEdit = False
        Me.gvColPaymentID.Visible = True
        Me.gvColPaymentID.VisibleIndex = 1
        Me.gvColPaymentID.Width = 100
        '
        'gvColPayAgentCode
        '
        Me.gvColPayAgentCode.Caption = "Agent Code"
        Me.gvColPayAgentCode.FieldName = "qAgentCode"
        Me.gvColPayAgentCode.MinWidth = 25
        Me.gvColPayAgentCode.Name = "gvColPayAgentCode"
        Me.gvColPayAgentCode.OptionsColumn.AllowEdit = False
        Me.gvColPayAgentCode.Visible = True
        Me.gvColPayAgentCode.VisibleIndex = 2
        Me.gvColPayAgentCode.Width = 100
        '
        'gvColPaymentDate
        '
        Me.gvColPaymentDate.Caption = "Payment Date"
        Me.gvColPaymentDate.FieldName = "PaymentDate"
        Me.gvColPaymentDate.MinWidth = 25
        Me.gvColPaymentDate.Name = "gvColPaymentDate"
        Me.gvColPaymentDate.OptionsColumn.AllowEdit = False
        Me.gvColPaymentDate.Visible = True
        Me.gvColPaymentDate.VisibleIndex = 3
        Me.gvColPaymentDate.Width = 100
        '
        'gvColPaymentAmount
        '
        Me.gvColPaymentAmount.Caption = "Payment Amount"
        Me.gvColPaymentAmount.DisplayFormat.FormatString = "#,##0.00"
        Me.gvColPaymentAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.gvColPaymentAmount.FieldName = "PaymentAmount"
        Me.gvColPaymentAmount.MinWidth = 25
        Me.gvColPaymentAmount.Name = "gvColPaymentAmount"
        Me.gvColPaymentAmount.OptionsColumn.AllowEdit = False
        Me.gvColPaymentAmount.Visible = True
        Me.gvColPaymentAmount.VisibleIndex = 4
        Me.gvColPaymentAmount.Width = 100
        '
        'gvColStatus
        '
        Me.gvColStatus.Caption = "Status"
        Me.gvColStatus.FieldName = "Status"
        Me.gvColStatus.MinWidth = 25
        Me.gvColStatus.Name = "gvColStatus"
        Me.gvColStatus.OptionsColumn.AllowEdit = False
        Me.gvColStatus.Visible = True
        Me.gvColStatus.VisibleIndex = 5
        Me.gvColStatus.Width = 100
        '
        'gvColRevDate
        '
        Me.gvColRevDate.Caption = "Reversal Date"
        Me.gvColRevDate.FieldName = "RevDate"
        Me.gvColRevDate.MinWidth = 25
        Me.gvColRevDate.Name = "gvColRevDate"
        Me.gvColRevDate.OptionsColumn.AllowEdit = False
        Me.gvColRevDate.Visible = True
        Me.gvColRevDate.VisibleIndex = 6
        Me.gvColRevDate.Width = 100
        '
        'gvColReference
        '
        Me.gvColReference.Caption = "Reference"
        Me.gvColReference.FieldName = "Reference"
        Me.gvColReference.MinWidth = 25
        Me.gvColReference.Name = "gvColReference"
        Me.gvColReference.OptionsColumn.AllowEdit = False
        Me.gvColReference.Visible = True
        Me.gvColReference.VisibleIndex = 7
        Me.gvColReference.Width = 100
        '
        'Grid_Payment
        '
        Me.Grid_Payment.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Grid_Payment.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Payment.Location = New System.Drawing.Point(0, 444)
        Me.Grid_Payment.MainView = Me.GridView2
        Me.Grid_Payment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Payment.Name = "Grid_Payment"
        Me.Grid_Payment.Size = New System.Drawing.Size(1025, 200)
        Me.Grid_Payment.TabIndex = 10
        Me.Grid_Payment.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.PicLogo.TabIndex = 12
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
        Me.LblHeaderDesc.Size = New System.Drawing.Size(237, 20)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Agent Commission Payment by Month Close"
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
        Me.LblHeader.Size = New System.Drawing.Size(188, 28)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Agent Payment"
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
        Me.pHeader.Size = New System.Drawing.Size(1025, 65)
        Me.pHeader.TabIndex = 25
        '
        'PanelControl1
        Me.PanelControl1.Controls.Add(Me.btnList)
        Me.PanelControl1.Controls.Add(Me.BtnPay)
        Me.PanelControl1.Controls.Add(Me.BtnReverse)
        Me.PanelControl1.Controls.Add(Me.cmbCloseDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.CmbAgentCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.dtPaymentDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 92)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1025, 99)
        Me.PanelControl1.TabIndex = 31
        '
        'cmbCloseDate
        '
        Me.cmbCloseDate.Location = New System.Drawing.Point(184, 12)
        Me.cmbCloseDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbCloseDate.Name = "cmbCloseDate"
        Me.cmbCloseDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.cmbCloseDate.Properties.Appearance.Options.UseBackColor = True
        Me.cmbCloseDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCloseDate.Properties.DropDownRows = 8
        Me.cmbCloseDate.Properties.NullText = ""
        Me.cmbCloseDate.Properties.PopupWidth = 408
        Me.cmbCloseDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbCloseDate.Properties.DisplayFormat.FormatString = "d"
        Me.cmbCloseDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.cmbCloseDate.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem1.Text = "Close Date"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Please Select Closing Date"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.cmbCloseDate.SuperTip = SuperToolTip1
        Me.cmbCloseDate.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(27, 15)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl3.TabIndex = 50
        Me.LabelControl3.Text = "Close Date:"
        '
        'CmbAgentCode
        '
        Me.CmbAgentCode.Location = New System.Drawing.Point(184, 38)
        Me.CmbAgentCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CmbAgentCode.Name = "CmbAgentCode"
        Me.CmbAgentCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CmbAgentCode.Properties.Appearance.Options.UseBackColor = True
        Me.CmbAgentCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbAgentCode.Properties.DropDownRows = 8
        Me.CmbAgentCode.Properties.NullText = ""
        Me.CmbAgentCode.Properties.PopupWidth = 408
        Me.CmbAgentCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbAgentCode.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem2.Text = "Agent Code"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Please Select Agent Code (ALL for every one)"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.CmbAgentCode.SuperTip = SuperToolTip2
        Me.CmbAgentCode.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 41)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl1.TabIndex = 51
        Me.LabelControl1.Text = "Agent Code:"
        '
        'dtPaymentDate
        '
        Me.dtPaymentDate.Location = New System.Drawing.Point(184, 65)
        Me.dtPaymentDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtPaymentDate.Name = "dtPaymentDate"
        Me.dtPaymentDate.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dtPaymentDate.Properties.Appearance.Options.UseBackColor = True
        Me.dtPaymentDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtPaymentDate.Properties.DisplayFormat.FormatString = "d"
        Me.dtPaymentDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtPaymentDate.Size = New System.Drawing.Size(150, 22)
        ToolTipTitleItem3.Text = "Payment Date"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Date of the payment, or of the reversal"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.dtPaymentDate.SuperTip = SuperToolTip3
        Me.dtPaymentDate.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(27, 68)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl2.TabIndex = 52
        Me.LabelControl2.Text = "Payment / Reversal Date:"
        '
        'btnList
        '
        Me.btnList.ImageOptions.Image = My.Resources.Resources.Fendaren_ListAll
        Me.btnList.Location = New System.Drawing.Point(362, 44)
        Me.btnList.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(118, 43)
        ToolTipTitleItem4.Text = "List Agent Commission"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Click to List the Agents' Commission of the Close Date"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnList.SuperTip = SuperToolTip4
        Me.btnList.TabIndex = 6
        Me.btnList.Text = "List"
        '
        'BtnPay
        '
        Me.BtnPay.ImageOptions.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnPay.Location = New System.Drawing.Point(486, 44)
        Me.BtnPay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnPay.Name = "BtnPay"
        Me.BtnPay.Size = New System.Drawing.Size(118, 43)
        ToolTipTitleItem5.Text = "Pay Agent Commission"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Pay the outstanding commission of the ticked Agents"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.BtnPay.SuperTip = SuperToolTip5
        Me.BtnPay.TabIndex = 7
        Me.BtnPay.Text = "Pay"
        '
        'BtnReverse
        '
        Me.BtnReverse.ImageOptions.Image = My.Resources.Resources.Fendaren_Cancel
        Me.BtnReverse.Location = New System.Drawing.Point(610, 44)
        Me.BtnReverse.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnReverse.Name = "BtnReverse"
        Me.BtnReverse.Size = New System.Drawing.Size(118, 43)
        ToolTipTitleItem6.Text = "Reverse Payment"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Reverse the ticked Payments"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.BtnReverse.SuperTip = SuperToolTip6
        Me.BtnReverse.TabIndex = 8
        Me.BtnReverse.Text = "Reverse"
        '
        'UcHomeAgentPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.Grid_Payment)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomeAgentPayment"
        Me.Size = New System.Drawing.Size(1025, 644)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Payment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pHeader.ResumeLayout(False)
        Me.pHeader.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cmbCloseDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbAgentCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPaymentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnExcel As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BtnRefresh As ToolStripButton
    Friend WithEvents ToolStrip As ToolStrip
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvColSelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAgentName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColSaleVolume As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColBaseComm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTrailerComm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColOverrideSaleComm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTotalCommEarn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCommPaid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColOutstanding As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Grid_Payment As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvColPaySelect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColPaymentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColPayAgentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColPaymentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColPaymentAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColRevDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pHeader As Panel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmbCloseDate As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgentCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtPaymentDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnReverse As DevExpress.XtraEditors.SimpleButton
End Class
