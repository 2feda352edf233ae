' A user control that loads a comma-separated file into a grid, then saves the grid rows to the
' pending account-opening table and calls EPF_LoadAccount for the current user. The chosen file
' path is kept in btnSelectFile's Text, which both the upload step and ParseEPFFile read.
' RefreshButton enables upload only once a path is set and save only once the grid has rows, so
' the expected order is select, upload, save. Each click handler passes exceptions to the
' PresentationPolicy and rethrows only when the policy asks for it.
Imports System.ComponentModel.DataAnnotations
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSplashScreen
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports RiskkControls
Imports ValmeLor
Imports CalteNia
Imports System.ComponentModel
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.VisualBasic.FileIO

Public Class UcHomeCALSAVOAccountUpload

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        RefreshButton()
    End Sub

    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try


            Dim dialog As OpenFileDialog = New OpenFileDialog()
            dialog.Filter = "csv file (*.*)|*.csv|All files (*.*)|*.*"
            dialog.Multiselect = False
            dialog.Title = "Select files"
            If dialog.ShowDialog() = DialogResult.OK Then

                ' The path is stored in the button caption; cancelling the dialog leaves any
                ' earlier path in place.
                btnSelectFile.Text = dialog.FileName
            End If


            RefreshButton()

        Catch ex As Exception
            ' HandleException returns True only when the policy wants the exception rethrown;
            ' Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Try

            ' The empty table takes its columns from the named database table, and ParseEPFFile
            ' fills them by position.
            Dim dt = URServices.UtilitiesService.CreateDataTableByTableName("EPF_AccountOpening_Pending")


            ParseEPFFile(dt)

            ' Rebinding replaces any earlier preview, so each upload starts from a fresh table.
            GridControlEPFAccount.DataSource = dt
            GridViewEPFAccount.BestFitColumns()

            LblStatus.Text = "Uploaded: " & dt.Rows.Count & " record(s)"


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try


        ' Outside the Try, so the buttons are refreshed even after a handled exception.
        RefreshButton()
    End Sub

    Private Sub RefreshButton()
        If String.IsNullOrEmpty(btnSelectFile.Text) Then
            btnUpload.Enabled = False
        Else
            btnUpload.Enabled = True
        End If



        If GridViewEPFAccount.RowCount > 0 Then
            btnSave.Enabled = True
        Else
            btnSave.Enabled = False
        End If

    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try

            If GridViewEPFAccount.RowCount > 0 Then


                ' The table is rebuilt from the grid's columns rather than reused from the upload,
                ' so it holds whatever the grid currently shows.
                Dim dt As New DataTable("EPF_AccountOpening_Pending")
                For Each column As GridColumn In GridViewEPFAccount.Columns
                    dt.Columns.Add(column.FieldName, column.ColumnType)
                Next

                For rowIndex As Integer = 0 To GridViewEPFAccount.DataRowCount - 1

                    Dim dr(dt.Columns.Count - 1) As Object

                    For cellIndex As Integer = 0 To dt.Columns.Count - 1
                        ' Values are read by field name, so the column order comes from the grid's
                        ' column collection.
                        dr(cellIndex) = GridViewEPFAccount.GetRowCellValue(rowIndex, dt.Columns(cellIndex).ColumnName)
                    Next
                    dt.Rows.Add(dr)
                Next


                ' The rows are inserted before EPF_LoadAccount runs, so that call sees them.
                URServices.UtilitiesService.InsertByDataTable("EPF_AccountOpening_Pending", dt)


                ' Clearing the grid empties it, so RefreshButton disables save and a second click
                ' cannot insert the same rows again.
                GridControlEPFAccount.DataSource = Nothing

                URServices.AccountingService.EPF_LoadAccount(SecurityManager.CurrentUser.qUserID) ' approve
                MsgBox("Data successfully uploaded - " & dt.Rows.Count.ToString & " row(s) updated.", MsgBoxStyle.Information)

            Else
                MsgBox("No uploaded records found!", MsgBoxStyle.Critical)
            End If


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

        RefreshButton()
    End Sub

    Private Sub ParseEPFFile(dt As DataTable)
        Dim errorString As New StringBuilder()

        ' TextFieldParser handles quoted fields, so commas inside quotes do not split a value.
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(btnSelectFile.Text)


            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")
            Dim currentRow As String()
            Dim currentLineNumber = 0
            Dim isHeader As Boolean = True

            'Loop through all fields in the file.
            'If any lines are corrupt, report an error and continue parsing.
            Do While Not MyReader.EndOfData

                currentLineNumber = currentLineNumber + 1
                Try

                    Dim rowToInsert = dt.NewRow()
                    currentRow = MyReader.ReadFields

                    ' The first record is treated as a header and skipped; the row created for it
                    ' is never added.
                    If isHeader Then
                        isHeader = False
                        Continue Do
                    End If

                    ' Field i goes to column i. Extra fields throw and the line is skipped, while
                    ' missing fields leave the remaining columns at their defaults.
                    For i = 0 To currentRow.Length - 1

                        If dt.Columns(i).DataType.Equals(GetType(DateTime)) Then
                            Dim parsedDate As DateTime
                            ' Exact formats are tried in turn. For example, a value in yyyy-MM-dd
                            ' form fails the first pattern and matches the second.
                            If DateTime.TryParseExact(currentRow(i), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, parsedDate) Then
                                rowToInsert(i) = parsedDate
                            ElseIf DateTime.TryParseExact(currentRow(i), "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, parsedDate) Then
                                rowToInsert(i) = parsedDate
                            ElseIf DateTime.TryParseExact(currentRow(i), "yyyyMMdd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, parsedDate) Then
                                rowToInsert(i) = parsedDate
                            ElseIf DateTime.TryParseExact(currentRow(i), "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture, DateTimeStyles.None, parsedDate) Then
                                rowToInsert(i) = parsedDate
                            Else
                                If (String.IsNullOrEmpty(currentRow(i))) Then
                                    rowToInsert(i) = DBNull.Value
                                Else
                                    ' Falls back to current-culture parsing; unparseable text
                                    ' throws, and the whole line is skipped.
                                    rowToInsert(i) = Date.Parse(currentRow(i))
                                End If


                            End If


                        ElseIf dt.Columns(i).DataType.Equals(GetType(Double)) _
                        OrElse dt.Columns(i).DataType.Equals(GetType(Decimal)) _
                        OrElse dt.Columns(i).DataType.Equals(GetType(Integer)) _
                        OrElse dt.Columns(i).DataType.Equals(GetType(Long)) _
                        OrElse dt.Columns(i).DataType.Equals(GetType(Int32)) Then

                            If (String.IsNullOrEmpty(currentRow(i))) Then
                                rowToInsert(i) = DBNull.Value
                            Else
                                ' The text is stored as is and converted by the DataRow to the
                                ' column's type; non-numeric text throws and skips the line.
                                rowToInsert(i) = currentRow(i)
                            End If

                        Else
                            rowToInsert(i) = currentRow(i)
                        End If

                        Console.WriteLine(currentRow(i))
                    Next
                    dt.Rows.Add(rowToInsert)

                Catch ex As Exception
                    ' Errors are collected instead of shown, so one bad line does not stop the
                    ' loop.
                    errorString.AppendLine("Error!. Line " & currentLineNumber & " unable to parse and will be skipped.")
                End Try
            Loop
        End Using

        ' All skipped lines are reported in a single message after the file is closed.
        If Not String.IsNullOrEmpty(errorString.ToString().Trim()) Then
            MsgBox(errorString.ToString(), MsgBoxStyle.Critical)
        End If
    End Sub
End Class
