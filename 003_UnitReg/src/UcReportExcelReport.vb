Imports System.IO
Imports System.IO.Compression
Imports Microsoft.Office.Interop
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_GeneralService

Public Class UcReportExcelReport
    ''' <summary>
    ''' ReportPath is computed once per instance while fields initialize, by
    ''' getLocalReportDirectory. The folder it names may not exist yet, so the double-click and
    ''' download-all handlers both create it before writing into it.
    ''' </summary>
    ReadOnly ReportPath As String = getLocalReportDirectory()

    ' A full path: under Mono, MONO_IOMAP maps its backslashes in every file call (those of a bare "C:\..." only in FileStream).
    ReadOnly xllAddinDirectoryPath As String = Path.GetFullPath("C:\xllAddin")

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Clears the grid's DataSource before asking the service for the current user's "Excel Report"
    ''' rows, so if the call fails the grid is left empty rather than showing a stale list. The rows
    ''' must carry the "RptPath" and "RepDesc" columns that the double-click handler reads.
    ''' </summary>
    Private Sub LoadTreeGrid()
        Try


            Dim dt As New DataTable()

            Grid_ReportTree.DataSource = Nothing
            dt = URServices.GeneralService _
                            .RoleReportPermission_GetByUser(SecurityManager.CurrentUser.qUserID, "Excel Report")
            Grid_ReportTree.DataSource = dt

        Catch ex As Exception
            'Skip coz permission handle via UI
            ModExceptionHandler.HandledException(ex, "")
        End Try
    End Sub
    ''' <summary>
    ''' Permissions are refreshed before the grid is loaded, so the list reflects the refreshed
    ''' state. Both calls share one Try, so a failed refresh also skips LoadTreeGrid and leaves the
    ''' grid unbound.
    ''' </summary>
    Private Sub UcReportCrystalReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            URServices.SettingService.RoleReportPermission_RefreshPermission("")
            LoadTreeGrid()
        Catch ex As Exception
            'Skip coz permission handle via UI
            ModExceptionHandler.HandledException(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' Makes sure the chosen template and its add-in files are present in ReportPath, then opens
    ''' the template in a new visible Excel instance. A company setting decides whether the files
    ''' are copied from g_CrystalReportPath or downloaded through the utilities service.
    ''' </summary>
    Private Sub Grid_ReportTree_DoubleClick(sender As Object, e As EventArgs) Handles Grid_ReportTree.DoubleClick
        Try

            ' Only a non-negative row handle is read as a data row; any other focus state does
            ' nothing.
            If GridView.FocusedRowHandle > -1 Then
                Dim xltFilename As String = GridView.GetDataRow(GridView.FocusedRowHandle)("RptPath")
                Dim RptDesc As String = GridView.GetDataRow(GridView.FocusedRowHandle)("RepDesc")
                ' This is the path opened at the end, whichever branch supplied the file, so both
                ' branches must leave the template at exactly this location.
                Dim xltFilename_path As String = Path.Combine(ReportPath, xltFilename)
                If Not Directory.Exists(ReportPath) Then
                    Directory.CreateDirectory(ReportPath)
                End If
                Dim ExcelCopyFromShareFolder As String = URServices.UtilitiesService.GetCompanySetting("ExcelCopyFromShareFolder")
                ' An empty setting, "0" or "True" in any case selects the copy branch. For
                ' example, "true" copies, while "1" or "False" falls to the download branch.
                If String.IsNullOrEmpty(ExcelCopyFromShareFolder) OrElse ExcelCopyFromShareFolder = "0" OrElse ExcelCopyFromShareFolder.Equals("True", StringComparison.OrdinalIgnoreCase) Then
                    ' The add-in is copied when it is missing or when its local last-write time is
                    ' older than the source's. The name is appended directly to
                    ' g_CrystalReportPath, so that value is expected to end with a path separator.
                    If Not File.Exists(ReportPath & "\Fendaren.xla") Then
                        File.Copy(g_CrystalReportPath & "Fendaren.xla", ReportPath & "\Fendaren.xla", True)
                    ElseIf File.GetLastWriteTime(ReportPath + "\Fendaren.xla") < File.GetLastWriteTime(g_CrystalReportPath & "Fendaren.xla") Then
                        File.Copy(g_CrystalReportPath & "Fendaren.xla", ReportPath & "\Fendaren.xla", True)
                    End If


                    ' Same freshness rule for the template; the overwrite flag of True lets the
                    ' stale case replace the existing local file.
                    If Not File.Exists(xltFilename_path) Then
                        File.Copy(g_CrystalReportPath + xltFilename, xltFilename_path, True)
                    ElseIf File.GetLastWriteTime(xltFilename_path) < File.GetLastWriteTime(g_CrystalReportPath + xltFilename) Then
                        File.Copy(g_CrystalReportPath + xltFilename, xltFilename_path, True)
                    End If

                Else
                    ' The download branch fetches each file only when it is missing locally and
                    ' never compares timestamps, so a newer server copy reaches this PC only
                    ' through the download-all button.
                    Dim Buffer As Byte() = New Byte(2047) {}
                    Dim size As Integer

                    If Not File.Exists(Path.Combine(ReportPath, xltFilename)) Then
                        Using fs As Stream = URServices.UtilitiesService.DownloadFile("ExcelReport", xltFilename)
                        Buffer = New Byte(2047) {}
                        ' The existence check just above keeps FileMode.CreateNew from throwing on
                        ' an existing file.
                        Using write As New FileStream(Path.Combine(ReportPath, xltFilename), IO.FileMode.CreateNew, FileAccess.ReadWrite)
                                ' Copies in chunks of at most 2048 bytes, and a Read result of 0
                                ' marks end of stream. For example, a 5000-byte stream is read as
                                ' 2048, 2048, 904 and then 0, which exits the loop.
                                Do
                                    size = fs.Read(Buffer, 0, 2048)
                                    If size <> 0 Then
                                        write.Write(Buffer, 0, size)
                                    Else
                                        Exit Do
                                    End If
                                Loop
                                write.Close()
                                ListBoxActionLog.Items.Add(xltFilename & " downloaded to " & Path.Combine(ReportPath, xltFilename))
                                ListBoxActionLog.Update()
                            End Using
                        End Using
                    End If

                    If Not File.Exists(Path.Combine(ReportPath, "Fendaren.xla")) Then
                        Using fs As Stream = URServices.UtilitiesService.DownloadFile("ExcelReport", "Fendaren.xla")
                        Buffer = New Byte(2047) {}
                        Using write As New FileStream(Path.Combine(ReportPath, "Fendaren.xla"), IO.FileMode.CreateNew, FileAccess.ReadWrite)
                            Do
                                size = fs.Read(Buffer, 0, 2048)
                                If size <> 0 Then
                                    write.Write(Buffer, 0, size)
                                Else
                                    Exit Do
                                End If
                            Loop
                            write.Close()
                            ListBoxActionLog.Items.Add("Fendaren.xla downloaded to " & Path.Combine(ReportPath, "Fendaren.xla"))
                            ListBoxActionLog.Update()
                        End Using
                        End Using
                    End If
                    ' The second add-in follows the same rule: it is downloaded only when no local
                    ' copy exists.
                    If Not File.Exists(Path.Combine(ReportPath, "newFendaren.xla")) Then
                        Using fs As Stream = URServices.UtilitiesService.DownloadFile("ExcelReport", "newFendaren.xla")
                        Buffer = New Byte(2047) {}
                        Using write As New FileStream(Path.Combine(ReportPath, "newFendaren.xla"), IO.FileMode.CreateNew, FileAccess.ReadWrite)
                            Do
                                size = fs.Read(Buffer, 0, 2048)
                                If size <> 0 Then
                                    write.Write(Buffer, 0, size)
                                Else
                                    Exit Do
                                End If
                            Loop
                            write.Close()
                            ListBoxActionLog.Items.Add("newFendaren.xla downloaded to " & Path.Combine(ReportPath, "newFendaren.xla"))
                            ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                            ListBoxActionLog.Update()
                        End Using
                        End Using
                    End If
                    ' The add-in folder is filled only when the folder itself is missing. An
                    ' existing folder is left exactly as it is, even if it is empty or out of
                    ' date.
                    If Not Directory.Exists(xllAddinDirectoryPath) Then
                        Directory.CreateDirectory(xllAddinDirectoryPath)
                        ListBoxActionLog.Update()

                        Using fs As Stream = URServices.UtilitiesService.DownloadFile("ExcelReport.zip", "xllAddin")

                        Dim TmpFiles() As String
                        ' The folder's top-level files are cleared before the archive is written,
                        ' because FileMode.CreateNew and ZipFile.ExtractToDirectory both throw
                        ' when a target file already exists.
                        TmpFiles = Directory.GetFiles(xllAddinDirectoryPath, "*.*", SearchOption.TopDirectoryOnly)
                        For Each TmpFile As String In TmpFiles
                            File.SetAttributes(TmpFile, FileAttributes.Normal)
                            File.Delete(TmpFile)
                            ListBoxActionLog.Items.Add(TmpFile & " file deleted. ")
                            ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                            ListBoxActionLog.Update()
                        Next

                        Buffer = New Byte(2047) {}
                        Using write As New FileStream(Path.Combine(xllAddinDirectoryPath, "xllAddin.zip"), IO.FileMode.CreateNew, FileAccess.ReadWrite)
                            Do
                                size = fs.Read(Buffer, 0, 2048)
                                If size <> 0 Then
                                    write.Write(Buffer, 0, size)
                                Else
                                    Exit Do
                                End If
                            Loop
                            write.Close()
                            ListBoxActionLog.Items.Add("xllAddin.zip downloaded to " & Path.Combine(xllAddinDirectoryPath, "xllAddin.zip"))
                            ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                            ListBoxActionLog.Update()
                        End Using
                        End Using


                        ' The archive is extracted into the folder that also holds the archive, so
                        ' xllAddin.zip stays there beside the extracted files.
                        ZipFile.ExtractToDirectory(Path.Combine(xllAddinDirectoryPath, "xllAddin.zip"), xllAddinDirectoryPath)
                        ListBoxActionLog.Items.Add("xllAddin.zip was extracted to " & xllAddinDirectoryPath)
                        ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                        ListBoxActionLog.Update()
                    End If
                End If
                ' Each double-click starts a separate Excel process. Macros named Auto_Open do not
                ' run when a workbook is opened through automation, so RunAutoMacros triggers them
                ' explicitly after Open.
                Dim excelapp As New Excel.Application
                excelapp.Visible = True
                excelapp.WindowState = Excel.XlWindowState.xlMaximized
                Dim Workbook = excelapp.Workbooks.Open(xltFilename_path)
                Workbook.RunAutoMacros(Excel.XlRunAutoMacro.xlAutoOpen)
                Workbook.Activate()

                ListBoxActionLog.Items.Add(xltFilename_path & " file opened. ")
                ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                ' Selecting the last entry highlights the open message as the newest log line.
                ListBoxActionLog.SelectedIndex = ListBoxActionLog.Items.Count - 1
                ListBoxActionLog.Update()

            End If

        Catch ex As Exception
            ' Any failure in copying, downloading, extracting or opening goes to
            ' ModExceptionHandler. Files already written before the failure stay in place.
            ModExceptionHandler.HandledException(ex, "")
        End Try

    End Sub

    ''' <summary>
    ''' After confirmation, this replaces both add-ins, the add-in folder's top-level files and
    ''' every template the user is permitted to open. Each step runs in order, and the first failure
    ''' stops the rest.
    ''' </summary>
    Private Sub btnDownloadAll_Click(sender As Object, e As EventArgs) Handles btnDownloadAll.Click
        Dim ReportLocalPath As String = ReportPath
        If MessageBox.Show("Are you sure want to overwrite all OnePortFolio's Excel report files in your local PC?" &
                       "  " & Environment.NewLine & "Path affected : " & Environment.NewLine &
                         "- " & ReportLocalPath & Environment.NewLine &
                         "- " & xllAddinDirectoryPath & Environment.NewLine &
                         "*Please make sure you have closed all excel files before proceed.", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Try
                'Check write access permission to the path
                Try
                    ' The write probe runs only when the folder had to be created. An existing
                    ' folder is not probed, so an access problem there surfaces later in the outer
                    ' Catch instead.
                    If Not Directory.Exists(ReportLocalPath) Then
                        Directory.CreateDirectory(ReportLocalPath)
                        ListBoxActionLog.Items.Add(ReportLocalPath & " directory created. ")
                        ListBoxActionLog.Update()
                        ' The Using block closes the handle from File.Create at once; without
                        ' that, the following File.Delete would fail on an open file.
                        Using File.Create(Path.Combine(ReportLocalPath, "create.txt"))
                        End Using
                        File.Delete(ReportLocalPath & "\create.txt")
                    End If
                Catch ex As Exception
                    MessageBox.Show("Does not have write access in " & ReportLocalPath, "Error")
                    ' A failed probe ends the handler before anything is downloaded or deleted.
                    Exit Sub
                End Try
                ListBoxActionLog.Items.Add("Download process begin ...")
                ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                ListBoxActionLog.Update()

                Dim Buffer As Byte() = New Byte(2047) {}
                Dim size As Integer
                size = 0
                ' The download stream is obtained before the local copy is deleted, so a service
                ' call that throws leaves the existing add-in untouched.
                Using fs As Stream = URServices.UtilitiesService.DownloadFile("ExcelReport", "Fendaren.xla")
                If File.Exists(Path.Combine(ReportLocalPath, "Fendaren.xla")) Then
                    ' The attribute reset lets File.Delete remove files marked read-only.
                    File.SetAttributes(Path.Combine(ReportLocalPath, "Fendaren.xla"), FileAttributes.Normal)
                    File.Delete(Path.Combine(ReportLocalPath, "Fendaren.xla"))
                    ListBoxActionLog.Items.Add(Path.Combine(ReportLocalPath, "Fendaren.xla") & " file deleted. ")
                    ListBoxActionLog.Update()
                End If
                Using write As New FileStream(Path.Combine(ReportLocalPath, "Fendaren.xla"), IO.FileMode.CreateNew, FileAccess.ReadWrite)
                    Do
                        size = fs.Read(Buffer, 0, 2048)
                        If size <> 0 Then
                            write.Write(Buffer, 0, size)
                        Else
                            Exit Do
                        End If
                    Loop
                    write.Close()
                    ListBoxActionLog.Items.Add("Fendaren.xla downloaded to " & Path.Combine(ReportLocalPath, "Fendaren.xla"))
                    ListBoxActionLog.Update()

                End Using
                End Using

                ' Same order for the second add-in: obtain the stream first, then delete the old
                ' file, then write with CreateNew.
                Using NewRiskkfs As Stream = URServices.UtilitiesService.DownloadFile("ExcelReport", "newFendaren.xla")

                If File.Exists(Path.Combine(ReportLocalPath, "newFendaren.xla")) Then
                    File.SetAttributes(Path.Combine(ReportLocalPath, "newFendaren.xla"), FileAttributes.Normal)
                    File.Delete(Path.Combine(ReportLocalPath, "newFendaren.xla"))
                    ListBoxActionLog.Items.Add(Path.Combine(ReportLocalPath, "newFendaren.xla") & " file deleted. ")
                    ListBoxActionLog.Update()
                End If

                Buffer = New Byte(2047) {}
                size = 0
                Using write As New FileStream(Path.Combine(ReportLocalPath, "newFendaren.xla"), IO.FileMode.CreateNew, FileAccess.ReadWrite)
                    Do
                        size = NewRiskkfs.Read(Buffer, 0, 2048)
                        If size <> 0 Then
                            write.Write(Buffer, 0, size)
                        Else
                            Exit Do
                        End If
                    Loop
                    write.Close()
                    ListBoxActionLog.Items.Add("newFendaren.xla downloaded to " & Path.Combine(ReportLocalPath, "newFendaren.xla"))
                    ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                    ListBoxActionLog.Update()

                End Using
                End Using

                ' Unlike the double-click path, an existing folder is kept here and its top-level
                ' contents are replaced every time.
                If Not Directory.Exists(xllAddinDirectoryPath) Then
                    Directory.CreateDirectory(xllAddinDirectoryPath)
                    ListBoxActionLog.Update()
                End If

                Using xllAddinfs As Stream = URServices.UtilitiesService.DownloadFile("ExcelReport.zip", "xllAddin")

                Dim TmpFiles() As String
                ' Only top-level files are deleted; subfolders left by an earlier extraction are
                ' not touched.
                TmpFiles = Directory.GetFiles(xllAddinDirectoryPath, "*.*", SearchOption.TopDirectoryOnly)
                For Each TmpFile As String In TmpFiles
                    File.SetAttributes(TmpFile, FileAttributes.Normal)
                    File.Delete(TmpFile)
                    ListBoxActionLog.Items.Add(TmpFile & " file deleted. ")
                    ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                    ListBoxActionLog.Update()
                Next

                Buffer = New Byte(2047) {}
                size = 0
                Using write As New FileStream(Path.Combine(xllAddinDirectoryPath, "xllAddin.zip"), IO.FileMode.CreateNew, FileAccess.ReadWrite)
                    Do
                        size = xllAddinfs.Read(Buffer, 0, 2048)
                        If size <> 0 Then
                            write.Write(Buffer, 0, size)
                        Else
                            Exit Do
                        End If
                    Loop
                    write.Close()
                    ListBoxActionLog.Items.Add("xllAddin.zip downloaded to " & Path.Combine(xllAddinDirectoryPath, "xllAddin.zip"))
                    ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                    ListBoxActionLog.Update()
                End Using
                End Using
                ZipFile.ExtractToDirectory(Path.Combine(xllAddinDirectoryPath, "xllAddin.zip"), xllAddinDirectoryPath)
                ListBoxActionLog.Items.Add("xllAddin.zip was extracted to " & xllAddinDirectoryPath)
                ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                ListBoxActionLog.Update()

                ' This is the same per-user query that fills the grid, so the loop downloads
                ' exactly the templates the user could open by double-clicking.
                Dim ExcelTbl As dsGeneralCALSAVO.ReportWizardCalsavoDataTable = URServices.GeneralService.RoleReportPermission_GetByUser(SecurityManager.CurrentUser.qUserID, "Excel Report")
                For Each row As dsGeneralCALSAVO.ReportWizardCalsavoRow In ExcelTbl
                    Dim xltPath As String = row("RptPath").ToString
                    Dim xltPath_LocalPath As String = Path.Combine(ReportLocalPath, xltPath)

                    Using xltFs As Stream = URServices.UtilitiesService.DownloadFile("ExcelReport", xltPath)
                    ' One chunk is read before the local file is touched, and a read of zero bytes
                    ' is treated as "not on the server". For example, an empty stream logs the
                    ' abort message and keeps any existing local copy.
                    Dim readSize As Integer = xltFs.Read(Buffer, 0, 2048)
                    If readSize > 0 Then
                        If File.Exists(xltPath_LocalPath) Then
                            File.SetAttributes(xltPath_LocalPath, FileAttributes.Normal)
                            File.Delete(xltPath_LocalPath)
                            ListBoxActionLog.Items.Add(xltPath_LocalPath & " file deleted. ")
                            ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                            ListBoxActionLog.Update()
                        End If

                        Using write As New FileStream(xltPath_LocalPath, IO.FileMode.CreateNew, FileAccess.ReadWrite)
                            ' Writes the chunk already consumed by the probe read. Without this
                            ' line, the first 2048 bytes of every template would be lost.
                            write.Write(Buffer, 0, readSize)
                            Do
                                readSize = xltFs.Read(Buffer, 0, 2048)
                                If readSize <> 0 Then
                                    write.Write(Buffer, 0, readSize)
                                Else
                                    Exit Do
                                End If
                            Loop
                            write.Close()
                        End Using
                        ListBoxActionLog.Items.Add(xltPath & "  downloaded to " & xltPath_LocalPath & ".")
                        ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                        ListBoxActionLog.Update()
                    Else
                        ListBoxActionLog.Items.Add(xltPath & " not found in server. Abort download. ")
                        ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                        ListBoxActionLog.Update()
                    End If
                    End Using
                Next

                ' This message is reached only when every add-in and every permitted template step
                ' completed without an exception.
                ListBoxActionLog.Items.Add("Download process complete!!!")
                ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                ListBoxActionLog.SelectedIndex = ListBoxActionLog.Items.Count - 1
                ListBoxActionLog.Update()

            Catch ex As Exception
                ' The failure is logged first so the user sees which stage stopped. Enterprise
                ' Library's HandleException returns True when the "PresentationPolicy" policy asks
                ' for a rethrow, and the bare Throw then rethrows with the original stack.
                ListBoxActionLog.Items.Add("Download process failed - " & ex.Message)
                ListBoxActionLog.TopIndex = ListBoxActionLog.Items.Count - 1
                ListBoxActionLog.SelectedIndex = ListBoxActionLog.Items.Count - 1
                ListBoxActionLog.Update()
                If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
            End Try

        End If
    End Sub

    Private Sub Decompress(ByVal fileToDecompress As FileInfo)
        Using originalFileStream As FileStream = fileToDecompress.OpenRead()
            Dim currentFileName As String = fileToDecompress.FullName
            Using decompressedFileStream As FileStream = File.Create(currentFileName.Remove(currentFileName.Length - fileToDecompress.Extension.Length))
                Using decompressionStream As GZipStream = New GZipStream(originalFileStream, CompressionMode.Decompress)
                    decompressionStream.CopyTo(decompressedFileStream)
                End Using
            End Using
        End Using
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' Reloads the grid without the permission refresh that the Load handler performs first.
        LoadTreeGrid()
    End Sub

    ''' <summary>
    ''' Prefers the fixed install-folder path when that folder exists. Otherwise it uses the user's
    ''' Personal folder with "\OneRegistryReport" appended, for example "C:\Users\x\Documents"
    ''' becoming "C:\Users\x\Documents\OneRegistryReport". If the Personal folder path is empty, it
    ''' falls back to the fixed path even though that folder is missing. No folder is created here.
    ''' </summary>
    Private Function getLocalReportDirectory() As String
        Dim result As String = "C:\Program Files\OneRegistry\Report"

        'IF not exist, default to My Documents\OneRegistryReport
        If Not Directory.Exists(result) Then
            result = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            If result <> "" Then
                result += "\OneRegistryReport"
            Else
                result = "C:\Program Files\OneRegistry\Report"
            End If
        End If

        Return result
    End Function

End Class
