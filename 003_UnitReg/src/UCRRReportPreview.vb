Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CalteNia

''' <summary>
''' Local preview of a Crystal report, hosted in a window of its own by UcReportCrystalReport (the
''' same job as the unused UcReportCrystalReportViewer): the parameters are asked in FormParameter,
''' the report is loaded from g_CrystalReportPath, its tables are signed on with the server's
''' connection (ReportingService.GetConnectionInfo) and it is shown. Email sends it to clients
''' through FormReportEmailDetails.
''' </summary>
Public Class UCRRReportPreview
    Private sRptID As String = ""
    Private sRptDesc As String = ""
    Private arrObj() As Object
    Private reportDocument As ReportDocument

    Public WriteOnly Property SetRptID As String
        Set(value As String)
            sRptID = value
        End Set
    End Property

    Public WriteOnly Property SetRptDesc As String
        Set(value As String)
            sRptDesc = value
        End Set
    End Property

    ''' <summary>
    ''' Asks the parameters (or takes them from ov_sParam, "a|b|..."), then shows the report. False
    ''' when the report has no definition or the dialog was cancelled.
    ''' </summary>
    Public Function SetParameter(ByVal ov_ReportDocument As ReportDocument, ByVal ov_sParam As String) As Boolean
        Dim f As New FormParameter
        If f.GetParamCrystalReport(sRptID, ov_ReportDocument) Then Return False
        If ov_sParam Is Nothing Then f.ShowDialog()
        If f.DialogResult = DialogResult.Cancel Then Return False
        arrObj = f.GetParamObj
        If ov_sParam IsNot Nothing Then
            Dim p() As String = Split(ov_sParam, "|")
            For i As Integer = 0 To Math.Min(UBound(arrObj), UBound(p))
                arrObj(i).EditValue = p(i)
            Next
        End If

        reportDocument = If(ov_ReportDocument, New ReportDocument)
        If ov_ReportDocument Is Nothing Then reportDocument.Load(g_CrystalReportPath & f.GetRptPath)
        For i As Integer = 0 To arrObj.Length - 1
            reportDocument.SetParameterValue(arrObj(i).Name, arrObj(i).EditValue)
        Next

        Dim oConn As New ConnectionInfo With {.IntegratedSecurity = False}
        For Each sItem As String In URServices.ReportingService.GetConnectionInfo()
            Dim arrSplit() As String = Split(sItem, "=")
            If arrSplit.Length < 2 Then Continue For
            Select Case UCase(arrSplit(0))
                Case "DATA SOURCE" : oConn.ServerName = arrSplit(1)
                Case "INITIAL CATALOG", "DATABASE" : oConn.DatabaseName = arrSplit(1)
                Case "USER ID" : oConn.UserID = arrSplit(1)
                Case "PASSWORD" : oConn.Password = arrSplit(1)
            End Select
        Next
        For Each oTable As Table In reportDocument.Database.Tables
            Dim oLogOn As TableLogOnInfo = oTable.LogOnInfo
            oLogOn.ConnectionInfo = oConn
            oTable.ApplyLogOnInfo(oLogOn)
        Next

        CrystalReportViewer.ReportSource = reportDocument
        CrystalReportViewer.ShowGroupTreeButton = False
        CrystalReportViewer.ShowFirstPage()
        Return True
    End Function

    Private Sub BtnEmail_Click(sender As Object, e As EventArgs) Handles BtnEmail.Click
        Try
            Dim f As New FormReportEmailDetails(arrObj, sRptDesc, reportDocument)
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    Private Sub UCRRReportPreview_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If reportDocument IsNot Nothing Then reportDocument.Dispose()
    End Sub
End Class
