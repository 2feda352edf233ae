<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAgentAction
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
        Me.PcHeader = New DevExpress.XtraEditors.PanelControl()
        Me.LblAgentCode = New DevExpress.XtraEditors.LabelControl()
        Me.LblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.GridControlAgentAction = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAgentAction = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControlMsg = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEditRank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PcHeader.SuspendLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlAgentAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAgentAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ComboBoxEditRank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PcHeader
        '
        Me.PcHeader.Controls.Add(Me.LblAgentCode)
        Me.PcHeader.Controls.Add(Me.LblTitle)
        Me.PcHeader.Controls.Add(Me.PicLogo)
        Me.PcHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PcHeader.Location = New System.Drawing.Point(0, 0)
        Me.PcHeader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PcHeader.Name = "PcHeader"
        Me.PcHeader.Size = New System.Drawing.Size(702, 65)
        Me.PcHeader.TabIndex = 11
        '
        'LblAgentCode
        '
        Me.LblAgentCode.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgentCode.Location = New System.Drawing.Point(104, 37)
        Me.LblAgentCode.Name = "LblAgentCode"
        Me.LblAgentCode.Size = New System.Drawing.Size(68, 15)
        Me.LblAgentCode.TabIndex = 2
        Me.LblAgentCode.Text = "Agent Code: "
        '
        'LblTitle
        '
        Me.LblTitle.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.Location = New System.Drawing.Point(104, 10)
        Me.LblTitle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(155, 21)
        Me.LblTitle.TabIndex = 1
        Me.LblTitle.Text = "Agent Promote/Demote"
        '
        'PicLogo
        '
        Me.PicLogo.EditValue = Global.UnitReg.My.Resources.Resources.Fendaren_UnitReg
        Me.PicLogo.Location = New System.Drawing.Point(31, 2)
        Me.PicLogo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.AllowFocused = False
        Me.PicLogo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicLogo.Properties.Appearance.Options.UseBackColor = True
        Me.PicLogo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(64, 61)
        Me.PicLogo.TabIndex = 0
        '
        'GridControlAgentAction
        '
        Me.GridControlAgentAction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlAgentAction.Location = New System.Drawing.Point(0, 65)
        Me.GridControlAgentAction.MainView = Me.GridViewAgentAction
        Me.GridControlAgentAction.Name = "GridControlAgentAction"
        Me.GridControlAgentAction.Size = New System.Drawing.Size(702, 298)
        Me.GridControlAgentAction.TabIndex = 12
        Me.GridControlAgentAction.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAgentAction})
        '
        'GridViewAgentAction
        '
        Me.GridViewAgentAction.GridControl = Me.GridControlAgentAction
        Me.GridViewAgentAction.Name = "GridViewAgentAction"
        Me.GridViewAgentAction.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridViewAgentAction.OptionsView.ColumnAutoWidth = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControlMsg)
        Me.GroupControl1.Controls.Add(Me.ComboBoxEditRank)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.BtnSave)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl1.Location = New System.Drawing.Point(0, 363)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(702, 104)
        Me.GroupControl1.TabIndex = 13
        Me.GroupControl1.Text = "Promote / Demote"
        '
        'LabelControlMsg
        '
        Me.LabelControlMsg.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControlMsg.Location = New System.Drawing.Point(188, 42)
        Me.LabelControlMsg.Name = "LabelControlMsg"
        Me.LabelControlMsg.Size = New System.Drawing.Size(0, 16)
        Me.LabelControlMsg.TabIndex = 9
        '
        'ComboBoxEditRank
        '
        Me.ComboBoxEditRank.Location = New System.Drawing.Point(72, 39)
        Me.ComboBoxEditRank.Name = "ComboBoxEditRank"
        Me.ComboBoxEditRank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEditRank.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBoxEditRank.Size = New System.Drawing.Size(100, 20)
        Me.ComboBoxEditRank.TabIndex = 8
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "New Rank"
        '
        'BtnSave
        '
        Me.BtnSave.Image = Global.UnitReg.My.Resources.Resources.Fendaren_Save
        Me.BtnSave.Location = New System.Drawing.Point(583, 62)
        Me.BtnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(114, 38)
        Me.BtnSave.TabIndex = 6
        Me.BtnSave.Text = "Save"
        '
        'FormAgentAction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 467)
        Me.Controls.Add(Me.GridControlAgentAction)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PcHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimizeBox = False
        Me.Name = "FormAgentAction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agent Promote/Demote"
        CType(Me.PcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PcHeader.ResumeLayout(False)
        Me.PcHeader.PerformLayout()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlAgentAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAgentAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ComboBoxEditRank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PcHeader As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LblAgentCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControlAgentAction As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAgentAction As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlMsg As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEditRank As DevExpress.XtraEditors.ComboBoxEdit
End Class
