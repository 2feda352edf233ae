<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHome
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
        XtcHome = New DevExpress.XtraTab.XtraTabControl()
        CType(XtcHome, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' XtcHome
        ' 
        XtcHome.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPageHeaders
        XtcHome.Dock = DockStyle.Fill
        XtcHome.Location = New Point(0, 0)
        XtcHome.Margin = New Padding(3, 4, 3, 4)
        XtcHome.Name = "XtcHome"
        XtcHome.Size = New Size(500, 500)
        XtcHome.TabIndex = 1
        ' 
        ' FormHome
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(500, 500)
        ControlBox = False
        Controls.Add(XtcHome)
        FormBorderStyle = FormBorderStyle.None
        MaximizeBox = False
        MinimizeBox = False
        Name = "FormHome"
        Text = "Home"
        WindowState = FormWindowState.Maximized
        CType(XtcHome, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents XtcHome As DevExpress.XtraTab.XtraTabControl
End Class
