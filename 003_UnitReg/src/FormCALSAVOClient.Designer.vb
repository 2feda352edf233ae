<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCALSAVOClient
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TxtCode = New DevExpress.XtraEditors.TextEdit()
        Me.LblCode = New DevExpress.XtraEditors.LabelControl()
        Me.CmbJalraNexype = New FendarenControls.FendarenLookUpEdit()
        Me.LblJalraNexype = New DevExpress.XtraEditors.LabelControl()
        Me.TxtSurname = New DevExpress.XtraEditors.TextEdit()
        Me.LblSurname = New DevExpress.XtraEditors.LabelControl()
        Me.TxtFirstname = New DevExpress.XtraEditors.TextEdit()
        Me.LblFirstname = New DevExpress.XtraEditors.LabelControl()
        Me.TxtICNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LblICNumber = New DevExpress.XtraEditors.LabelControl()
        Me.TxtTel = New DevExpress.XtraEditors.TextEdit()
        Me.LblTel = New DevExpress.XtraEditors.LabelControl()
        Me.TxtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.TxtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.LblAddress = New DevExpress.XtraEditors.LabelControl()
        Me.CmbCountry = New FendarenControls.FendarenLookUpEdit()
        Me.LblCountry = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.dvpData = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbJalraNexype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtSurname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtFirstname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtICNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.TxtCode)
        Me.GroupControl1.Controls.Add(Me.LblCode)
        Me.GroupControl1.Controls.Add(Me.CmbJalraNexype)
        Me.GroupControl1.Controls.Add(Me.LblJalraNexype)
        Me.GroupControl1.Controls.Add(Me.TxtSurname)
        Me.GroupControl1.Controls.Add(Me.LblSurname)
        Me.GroupControl1.Controls.Add(Me.TxtFirstname)
        Me.GroupControl1.Controls.Add(Me.LblFirstname)
        Me.GroupControl1.Controls.Add(Me.TxtICNumber)
        Me.GroupControl1.Controls.Add(Me.LblICNumber)
        Me.GroupControl1.Controls.Add(Me.TxtTel)
        Me.GroupControl1.Controls.Add(Me.LblTel)
        Me.GroupControl1.Controls.Add(Me.TxtEmail)
        Me.GroupControl1.Controls.Add(Me.LblEmail)
        Me.GroupControl1.Controls.Add(Me.TxtAddress)
        Me.GroupControl1.Controls.Add(Me.LblAddress)
        Me.GroupControl1.Controls.Add(Me.CmbCountry)
        Me.GroupControl1.Controls.Add(Me.LblCountry)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 80)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(582, 362)
        Me.GroupControl1.TabIndex = 11
        Me.GroupControl1.Text = "Client Details"
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(207, 47)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtCode.Properties.Appearance.Options.UseBackColor = True
        Me.TxtCode.Size = New System.Drawing.Size(200, 22)
        Me.TxtCode.TabIndex = 1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtCode, ConditionValidationRule1)
        '
        'LblCode
        '
        Me.LblCode.Location = New System.Drawing.Point(75, 50)
        Me.LblCode.Name = "LblCode"
        Me.LblCode.Size = New System.Drawing.Size(100, 16)
        Me.LblCode.TabIndex = 20
        Me.LblCode.Text = "Client Code:"
        '
        'CmbJalraNexype
        '
        Me.CmbJalraNexype.Location = New System.Drawing.Point(207, 75)
        Me.CmbJalraNexype.Name = "CmbJalraNexype"
        Me.CmbJalraNexype.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.CmbJalraNexype.Properties.Appearance.Options.UseBackColor = True
        Me.CmbJalraNexype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbJalraNexype.Properties.NullText = ""
        Me.CmbJalraNexype.Properties.PopupWidth = 350
        Me.CmbJalraNexype.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbJalraNexype.Size = New System.Drawing.Size(200, 22)
        Me.CmbJalraNexype.TabIndex = 2
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.CmbJalraNexype, ConditionValidationRule2)
        '
        'LblJalraNexype
        '
        Me.LblJalraNexype.Location = New System.Drawing.Point(75, 78)
        Me.LblJalraNexype.Name = "LblJalraNexype"
        Me.LblJalraNexype.Size = New System.Drawing.Size(100, 16)
        Me.LblJalraNexype.TabIndex = 21
        Me.LblJalraNexype.Text = "Client Type:"
        '
        'TxtSurname
        '
        Me.TxtSurname.Location = New System.Drawing.Point(207, 103)
        Me.TxtSurname.Name = "TxtSurname"
        Me.TxtSurname.Properties.Appearance.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TxtSurname.Properties.Appearance.Options.UseBackColor = True
        Me.TxtSurname.Size = New System.Drawing.Size(200, 22)
        Me.TxtSurname.TabIndex = 3
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.dvpData.SetValidationRule(Me.TxtSurname, ConditionValidationRule3)
        '
        'LblSurname
        '
        Me.LblSurname.Location = New System.Drawing.Point(75, 106)
        Me.LblSurname.Name = "LblSurname"
        Me.LblSurname.Size = New System.Drawing.Size(100, 16)
        Me.LblSurname.TabIndex = 22
        Me.LblSurname.Text = "Surname:"
        '
        'TxtFirstname
        '
        Me.TxtFirstname.Location = New System.Drawing.Point(207, 131)
        Me.TxtFirstname.Name = "TxtFirstname"
        Me.TxtFirstname.Size = New System.Drawing.Size(200, 22)
        Me.TxtFirstname.TabIndex = 4
        '
        'LblFirstname
        '
        Me.LblFirstname.Location = New System.Drawing.Point(75, 134)
        Me.LblFirstname.Name = "LblFirstname"
        Me.LblFirstname.Size = New System.Drawing.Size(100, 16)
        Me.LblFirstname.TabIndex = 23
        Me.LblFirstname.Text = "First Name:"
        '
        'TxtICNumber
        '
        Me.TxtICNumber.Location = New System.Drawing.Point(207, 159)
        Me.TxtICNumber.Name = "TxtICNumber"
        Me.TxtICNumber.Size = New System.Drawing.Size(200, 22)
        Me.TxtICNumber.TabIndex = 5
        '
        'LblICNumber
        '
        Me.LblICNumber.Location = New System.Drawing.Point(75, 162)
        Me.LblICNumber.Name = "LblICNumber"
        Me.LblICNumber.Size = New System.Drawing.Size(100, 16)
        Me.LblICNumber.TabIndex = 24
        Me.LblICNumber.Text = "IC Number:"
        '
        'TxtTel
        '
        Me.TxtTel.Location = New System.Drawing.Point(207, 187)
        Me.TxtTel.Name = "TxtTel"
        Me.TxtTel.Size = New System.Drawing.Size(200, 22)
        Me.TxtTel.TabIndex = 6
        '
        'LblTel
        '
        Me.LblTel.Location = New System.Drawing.Point(75, 190)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(100, 16)
        Me.LblTel.TabIndex = 25
        Me.LblTel.Text = "Tel:"
        '
        'TxtEmail
        '
        Me.TxtEmail.Location = New System.Drawing.Point(207, 215)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.Size = New System.Drawing.Size(200, 22)
        Me.TxtEmail.TabIndex = 7
        '
        'LblEmail
        '
        Me.LblEmail.Location = New System.Drawing.Point(75, 218)
        Me.LblEmail.Name = "LblEmail"
        Me.LblEmail.Size = New System.Drawing.Size(100, 16)
        Me.LblEmail.TabIndex = 26
        Me.LblEmail.Text = "Email:"
        '
        'TxtAddress
        '
        Me.TxtAddress.Location = New System.Drawing.Point(207, 243)
        Me.TxtAddress.Name = "TxtAddress"
        Me.TxtAddress.Size = New System.Drawing.Size(300, 22)
        Me.TxtAddress.TabIndex = 8
        '
        'LblAddress
        '
        Me.LblAddress.Location = New System.Drawing.Point(75, 246)
        Me.LblAddress.Name = "LblAddress"
        Me.LblAddress.Size = New System.Drawing.Size(100, 16)
        Me.LblAddress.TabIndex = 27
        Me.LblAddress.Text = "Address:"
        '
        'CmbCountry
        '
        Me.CmbCountry.Location = New System.Drawing.Point(207, 271)
        Me.CmbCountry.Name = "CmbCountry"
        Me.CmbCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.CmbCountry.Properties.NullText = ""
        Me.CmbCountry.Properties.PopupWidth = 350
        Me.CmbCountry.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.CmbCountry.Size = New System.Drawing.Size(200, 22)
        Me.CmbCountry.TabIndex = 9
        '
        'LblCountry
        '
        Me.LblCountry.Location = New System.Drawing.Point(75, 274)
        Me.LblCountry.Name = "LblCountry"
        Me.LblCountry.Size = New System.Drawing.Size(100, 16)
        Me.LblCountry.TabIndex = 28
        Me.LblCountry.Text = "Country:"
        '
        'BtnSave
        '
        Me.BtnSave.Image = My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(444, 310)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(133, 47)
        Me.BtnSave.TabIndex = 15
        Me.BtnSave.Text = "Save"
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(582, 80)
        Me.PcHeader.TabIndex = 10
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(121, 12)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(130, 28)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Client CALSAVO"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(36, 2)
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
        'FormCALSAVOClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(582, 442)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormCALSAVOClient"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client CALSAVO"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TxtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbJalraNexype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtSurname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtFirstname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtICNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmbCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbJalraNexype As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblJalraNexype As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtSurname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblSurname As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFirstname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblFirstname As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtICNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblICNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblTel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCountry As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LblCountry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents dvpData As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
