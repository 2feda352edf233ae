<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CmbRptGrp = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LblRptGrp = New DevExpress.XtraEditors.LabelControl()
        Me.GridMain = New DevExpress.XtraGrid.GridControl()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ComboBoxCtrl = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cmbSubSearch = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.chkVisible = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TxtRptID = New FendarenControls.FendarenLookUpEdit()
        Me.TxtRptPath = New DevExpress.XtraEditors.ButtonEdit()
        Me.TxtRptDesc = New DevExpress.XtraEditors.TextEdit()
        Me.LblRptPath = New DevExpress.XtraEditors.LabelControl()
        Me.LblRptDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblRptID = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CmbRptGrp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSubSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVisible, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtRptID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtRptPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtRptDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.CmbRptGrp)
        Me.GroupControl1.Controls.Add(Me.LblRptGrp)
        Me.GroupControl1.Controls.Add(Me.GridMain)
        Me.GroupControl1.Controls.Add(Me.TxtRptID)
        Me.GroupControl1.Controls.Add(Me.TxtRptPath)
        Me.GroupControl1.Controls.Add(Me.TxtRptDesc)
        Me.GroupControl1.Controls.Add(Me.LblRptPath)
        Me.GroupControl1.Controls.Add(Me.LblRptDesc)
        Me.GroupControl1.Controls.Add(Me.LblRptID)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(639, 417)
        Me.GroupControl1.TabIndex = 0
        '
        'CmbRptGrp
        '
        Me.CmbRptGrp.Location = New System.Drawing.Point(142, 102)
        Me.CmbRptGrp.Name = "CmbRptGrp"
        Me.CmbRptGrp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmbRptGrp.Properties.Items.AddRange(New Object() {"Daily Report", "Monthly Report", "Agent Report", "Excel Report"})
        Me.CmbRptGrp.Size = New System.Drawing.Size(136, 20)
        Me.CmbRptGrp.TabIndex = 18
        '
        'LblRptGrp
        '
        Me.LblRptGrp.Location = New System.Drawing.Point(12, 102)
        Me.LblRptGrp.Name = "LblRptGrp"
        Me.LblRptGrp.Size = New System.Drawing.Size(65, 13)
        Me.LblRptGrp.TabIndex = 17
        Me.LblRptGrp.Text = "Report Group"
        '
        'GridMain
        '
        Me.GridMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GridMain.Location = New System.Drawing.Point(2, 132)
        Me.GridMain.LookAndFeel.SkinName = "The Asphalt World"
        Me.GridMain.MainView = Me.BandedGridView1
        Me.GridMain.Margin = New System.Windows.Forms.Padding(0)
        Me.GridMain.Name = "GridMain"
        Me.GridMain.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ComboBoxCtrl, Me.chkVisible, Me.cmbSubSearch})
        Me.GridMain.Size = New System.Drawing.Size(637, 224)
        Me.GridMain.TabIndex = 16
        Me.GridMain.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1, Me.GridView2})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6})
        Me.BandedGridView1.GridControl = Me.GridMain
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Report Parameter"
        Me.GridBand1.Columns.Add(Me.BandedGridColumn1)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn2)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn3)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn4)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn5)
        Me.GridBand1.Columns.Add(Me.BandedGridColumn6)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 465
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "Name"
        Me.BandedGridColumn1.FieldName = "ArrParamName"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn1.Visible = True
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Caption"
        Me.BandedGridColumn2.FieldName = "ArrCaption"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "Control"
        Me.BandedGridColumn3.ColumnEdit = Me.ComboBoxCtrl
        Me.BandedGridColumn3.FieldName = "ArrCtlType"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        '
        'ComboBoxCtrl
        '
        Me.ComboBoxCtrl.AutoHeight = False
        Me.ComboBoxCtrl.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxCtrl.Items.AddRange(New Object() {"TEXTBOXNUM", "TEXTBOX", "DATEPICKER", "COMBOBOX"})
        Me.ComboBoxCtrl.Name = "ComboBoxCtrl"
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "Default Value"
        Me.BandedGridColumn4.FieldName = "ArrDefValue"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.Width = 95
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "Sub Search"
        Me.BandedGridColumn5.ColumnEdit = Me.cmbSubSearch
        Me.BandedGridColumn5.FieldName = "SubSearchInfo"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.Width = 95
        '
        'cmbSubSearch
        '
        Me.cmbSubSearch.AutoHeight = False
        Me.cmbSubSearch.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSubSearch.Name = "cmbSubSearch"
        Me.cmbSubSearch.NullText = ""
        Me.cmbSubSearch.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cmbSubSearch.ValidateOnEnterKey = True
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "Visible"
        Me.BandedGridColumn6.ColumnEdit = Me.chkVisible
        Me.BandedGridColumn6.FieldName = "Visible"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.Width = 50
        '
        'chkVisible
        '
        Me.chkVisible.AutoHeight = False
        Me.chkVisible.Name = "chkVisible"
        Me.chkVisible.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkVisible.ValueChecked = "True"
        Me.chkVisible.ValueGrayed = "False"
        Me.chkVisible.ValueUnchecked = "False"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridMain
        Me.GridView2.Name = "GridView2"
        '
        'TxtRptID
        '
        Me.TxtRptID.Location = New System.Drawing.Point(142, 24)
        Me.TxtRptID.Name = "TxtRptID"
        Me.TxtRptID.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.TxtRptID.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtRptID.Properties.Appearance.Options.UseBackColor = True
        Me.TxtRptID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.TxtRptID.Properties.DropDownRows = 8
        Me.TxtRptID.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.TxtRptID.Properties.HotTrackItems = False
        Me.TxtRptID.Properties.NullText = ""
        Me.TxtRptID.Properties.PopupWidth = 350
        Me.TxtRptID.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.TxtRptID.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.TxtRptID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.TxtRptID.Size = New System.Drawing.Size(220, 20)
        ToolTipTitleItem1.Text = "Report ID"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Please Enter Report ID"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.TxtRptID.SuperTip = SuperToolTip1
        Me.TxtRptID.TabIndex = 6
        '
        'TxtRptPath
        '
        Me.TxtRptPath.Location = New System.Drawing.Point(142, 76)
        Me.TxtRptPath.Name = "TxtRptPath"
        Me.TxtRptPath.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TxtRptPath.Size = New System.Drawing.Size(220, 20)
        Me.TxtRptPath.TabIndex = 4
        '
        'TxtRptDesc
        '
        Me.TxtRptDesc.Location = New System.Drawing.Point(142, 50)
        Me.TxtRptDesc.Name = "TxtRptDesc"
        Me.TxtRptDesc.Size = New System.Drawing.Size(374, 20)
        Me.TxtRptDesc.TabIndex = 3
        '
        'LblRptPath
        '
        Me.LblRptPath.Location = New System.Drawing.Point(12, 79)
        Me.LblRptPath.Name = "LblRptPath"
        Me.LblRptPath.Size = New System.Drawing.Size(58, 13)
        Me.LblRptPath.TabIndex = 2
        Me.LblRptPath.Text = "Report Path"
        '
        'LblRptDesc
        '
        Me.LblRptDesc.Location = New System.Drawing.Point(12, 57)
        Me.LblRptDesc.Name = "LblRptDesc"
        Me.LblRptDesc.Size = New System.Drawing.Size(89, 13)
        Me.LblRptDesc.TabIndex = 1
        Me.LblRptDesc.Text = "Report Description"
        '
        'LblRptID
        '
        Me.LblRptID.Location = New System.Drawing.Point(12, 31)
        Me.LblRptID.Name = "LblRptID"
        Me.LblRptID.Size = New System.Drawing.Size(47, 13)
        Me.LblRptID.TabIndex = 0
        Me.LblRptID.Text = "Report ID"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BtnSave)
        Me.Panel1.Controls.Add(Me.BtnDelete)
        Me.Panel1.Controls.Add(Me.BtnNew)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 356)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(639, 61)
        Me.Panel1.TabIndex = 2
        '
        'BtnSave
        '
        Me.BtnSave.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(483, 3)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(75, 53)
        Me.BtnSave.TabIndex = 2
        Me.BtnSave.Text = "Save"
        '
        'BtnDelete
        '
        Me.BtnDelete.Image = My.Resources.Resources.Fendaren_Delete
        Me.BtnDelete.Location = New System.Drawing.Point(561, 3)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(75, 53)
        Me.BtnDelete.TabIndex = 1
        Me.BtnDelete.Text = "Delete"
        '
        'BtnNew
        '
        Me.BtnNew.Image = My.Resources.Resources.Fendaren_Add
        Me.BtnNew.Location = New System.Drawing.Point(402, 3)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(75, 53)
        Me.BtnNew.TabIndex = 0
        Me.BtnNew.Text = "New"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'FormWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 417)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "FormWizard"
        Me.Text = "FormWizard"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.CmbRptGrp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxCtrl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSubSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVisible, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRptID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRptPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRptDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtRptPath As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents TxtRptDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblRptPath As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblRptDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblRptID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtRptID As FendarenControls.FendarenLookUpEdit
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GridMain As DevExpress.XtraGrid.GridControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ComboBoxCtrl As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents cmbSubSearch As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkVisible As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CmbRptGrp As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LblRptGrp As DevExpress.XtraEditors.LabelControl
End Class
