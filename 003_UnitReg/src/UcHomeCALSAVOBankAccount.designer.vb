<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcHomeCALSAVOBankAccount
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl 重寫 Dispose，以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcHomeCALSAVOBankAccount))
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvColBankAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColBankAccName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColbank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColbranch = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColCurrCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColSwiftBIC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColContact1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColContact2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColTel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColMobile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColLastKeyInDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gvColLastKeyInBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TxtSearch = New DevExpress.XtraEditors.TextEdit()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.BtnNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnEdit = New System.Windows.Forms.ToolStripButton()
        Me.BtnDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnExcel = New System.Windows.Forms.ToolStripButton()
        Me.LblSearch = New DevExpress.XtraEditors.LabelControl()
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
        Me.pHeader.TabIndex = 4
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
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PicLogo.Size = New System.Drawing.Size(51, 49)
        Me.PicLogo.TabIndex = 5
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
        Me.LblHeaderDesc.Size = New System.Drawing.Size(206, 15)
        Me.LblHeaderDesc.TabIndex = 1
        Me.LblHeaderDesc.Text = "Bank Account Details Maintenance Screen"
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
        Me.LblHeader.Size = New System.Drawing.Size(123, 21)
        Me.LblHeader.TabIndex = 0
        Me.LblHeader.Text = "Bank Account CALSAVO"
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(417, 57)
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
        Me.Grid_Data.Location = New System.Drawing.Point(0, 78)
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.Size = New System.Drawing.Size(943, 410)
        Me.Grid_Data.TabIndex = 24
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.gvColBankAccount, Me.gvColBankAccName, Me.gvColbank, Me.gvColbranch, Me.gvColCurrCode, Me.gvColSwiftBIC, Me.gvColContact1, Me.gvColContact2, Me.gvColAddress, Me.gvColTel, Me.gvColMobile, Me.gvColEmail, Me.gvColLastKeyInDate, Me.gvColLastKeyInBy})
        Me.GridView1.DetailHeight = 284
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'gvColBankAccount
        '
        Me.gvColBankAccount.Caption = "Bank Account Code"
        Me.gvColBankAccount.FieldName = "qBankAccount"
        Me.gvColBankAccount.MinWidth = 17
        Me.gvColBankAccount.Name = "gvColBankAccount"
        Me.gvColBankAccount.Visible = True
        Me.gvColBankAccount.VisibleIndex = 0
        Me.gvColBankAccount.Width = 64
        '
        'gvColBankAccName
        '
        Me.gvColBankAccName.Caption = "Bank Account Name"
        Me.gvColBankAccName.FieldName = "BankAccName"
        Me.gvColBankAccName.Name = "gvColBankAccName"
        Me.gvColBankAccName.Visible = True
        Me.gvColBankAccName.VisibleIndex = 1
        Me.gvColBankAccName.Width = 64
        '
        'gvColbank
        '
        Me.gvColbank.Caption = "Bank Name"
        Me.gvColbank.FieldName = "bank"
        Me.gvColbank.MinWidth = 17
        Me.gvColbank.Name = "gvColbank"
        Me.gvColbank.Visible = True
        Me.gvColbank.VisibleIndex = 2
        Me.gvColbank.Width = 64
        '
        'gvColbranch
        '
        Me.gvColbranch.Caption = "Branch"
        Me.gvColbranch.FieldName = "branch"
        Me.gvColbranch.MinWidth = 17
        Me.gvColbranch.Name = "gvColbranch"
        Me.gvColbranch.Visible = True
        Me.gvColbranch.VisibleIndex = 3
        Me.gvColbranch.Width = 64
        '
        'gvColCurrCode
        '
        Me.gvColCurrCode.Caption = "Currency Code"
        Me.gvColCurrCode.FieldName = "qCurrCode"
        Me.gvColCurrCode.Name = "gvColCurrCode"
        Me.gvColCurrCode.Visible = True
        Me.gvColCurrCode.VisibleIndex = 4
        Me.gvColCurrCode.Width = 64
        '
        'gvColSwiftBIC
        '
        Me.gvColSwiftBIC.Caption = "Swift BIC"
        Me.gvColSwiftBIC.FieldName = "SwiftBIC"
        Me.gvColSwiftBIC.Name = "gvColSwiftBIC"
        Me.gvColSwiftBIC.Visible = True
        Me.gvColSwiftBIC.VisibleIndex = 5
        Me.gvColSwiftBIC.Width = 64
        '
        'gvColContact1
        '
        Me.gvColContact1.Caption = "Contact Person 1"
        Me.gvColContact1.FieldName = "contact1"
        Me.gvColContact1.MinWidth = 17
        Me.gvColContact1.Name = "gvColContact1"
        Me.gvColContact1.Visible = True
        Me.gvColContact1.VisibleIndex = 6
        Me.gvColContact1.Width = 64
        '
        'gvColContact2
        '
        Me.gvColContact2.Caption = "Contact Person 2"
        Me.gvColContact2.FieldName = "contact2"
        Me.gvColContact2.MinWidth = 17
        Me.gvColContact2.Name = "gvColContact2"
        Me.gvColContact2.Visible = True
        Me.gvColContact2.VisibleIndex = 7
        Me.gvColContact2.Width = 64
        '
        'gvColAddress
        '
        Me.gvColAddress.Caption = "Address"
        Me.gvColAddress.FieldName = "address"
        Me.gvColAddress.MinWidth = 17
        Me.gvColAddress.Name = "gvColAddress"
        Me.gvColAddress.Visible = True
        Me.gvColAddress.VisibleIndex = 8
        Me.gvColAddress.Width = 64
        '
        'gvColTel
        '
        Me.gvColTel.Caption = "Tel"
        Me.gvColTel.FieldName = "tel"
        Me.gvColTel.MinWidth = 17
        Me.gvColTel.Name = "gvColTel"
        Me.gvColTel.Visible = True
        Me.gvColTel.VisibleIndex = 9
        Me.gvColTel.Width = 64
        '
        'gvColMobile
        '
        Me.gvColMobile.Caption = "Mobile"
        Me.gvColMobile.FieldName = "mobile"
        Me.gvColMobile.MinWidth = 17
        Me.gvColMobile.Name = "gvColMobile"
        Me.gvColMobile.Visible = True
        Me.gvColMobile.VisibleIndex = 10
        Me.gvColMobile.Width = 64
        '
        'gvColEmail
        '
        Me.gvColEmail.Caption = "Email"
        Me.gvColEmail.FieldName = "email"
        Me.gvColEmail.MinWidth = 17
        Me.gvColEmail.Name = "gvColEmail"
        Me.gvColEmail.Visible = True
        Me.gvColEmail.VisibleIndex = 11
        Me.gvColEmail.Width = 64
        '
        'gvColLastKeyInDate
        '
        Me.gvColLastKeyInDate.Caption = "Last Key In Date"
        Me.gvColLastKeyInDate.FieldName = "LastKeyInDate"
        Me.gvColLastKeyInDate.MinWidth = 17
        Me.gvColLastKeyInDate.Name = "gvColLastKeyInDate"
        Me.gvColLastKeyInDate.Visible = True
        Me.gvColLastKeyInDate.VisibleIndex = 12
        Me.gvColLastKeyInDate.Width = 64
        '
        'gvColLastKeyInBy
        '
        Me.gvColLastKeyInBy.Caption = "Last Key In by"
        Me.gvColLastKeyInBy.FieldName = "LastKeyInBy"
        Me.gvColLastKeyInBy.MinWidth = 17
        Me.gvColLastKeyInBy.Name = "gvColLastKeyInBy"
        Me.gvColLastKeyInBy.Visible = True
        Me.gvColLastKeyInBy.VisibleIndex = 13
        Me.gvColLastKeyInBy.Width = 64
        '
        'TxtSearch
        '
        Me.TxtSearch.Location = New System.Drawing.Point(240, 56)
        Me.TxtSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSearch.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSearch.Size = New System.Drawing.Size(171, 20)
        Me.TxtSearch.TabIndex = 21
        '
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnNew, Me.ToolStripSeparator2, Me.BtnRefresh, Me.ToolStripSeparator1, Me.BtnEdit, Me.BtnDelete, Me.ToolStripSeparator3, Me.BtnExcel})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 53)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip.Size = New System.Drawing.Size(943, 25)
        Me.ToolStrip.TabIndex = 23
        Me.ToolStrip.Text = "ToolStrip"
        '
        'BtnNew
        '
        Me.BtnNew.Image = CType(resources.GetObject("BtnNew.Image"), System.Drawing.Image)
        Me.BtnNew.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(23, 22)
        Me.BtnNew.ToolTipText = "New Record"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BtnRefresh
        '
        Me.BtnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnRefresh.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.BtnRefresh.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(23, 22)
        Me.BtnRefresh.ToolTipText = "Click To Refresh Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BtnEdit
        '
        Me.BtnEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnEdit.Image = My.Resources.Resources.Fendaren_Edit_S
        Me.BtnEdit.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(23, 22)
        Me.BtnEdit.ToolTipText = "Edit Selected Record"
        '
        'BtnDelete
        '
        Me.BtnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDelete.Image = My.Resources.Resources.Fendaren_Delete_S
        Me.BtnDelete.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(23, 22)
        Me.BtnDelete.ToolTipText = "Delete Selected Record"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BtnExcel
        '
        Me.BtnExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnExcel.Image = My.Resources.Resources.Fendaren_Excel_S
        Me.BtnExcel.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(23, 22)
        Me.BtnExcel.ToolTipText = "Export Data To Excel"
        '
        'LblSearch
        '
        Me.LblSearch.Location = New System.Drawing.Point(175, 59)
        Me.LblSearch.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblSearch.Name = "LblSearch"
        Me.LblSearch.Size = New System.Drawing.Size(59, 13)
        Me.LblSearch.TabIndex = 25
        Me.LblSearch.Text = "Search CALSAVO:"
        '
        'UcHomeCALSAVOBankAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LblSearch)
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.TxtSearch)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.pHeader)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "UcHomeCALSAVOBankAccount"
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
    Friend WithEvents pHeader As Panel
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gvColBankAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColbank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColbranch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColContact1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColContact2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColTel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColMobile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColLastKeyInDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColLastKeyInBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TxtSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ToolStrip As ToolStrip
    Friend WithEvents BtnNew As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BtnRefresh As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BtnEdit As ToolStripButton
    Friend WithEvents BtnDelete As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BtnExcel As ToolStripButton
    Friend WithEvents LblSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gvColBankAccName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColCurrCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gvColSwiftBIC As DevExpress.XtraGrid.Columns.GridColumn
End Class
