' Part of the stand-in for the application server (URServer): the operations of the report and
' e-mail screens. Report files sent by FormWizard (UploadFile) are kept in the data
' folder under files/<FileOption>, where UcReportExcelReport downloads them (DownloadFile). Mail is
' not sent out: SendMailListWithGenerateCrystalReport records each mail it would send to the SMTP
' server of the client's e-mail setting in _EmailNotification (Status Pending); Email_RefreshEmailStatus
' settles the pending ones (Sent, or Failed when the setting names no SMTP server).
Imports System.IO
Imports System.IO.Compression

Partial Public Module UtilitiesOps

    ''' <summary>The folder of a kind of files: Report (FormWizard's uploads) also serves ExcelReport downloads.</summary>
    Private Function FilesFolder(ByVal kind As String) As String
        Dim data As String = Environment.GetCommandLineArgs()(2)
        If kind.StartsWith("ExcelReport", StringComparison.OrdinalIgnoreCase) Then kind = "Report"
        Return Path.Combine(Path.GetFullPath(data), "files", kind)
    End Function

    Public Function UploadFile(ByVal c As OpCall) As Object
        Dim name As String = Path.GetFileName(c.Str("FileName"))
        If name = "" Then Throw Rule("No file name")
        Dim folder As String = FilesFolder(c.Str("FileOption"))
        Directory.CreateDirectory(folder)
        File.WriteAllBytes(Path.Combine(folder, name), If(CType(c.Arg("FileByteArray"), Byte()), New Byte() {}))
        Return Nothing
    End Function

    ''' <summary>
    ''' The bytes of a stored file (none when it is missing); "ExcelReport.zip" gives the folder named
    ''' fileName zipped.
    ''' </summary>
    Public Function DownloadFile(ByVal c As OpCall) As Object
        Dim folder As String = FilesFolder(c.Str("DownloadType"))
        Dim name As String = Path.GetFileName(c.Str("fileName"))
        Dim bytes As Byte() = New Byte() {}
        If c.Str("DownloadType").EndsWith(".zip", StringComparison.OrdinalIgnoreCase) Then
            Using ms As New MemoryStream()
                Using zip As New ZipArchive(ms, ZipArchiveMode.Create, True)
                    If Directory.Exists(Path.Combine(folder, name)) Then
                        For Each f As String In Directory.GetFiles(Path.Combine(folder, name))
                            Using entry As Stream = zip.CreateEntry(Path.GetFileName(f)).Open(), src As FileStream = File.OpenRead(f)
                                src.CopyTo(entry)
                            End Using
                        Next
                    End If
                End Using
                bytes = ms.ToArray()
            End Using
        ElseIf File.Exists(Path.Combine(folder, name)) Then
            bytes = File.ReadAllBytes(Path.Combine(folder, name))
        End If
        c.SetOut("DownloadFileBytes", bytes)
        Return Nothing
    End Function

End Module

Partial Public Module ReportingOps

    ''' <summary>The reports' database logon, as "Name=Value" items: the store's file.</summary>
    Public Function GetConnectionInfo(ByVal c As OpCall) As Object
        Return New String() {"Data Source=" & Path.Combine(Path.GetFullPath(Environment.GetCommandLineArgs()(2)), "URServer.db"), "Initial Catalog=URServer", "User ID=", "Password="}
    End Function

End Module

Partial Public Module GeneralOps

    ''' <summary>The e-mail body: the body and footer lines (with "&lt;br /&gt;" breaks) as one HTML page.</summary>
    Public Function PopulateEmailBody(ByVal c As OpCall) As Object
        Return "<html><body><p>" & c.Str("emailBody") & "</p><p>" & c.Str("emailFooter") & "</p></body></html>"
    End Function

    ''' <summary>Records one mail per client (Pending) for the SMTP server of the e-mail setting the client names.</summary>
    Public Function SendMailListWithGenerateCrystalReport(ByVal c As OpCall) As Object
        Dim extra As New List(Of String)
        For Each a As CalteNia.RS_GeneralService.FileUploadContent In If(CType(c.Arg("additionalAttachments"), CalteNia.RS_GeneralService.FileUploadContent()), {})
            extra.Add(a.fileName)
        Next
        For Each m As CalteNia.RS_GeneralService.ClientEmailContent In If(CType(c.Arg("clientsEmailContent"), CalteNia.RS_GeneralService.ClientEmailContent()), {})
            Dim account As String = Nothing
            For Each p As CalteNia.RS_GeneralService.ClientEmailParameter In If(m.reportParams, {})
                If p.key.ToLower().Contains("accountcode") Then account = p.Value
            Next
            If account Is Nothing Then account = CStr(Store.Scalar("SELECT qAccountCode FROM AccountCalsavo WHERE qClientCode = @p0 LIMIT 1", m.clientCode))
            Dim setting As DataTable = Store.Query(New DataTable(), "SELECT S.EmailHost, S.EmailPort FROM _EmailSetting S JOIN ClientCalsavo C ON C.qEmailSettingID = S.qEmailSettingID WHERE C.qClientCode = @p0", m.clientCode)
            Dim host As Object = If(setting.Rows.Count > 0, setting.Rows(0)("EmailHost"), Nothing)
            Dim port As Object = If(setting.Rows.Count > 0, setting.Rows(0)("EmailPort"), Nothing)
            Dim attachments As New List(Of String) From {c.Str("reportName") & " - " & m.clientCode & ".pdf"}
            attachments.AddRange(extra)
            Store.Execute("INSERT INTO _EmailNotification (qAccountCode, qClientCode, ReportType, EmailTo, EmailCc, EmailSubject, EmailBody, Attachment, EmailHost, EmailPort, Status, SentDate, KeyInBy) " &
                          "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, 'Pending', @p10, @p11)",
                          account, m.clientCode, c.Str("reportName"), m.emailAddress, m.emailCc, m.emailSubject, m.emailBody, String.Join("; ", attachments),
                          If(IsDBNull(host), Nothing, host), If(IsDBNull(port), Nothing, port), Now, m.userId)
        Next
        Return Nothing
    End Function

    ''' <summary>The WHERE of the log: the sent dates (whole days) and, when given (not ALL), account, report type and status.</summary>
    Private Function LogFilter(ByVal c As OpCall, ByVal values As List(Of Object), ByVal withStatus As Boolean) As String
        Dim parts As New List(Of String) From {"SentDate >= @p0", "SentDate < @p1"}
        values.Add(CDate(c.Arg("StartDate")).Date)
        values.Add(CDate(c.Arg("EndDate")).Date.AddDays(1))
        Dim filters As New List(Of String) From {"qAccountCode", "ReportType"}
        If withStatus Then filters.Add("Status")
        For Each n As String In filters
            Dim v As String = c.Str(n).Trim()
            If v <> "" AndAlso Not v.Equals("ALL", StringComparison.OrdinalIgnoreCase) Then
                parts.Add(n & " = @p" & values.Count & " COLLATE NOCASE")
                values.Add(v)
            End If
        Next
        Return String.Join(" AND ", parts)
    End Function

    Public Function Email_GetLog(ByVal c As OpCall) As Object
        Dim values As New List(Of Object)
        Dim where As String = LogFilter(c, values, True)
        Return Store.Query(CType(c.NewResult(), DataTable), "SELECT * FROM _EmailNotification WHERE " & where & " ORDER BY qEmailID", values.ToArray(), True)
    End Function

    Public Function Email_RefreshEmailStatus(ByVal c As OpCall) As Object
        Dim values As New List(Of Object)
        Dim where As String = LogFilter(c, values, False) & " AND Status = 'Pending'"
        Store.Execute("UPDATE _EmailNotification SET Status = CASE WHEN IFNULL(EmailHost, '') = '' THEN 'Failed' ELSE 'Sent' END, " &
                      "StatusRemark = CASE WHEN IFNULL(EmailHost, '') = '' THEN 'No SMTP server in the e-mail setting' ELSE 'Delivered to ' || EmailHost END WHERE " & where, values.ToArray())
        Return Nothing
    End Function

End Module
