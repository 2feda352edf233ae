' Stand-in for CrystalDecisions.ReportAppServer (the Report Application Server client objects).
' Written from its one caller: a report's RowsetController opens a cursor over the rows the report
' was given, and IsEOF says whether there are none.

Namespace CrystalDecisions.ReportAppServer

    Public Class ReportClientDocument
        Public Sub New(ByVal report As CrystalReports.Engine.ReportDocument)
            RowsetController = New RowsetController(report)
        End Sub

        Public ReadOnly Property RowsetController As RowsetController
    End Class

    Public Class RowsetController
        Private ReadOnly _report As CrystalReports.Engine.ReportDocument

        Public Sub New(ByVal report As CrystalReports.Engine.ReportDocument)
            _report = report
        End Sub

        ''' <summary>A cursor at the first row of the report's data (the grouping/metadata arguments are not used).</summary>
        Public Function CreateCursor(ByVal groupPath As Object, ByVal metaData As Object, ByVal batchSize As Integer) As RowsetCursor
            Return New RowsetCursor(_report.RowCount())
        End Function
    End Class

    Public Class RowsetCursor
        Private ReadOnly _rowCount As Integer

        Public Sub New(ByVal rowCount As Integer)
            _rowCount = rowCount
        End Sub

        Public ReadOnly Property IsEOF As Boolean
            Get
                Return _rowCount = 0
            End Get
        End Property
    End Class

End Namespace
