' Emails, or downloads as a zip of PDFs, one Crystal report per selected client. Init copies the
' report parameter controls into reportParams and remembers which parameter carries the client or
' account code. It fills the checked client list from ClientCalsavo lookups and prefills subject,
' cc, body and footer from an email setting. The send, download and exclude-empty handlers each
' loop over the listed clients and overwrite that one parameter before use, so reportParams,
' clientCodeParamName and isParamAccountCode are shared state that Init must set first. Attachment
' passwords come from a template whose {ICNumber} and {DateOfBirth} placeholders are filled per
' client.
Imports System.IO
Imports System.IO.Compression
Imports System.Text.RegularExpressions
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_GeneralService
Imports CalteNia.RS_UtilitiesService.dsCommonCalsavo
Imports CalteNia.RS_AccountService

Partial Public Class FormReportEmailDetails
    ''' <summary>
    ''' Starts as the edit value of the client or account code parameter. Init then replaces it with
    ''' the resolved client code, or with the "All Clients" marker that
    ''' chkIncludeJointHolder_CheckedChanged compares against.
    ''' </summary>
    Private v_gsClientCode As String
    Private v_arrObj() As Object
    Private v_gReportName As String
    ''' <summary>
    ''' Maps each parameter control name to its edit value as a string. The client entry is
    ''' overwritten for every client processed, so after a send, download or filter it holds the
    ''' value of the last client handled.
    ''' </summary>
    Private reportParams As Dictionary(Of String, String)
    ''' <summary>
    ''' Name of the last parameter whose lowercased name contains "clientcode" or "accountcode". It
    ''' stays Nothing when no parameter matches, and the single-client branch of Init then fails
    ''' when it calls ToLower on it.
    ''' </summary>
    Private clientCodeParamName As String
    Private isParamAccountCode As Boolean
    ''' <summary>
    ''' Attachment password template read in Init. It is used only by the tooltip to preview each
    ''' client's password.
    ''' </summary>
    Private emailAttachmentPassworPrefix As String
    ''' <summary>
    ''' Only FilePath is read from this document. The download and filter handlers load their own
    ''' ReportDocument from that path, and BtnSend passes the path to the service.
    ''' </summary>
    Private _reportDocument As ReportDocument

    ''' <summary>
    ''' Init does not touch _reportDocument, so assigning the document after Init is safe.
    ''' </summary>
    Public Sub New(arrObj As Object(), v_sReportName As String, reportDocument As ReportDocument)

        ' This call is required by the designer.
        InitializeComponent()
        Init(arrObj, v_sReportName)
        _reportDocument = reportDocument
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Elements of arrObj are accessed late-bound and must expose name and editvalue. An empty
    ''' array gives UBound -1, so the loop is skipped. A repeated name makes Dictionary.Add throw.
    ''' </summary>
    Private Sub Init(arrObj As Object(), v_sReportName As String)
        Dim reportDate As String = ""
        reportParams = New Dictionary(Of String, String)
        Dim emailSettingId As String
        For i As Integer = 0 To UBound(arrObj)
            reportParams.Add(arrObj(i).name.ToString(), arrObj(i).editvalue.ToString())
            ' The date test runs first and is case-sensitive, so a name such as "@ClientCodeDate"
            ' is taken as the date and not as the client code. When several names match, the last
            ' one's value wins.
            If (arrObj(i).name.ToString().Contains("Date") OrElse arrObj(i).name.ToString().Equals("@dtEnd")) Then
                reportDate = arrObj(i).editvalue
            ElseIf arrObj(i).name.ToString().ToLower().Contains("clientcode") Then
                clientCodeParamName = arrObj(i).name.ToString()
                v_gsClientCode = arrObj(i).editvalue
                isParamAccountCode = False
            ElseIf arrObj(i).name.ToString().ToLower().Contains("accountcode") Then
                clientCodeParamName = arrObj(i).name.ToString()
                v_gsClientCode = arrObj(i).editvalue
                isParamAccountCode = True
            End If

        Next

        ' A client code of "**" or "%%" selects all-clients mode. In that mode the list starts
        ' with nothing checked, and the email setting is the first _EmailSetting row.
        If v_gsClientCode = "**" OrElse v_gsClientCode = "%%" Then
            chkExcludeEmptyClient.Visible = True
            chkSelectAll.Visible = True
            chkSelectAll.Checked = False
            emailSettingId = URServices.UtilitiesService.GetLookUpData("TOP 1 qEmailSettingID", "_EmailSetting", "", "", Nothing, Nothing).Rows(0).Item(0).ToString
            cblClients.DataSource = GetDataSourceForAllClients()
            v_gsClientCode = "All Clients"
        Else
            chkExcludeEmptyClient.Visible = False
            chkSelectAll.Visible = False
            ' An account code parameter is resolved to the owning client through the first
            ' matching account row. An unknown account code gives an empty table, and Item(0)
            ' throws.
            If clientCodeParamName.ToLower.Contains("accountcode") Then
                Dim accountTable As dsAccount.AccountCalsavoDataTable = URServices.AccountingService.GetAccountbyAccountCode(v_gsClientCode)
                v_gsClientCode = accountTable.Item(0).Item("qClientCode").ToString()
                isParamAccountCode = True
            End If
            emailSettingId = URServices.UtilitiesService.GetDesc("qEmailSettingID", "ClientCalsavo", "1", "1", "")
            ' The list can be empty if the client fails the filter in GetDataSourceForOneClients,
            ' for example because it is inactive or has a blank email.
            cblClients.DataSource = GetDataSourceForOneClients(v_gsClientCode)
            cblClients.Enabled = True
        End If
        ' The member names must match the column names produced by every GetDataSourceFor… query
        ' and by the table built in chkExcludeEmptyClient_CheckedChanged.
        cblClients.ValueMember = "qClientCode"
        cblClients.DisplayMember = "DisplayName"

        ' Item(0) throws if no setting exists for the id, so a missing email setting stops the
        ' form from opening.
        Dim _emailSetting As dsGeneralCALSAVO._EmailSettingRow = URServices.GeneralService.GetEmailSettingbyID(emailSettingId).Item(0)
        emailAttachmentPassworPrefix = _emailSetting.AttachmentPassword
        ToolTipController1.AllowHtmlText = True
        ToolTipController1.AllowHtmlText = True
        cblClients.ToolTipController = ToolTipController1
        ' Items start unchecked in all-clients mode, so nothing is sent by accident. In
        ' single-client mode every row of that client starts checked.
        If v_gsClientCode = "All Clients" Then
            For i = 0 To cblClients.ItemCount - 1
                cblClients.SetItemChecked(i, False)
            Next
        Else
            For i = 0 To cblClients.ItemCount - 1
                cblClients.SetItemChecked(i, True)
            Next
        End If

        Dim gp_sCompanyID As String = URServices.UtilitiesService.GetDesc("Description", "GlobalCalsavo", "qCompanyID", MdlGlobalVariable.g_CurrentCompanyID, "")
        ' Only the first GlobalCalsavo row is used for the company details placed in the footer.
        Dim oDS As sp_ComponentDefaultLookUpDataTable = URServices.UtilitiesService.GetLookUpData("Description|Address|City|PostCode|State|Country|Tel|Fax", "GlobalCalsavo", "", "", Nothing, Nothing)
        ' The result has three lines: the description; address, city, postcode, state and country
        ' joined by ", "; and "Tel : x | Fax : y".
        Dim gp_sCompanyDetails As String = oDS.Rows(0).Item("Description") & vbCrLf & oDS.Rows(0).Item("Address") & ", " & oDS.Rows(0).Item("City") & ", " & oDS.Rows(0).Item("PostCode") & ", " & oDS.Rows(0).Item("State") & ", " & oDS.Rows(0).Item("Country") & vbCrLf & "Tel : " & oDS.Rows(0).Item("Tel") & " | Fax : " & oDS.Rows(0).Item("Fax")


        Dim _sDate As Date = Date.Now
        ' An empty or unparseable report date falls back to today. That date only feeds
        ' {DateMonth} ("MMM", an abbreviated month name) and {DateYear}. {Date} always receives
        ' the raw reportDate string, even when it is empty.
        If Not DateTime.TryParse(reportDate, _sDate) Then _sDate = Date.Now
        Dim strSubject As String = ""
        Dim strBody As String = ""
        Dim strFooter As String = ""
        strSubject = Replace(_emailSetting.EmailSubject, "{ReportName}", v_sReportName)
        strSubject = Replace(strSubject, "{Date}", reportDate).Replace("{DateMonth}", _sDate.ToString("MMM")).Replace("{DateYear}", _sDate.ToString("yyyy"))
        ' The four template lines are joined with CRLF. EmailLine5 is kept apart as the footer.
        strBody = _emailSetting.EmailLine1 & vbCrLf & _emailSetting.EmailLine2 & vbCrLf & _emailSetting.EmailLine3 & vbCrLf & _emailSetting.EmailLine4
        strBody = strBody.Replace("{CompanyID}", gp_sCompanyID).Replace("{Date}", reportDate).Replace("{DateMonth}", _sDate.ToString("MMM")).Replace("{DateYear}", _sDate.ToString("yyyy"))
        strFooter = _emailSetting.EmailLine5.Replace("{CompanyDetails}", gp_sCompanyDetails) + vbCrLf
        TxtSubject.Text = strSubject
        txtEmailCc.Text = _emailSetting.EmailCc
        ' Stored "<br />" tags become real newlines for editing. BtnSend_Click and
        ' btnPreviewEmail_Click turn newlines back into tags before building the HTML body.
        MmEditBody.Text = strBody.Replace("<br />", vbNewLine)
        txtFooter.Text = strFooter.Replace("<br />", vbNewLine)

        ' The parameters and report name are kept for the send and download handlers. v_arrObj is
        ' not read again in this class.
        v_arrObj = arrObj
        v_gReportName = v_sReportName
    End Sub

    ''' <summary>
    ''' Shows the client code, display name and computed attachment password for the item under the
    ''' mouse. BtnSend_Click takes its template from GetEmailSetting()(0) instead, so the preview
    ''' matches the sent password only when both settings hold the same template.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        If e.SelectedControl Is cblClients Then
            Dim lb As CheckedListBoxControl = TryCast(e.SelectedControl, CheckedListBoxControl)
            ' IndexFromPoint returns a negative index over empty space below the last item, and
            ' the guard below skips that case.
            Dim item As Integer = cblClients.IndexFromPoint(e.ControlMousePosition)
            If lb.ItemCount > 0 AndAlso item >= 0 Then

                Dim rowView As DataRowView = TryCast(cblClients.GetItem(item), DataRowView)
                ' A DBNull DateOfBirth makes DirectCast throw. "ddMMMyyyy" gives a two-digit day,
                ' an abbreviated month name and a four-digit year with no separators.
                e.Info = New DevExpress.Utils.ToolTipControlInfo(item, rowView.Item("qClientCode").ToString() & Environment.NewLine & rowView.Item("DisplayName").ToString() & Environment.NewLine & "Attachment Password:" & emailAttachmentPassworPrefix.Replace("{ICNumber}", GenerateICNumberPasswordPrefix_ALRORA(rowView.Item("ComRegNo").ToString, rowView.Item("Nationality").ToString, rowView.Item("ICNumber").ToString, rowView.Item("FirstName").ToString)).Replace("{DateOfBirth}", DirectCast(rowView.Item("DateOfBirth"), Date).ToString("ddMMMyyyy")))
            End If
        End If
    End Sub
    ''' <summary>
    ''' After confirmation, builds one ClientEmailContent per checked client and hands the whole
    ''' list to the service in a single call. No email goes out client by client from this form.
    ''' </summary>
    Private Sub BtnSend_Click(sender As Object, e As EventArgs) Handles BtnSend.Click
        Dim attachmentPassword As String
        Try
            If XtraMessageBox.Show("Confirm Send Email?", "Send Email", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                Exit Sub
            End If
            ProgressBar.EditValue = 0
            LabelProgress.Text = "Sending..."
            ProgressBar.Refresh()
            LabelProgress.Refresh()
            ' The same optional attachments go to every client. They are read fully into memory
            ' before the client loop, so an unreadable file aborts the send before anything is
            ' queued.
            Dim attachments = New List(Of FileUploadContent)

            '20210122
            If Not String.IsNullOrEmpty(txtSelectedFile.Text) Then
                ' The whole file is read into fileByte, and only the file name without folders is
                ' sent as fileName.
                Dim fullFilePath = txtSelectedFile.Text
                Dim filename = Path.GetFileName(fullFilePath)
                Dim fileUploadContent = New FileUploadContent()
                fileUploadContent.fileName = filename
                Dim fileStream As FileStream = New FileStream(fullFilePath, FileMode.Open, FileAccess.Read)
                Dim fileReader As New BinaryReader(fileStream)
                Dim fileSize As Long = New FileInfo(txtSelectedFile.Text).Length
                fileUploadContent.fileByte = fileReader.ReadBytes(fileSize)
                fileStream.Close()
                fileStream.Dispose()
                attachments.Add(fileUploadContent)
            End If

            ' The second file picker is handled exactly like the first. Both attachments are added
            ' when both are set.
            If Not String.IsNullOrEmpty(txtSelectedFile2.Text) Then
                Dim fullFilePath = txtSelectedFile2.Text
                Dim filename = Path.GetFileName(fullFilePath)
                Dim fileUploadContent = New FileUploadContent()
                fileUploadContent.fileName = filename
                Dim fileStream As FileStream = New FileStream(fullFilePath, FileMode.Open, FileAccess.Read)
                Dim fileReader As New BinaryReader(fileStream)
                Dim fileSize As Long = New FileInfo(txtSelectedFile2.Text).Length
                fileUploadContent.fileByte = fileReader.ReadBytes(fileSize)
                fileStream.Close()
                fileStream.Dispose()

                attachments.Add(fileUploadContent)
            End If
            '20210122
            Dim emailSetting = URServices.GeneralService.GetEmailSetting()(0)
            Dim clientEmailContents = New List(Of ClientEmailContent)()
            Dim i = 1
            ' CheckedItems yields the bound DataRowView rows in list order. An empty selection
            ' still calls the service with an empty array.
            For Each clientObj As Object In cblClients.CheckedItems
                Dim clientEmailContent = New ClientEmailContent()
                Dim rowView = TryCast(clientObj, DataRowView)
                clientEmailContent.clientCode = rowView.Item("qClientCode").ToString
                clientEmailContent.emailAddress = rowView.Item("Email").ToString
                clientEmailContent.userId = SecurityManager.CurrentUser.qUserID
                ' DirectCast throws on a DBNull birth date, and that aborts the whole send.
                Dim dob As Date = DirectCast(rowView.Item("DateOfBirth"), Date)
                If (isParamAccountCode) Then

                    ' Only the first account row of the client is used. A client with no
                    ' AccountCalsavo row makes Rows(0) throw, which aborts the whole send before
                    ' anything is queued.
                    Dim dt = URServices.UtilitiesService.GetLookUpData("qAccountCode, qClientCode", "AccountCalsavo", "", " qClientCode = '" & Replace(clientEmailContent.clientCode, "'", "''") & "' ", Nothing, Nothing).Rows(0)
                    Dim accountCode As String = dt.Item("qAccountCode").ToString
                    ' Each client's own account code or client code replaces the shared entry, so
                    ' the service runs the report for that client.
                    reportParams(clientCodeParamName) = accountCode 'uprint
                Else
                    reportParams(clientCodeParamName) = clientEmailContent.clientCode 'uprint
                End If

                ' The parameters are copied into a new array for every client. This copy is what
                ' keeps each client's value once reportParams is overwritten on the next
                ' iteration.
                Dim reportParamsList = New List(Of ClientEmailParameter)
                For Each Param As KeyValuePair(Of String, String) In reportParams
                    Dim p As New ClientEmailParameter()
                    p.key = Param.Key
                    p.Value = Param.Value
                    reportParamsList.Add(p)
                Next
                clientEmailContent.reportParams = reportParamsList.ToArray
                Dim attachmentFileName = v_gReportName & " - " & clientEmailContent.clientCode

                Dim passwordPrefix = GenerateICNumberPasswordPrefix_ALRORA(rowView.Item("ComRegNo").ToString, rowView.Item("Nationality").ToString, rowView.Item("ICNumber").ToString, rowView.Item("FirstName").ToString)
                attachmentPassword = emailSetting.AttachmentPassword
                ' Example: with the template "{ICNumber}-{DateOfBirth}" and a prefix of "2345",
                ' the password is "2345-" followed by the birth date in ddMMMyyyy form.
                clientEmailContent.attachmentPassword = attachmentPassword.Replace("{ICNumber}", passwordPrefix).Replace("{DateOfBirth}", dob.ToString("ddMMMyyyy"))
                ' The subject, cc and body are taken from the edited form fields and are the same
                ' for every client. Only the password, address and parameters differ.
                clientEmailContent.emailSubject = TxtSubject.Text
                clientEmailContent.emailCc = txtEmailCc.Text.Trim
                ' Body newlines become " <br />" with a leading space, and footer newlines become
                ' "<br />". btnPreviewEmail_Click builds the body the same way, so the preview
                ' matches what is sent.
                Dim strEmailBody = URServices.GeneralService.PopulateEmailBody("", MmEditBody.Text.Replace(Environment.NewLine, " <br />"), txtFooter.Text.Replace(Environment.NewLine, "<br />"))
                clientEmailContent.emailBody = strEmailBody
                clientEmailContents.Add(clientEmailContent)
                i = i + 1
            Next
            ' The service receives the report file path rather than this document, and generates
            ' the per-client reports from the parameter arrays.
            URServices.GeneralService.SendMailListWithGenerateCrystalReport(_reportDocument.FilePath, v_gReportName, clientEmailContents.ToArray, attachments.ToArray)
            ProgressBar.EditValue = 0
            ProgressBar.Update()
            ProgressBar.Refresh()
            LabelProgress.Text = "Emails will be sent to : " & cblClients.CheckedItems.Count.ToString & " client(s)."
            LabelProgress.Refresh()
            MsgBox("Email(s) will be sent to " & cblClients.CheckedItems.Count.ToString & " cilents.", MsgBoxStyle.Information, "Done")
            Me.Close()
        Catch ex As Exception
            ' The handler rethrows only when the "PresentationPolicy" exception policy asks for
            ' it. Otherwise the error is treated as handled and the form stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds a short password fragment from the first usable identity value, after removing every
    ''' non-alphanumeric character. A company registration number that is not "N/A" keeps its last 4
    ''' characters. Without one, a Malaysian client's IC number keeps its last 4, and anyone else
    ''' keeps the first 4 of the uppercased first name. Shorter values are returned whole, and the
    ''' result can be empty. Examples: "AB-12345" gives "2345", and the first name "Li Na" gives
    ''' "LINA".
    ''' </summary>
    Private Function GenerateICNumberPasswordPrefix_ALRORA(comRegNo As String, Nationality As String, ICNumber As String, FirstName As String) As String
        Dim ICNumberprefix As String = comRegNo
        If String.IsNullOrEmpty(comRegNo) OrElse comRegNo.ToUpper.Equals("N/A") Then
            ' The nationality test is a case-insensitive substring match, so any value containing
            ' "malaysia" selects the IC number branch.
            If Nationality.ToLower.Contains("malaysia") Then
                ICNumberprefix = ICNumber
                ICNumberprefix = Regex.Replace(ICNumberprefix, "[^a-zA-Z0-9]", "")
                If ICNumberprefix.Length > 4 Then
                    ICNumberprefix = ICNumberprefix.Substring(ICNumberprefix.Length - 4)
                End If
            Else
                ICNumberprefix = FirstName.ToUpper
                ICNumberprefix = Regex.Replace(ICNumberprefix, "[^a-zA-Z0-9]", "")
                If ICNumberprefix.Length > 4 Then
                    ICNumberprefix = ICNumberprefix.Substring(0, 4)
                End If
            End If
        Else
            ICNumberprefix = Regex.Replace(ICNumberprefix, "[^a-zA-Z0-9]", "")
            If ICNumberprefix.Length > 4 Then
                ICNumberprefix = ICNumberprefix.Substring(ICNumberprefix.Length - 4)
            End If
        End If
        Return ICNumberprefix
    End Function

    ''' <summary>
    ''' Sets every parameter on the document and points the main report and its subreports at the
    ''' database described by ReportingService.GetConnectionInfo.
    ''' </summary>
    Private Sub ConfigureCrystalReports(ByVal ov_ReportDocument As ReportDocument, ByVal params As Dictionary(Of String, String), ByVal reportFullPath As String)
        Dim myConnectionInfo As New ConnectionInfo 'Connection string
        Dim arrStrPeram As String() 'Connection string in array
        arrStrPeram = URServices.ReportingService.GetConnectionInfo()
        ' The report path is checked only after the connection info has been fetched. A missing
        ' file raises a plain Exception, which the caller's exception policy handles.
        If Not IO.File.Exists(reportFullPath) Then
            Throw New Exception("Error! The Report Not Exists.")
        End If
        Dim myKey As String
        Dim myValue As String
        With myConnectionInfo
            .IntegratedSecurity = False

            For idx As Integer = 0 To arrStrPeram.Length - 1
                If Len(arrStrPeram(idx)) > 0 Then
                    Dim arrSplit() As String
                    ' Each entry is expected in "Key=Value" form. Only the text between the first
                    ' and second "=" becomes the value, and unknown keys are ignored. The key must
                    ' match exactly once uppercased, so "Data Source" is matched but " Data
                    ' Source" is not.
                    arrSplit = Split(arrStrPeram(idx), "=")

                    myKey = arrSplit(0)
                    myValue = arrSplit(1)

                    Select Case UCase(myKey)
                        Case "DATA SOURCE"
                            .ServerName = myValue
                        Case "INITIAL CATALOG", "DATABASE"
                            .DatabaseName = myValue
                        Case "USER ID"
                            .UserID = myValue
                        Case "PASSWORD"
                            .Password = myValue
                    End Select
                End If
            Next
        End With

        ' Parameters are set before the logon info is applied, using the names from the parameter
        ' controls as they stand.
        For Each Param As KeyValuePair(Of String, String) In params
            ov_ReportDocument.SetParameterValue(Param.Key, Param.Value)
        Next

        ' Subreport tables get the logon info first and the main report's tables second, and both
        ' receive the same ConnectionInfo.
        SetDBLogonForSubreports(myConnectionInfo, ov_ReportDocument)
        SetDBLogonForReport(myConnectionInfo, ov_ReportDocument)
    End Sub

    ''' <summary>
    ''' Each table's current LogOnInfo is taken, its ConnectionInfo is replaced, and the result is
    ''' applied back. Table names and other logon details are left as the report defines them.
    ''' </summary>
    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim myTables As Tables = myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
            Dim table As TableLogOnInfo = myTable.LogOnInfo
            table.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(table)
        Next
    End Sub

    ''' <summary>
    ''' Walks every object in every section and opens each subreport by name. Only subreports placed
    ''' directly in this document are reached.
    ''' </summary>
    Private Sub SetDBLogonForSubreports(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim mySections As Sections = myReportDocument.ReportDefinition.Sections
        For Each mySection As Section In mySections
            Dim myReportObjects As ReportObjects = mySection.ReportObjects
            For Each myReportObject As ReportObject In myReportObjects
                If myReportObject.Kind = ReportObjectKind.SubreportObject Then
                    Dim mySubreportObject As SubreportObject
                    Dim mySubreportDocument As ReportDocument

                    mySubreportObject = CType(myReportObject, SubreportObject)
                    mySubreportDocument = mySubreportObject.OpenSubreport(mySubreportObject.SubreportName)
                    SetDBLogonForReport(myConnectionInfo, mySubreportDocument)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' When checked, runs the report for every listed client and keeps only the clients whose
    ''' report returns at least one row. Unchecking reloads the full all-clients list. The splash
    ''' form is always closed in Finally.
    ''' </summary>
    Private Sub chkExcludeEmptyClient_CheckedChanged(sender As Object, e As EventArgs) Handles chkExcludeEmptyClient.CheckedChanged
        Try
            If chkExcludeEmptyClient.Checked Then
                ' Any splash form already open is closed first, so that ShowForm does not open a
                ' second one.
                SplashScreenManager.CloseForm(False)
                SplashScreenManager.ShowForm(FormUnitRegMain, GetType(FormProcessing), False, False, False)
                Using odoc = New ReportDocument
                odoc.Load(_reportDocument.FilePath)
                Dim dt As New DataTable
                dt.Columns.Add("qClientCode", GetType(String))
                dt.Columns.Add("Surname", GetType(String))
                dt.Columns.Add("DateOfBirth", GetType(DateTime))
                dt.Columns.Add("ICNumber", GetType(String))
                dt.Columns.Add("ComRegNo", GetType(String))
                dt.Columns.Add("Firstname", GetType(String))
                dt.Columns.Add("Nationality", GetType(String))
                dt.Columns.Add("DisplayName", GetType(String))
                dt.Columns.Add("Email", GetType(String))
                dt.Columns.Add("qEmailSettingID", GetType(String))
                ' One document is reused for every client. Its parameters and logon info are
                ' reapplied on each pass through ConfigureCrystalReports.
                For i As Integer = 0 To cblClients.ItemCount - 1
                    Dim rowView As DataRowView = TryCast(cblClients.GetItem(i), DataRowView)
                    Dim sClientCode As String = rowView.Item("qClientCode").ToString()
                    '2023-10-31
                    If (isParamAccountCode) Then

                        Dim dt3 = URServices.UtilitiesService.GetLookUpData("qAccountCode, qClientCode", "AccountCalsavo", "", " qClientCode = '" & Replace(sClientCode, "'", "''") & "' ", Nothing, Nothing).Rows(0)
                        Dim accountCode As String = dt3.Item("qAccountCode").ToString
                        reportParams(clientCodeParamName) = accountCode 'uprint
                    Else
                        reportParams(clientCodeParamName) = sClientCode 'uprint
                    End If
                    ConfigureCrystalReports(odoc, reportParams, _reportDocument.FilePath)

                    ' A cursor is opened on the report's rowset. IsEOF right away means the report
                    ' has no rows for this client, so the client is left out of the new list.
                    Dim reportDataReader = odoc.ReportClientDocument.RowsetController.CreateCursor(Nothing, Nothing, 0)
                    If Not reportDataReader.IsEOF Then
                        Dim dr As DataRow = dt.NewRow
                        dr("qClientCode") = rowView.Item("qClientCode")
                        dr("Surname") = rowView.Item("Surname")
                        dr("Firstname") = rowView.Item("Firstname")
                        dr("DisplayName") = rowView.Item("DisplayName")
                        dr("Nationality") = rowView.Item("Nationality")
                        dr("Email") = rowView.Item("Email")
                        dr("qEmailSettingID") = rowView.Item("qEmailSettingID")
                        dr("DateOfBirth") = rowView.Item("DateOfBirth")
                        dr("ICNumber") = rowView.Item("ICNumber")
                        dr("ComRegNo") = rowView.Item("ComRegNo")
                        dt.Rows.Add(dr)

                    End If

                Next

                ' The filtered table replaces the list's data source, so the rows shown are now
                ' only clients with report data.
                cblClients.DataSource = dt
                cblClients.ValueMember = "qClientCode"
                cblClients.DisplayMember = "DisplayName"
                End Using
            Else
                cblClients.DataSource = GetDataSourceForAllClients()
                cblClients.ValueMember = "qClientCode"
                cblClients.DisplayMember = "DisplayName"
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        Finally
            SplashScreenManager.CloseForm(False)
        End Try
    End Sub


    ''' <summary>
    ''' Checks or unchecks every current item. Items loaded later by another handler are not
    ''' affected by this toggle.
    ''' </summary>
    Private Sub chkSelectAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkSelectAll.CheckedChanged
        If chkSelectAll.Checked Then
            For i = 0 To cblClients.ItemCount - 1
                cblClients.SetItemChecked(i, True)
            Next

        Else
            For i = 0 To cblClients.ItemCount - 1
                cblClients.SetItemChecked(i, False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Asks for a zip path, then exports the report as a PDF for each checked client and adds each
    ''' PDF to the zip as its own entry.
    ''' </summary>
    Private Sub btnDownloadReport_Click(sender As Object, e As EventArgs) Handles btnDownloadReport.Click
        Try
            If cblClients.CheckedItemsCount <= 0 Then
                MsgBox("Please check at least one clients to generate the report", MsgBoxStyle.Information, "Download")
                Exit Sub
            End If

            Using saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "Zip file|*.zip"
            saveFileDialog.Title = "Save reports zip file"
            saveFileDialog.FileName = "clientReports.zip"
            Dim result As DialogResult = saveFileDialog.ShowDialog()
            Select Case result
                Case DialogResult.OK, DialogResult.Yes
                    ' An existing file is made writable and deleted first, because the FileStream
                    ' below uses FileMode.CreateNew, which fails if the file exists.
                    If File.Exists(saveFileDialog.FileName) Then
                        File.SetAttributes(saveFileDialog.FileName, FileAttributes.Normal)
                        File.Delete(saveFileDialog.FileName)
                    End If

                    'Config connection
                    Dim myConnectionInfo As New ConnectionInfo 'Connection string
                    Dim arrStrPeram As String() 'Connection string in array
                    ' The connection is parsed the same way as in ConfigureCrystalReports, but no
                    ' check is made here that the report file exists.
                    arrStrPeram = URServices.ReportingService.GetConnectionInfo()

                    Dim myKey As String
                    Dim myValue As String
                    With myConnectionInfo
                        .IntegratedSecurity = False

                        For idx As Integer = 0 To arrStrPeram.Length - 1
                            If Len(arrStrPeram(idx)) > 0 Then
                                Dim arrSplit() As String
                                arrSplit = Split(arrStrPeram(idx), "=")

                                myKey = arrSplit(0)
                                myValue = arrSplit(1)

                                Select Case UCase(myKey)
                                    Case "DATA SOURCE"
                                        .ServerName = myValue
                                    Case "INITIAL CATALOG", "DATABASE"
                                        .DatabaseName = myValue
                                    Case "USER ID"
                                        .UserID = myValue
                                    Case "PASSWORD"
                                        .Password = myValue
                                End Select
                            End If
                        Next
                    End With
                    '/// EOF Config Connection
                    Using fileStream As FileStream = New FileStream(saveFileDialog.FileName, FileMode.CreateNew)
                        ' leaveOpen is True, so the archive is finished when its Using ends, and
                        ' the outer Using then closes the file stream.
                        Using archive As ZipArchive = New ZipArchive(fileStream, ZipArchiveMode.Create, True)
                            Using odoc = New ReportDocument
                            odoc.Load(_reportDocument.FilePath)
                            ' The full account list is loaded once, and the loop uses it to look
                            ' up each client's OriAccCode for the entry name.
                            Dim oDs As dsAccount.AccountCalsavoDataTable = URServices.AccountingService.GetAccountCalsavoList()
                            For Each clientObj As Object In cblClients.CheckedItems
                                Dim rowView = TryCast(clientObj, DataRowView)
                                Dim clientCode As String = rowView.Item("qClientCode").ToString
                                If (isParamAccountCode) Then

                                    Dim dt = URServices.UtilitiesService.GetLookUpData("qAccountCode, qClientCode", "AccountCalsavo", "", " qClientCode = '" & Replace(clientCode, "'", "''") & "' ", Nothing, Nothing).Rows(0)
                                    Dim accountCode As String = dt.Item("qAccountCode").ToString
                                    reportParams(clientCodeParamName) = accountCode 'uprint
                                Else
                                    reportParams(clientCodeParamName) = clientCode 'uprint
                                End If
                                For Each Param As KeyValuePair(Of String, String) In reportParams
                                    odoc.SetParameterValue(Param.Key, Param.Value)
                                Next
                                SetDBLogonForSubreports(myConnectionInfo, odoc)
                                SetDBLogonForReport(myConnectionInfo, odoc)
                                ' Every checked client needs an AccountCalsavo row, or FirstOrDefault
                                ' returns Nothing and the lookup throws. Two clients with the same
                                ' prefix produce two zip entries with the same name.
                                Dim filePrefix = oDs.Where(Function(x) x.qClientCode = clientCode).FirstOrDefault.OriAccCode
                                ' An empty OriAccCode falls back to the client code. For example,
                                ' client "C001" in report "Statement" becomes the entry "Statement
                                ' - C001.pdf".
                                If String.IsNullOrEmpty(filePrefix) Then
                                    filePrefix = clientCode
                                End If
                                Dim fileName = v_gReportName & " - " & filePrefix
                                ' Each client's report is exported and copied into its own zip
                                ' entry. CompressionLevel.Fastest favours speed over size.
                                Using oStream As Stream = odoc.ExportToStream(ExportFormatType.PortableDocFormat)
                                Using zipStream As Stream = archive.CreateEntry(fileName & ".pdf", CompressionLevel.Fastest).Open()
                                    oStream.CopyTo(zipStream)
                                End Using
                                End Using
                            Next
                            End Using
                        End Using
                    End Using

                    ' The success message is shown only after every entry has been written and the
                    ' archive closed. A cancelled dialog skips the whole export.
                    MsgBox("File downloaded to " & saveFileDialog.FileName & " successfully", MsgBoxStyle.Information, "Download Success")
            End Select
            End Using

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds the body exactly as BtnSend_Click does and shows it in a modal window. Errors are
    ''' reported through ModExceptionHandler instead of the exception policy.
    ''' </summary>
    Private Sub btnPreviewEmail_Click(sender As Object, e As EventArgs) Handles btnPreviewEmail.Click
        Try
            Dim strBody = URServices.GeneralService.PopulateEmailBody("", MmEditBody.Text.Replace(Environment.NewLine, " <br />"), txtFooter.Text.Replace(Environment.NewLine, "<br />"))
            Dim previewEmail = New FormEmailTemplateDisplay(strBody)
            previewEmail.ShowDialog()
            previewEmail.Dispose()
        Catch ex As Exception
            ModExceptionHandler.HandledException(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Switches between the plain client queries and the joint-holder queries, keeping all-clients
    ''' or single-client mode through the "All Clients" marker. Any filter applied by
    ''' chkExcludeEmptyClient_CheckedChanged is replaced by the new list.
    ''' </summary>
    Private Sub chkIncludeJointHolder_CheckedChanged(sender As Object, e As EventArgs) Handles chkIncludeJointHolder.CheckedChanged
        Try
            If chkIncludeJointHolder.Checked Then
                If v_gsClientCode.Equals("All Clients") Then
                    ' With joint holders included, a row's Email can hold several addresses joined
                    ' by ";", and BtnSend_Click sends that whole string as emailAddress.
                    cblClients.DataSource = GetDataSourceForAllClientsIncludeJointHolder()
                Else
                    cblClients.DataSource = GetDataSourceForOneClientsIncludeJointHolder(v_gsClientCode)
                End If

                cblClients.ValueMember = "qClientCode"
                cblClients.DisplayMember = "DisplayName"
            Else
                If v_gsClientCode.Equals("All Clients") Then
                    cblClients.DataSource = GetDataSourceForAllClients()
                Else
                    cblClients.DataSource = GetDataSourceForOneClients(v_gsClientCode)
                End If
                cblClients.ValueMember = "qClientCode"
                cblClients.DisplayMember = "DisplayName"

            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Lists active clients with AutoEmail = 1, a non-blank email and at least one account row.
    ''' DisplayName is "Firstname(Email)" with the first name right-trimmed.
    ''' </summary>
    Private Function GetDataSourceForAllClients() As sp_ComponentDefaultLookUpDataTable

        Return URServices.UtilitiesService.GetLookUpData("qClientCode|Surname|DateOfBirth|ICNumber|ComRegNo|Nationality|Firstname|DisplayName = RTRIM(Firstname) + '(' + Email + ')'|Email|qEmailSettingID", "ClientCalsavo A ", "", " ClientStatus = 'A' AND AutoEmail = 1 AND RTRIM(A.Email) <> '' AND EXISTS(SELECT 1 FROM dbo.AccountCalsavo X WHERE A.qClientCode = X.qClientCode)", Nothing, Nothing)
    End Function

    ''' <summary>
    ''' Applies the same filter as GetDataSourceForAllClients and adds one client code, with single
    ''' quotes doubled inside the SQL literal. The result is zero or one row.
    ''' </summary>
    Private Function GetDataSourceForOneClients(qClientCode As String) As sp_ComponentDefaultLookUpDataTable
        Return URServices.UtilitiesService.GetLookUpData("qClientCode|Surname|DateOfBirth|ICNumber|ComRegNo|Nationality|Firstname|DisplayName = RTRIM(Firstname) + '(' + Email + ')'|Email|qEmailSettingID", "ClientCalsavo A", "", " ClientStatus = 'A' AND AutoEmail = 1 AND RTRIM(A.Email) <> '' AND EXISTS(SELECT 1 FROM dbo.AccountCalsavo X WHERE A.qClientCode = X.qClientCode) AND qClientCode = '" & Replace(qClientCode, "'", "''") & "' ", Nothing, Nothing)
    End Function

    ''' <summary>
    ''' Joint holders are AccountBeneficialCalsavo rows with BeneficialFlag = 0. Their emails are
    ''' appended to Email after ";", for example "A;B;C", and "Firstname:Email" pairs are appended
    ''' to DisplayName after " / ", joined by "|". STUFF removes the leading separator. The join to
    ''' AccountCalsavo yields one row per account, so a client with two accounts is listed twice.
    ''' </summary>
    Private Function GetDataSourceForAllClientsIncludeJointHolder() As sp_ComponentDefaultLookUpDataTable
        Return URServices.UtilitiesService.GetLookUpData("A.qClientCode, A.Surname, A.DateOfBirth, A.ICNumber, A.ComRegNo, A.Nationality, A.Firstname, DisplayName = RTRIM(A.Firstname) + '(' + RTRIM(A.Email) + ')' + CASE WHEN ISNULL(C.DisplayName, '') = '' THEN '' ELSE ' / ' + C.DisplayName END, Email = RTRIM(A.Email) + CASE WHEN ISNULL(C.Emails, '') = '' THEN '' ELSE ';' + C.Emails END, A.qEmailSettingID", "dbo.ClientCalsavo A JOIN dbo.AccountCalsavo B ON a.qClientCode = B.qClientCode LEFT JOIN (SELECT X.qAccountCode, Emails = STUFF((SELECT ';' + k.Email FROM dbo.AccountBeneficialCalsavo j JOIN dbo.ClientCalsavo K ON K.qClientCode = j.qClientCode WHERE j.BeneficialFlag = 0 AND j.qAccountCode = X.qAccountCode AND RTRIM(k.Email) <> '' FOR XML PATH('')),1,1,''), DisplayName = STUFF((SELECT '|' + k.Firstname + ':' + k.Email FROM dbo.AccountBeneficialCalsavo j JOIN dbo.ClientCalsavo K ON K.qClientCode = j.qClientCode WHERE j.BeneficialFlag = 0 AND j.qAccountCode = X.qAccountCode AND RTRIM(k.Email) <> '' FOR XML PATH('')),1,1,'') FROM dbo.AccountCalsavo X WHERE EXISTS(SELECT 1 FROM dbo.AccountBeneficialCalsavo Y WHERE X.qAccountCode = Y.qAccountCode  AND Y.BeneficialFlag = 0)) C ON C.qAccountCode = B.qAccountCode ", "", "A.ClientStatus = 'A' AND A.AutoEmail = 1 AND RTRIM(A.Email) <> ''", Nothing, Nothing)
    End Function

    ''' <summary>
    ''' Runs the same query as GetDataSourceForAllClientsIncludeJointHolder, restricted to one
    ''' client code with quotes doubled. A client with several accounts still gives one row per
    ''' account.
    ''' </summary>
    Private Function GetDataSourceForOneClientsIncludeJointHolder(qClientCode As String) As sp_ComponentDefaultLookUpDataTable
        Return URServices.UtilitiesService.GetLookUpData("A.qClientCode, A.Surname, A.DateOfBirth, A.ICNumber, A.ComRegNo, A.Nationality, A.Firstname, DisplayName = RTRIM(A.Firstname) + '(' + RTRIM(A.Email) + ')' + CASE WHEN ISNULL(C.DisplayName, '') = '' THEN '' ELSE ' / ' + C.DisplayName END, Email = RTRIM(A.Email) + CASE WHEN ISNULL(C.Emails, '') = '' THEN '' ELSE ';' + C.Emails END, A.qEmailSettingID", "dbo.ClientCalsavo A JOIN dbo.AccountCalsavo B ON a.qClientCode = B.qClientCode LEFT JOIN (SELECT X.qAccountCode, Emails = STUFF((SELECT ';' + k.Email FROM dbo.AccountBeneficialCalsavo j JOIN dbo.ClientCalsavo K ON K.qClientCode = j.qClientCode WHERE j.BeneficialFlag = 0 AND j.qAccountCode = X.qAccountCode AND RTRIM(k.Email) <> '' FOR XML PATH('')),1,1,''), DisplayName = STUFF((SELECT '|' + k.Firstname + ':' + k.Email FROM dbo.AccountBeneficialCalsavo j JOIN dbo.ClientCalsavo K ON K.qClientCode = j.qClientCode WHERE j.BeneficialFlag = 0 AND j.qAccountCode = X.qAccountCode AND RTRIM(k.Email) <> '' FOR XML PATH('')),1,1,'') FROM dbo.AccountCalsavo X WHERE EXISTS(SELECT 1 FROM dbo.AccountBeneficialCalsavo Y WHERE X.qAccountCode = Y.qAccountCode  AND Y.BeneficialFlag = 0)) C ON C.qAccountCode = B.qAccountCode ", "", "A.ClientStatus = 'A' AND A.AutoEmail = 1 AND RTRIM(A.Email) <> '' AND A.qClientCode = '" & Replace(qClientCode, "'", "''") & "' ", Nothing, Nothing)
    End Function

    ''' <summary>
    ''' Runs on the editor's button click. A cancelled dialog returns an empty FileName, which
    ''' clears the field, so BtnSend_Click adds no attachment for it.
    ''' </summary>
    Private Sub txtSelectedFile_EditValueChanged(sender As Object, e As EventArgs) Handles txtSelectedFile.ButtonClick
        Try
            Using ofd = New OpenFileDialog()
            ofd.ShowDialog()
            txtSelectedFile.Text = ofd.FileName
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the first picker and fills the second attachment field used by BtnSend_Click.
    ''' </summary>
    Private Sub txtSelectedFile2_EditValueChanged(sender As Object, e As EventArgs) Handles txtSelectedFile2.ButtonClick
        Try
            Using ofd = New OpenFileDialog()
            ofd.ShowDialog()
            txtSelectedFile2.Text = ofd.FileName
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
