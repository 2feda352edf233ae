<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormParameter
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
        Me.BtnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.pParam = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelID = New DevExpress.XtraEditors.LabelControl()
        Me.LblID = New DevExpress.XtraEditors.LabelControl()
        Me.LblPath = New DevExpress.XtraEditors.LabelControl()
        Me.LabelPath = New DevExpress.XtraEditors.LabelControl()
        CType(Me.pParam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnOk
        '
        Me.BtnOk.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BtnOk.Location = New System.Drawing.Point(0, 521)
        Me.BtnOk.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(593, 57)
        Me.BtnOk.TabIndex = 2
        Me.BtnOk.Text = "OK"
        '
        'pParam
        '
        Me.pParam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pParam.Location = New System.Drawing.Point(0, 0)
        Me.pParam.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pParam.Name = "pParam"
        Me.pParam.Size = New System.Drawing.Size(593, 521)
        Me.pParam.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LblPath)
        Me.PanelControl1.Controls.Add(Me.LabelPath)
        Me.PanelControl1.Controls.Add(Me.LblID)
        Me.PanelControl1.Controls.Add(Me.LabelID)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 466)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(593, 55)
        Me.PanelControl1.TabIndex = 4
        '
        'LabelID
        '
        Me.LabelID.Location = New System.Drawing.Point(12, 6)
        Me.LabelID.Name = "LabelID"
        Me.LabelID.Size = New System.Drawing.Size(42, 16)
        Me.LabelID.TabIndex = 0
        Me.LabelID.Text = "LabelID"
        '
        'LblID
        '
        Me.LblID.Location = New System.Drawing.Point(60, 6)
        Me.LblID.Name = "LblID"
        Me.LblID.Size = New System.Drawing.Size(28, 16)
        Me.LblID.TabIndex = 1
        Me.LblID.Text = "LblID"
        '
        'LblPath
        '
        Me.LblPath.Location = New System.Drawing.Point(58, 28)
        Me.LblPath.Name = "LblPath"
        Me.LblPath.Size = New System.Drawing.Size(41, 16)
        Me.LblPath.TabIndex = 3
        Me.LblPath.Text = "LblPath"
        '
        'LabelPath
        '
        Me.LabelPath.Location = New System.Drawing.Point(10, 28)
        Me.LabelPath.Name = "LabelPath"
        Me.LabelPath.Size = New System.Drawing.Size(55, 16)
        Me.LabelPath.TabIndex = 2
        Me.LabelPath.Text = "LabelPath"
        '
        'FormParameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 578)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.pParam)
        Me.Controls.Add(Me.BtnOk)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "FormParameter"
        Me.Text = "Report Parameter"
        CType(Me.pParam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pParam As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblPath As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelPath As DevExpress.XtraEditors.LabelControl
End Class
