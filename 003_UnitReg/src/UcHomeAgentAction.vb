''' <summary>
''' The header strip and its controls are built in the designer partial class.
''' </summary>
Public Class UcHomeAgentAction

End Class
