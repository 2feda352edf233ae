<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCALSAVOAgent
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ChkMailAddress As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TxtIncorNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbAgencyCode As FendarenControls.FendarenLookUpEdit
    ''' <summary>
    ''' The settlement lag is typed into a plain TextEdit, not a numeric editor, so its text has to
    ''' be parsed before use. Empty or non-numeric input will not convert.
    ''' </summary>
    Friend WithEvents TxtCrSettLag As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSubAgentType As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbCompanyID As FendarenControls.FendarenLookUpEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CmbFXSource As FendarenControls.FendarenLookUpEdit
    Friend WithEvents chkUpAgtCode As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCrSettType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton

    Private m_Code As String
    Private m_Mode As String

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are released only when disposing is True, not on the finalizer path.
        ' Components can be Nothing when the designer created none that needed the container, so
        ' the check avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call must run on both paths so that the form and its window handle are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
