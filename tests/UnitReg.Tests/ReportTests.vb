Imports System.Reflection
Imports System.Windows.Forms
Imports UnitReg
Imports Xunit

''' <summary>Reports and e-mail: e-mail settings, report definitions, Crystal and Excel reports, e-mail log.</summary>
Public Class ReportTests

    ''' <summary>The shared report folder (GlobalCalsavo's report path as the program loads it) and the user's own folder.</summary>
    Private Shared ReadOnly ShareFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "r15share") & "/"
    ''' <summary>
    ''' Holds the two Excel workbooks. The Excel test later compares downloaded copies with these
    ''' files byte for byte. This path is only ever combined with Path.Combine, so unlike the share
    ''' folder it needs no trailing separator.
    ''' </summary>
    Private Shared ReadOnly UserFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "r15user")

    ''' <summary>Types a full path into the file dialog that is open (Mono's) and clicks Open, as a user does.</summary>
    Private Shared Sub PickFile(ByVal f As Form, ByVal fullPath As String)
        ' Gathers every descendant of the dialog, not just its direct children, because the name
        ' box and the Open button can sit inside nested containers.
        Dim all As New List(Of Control)
        ' The lambda calls itself through the variable walk, so the list is filled depth-first:
        ' each control is added just before its own children.
        Dim walk As Action(Of Control) = Sub(p)
                                             For Each ch As Control In p.Controls
                                                 all.Add(ch) : walk(ch)
                                             Next
                                         End Sub
        walk(f)
        ' The name box is taken to be the first visible combo box in DropDown style. First throws
        ' InvalidOperationException if the dialog has none.
        all.OfType(Of ComboBox)().First(Function(cb) cb.DropDownStyle = ComboBoxStyle.DropDown AndAlso cb.Visible).Text = fullPath
        ' Mnemonic ampersands are stripped before comparing, so a caption such as "&Open" still
        ' matches.
        all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    ''' <summary>Validates an editor as leaving it does (a lookup takes its typed text).</summary>
    Private Shared Sub Leave(ByVal c As Control)
        ' OnValidating is protected, so it is reached through reflection. A fresh CancelEventArgs
        ' lets the control's Validating handlers run as they would when focus leaves it. Whether a
        ' handler sets Cancel is ignored here.
        GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {New System.ComponentModel.CancelEventArgs()})
    End Sub

    ''' <summary>
    ''' Defines a report in the Report Wizard: picks its file, answers "create as new", sets
    ''' description and group and, for a Crystal report, shows every parameter.
    ''' </summary>
    Private Shared Sub DefineReport(ByVal id As String, ByVal desc As String, ByVal grp As String, ByVal file As String, Optional ByVal firstSaveWithoutId As Boolean = False)
        ' The handler is registered before anything opens the wizard; the caller opens it
        ' afterwards through BtnNew or the Wizard ribbon item. The cast throws if the next modal
        ' form is not a FormWizard.
        Ui.WhenModal(Sub(f)
                         Dim d = CType(f, FormWizard)
                         Later(f, Sub()
                                      ' The file dialog handler is queued before the path editor's
                                      ' button is clicked, because that click is what shows the
                                      ' dialog.
                                      Ui.WhenModal(Sub(fd) PickFile(fd, file))
                                      d.TxtRptPath.PerformButtonClick(d.TxtRptPath.Properties.Buttons(0))
                                      ' Saving before an ID is given is meant to produce "Please
                                      ' Enter the necessary information.", which the definitions
                                      ' test asserts.
                                      If firstSaveWithoutId Then d.BtnSave.PerformClick()
                                      ' The Yes answer is queued ahead of the ID steps. It answers
                                      ' the "create as new" question that validating the typed ID
                                      ' raises.
                                      Ui.Answer(DialogResult.Yes)
                                      d.TxtRptID.Text = id
                                      Leave(d.TxtRptID)
                                      ' Confirms that validation kept the typed ID rather than
                                      ' replacing it with a looked-up value.
                                      Assert.Equal(id, d.TxtRptID.Text)
                                      d.TxtRptDesc.Text = desc
                                      d.CmbRptGrp.Text = grp
                                      ' Excel reports may leave the grid without a DataTable
                                      ' source; then the parameter loop is skipped.
                                      Dim dt = TryCast(d.GridMain.DataSource, DataTable)
                                      If dt IsNot Nothing Then
                                          For Each r As DataRow In dt.Rows
                                              ' The caption is the parameter name without its
                                              ' leading @. For example, "@dtEnd" gives "dtEnd",
                                              ' while "AccountCode" stays unchanged.
                                              TypeCell(d.GridMain, r, "ArrCaption", r("ArrParamName").ToString().TrimStart("@"c))
                                              TypeCell(d.GridMain, r, "ArrCtlType", "TEXTBOX")
                                              ' Clicking the Visible cell toggles its tick, so
                                              ' each parameter is shown.
                                              ClickCell(d.GridMain, r, "Visible")
                                          Next
                                      End If
                                      d.BtnSave.PerformClick()
                                      d.Close()
                                  End Sub)
                     End Sub)
    End Sub

    ''' <summary>Creates the report files: a Crystal template with two parameters and two Excel workbooks.</summary>
    Private Shared Sub MakeReportFiles()
        ' CreateDirectory does nothing when the folder already exists, so repeated runs reuse both
        ' folders.
        IO.Directory.CreateDirectory(ShareFolder)
        IO.Directory.CreateDirectory(UserFolder)
        ' Pointing the program's Crystal path at the share folder is why the wizard stores only
        ' the file name, as in the RptPath check "R15Statement.rpt".
        UnitReg.MdlGlobalVariable.g_CrystalReportPath = ShareFolder
        ' The plain-text template holds the placeholders {?AccountCode} and {?@dtEnd}. The wizard
        ' lists them in this order, and they are later stored pipe-joined as "AccountCode|@dtEnd".
        IO.File.WriteAllText(IO.Path.Combine(ShareFolder, "R15Statement.rpt"), "R15 statement of {?AccountCode} up to {?@dtEnd}" & vbLf & "{AccountCalsavo.qFundCode} {AccountCalsavo.Units}" & vbLf)
        For Each name In {"R15Holdings", "R15Balances"}
            ' An off-screen DevExpress grid is used only to write a one-column, one-row workbook
            ' whose single cell is the report name.
            Dim grid As New DevExpress.XtraGrid.GridControl
            grid.MainView = New DevExpress.XtraGrid.Views.Grid.GridView
            Dim data As New DataTable(name)
            data.Columns.Add("Fund") : data.Rows.Add(name)
            grid.DataSource = data
            ' An existing workbook is left untouched, so later runs keep the same bytes for the
            ' byte-for-byte download checks.
            If Not IO.File.Exists(IO.Path.Combine(UserFolder, name & ".xlsx")) Then grid.ExportToXlsx(IO.Path.Combine(UserFolder, name & ".xlsx"))
        Next
    End Sub

    ' Report CALSAVO and Report Wizard
    <Fact>
    Public Sub ReportDefinitionsAreMadeInTheWizardAndListed()
        Ui.Run(Sub()
                   ' Clears the recorded messages, so the message assertions below see only this
                   ' test's dialogs.
                   Ui.Reset()
                   Dim screen = TheProgram.Open(Of UcHomeCALSAVOReport)(TheProgram.Main().BBIReportCALSAVO)
                   MakeReportFiles()
                   ' The first definition saves once without an ID, which produces the "Please
                   ' Enter…" message asserted later.
                   DefineReport("R15CR1", "R15 Statement", "Daily", IO.Path.Combine(ShareFolder, "R15Statement.rpt"), True)
                   ' BtnNew opens the wizard that DefineReport's pending handler fills in. The
                   ' second definition is opened through the ribbon's Wizard item instead.
                   screen.BtnNew.PerformClick()
                   DefineReport("R15XL1", "R15 Holdings", "Excel Report", IO.Path.Combine(UserFolder, "R15Holdings.xlsx"))
                   TheProgram.Main().BBIWizard.PerformClick()
                   screen.BtnRefresh.PerformClick()
                   Assert.Contains("Please Enter the necessary information.", Ui.Messages)
                   Assert.Contains("R15 Statement Saved.", Ui.Messages)
                   Assert.Contains("R15 Holdings Saved.", Ui.Messages)
                   ' Values lists a column in grid row order, so an index into it serves as the
                   ' row handle for GetDataRow.
                   Dim ids = Values(screen.GridView1, "qRepID")
                   Dim row = screen.GridView1.GetDataRow(ids.IndexOf("R15CR1"))
                   Assert.Equal("Daily", row("qRepGrp"))
                   Assert.Equal("R15Statement.rpt", row("RptPath"))
                   ' Parameter names are stored pipe-joined in template order, keeping the @ of
                   ' the second name.
                   Assert.Equal("AccountCode|@dtEnd", row("ArrParamName"))
                   Assert.Equal("Excel Report", screen.GridView1.GetDataRow(ids.IndexOf("R15XL1"))("qRepGrp"))
                   ' R15CR1's stored ticks show: unticking its second parameter saves it "False".
                   Ui.WhenModal(Sub(f) Later(f, Sub()
                                                    Dim d = CType(f, FormWizard)
                                                    ' Row 1 is the second parameter, @dtEnd. Clicking
                                                    ' its Visible cell unticks it again after
                                                    ' DefineReport ticked it.
                                                    ClickCell(d.GridMain, CType(d.GridMain.DataSource, DataTable).Rows(1), "Visible")
                                                    d.BtnSave.PerformClick()
                                                    d.Close()
                                                End Sub))
                   DoubleClickRow(screen.Grid_Data, screen.GridView1, "qRepID", "R15CR1")
                   ' Visibility is stored per parameter, pipe-joined, so only the second flag
                   ' turns "False".
                   Assert.Equal("True|False", screen.GridView1.GetDataRow(Values(screen.GridView1, "qRepID").IndexOf("R15CR1"))("Visible"))
                   ' Edit (double-click): the wizard opens on the definition; then Delete after confirmation.
                   Ui.WhenModal(Sub(f) Later(f, Sub()
                                                    Dim d = CType(f, FormWizard)
                                                    Assert.Equal("R15 Holdings", d.TxtRptDesc.Text)
                                                    d.TxtRptDesc.Text = "R15 Holdings Monthly"
                                                    d.BtnSave.PerformClick()
                                                    d.Close()
                                                End Sub))
                   ' Double-clicking a row opens the wizard on that definition, where the queued
                   ' handler edits it.
                   DoubleClickRow(screen.Grid_Data, screen.GridView1, "qRepID", "R15XL1")
                   Assert.Equal("R15 Holdings Monthly", Values(screen.GridView1, "RepDesc")(Values(screen.GridView1, "qRepID").IndexOf("R15XL1")))
                   ' A new ID typed over the loaded R15XL1 (Enter, "create as new": Yes) saves a copy under that ID alone.
                   Ui.WhenModal(Sub(f) Later(f, Sub()
                                                    Dim d = CType(f, FormWizard)
                                                    Ui.Answer(DialogResult.Yes)
                                                    ' Enter after the typed ID triggers the "create as
                                                    ' new" question, and the Yes queued just before
                                                    ' answers it.
                                                    d.TxtRptID.SelectAll() : Ui.TypeKeys(d.TxtRptID, "R15XL3" & vbCr)
                                                    d.BtnSave.PerformClick()
                                                    d.Close()
                                                End Sub))
                   DoubleClickRow(screen.Grid_Data, screen.GridView1, "qRepID", "R15XL1")
                   Assert.Equal("R15 Holdings Monthly", Values(screen.GridView1, "RepDesc")(Values(screen.GridView1, "qRepID").IndexOf("R15XL3")))
                   ' Both rows keep the edited description, showing that the copy took the loaded
                   ' values and R15XL1 was left as it was.
                   Assert.Equal("R15 Holdings Monthly", Values(screen.GridView1, "RepDesc")(Values(screen.GridView1, "qRepID").IndexOf("R15XL1")))
                   screen.GridView1.FocusedRowHandle = Values(screen.GridView1, "qRepID").IndexOf("R15XL1")
                   ' The Yes is queued before Delete so the confirmation is accepted.
                   Ui.Answer(DialogResult.Yes)
                   screen.BtnDelete.PerformClick()
                   Assert.Contains("Confirm Delete R15XL1?", Ui.Messages)
                   Assert.DoesNotContain("R15XL1", Values(screen.GridView1, "qRepID"))
                   Assert.Contains("R15CR1", Values(screen.GridView1, "qRepID"))
                   ' A Crystal report without parameters is picked without an error: no parameter rows, Save ready.
                   IO.File.WriteAllText(IO.Path.Combine(ShareFolder, "R15Plain.rpt"), "R15 plain report" & vbLf)
                   ' Reset again so that the empty-messages check at the end covers only the pick
                   ' of the plain report.
                   Ui.Reset()
                   Ui.WhenModal(Sub(f) Later(f, Sub()
                                                    Dim d = CType(f, FormWizard)
                                                    Ui.WhenModal(Sub(fd) PickFile(fd, IO.Path.Combine(ShareFolder, "R15Plain.rpt")))
                                                    d.TxtRptPath.PerformButtonClick(d.TxtRptPath.Properties.Buttons(0))
                                                    ' The plain report has no placeholders, so the
                                                    ' parameter table is empty but still a DataTable.
                                                    Assert.Equal(0, CType(d.GridMain.DataSource, DataTable).Rows.Count)
                                                    Assert.True(d.BtnSave.Enabled)
                                                    d.Close()
                                                End Sub))
                   screen.BtnNew.PerformClick()
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ''' <summary>The report definitions of ReportDefinitionsAreMadeInTheWizardAndListed (and a second Excel report), made the same way when missing.</summary>
    Private Shared Sub EnsureReports()
        Dim screen = TheProgram.Open(Of UcHomeCALSAVOReport)(TheProgram.Main().BBIReportCALSAVO)
        MakeReportFiles()
        Dim ids = Values(screen.GridView1, "qRepID")
        Dim defs = {{"R15CR1", "R15 Statement", "Daily", IO.Path.Combine(ShareFolder, "R15Statement.rpt")},
                    {"R15XL1", "R15 Holdings", "Excel Report", IO.Path.Combine(UserFolder, "R15Holdings.xlsx")},
                    {"R15XL2", "R15 Balances", "Excel Report", IO.Path.Combine(UserFolder, "R15Balances.xlsx")}}
        For i = 0 To defs.GetLength(0) - 1
            ' The ID list is read once, before the loop; any definition already listed is skipped.
            If ids.Contains(defs(i, 0)) Then Continue For
            DefineReport(defs(i, 0), defs(i, 1), defs(i, 2), defs(i, 3))
            ' The handler queued by DefineReport is consumed when BtnNew opens the wizard.
            screen.BtnNew.PerformClick()
        Next
    End Sub

    ''' <summary>Types the Crystal report's parameters into the FormParameter that opens next and clicks OK.</summary>
    Private Shared Sub AnswerParameters(ByVal account As String)
        Ui.WhenModal(Sub(f)
                         Dim d = CType(f, FormParameter)
                         ' Every parameter editor is filled: the one named AccountCode gets the
                         ' account, and every other editor gets a fixed date text.
                         For Each editor As DevExpress.XtraEditors.BaseEdit In d.GetParamObj
                             editor.Text = If(editor.Name = "AccountCode", account, "31-Jan-2026")
                         Next
                         ' OK is clicked through Later, after the editors have been filled.
                         Later(f, Sub() d.BtnOk.PerformClick())
                     End Sub)
    End Sub

    ''' <summary>Sets the company setting that sends Crystal reports to the web viewer (empty: the local preview).</summary>
    Private Shared Sub SetWebViewer(ByVal url As String)
        Dim settings = CalteNia.URServices.SettingService.GetSettingBySettingType("GLOBAL")
        ' First throws if the GLOBAL settings have no row of this name.
        settings.First(Function(r) r.S_Name = "WebUrlCrystalReportWebViewer").S_Value = url
        ' The whole GLOBAL set is written back, not just the changed row.
        CalteNia.URServices.SettingService.UpdateSetting(settings)
    End Sub

    ' Crystal Report
    <Fact>
    Public Sub CrystalReportAsksItsParametersAndShowsThePreview()
        Ui.Run(Sub()
                   Ui.Reset()
                   EnsureReports()
                   ' EnsureReports may itself record wizard messages, so those are cleared before
                   ' the assertions.
                   Ui.Reset()
                   Dim screen = TheProgram.Open(Of UcReportCrystalReport)(TheProgram.Main().BBICrystalReport)
                   Assert.Contains("R15CR1", Values(screen.GridView, "qRepID"))
                   ' The Crystal screen lists only Crystal definitions, so the Excel one is
                   ' absent.
                   Assert.DoesNotContain("R15XL1", Values(screen.GridView, "qRepID"))
                   ' The parameter answers are queued before the double-click that runs the report
                   ' and opens FormParameter.
                   AnswerParameters("R15A001")
                   DoubleClickRow(screen.Grid_ReportTree, screen.GridView, "qRepID", "R15CR1")
                   ' Re-evaluated on every call: it scans the open forms for one that contains a
                   ' report preview control.
                   Dim previews = Function() Application.OpenForms.Cast(Of Form)().Select(Function(f) Ui.Find(Of UCRRReportPreview)(f)).Where(Function(p) p IsNot Nothing)
                   ' The preview may appear only after further message processing, so the loop
                   ' pumps until one exists.
                   Ui.PumpUntil(Function() previews().Any())
                   Dim preview = previews().First()
                   ' The rendered page is read as the text of the TextBox inside the viewer
                   ' control.
                   Dim page As String = Ui.Find(Of TextBox)(preview.CrystalReportViewer).Text
                   preview.FindForm().Close()
                   ' Both parameter values are substituted into the template line.
                   Assert.Contains("R15 statement of R15A001 up to 31-Jan-2026", page)
                   Assert.Contains("URServer.db", page)
                   ' With the web-viewer setting the report opens in FormCrystalReportWebViewer instead.
                   SetWebViewer("http://127.0.0.1/r15viewer/")
                   Try
                       AnswerParameters("R15A002")
                       DoubleClickRow(screen.Grid_ReportTree, screen.GridView, "qRepID", "R15CR1")
                       ' (Mono's WebBrowser has no engine here: the page it would post to cannot be read back.)
                       Application.OpenForms.OfType(Of FormCrystalReportWebViewer)().Single().Close()
                       ' With the web viewer set, no local preview form is left open.
                       Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) Ui.Find(Of UCRRReportPreview)(f) IsNot Nothing)
                       Assert.Empty(Ui.Messages)
                   Finally
                       ' Finally restores the empty setting even when an assertion fails, so later
                       ' tests get the local preview.
                       SetWebViewer("")
                   End Try
               End Sub)
    End Sub

    ' Excel Report
    <Fact>
    Public Sub ExcelReportIsDownloadedFromTheServerAndOpened()
        Ui.Run(Sub()
                   Ui.Reset()
                   EnsureReports()
                   Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "OneRegistryReport")
                   Dim local As String = IO.Path.Combine(folder, "R15Holdings.xlsx")
                   ' Removing any earlier copy makes the later byte comparison prove a fresh
                   ' download.
                   If IO.File.Exists(local) Then IO.File.Delete(local)
                   Dim screen = TheProgram.Open(Of UcReportExcelReport)(TheProgram.Main().BBIExcelReport)
                   Assert.Contains("R15XL1", Values(screen.GridView, "qRepID"))
                   Assert.Contains("R15XL2", Values(screen.GridView, "qRepID"))
                   DoubleClickRow(screen.Grid_ReportTree, screen.GridView, "qRepID", "R15XL1")
                   Dim log = screen.ListBoxActionLog.Items.Cast(Of Object)().Select(Function(o) Convert.ToString(o)).ToList()
                   Assert.Contains(log, Function(l) l.StartsWith("R15Holdings.xlsx downloaded to"))
                   Assert.Contains(log, Function(l) l.EndsWith("R15Holdings.xlsx file opened. "))
                   ' The downloaded file must match the workbook in the user folder byte for byte.
                   Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(UserFolder, "R15Holdings.xlsx")), IO.File.ReadAllBytes(local))
                   ' Download All (after confirmation) fetches every permitted template again.
                   For Each name In {"R15Holdings.xlsx", "R15Balances.xlsx"}
                       If IO.File.Exists(IO.Path.Combine(folder, name)) Then IO.File.Delete(IO.Path.Combine(folder, name))
                   Next
                   ' (Under Mono the program's C:\xllAddin is the folder C:/xllAddin below the working folder.)
                   Dim addins As String = IO.Path.Combine(Environment.CurrentDirectory, "C:", "xllAddin")
                   ' The folder is deleted recursively so that Download All runs against a missing
                   ' add-in folder.
                   If IO.Directory.Exists(addins) Then IO.Directory.Delete(addins, True)
                   ' The Yes is queued before the click because Download All asks for confirmation
                   ' first.
                   Ui.Answer(DialogResult.Yes)
                   screen.btnDownloadAll.PerformClick()
                   ' The completion text must be the last log entry.
                   Assert.Equal("Download process complete!!!", Convert.ToString(screen.ListBoxActionLog.Items(screen.ListBoxActionLog.Items.Count - 1)))
                   For Each name In {"R15Holdings.xlsx", "R15Balances.xlsx"}
                       Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(UserFolder, name)), IO.File.ReadAllBytes(IO.Path.Combine(folder, name)))
                   Next
               End Sub)
    End Sub

    ''' <summary>Fills the columns a typed row requires and the test leaves empty (blank, zero, a date).</summary>
    Private Shared Function Filled(ByVal r As DataRow) As DataRow
        For Each col As DataColumn In r.Table.Columns
            ' Only non-nullable columns still DBNull are filled. Strings get "", dates a fixed
            ' date, byte arrays an empty array, and every other type 0 through Convert.ChangeType
            ' (for example 0D for Decimal or False for Boolean). A type that Int32 cannot convert
            ' to makes ChangeType throw.
            If Not col.AllowDBNull AndAlso IsDBNull(r(col)) Then r(col) = If(col.DataType Is GetType(String), "", If(col.DataType Is GetType(Date), CObj(#1/2/1980#), If(col.DataType Is GetType(Byte()), New Byte() {}, Convert.ChangeType(0, col.DataType))))
        Next
        ' The row is returned so that it can be passed straight to Rows.Add.
        Return r
    End Function

    ''' <summary>Clients R15C1 and R15C2 (mailed automatically through the e-mail setting given) and an account R15CnA each.</summary>
    Private Shared Sub EnsureClients(ByVal emailSettingId As String)
        ' Finding account R15C1A is taken to mean both clients and both accounts already exist, so
        ' nothing is written.
        If CalteNia.URServices.AccountingService.GetAccountbyAccountCode("R15C1A").Rows.Count > 0 Then Return
        Dim clients As New CalteNia.RS_AccountService.dsAccount.ClientCalsavoDataTable
        Dim accounts As New CalteNia.RS_AccountService.dsAccount.AccountCalsavoDataTable
        For Each code In {"R15C1", "R15C2"}
            Dim c As DataRow = clients.NewRow()
            ' AutoEmail 1 and the e-mail setting ID link the client to that setting for the
            ' mailing test.
            c("qClientCode") = code : c("Firstname") = "Ann" : c("Email") = code & "@example.com" : c("AutoEmail") = 1 : c("ClientStatus") = "A" : c("qEmailSettingID") = emailSettingId
            clients.Rows.Add(Filled(c))
            Dim a As DataRow = accounts.NewRow()
            a("qAccountCode") = code & "A" : a("qClientCode") = code : a("AccountName") = "Ann " & code : a("qCompanyID") = "C001"
            accounts.Rows.Add(Filled(a))
        Next
        ' Clients are written before the accounts that name them in qClientCode.
        CalteNia.URServices.AccountingService.UpdateClientCalsavo(clients)
        CalteNia.URServices.AccountingService.UpdateAccountCalsavo(accounts)
    End Sub

    ' Email Activity Log (the mails are sent from the Crystal report preview through FormReportEmailDetails)
    <Fact>
    Public Sub EmailLogListsTheSentMailsAndRefreshesTheirStatus()
        Ui.Run(Sub()
                   Ui.Reset()
                   EnsureReports()
                   ' The setting's ID is what links the new clients to it.
                   EnsureClients(EnsureEmailSetting())
                   Dim reports = TheProgram.Open(Of UcReportCrystalReport)(TheProgram.Main().BBICrystalReport)
                   ' Shared across both loop passes, so the refused download and the mail preview
                   ' happen only for the first account.
                   Dim previewed As Boolean = False
                   For Each acc In {"R15C1A", "R15C2A"}
                       AnswerParameters(acc)
                       DoubleClickRow(reports.Grid_ReportTree, reports.GridView, "qRepID", "R15CR1")
                       ' Unlike the Crystal test there is no pumping here; First throws if no
                       ' preview form is open yet.
                       Dim preview = Application.OpenForms.Cast(Of Form)().Select(Function(f) Ui.Find(Of UCRRReportPreview)(f)).First(Function(p) p IsNot Nothing)
                       Ui.WhenModal(Sub(f) Later(f, Sub()
                                                        Dim d = CType(f, FormReportEmailDetails)
                                                        If Not previewed Then
                                                            ' Once: Download with no client checked is refused; the mail is previewed.
                                                            d.cblClients.SetItemChecked(0, False)
                                                            d.btnDownloadReport.PerformClick()
                                                            d.cblClients.SetItemChecked(0, True)
                                                            Ui.WhenModal(Sub(p) Later(p, Sub()
                                                                                             ' The flag becomes True only if the form opened by
                                                                                             ' Preview is a FormEmailTemplateDisplay.
                                                                                             previewed = TypeOf p Is FormEmailTemplateDisplay
                                                                                             p.Close()
                                                                                         End Sub))
                                                            d.btnPreviewEmail.PerformClick()
                                                        End If
                                                        ' The Yes is queued before Send; each send records
                                                        ' the "will be sent to 1 cilents" message, giving 2
                                                        ' for the two accounts.
                                                        Ui.Answer(DialogResult.Yes)
                                                        d.BtnSend.PerformClick()
                                                    End Sub))
                       ' BtnEmail opens the FormReportEmailDetails that the queued handler works
                       ' on.
                       preview.BtnEmail.PerformClick()
                       preview.FindForm().Close()
                   Next
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Email(s) will be sent to 1 cilents.")).Count())
                   Assert.Contains("Please check at least one clients to generate the report", Ui.Messages)
                   Assert.True(previewed)
                   Dim screen = TheProgram.Open(Of UcEmailLog)(TheProgram.Main().BBIEmailActivityLog)
                   screen.TxtReportType.Text = "R15 Statement"
                   screen.CmbStatus.Text = "Pending"
                   screen.BtnSearch.PerformClick()
                   ' Ordered before comparing, since grid order is not relied on.
                   Assert.Equal({"R15C1A", "R15C2A"}, Values(screen.GridView1, "qAccountCode").OrderBy(Function(a) a).ToArray())
                   screen.TxtAccount.Text = "R15C2A"
                   screen.BtnRefreshStatus.PerformClick()
                   ' After Refresh Status for R15C2A, the Pending filter matches nothing, because
                   ' that mail's status has changed.
                   Assert.Equal(0, screen.GridView1.RowCount)
                   screen.CmbStatus.Text = "ALL"
                   screen.TxtAccount.Text = "ALL"
                   screen.BtnSearch.PerformClick()
                   Dim statuses = Values(screen.GridView1, "Status")
                   Assert.Equal(2, statuses.Count)
                   Assert.Equal("Pending", statuses(Values(screen.GridView1, "qAccountCode").IndexOf("R15C1A")))
                   ' Only the refreshed account moves to Sent; R15C1A stays Pending.
                   Assert.Equal("Sent", statuses(Values(screen.GridView1, "qAccountCode").IndexOf("R15C2A")))
                   ' The remark names the host given to the setting by EnsureEmailSetting.
                   Assert.Equal("Delivered to mail.r15.test", Values(screen.GridView1, "StatusRemark")(Values(screen.GridView1, "qAccountCode").IndexOf("R15C2A")))
               End Sub)
    End Sub

    ''' <summary>Saves an e-mail setting through New on the Email Setting screen.</summary>
    Private Shared Sub SaveEmailSetting(ByVal screen As UcHomeCALSAVOEmailSetting, ByVal subject As String, ByVal host As String)
        Ui.WhenModal(Sub(f)
                         Dim d = CType(f, FormEmailSetting)
                         d.TxtSubject.Text = subject
                         d.TextLine1.Text = "Dear client,"
                         d.TextLine5.Text = "{CompanyDetails}"
                         d.TxtUser.Text = "r15mailer"
                         d.TextEmailAddress.Text = "r15@example.com"
                         d.TxtHost.Text = host
                         d.TxtPort.Text = "587"
                         ' The password box is only taken when the change-password box is ticked.
                         d.ChkChangeEmailPassword.Checked = True
                         d.TxtPassword.Text = "r15secret"
                         ' Save is deferred through Later until every field above has been set.
                         Later(f, Sub() d.BtnSave.PerformClick())
                     End Sub)
        ' The handler is registered before BtnNew, which opens the dialog.
        screen.BtnNew.PerformClick()
    End Sub

    ''' <summary>The ID of the setting "R15 Statement {ReportName}" of EmailSettingsAreSavedAndListed, saved the same way when missing.</summary>
    Private Shared Function EnsureEmailSetting() As String
        Dim screen = TheProgram.Open(Of UcHomeCALSAVOEmailSetting)(TheProgram.Main().BBIEmailSettingCalsavo)
        ' A setting with this subject is saved only when none is listed, so repeated runs do not
        ' duplicate it.
        If Not Values(screen.GridView1, "EmailSubject").Contains("R15 Statement {ReportName}") Then SaveEmailSetting(screen, "R15 Statement {ReportName}", "mail.r15.test")
        ' The ID comes from the same row index as the matched subject.
        Return Values(screen.GridView1, "qEmailSettingID")(Values(screen.GridView1, "EmailSubject").IndexOf("R15 Statement {ReportName}"))
    End Function

    ' Email Setting
    <Fact>
    Public Sub EmailSettingsAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen = TheProgram.Open(Of UcHomeCALSAVOEmailSetting)(TheProgram.Main().BBIEmailSettingCalsavo)
                   SaveEmailSetting(screen, "R15 Statement {ReportName}", "mail.r15.test")
                   SaveEmailSetting(screen, "R15 Notice {Date}", "smtp.r15.test")
                   ' Each of the two saves records one success message.
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
                   Dim subjects = Values(screen.GridView1, "EmailSubject")
                   Assert.Contains("R15 Statement {ReportName}", subjects)
                   Dim row = screen.GridView1.GetDataRow(subjects.IndexOf("R15 Notice {Date}"))
                   Assert.Equal("smtp.r15.test", row("EmailHost"))
                   ' The stored password is encrypted; decrypting it with the user name as key
                   ' returns the typed value.
                   Assert.Equal("r15secret", DecryptString(row("EmailPassword"), "r15mailer"))
                   ' Edit (double-click) changes the host; Delete after confirmation removes the setting.
                   Dim id As String = row("qEmailSettingID")
                   Ui.WhenModal(Sub(f)
                                    Dim d = CType(f, FormEmailSetting)
                                    d.TxtHost.Text = "smtp2.r15.test"
                                    Later(f, Sub() d.BtnSave.PerformClick())
                                End Sub)
                   ' The queued handler changes the host in the dialog opened by the double-click.
                   DoubleClickRow(screen.Grid_Data, screen.GridView1, "qEmailSettingID", id)
                   Assert.Equal("smtp2.r15.test", Values(screen.GridView1, "EmailHost")(Values(screen.GridView1, "qEmailSettingID").IndexOf(id)))
                   screen.GridView1.FocusedRowHandle = Values(screen.GridView1, "qEmailSettingID").IndexOf(id)
                   Ui.Answer(DialogResult.Yes)
                   screen.BtnDelete.PerformClick()
                   Assert.Contains("Confirm Delete " & id & "?", Ui.Messages)
                   Assert.DoesNotContain(id, Values(screen.GridView1, "qEmailSettingID"))
                   ' Deleting one setting leaves the other in place.
                   Assert.Contains("R15 Statement {ReportName}", Values(screen.GridView1, "EmailSubject"))
                   ' Saved for a client with no setting yet, the values go to a new setting that the client is linked to.
                   Dim clients As New CalteNia.RS_AccountService.dsAccount.ClientCalsavoDataTable
                   Dim c As DataRow = clients.NewRow()
                   c("qClientCode") = "R15C3" : c("Firstname") = "Ann" : c("ClientStatus") = "A"
                   clients.Rows.Add(Filled(c))
                   CalteNia.URServices.AccountingService.UpdateClientCalsavo(clients)
                   Using d As New FormEmailSetting
                       ' The client code is set before the dialog is shown, so Save works for that
                       ' client.
                       d.SetClientCode("R15C3")
                       ' The handler is queued before ShowDialog, which blocks until the dialog
                       ' closes.
                       Ui.WhenModal(Sub(f) Later(f, Sub()
                                                        d.TxtSubject.Text = "R15 Client {Date}"
                                                        d.TxtHost.Text = "mail.c3.test"
                                                        d.BtnSave.PerformClick()
                                                    End Sub))
                       d.ShowDialog()
                   End Using
                   ' The setting ID the client now holds leads back to the subject that was typed.
                   Dim linked As String = CalteNia.URServices.AccountingService.GetClientSdfbyClientCode("R15C3")(0)("qEmailSettingID")
                   Assert.Equal("R15 Client {Date}", CalteNia.URServices.GeneralService.GetEmailSettingbyID(linked)(0).EmailSubject)
                   ' That setting has no password: edited and saved unchanged, it keeps its host.
                   screen.BtnRefresh.PerformClick()
                   ' Save is clicked with no field changed, including the empty password.
                   Ui.WhenModal(Sub(f) Later(f, Sub() CType(f, FormEmailSetting).BtnSave.PerformClick()))
                   DoubleClickRow(screen.Grid_Data, screen.GridView1, "qEmailSettingID", linked)
                   Assert.Equal("Data Successfully Saved.", Ui.Messages.Last())
                   Assert.Equal("mail.c3.test", Values(screen.GridView1, "EmailHost")(Values(screen.GridView1, "qEmailSettingID").IndexOf(linked)))
               End Sub)
    End Sub

End Class
