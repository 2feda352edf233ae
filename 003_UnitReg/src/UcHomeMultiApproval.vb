Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UcHomeMultiApproval
  Inherits DevExpress.XtraEditors.XtraUserControl

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'UserControl overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    ' Components are disposed only on an explicit Dispose call. On the finalizer path (disposing
    ' False), other managed objects may already be finalized and must not be touched. components
    ' stays Nothing when the designer added no component needing disposal, hence the check.
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    ' The base call runs on both paths so the control's window handle and child controls are still
    ' released; leaving it out would leak them.
    MyBase.Dispose(disposing)
  End Sub
End Class
