<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcHomePerfFeeEqualisation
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.pHeader = New System.Windows.Forms.Panel()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.LblHeaderDesc = New DevExpress.XtraEditors.LabelControl()
        Me.LblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFundCode = New FendarenControls.FendarenLookUpEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpValDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpAccDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpRevDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.calcOvrFundHWM = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.calcOvrGrossPerfFeePrice = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.calcNAVPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.Grid_Data = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pFooter = New DevExpress.XtraEditors.PanelControl()
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnReverse = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSaveProcess = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.pHeader.SuspendLayout()
        Me.GroupControl1.SuspendLayout()
        Me.pFooter.SuspendLayout()
        Me.SuspendLayout()
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(50, 1)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(59, 60)
        '
        'LblHeaderDesc
        '
        Me.LblHeaderDesc.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 9.0!, System.Drawing.FontStyle.Italic)
        Me.LblHeaderDesc.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeaderDesc.Location = New System.Drawing.Point(125, 34)
        Me.LblHeaderDesc.Name = "LblHeaderDesc"
        Me.LblHeaderDesc.Text = "Unit Registry Performance Fee Equalisation Screen"
        '
        'LblHeader
        '
        Me.LblHeader.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.LblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblHeader.Location = New System.Drawing.Point(125, 5)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Text = "Performance Fee Equalisation"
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
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cmbFundCode)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.dtpValDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.dtpAccDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.dtpRevDate)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.calcOvrFundHWM)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.calcOvrGrossPerfFeePrice)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.calcNAVPrice)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(990, 90)
        Me.GroupControl1.Text = "Equalisation"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(20, 32)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Fund Code"
        '
        'cmbFundCode
        '
        Me.cmbFundCode.Location = New System.Drawing.Point(125, 29)
        Me.cmbFundCode.Name = "cmbFundCode"
        Me.cmbFundCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cmbFundCode.Size = New System.Drawing.Size(120, 22)
        Me.cmbFundCode.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(260, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Valuation Date"
        '
        'dtpValDate
        '
        Me.dtpValDate.Location = New System.Drawing.Point(365, 29)
        Me.dtpValDate.Name = "dtpValDate"
        Me.dtpValDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpValDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.dtpValDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpValDate.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(500, 32)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Accounting Date"
        '
        'dtpAccDate
        '
        Me.dtpAccDate.Location = New System.Drawing.Point(605, 29)
        Me.dtpAccDate.Name = "dtpAccDate"
        Me.dtpAccDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpAccDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.dtpAccDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpAccDate.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(740, 32)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Text = "Reversal Date"
        '
        'dtpRevDate
        '
        Me.dtpRevDate.Location = New System.Drawing.Point(845, 29)
        Me.dtpRevDate.Name = "dtpRevDate"
        Me.dtpRevDate.Properties.DisplayFormat.FormatString = "dd-MMM-yyyy"
        Me.dtpRevDate.Properties.Mask.EditMask = "dd-MMM-yyyy"
        Me.dtpRevDate.Size = New System.Drawing.Size(120, 22)
        Me.dtpRevDate.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(20, 60)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Text = "Ovr. Fund HWM"
        '
        'calcOvrFundHWM
        '
        Me.calcOvrFundHWM.Location = New System.Drawing.Point(125, 57)
        Me.calcOvrFundHWM.Name = "calcOvrFundHWM"
        Me.calcOvrFundHWM.Size = New System.Drawing.Size(120, 22)
        Me.calcOvrFundHWM.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(260, 60)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Text = "Ovr. Gross Price"
        '
        'calcOvrGrossPerfFeePrice
        '
        Me.calcOvrGrossPerfFeePrice.Location = New System.Drawing.Point(365, 57)
        Me.calcOvrGrossPerfFeePrice.Name = "calcOvrGrossPerfFeePrice"
        Me.calcOvrGrossPerfFeePrice.Size = New System.Drawing.Size(120, 22)
        Me.calcOvrGrossPerfFeePrice.TabIndex = 5
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(500, 60)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Text = "NAV Price"
        '
        'calcNAVPrice
        '
        Me.calcNAVPrice.Location = New System.Drawing.Point(605, 57)
        Me.calcNAVPrice.Name = "calcNAVPrice"
        Me.calcNAVPrice.Size = New System.Drawing.Size(120, 22)
        Me.calcNAVPrice.TabIndex = 6
        '
        'Grid_Data
        '
        Me.Grid_Data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid_Data.MainView = Me.GridView1
        Me.Grid_Data.Name = "Grid_Data"
        Me.Grid_Data.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.Grid_Data
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnExcel.ImageOptions.Image = My.Resources.Resources.Fendaren_Excel_S
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(130, 60)
        Me.BtnExcel.TabIndex = 13
        Me.BtnExcel.Text = "Excel"
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnRefresh.ImageOptions.Image = My.Resources.Resources.Fendaren_Refresh_S
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(130, 60)
        Me.BtnRefresh.TabIndex = 12
        Me.BtnRefresh.Text = "Refresh"
        '
        'BtnReverse
        '
        Me.BtnReverse.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnReverse.Name = "BtnReverse"
        Me.BtnReverse.Size = New System.Drawing.Size(130, 60)
        Me.BtnReverse.TabIndex = 11
        Me.BtnReverse.Text = "Reverse"
        '
        'BtnCancel
        '
        Me.BtnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnCancel.ImageOptions.Image = My.Resources.Resources.Fendaren_Cancel
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(130, 60)
        Me.BtnCancel.TabIndex = 10
        Me.BtnCancel.Text = "Cancel"
        '
        'BtnSaveProcess
        '
        Me.BtnSaveProcess.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnSaveProcess.ImageOptions.Image = My.Resources.Resources.Fendaren_Process
        Me.BtnSaveProcess.Name = "BtnSaveProcess"
        Me.BtnSaveProcess.Size = New System.Drawing.Size(130, 60)
        Me.BtnSaveProcess.TabIndex = 9
        Me.BtnSaveProcess.Text = "Save && Process"
        '
        'BtnGenerate
        '
        Me.BtnGenerate.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnGenerate.Name = "BtnGenerate"
        Me.BtnGenerate.Size = New System.Drawing.Size(130, 60)
        Me.BtnGenerate.TabIndex = 8
        Me.BtnGenerate.Text = "Generate"
        '
        'pFooter
        '
        Me.pFooter.Controls.Add(Me.BtnExcel)
        Me.pFooter.Controls.Add(Me.BtnRefresh)
        Me.pFooter.Controls.Add(Me.BtnReverse)
        Me.pFooter.Controls.Add(Me.BtnCancel)
        Me.pFooter.Controls.Add(Me.BtnSaveProcess)
        Me.pFooter.Controls.Add(Me.BtnGenerate)
        Me.pFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pFooter.Name = "pFooter"
        Me.pFooter.Size = New System.Drawing.Size(990, 64)
        '
        'UcHomePerfFeeEqualisation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Grid_Data)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.pFooter)
        Me.Controls.Add(Me.pHeader)
        Me.Name = "UcHomePerfFeeEqualisation"
        Me.Size = New System.Drawing.Size(990, 610)
        Me.pHeader.ResumeLayout(False)
        Me.GroupControl1.ResumeLayout(False)
        Me.pFooter.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents pHeader As System.Windows.Forms.Panel
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblHeaderDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFundCode As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpValDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpAccDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpRevDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcOvrFundHWM As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcOvrGrossPerfFeePrice As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcNAVPrice As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents Grid_Data As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pFooter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnReverse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSaveProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnGenerate As DevExpress.XtraEditors.SimpleButton
End Class
