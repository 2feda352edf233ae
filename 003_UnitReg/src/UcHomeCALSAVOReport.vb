''' <summary>
''' Header panel, logo and labels come from InitializeComponent; no handlers exist.
''' </summary>
Public Class UcHomeCALSAVOReport

End Class
