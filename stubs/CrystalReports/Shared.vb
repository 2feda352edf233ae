' Stand-in for CrystalDecisions.Shared (Crystal Reports' shared types: connection and logon info,
' export formats, parameter values). Written from the program's callers; values are only held.

Namespace CrystalDecisions.Shared

    Public Enum ExportFormatType
        Text
        PortableDocFormat
    End Enum

    Public Enum ReportObjectKind
        FieldObject
        TextObject
        SubreportObject
    End Enum

    Public Class ConnectionInfo
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""
        Public Property IntegratedSecurity As Boolean
    End Class

    Public Class TableLogOnInfo
        Public Property TableName As String = ""
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public MustInherit Class ParameterValue
    End Class

    Public Class ParameterDiscreteValue
        Inherits ParameterValue
        Public Property Value As Object
    End Class

    Public Class ParameterValues
        Inherits List(Of ParameterValue)
    End Class

    ''' <summary>A report parameter: its name, the (sub)report it belongs to ("" = main) and its current values.</summary>
    Public Class ParameterField
        Public Property Name As String = ""
        Public Property ReportName As String = ""
        Public Property CurrentValues As New ParameterValues
    End Class

    Public Class ParameterFields
        Inherits List(Of ParameterField)

        ''' <summary>The parameter of that name (case-insensitive), or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ParameterField
            Get
                Return Find(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace
