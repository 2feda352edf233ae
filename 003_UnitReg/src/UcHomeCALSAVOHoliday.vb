' Shows one year of holidays for a chosen country and state as a grid of day buttons, and lets the
' user edit single days, bulk-upload holidays from Excel and delete a year's public holidays.
' BtnSearch_Click drives the main path: CreateStructure builds twelve month blocks of buttons
' named Date_<month>_<day> on PnlDay, then LoadGridDate finds each holiday's button by that name
' and colors it. The button Tag records which holiday kinds fall on that day. A click on a day
' opens FormCALSAVOHoliday, and LoadSingleGridDate then redraws just that day. Any change of year,
' country or state empties the panel through ClearDayPanel, which also disposes the fonts
' collected in m_DayFonts, so the grid must be rebuilt before it can be colored.
Imports DevExpress.XtraEditors.Controls
Imports System.Security
Imports DevExpress.Spreadsheet
Imports System.Globalization
Imports System.ServiceModel
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeCALSAVOHoliday
    ''' <summary>
    ''' Values used as Tag markers on day buttons: a common holiday sets Tag 2 and a public holiday
    ''' adds 1, so Tag 3 means both fall on the same day and Tag 1 means a public holiday alone.
    ''' </summary>
    Enum HolidayType As Integer
        PublicHoliday = 1
        CommonHoliday = 2
        WeekHoliday = 4
    End Enum

    ''' <summary>
    ''' TrackFont adds every font created for the day-panel labels and buttons to this list, which
    ''' owns them, so ClearDayPanel can dispose them together when the panel is emptied.
    ''' </summary>
    Private ReadOnly m_DayFonts As New System.Collections.Generic.List(Of System.Drawing.Font)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The year list spans five years back to ten years ahead of the service's system year (Y
        ' gives Y-5 through Y+10), and the current year is selected.
        Dim iYear As Integer
        iYear = Year(URServices.UtilitiesService.G_dtSysNow)
        For iLoop As Integer = iYear - 5 To iYear + 10
            cmbYear.Properties.Items.Add(iLoop)
        Next

        ' Add any initialization after the InitializeComponent() call.

        cmbYear.EditValue = iYear
        ' All three combos share one button handler, and the two lookup combos share one new-value
        ' handler; each handler checks the sender's name to decide what to load.
        AddHandler cmbYear.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCountry.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbState.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCountry.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbState.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
    End Sub

    ''' <summary>
    ''' Changing year, country or state empties the calendar, so it never shows holidays for a
    ''' selection other than the one in the editors; the user must search again.
    ''' </summary>
    Private Sub Button_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles CmbCountry.EditValueChanging, CmbState.EditValueChanging, cmbYear.EditValueChanging
        ClearDayPanel()
    End Sub

    ''' <summary>
    ''' Walks backwards because disposing a control removes it from PnlDay.Controls, which would
    ''' shift the indices under a forward loop. Fonts are disposed only after the controls that use
    ''' them are gone.
    ''' </summary>
    Private Sub ClearDayPanel()
        For iIdx As Integer = PnlDay.Controls.Count - 1 To 0 Step -1
            PnlDay.Controls(iIdx).Dispose()
        Next
        For Each fnt As System.Drawing.Font In m_DayFonts
            fnt.Dispose()
        Next
        m_DayFonts.Clear()
    End Sub

    ''' <summary>
    ''' Registers a new font for later disposal and passes it straight back so it can be assigned
    ''' inline.
    ''' </summary>
    Private Function TrackFont(v_Font As System.Drawing.Font) As System.Drawing.Font
        m_DayFonts.Add(v_Font)
        Return v_Font
    End Function

    ''' <summary>
    ''' Picks the lookup to load from the control's upper-cased name; v_sKey, when given, is passed
    ''' through to QuickCMBLoad. The state lookup also passes the country's value, so callers must
    ''' make sure a country is chosen first. Exceptions go to the PresentationPolicy handler, which
    ''' decides whether they are rethrown.
    ''' </summary>
    Private Sub LoadCMB(v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional v_sKey As String = Nothing)
        Try
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBCOUNTRY"       'Fill in Country combo box
                    QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)

                Case "CMBSTATE"         'Fill in State combo box
                    QuickCMBLoad("STATESDF", v_ObjCmb, v_sKey, CmbCountry.EditValue.ToString, Nothing, Nothing, Nothing, 0, 0, False)

            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' The dropdown arrow only clears the calendar; the Close-kind button is what loads the list
    ''' and opens its popup. For the state combo nothing is loaded until a country is chosen,
    ''' because the state list depends on it.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
        Try
            If e.Button.Kind = ButtonPredefines.Combo Then
                ClearDayPanel()
            End If

            If e.Button.Kind = ButtonPredefines.Close Then
                ClearDayPanel()
                If UCase(sender.Name) = "CMBSTATE" Then
                    If CmbCountry.EditValue = Nothing Then
                        MessageBox.Show("Please select Country first.", "Invalid Country", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        LoadCMB(sender)
                        sender.ShowPopup()
                    End If
                Else
                    LoadCMB(sender)
                    sender.ShowPopup()
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Fires when the user types text that is not in the list; the typed text is passed as the key
    ''' to reload the list, and the popup is then opened to show matches. States follow the same
    ''' country-first rule.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As ProcessNewValueEventArgs)
        Try
            If sender.Text IsNot Nothing Then
                ClearDayPanel()

                If UCase(sender.Name) = "CMBSTATE" Then
                    If CmbCountry.EditValue = Nothing Then
                        MessageBox.Show("Please select Country first.", "Invalid Country", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        LoadCMB(sender, sender.text)
                        sender.ShowPopup()
                    End If
                Else
                    LoadCMB(sender, sender.text)
                    sender.ShowPopup()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid for the selected year and leaves every day button with no Tag and no
    ''' color; LoadGridDate relies on that state for its Tag arithmetic.
    ''' </summary>
    Sub CreateStructure()
        Try
            Me.Cursor = Cursors.WaitCursor
            ClearDayPanel()
            Dim iYear As Integer = CInt(cmbYear.EditValue)
            Dim TargetDate As Date
            Dim iRowCount As Integer = 1
            Dim iColumnCount As Integer
            Dim iWeekday As Integer
            ' Header order starts on Sunday, matching the 1 to 7 weekday numbers assigned below.
            Dim sWeekdayDate() As String = New String() {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
            Dim sMonthName() As String = New String() {"January", "Febuary", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}

            ' Months are laid out four per band: iRowCount is the horizontal slot (1 to 4) and
            ' Ceiling(iLoop / 4) is the band. For May, iLoop is 5 and iRowCount has just been
            ' reset to 1, so its title sits at Left 100 and Top 10 + 198 * (2 - 1) = 208.
            For iLoop As Integer = 1 To 12
                If iRowCount = 5 Then iRowCount = 1                         'check after 4 month, empty row and reset row to 1
                ' iColumnCount counts the week row within the month and moves down one row after
                ' each Saturday.
                iColumnCount = 1
                Try
                    For j As Integer = 1 To 7
                        Dim lbWeekLbl As New Label()
                        lbWeekLbl.Text = sWeekdayDate((j - 1))
                        lbWeekLbl.Height = 20
                        lbWeekLbl.Width = 30
                        lbWeekLbl.AutoSize = False
                        lbWeekLbl.Font = TrackFont(New System.Drawing.Font("Tahoma", 7, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
                        lbWeekLbl.TextAlign = ContentAlignment.MiddleCenter
                        ' Each weekday column is 35 pixels wide, offset 100 from the panel edge
                        ' plus 300 per slot.
                        lbWeekLbl.Left = (j - 1) * 35 + 100 + 300 * (iRowCount - 1)
                        lbWeekLbl.Top = 30 + 198 * ((Math.Ceiling(iLoop / 4)) - 1)
                        PnlDay.Controls.Add(lbWeekLbl)
                    Next
                Catch ex As Exception

                End Try
                Dim lbLbl As New Label()
                lbLbl.Text = sMonthName((iLoop - 1))
                lbLbl.Height = 20
                lbLbl.Width = 240
                lbLbl.AutoSize = False
                lbLbl.Font = TrackFont(New System.Drawing.Font("Tahoma", 8, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
                lbLbl.TextAlign = ContentAlignment.MiddleCenter

                lbLbl.Left = 100 + 300 * (iRowCount - 1)
                lbLbl.Top = 10 + 198 * ((Math.Ceiling(iLoop / 4)) - 1)
                PnlDay.Controls.Add(lbLbl)

                ' Days 1 to 31 are tried for every month. Where the day does not exist, such as 30
                ' February, New Date throws, the empty Catch swallows it and that button is never
                ' added to the panel, so only real dates appear.
                For i As Integer = 1 To 31
                    Dim Pic As New DevExpress.XtraEditors.SimpleButton
                    Pic.Width = 34
                    Pic.Height = 23
                    Pic.Text = i
                    Pic.ButtonStyle = BorderStyles.Simple
                    Pic.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.True
                    Pic.Font = TrackFont(New System.Drawing.Font("Tahoma", 8, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))

                    ' This name is the only link between a button and its date: LoadGridDate and
                    ' LoadSingleGridDate find buttons by it, and Pic_MouseClick parses the month
                    ' and day back out of it. Numbers are not zero-padded, so 5 January is
                    ' Date_1_5.
                    Pic.Name = "Date_" & iLoop & "_" & i
                    AddHandler Pic.MouseClick, AddressOf Pic_MouseClick
                    Try
                        TargetDate = New Date(iYear, iLoop, i)
                        ' Maps DayOfWeek to 1 (Sunday) through 7 (Saturday) to pick the column.
                        Select Case TargetDate.DayOfWeek
                            Case DayOfWeek.Sunday
                                iWeekday = 1
                            Case DayOfWeek.Monday
                                iWeekday = 2
                            Case DayOfWeek.Tuesday
                                iWeekday = 3
                            Case DayOfWeek.Wednesday
                                iWeekday = 4
                            Case DayOfWeek.Thursday
                                iWeekday = 5
                            Case DayOfWeek.Friday
                                iWeekday = 6
                            Case DayOfWeek.Saturday
                                iWeekday = 7
                        End Select

                        ' Example: if the 1st falls on a Wednesday, iWeekday is 4 and the button
                        ' sits at Left 3 * 35 + 100 = 205 plus the slot offset, in the first week
                        ' row at Top 50 plus the band offset.
                        Pic.Left = (iWeekday - 1) * 35 + 100 + 300 * (iRowCount - 1)
                        Pic.Top = 50 + 198 * ((Math.Ceiling(iLoop / 4)) - 1) + (iColumnCount - 1) * 24
                        Pic.BackColor = Color.Empty
                        PnlDay.Controls.Add(Pic)
                        If iWeekday = 7 Then iColumnCount += 1
                    Catch ex As Exception

                    End Try
                Next
                iRowCount += 1
            Next
            Me.Cursor = Cursors.Arrow
        Catch ex As FaultException
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw

        End Try
    End Sub

    ''' <summary>
    ''' Must run right after CreateStructure, because it adds to the Tag values of freshly built
    ''' buttons. Common holidays are fetched by country only and apply to every year; public
    ''' holidays are fetched by country, state and year.
    ''' </summary>
    Sub LoadGridDate()
        Try
            Dim dtCHoliday = URServices.UtilitiesService.GetCommonHoliday(CmbCountry.EditValue.ToString)
            Dim dtHoliday = URServices.UtilitiesService.GetHoliday(CmbCountry.EditValue.ToString, CmbState.EditValue.ToString, CInt(cmbYear.EditValue))
            Dim R As Integer
            Dim c As Integer

            'Load Common Holiday
            For i As Integer = 0 To dtCHoliday.Rows.Count - 1
                ' ComHolidayDate is read as a string whose first two characters are the day and
                ' next two the month. For "2512", R is 25 and c is 12, giving the name Date_12_25;
                ' CInt drops leading zeros, so "0501" matches Date_1_5.
                R = CInt(dtCHoliday(i).ComHolidayDate.Substring(0, 2))
                c = CInt(dtCHoliday(i).ComHolidayDate.Substring(2, 2))
                Dim Result() As Control = PnlDay.Controls.Find("Date_" & c & "_" & R, True)
                ' A date with no button, such as 29 February in a non-leap year, is skipped.
                If Result.Count > 0 Then
                    Result(0).Tag = HolidayType.CommonHoliday
                    CType(Result(0), DevExpress.XtraEditors.SimpleButton).Appearance.BackColor = CPEComHol.Color
                    CType(Result(0), DevExpress.XtraEditors.SimpleButton).ToolTip = dtCHoliday(i).ComHolidayDesc
                End If
            Next

            'Public Holiday
            For i As Integer = 0 To dtHoliday.Rows.Count - 1
                R = dtHoliday(i).HolidayDate.Day
                c = dtHoliday(i).HolidayDate.Month

                Dim Result() As Control = PnlDay.Controls.Find("Date_" & c & "_" & R, True)
                If Result.Count > 0 Then
                    ' A button without a Tag counts as 0, so a public-only day gets Tag 1 and the
                    ' base color. A day already marked common (2) becomes 3 and gets the public
                    ' color as BackColor2, which keeps both colors. The tooltip then shows the
                    ' public holiday's description.
                    Result(0).Tag = CInt(Result(0).Tag) + 1
                    If Result(0).Tag = 3 Then
                        CType(Result(0), DevExpress.XtraEditors.SimpleButton).Appearance.BackColor2 = CPEPubHol.Color
                    Else
                        CType(Result(0), DevExpress.XtraEditors.SimpleButton).Appearance.BackColor = CPEPubHol.Color
                    End If
                    CType(Result(0), DevExpress.XtraEditors.SimpleButton).ToolTip = dtHoliday(i).HolidayDesc
                End If
            Next
        Catch ex As FaultException
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes one day after it was edited: it resets that button's Tag, colors and tooltip, then
    ''' reapplies the same common-then-public rules as LoadGridDate using only the holidays for
    ''' TargetDate. The button for the date must already exist, as it does when this is reached from
    ''' a click.
    ''' </summary>
    Sub LoadSingleGridDate(TargetDate As Date)
        Try
            Dim dtCHoliday = URServices.UtilitiesService.GetSingleCommonHoliday(CmbCountry.EditValue.ToString, TargetDate)
            Dim dtHoliday = URServices.UtilitiesService.GetSingleHoliday(CmbCountry.EditValue.ToString, CmbState.EditValue.ToString, TargetDate)
            ' Here c holds the day and R the month, the reverse of LoadGridDate, but the name is
            ' still built as month then day.
            Dim c = TargetDate.Day
            Dim R = TargetDate.Month

            Dim Result() As Control = PnlDay.Controls.Find("Date_" & R & "_" & c, True)

            Result(0).Tag = 0
            CType(Result(0), DevExpress.XtraEditors.SimpleButton).Appearance.BackColor = Color.Empty
            CType(Result(0), DevExpress.XtraEditors.SimpleButton).Appearance.BackColor2 = Color.Empty
            CType(Result(0), DevExpress.XtraEditors.SimpleButton).ToolTip = ""

            'Common Holiday
            If dtCHoliday.Rows.Count > 0 Then
                If Result.Count > 0 Then
                    Result(0).Tag = HolidayType.CommonHoliday
                    CType(Result(0), DevExpress.XtraEditors.SimpleButton).Appearance.BackColor = CPEComHol.Color
                    CType(Result(0), DevExpress.XtraEditors.SimpleButton).ToolTip = dtCHoliday(0).ComHolidayDesc
                End If
            End If

            'Public Holiday
            If dtHoliday.Rows.Count > 0 Then
                If Result.Count > 0 Then
                    Result(0).Tag = CInt(Result(0).Tag) + 1
                    If Result(0).Tag = 3 Then
                        CType(Result(0), DevExpress.XtraEditors.SimpleButton).Appearance.BackColor2 = CPEPubHol.Color
                    Else
                        CType(Result(0), DevExpress.XtraEditors.SimpleButton).Appearance.BackColor = CPEPubHol.Color
                    End If
                    CType(Result(0), DevExpress.XtraEditors.SimpleButton).ToolTip = dtHoliday(0).HolidayDesc
                End If
            End If
        Catch ex As FaultException
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs only when the validation provider accepts the current inputs, and grid building must
    ''' come before coloring. Upload and delete also call this directly to refresh the calendar.
    ''' </summary>
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click

        Try
            If dvpHoliday.Validate = True Then
                CreateStructure()
                LoadGridDate()
            End If
        Catch ex As FaultException
            ' Reports the failure to anything listening on Status before handing the exception to
            ' the policy.
            RaiseEvent Status("Error! Happened while Loading")
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub


    ''' <summary>
    ''' Every day button is wired to this handler. Only left clicks open the edit form, which
    ''' receives the date, state and country; after the form closes, the clicked day is redrawn from
    ''' the service.
    ''' </summary>
    Public Sub Pic_MouseClick(sender As Object, e As MouseEventArgs)
        Try
            Dim c As DevExpress.XtraEditors.SimpleButton = sender
            Dim iFirstPos, iSecondPos, iDate, iMonth As Integer
            Dim dToday As Date

            ' InStr is 1-based and Substring is 0-based. For "Date_12_25" the underscores are at 5
            ' and 8, so the month is Substring(5, 2) = "12" and the day is Substring(8, 10 - 8) =
            ' "25".
            iFirstPos = InStr(1, c.Name, "_")                                   'Find the name delimator "_"
            iSecondPos = InStr(iFirstPos + 1, c.Name, "_")                      'Find the next "_"
            iMonth = c.Name.Substring(iFirstPos, iSecondPos - iFirstPos - 1)    'Find the string after the "_" and convert it into integer
            iDate = c.Name.Substring(iSecondPos, Len(c.Name) - iSecondPos)      'Used to countup all space begin with 1
            dToday = New Date(CInt(cmbYear.EditValue), iMonth, iDate)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                Dim MyForm As New FormCALSAVOHoliday
                MyForm.TargetDate = New Date(CInt(cmbYear.EditValue), iMonth, iDate)
                MyForm.State = CmbState.EditValue.ToString()
                MyForm.CountryID = CmbCountry.EditValue.ToString
                MyForm.ShowDialog()
                LoadSingleGridDate(MyForm.TargetDate)
                MyForm.Dispose()
            End If
        Catch ex As FaultException
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Reads the active sheet of a chosen Excel file and skips row 0 as a header; columns A to D
    ''' hold date, description, state and country. Each valid row is an upsert keyed on country,
    ''' state and date.
    ''' </summary>
    Private Sub BtnUpload_Click(sender As Object, e As EventArgs) Handles BtnUpload.Click
        Try
            Using wb As New Workbook()
            '.xls;*.xlsx
            Using fileDialog As New OpenFileDialog() With {.Filter = "Excel Files|*.xls;*.xlsx;*.xlsm"}
            Dim filePath As String
            If fileDialog.ShowDialog() = DialogResult.OK Then
                filePath = fileDialog.FileName
                wb.LoadDocument(filePath)

                Dim worksheet As Worksheet = wb.Worksheets.ActiveWorksheet
                Dim lastRow As Integer = worksheet.Rows.LastUsedIndex
                Dim insertCount As Integer = 0
                Dim updateCount As Integer = 0

                ' Rows with an unparseable date or any blank text field are skipped without being
                ' counted or reported. The date is parsed from the cell's text using the current
                ' culture.
                For row As Integer = 1 To lastRow
                    Dim T_HolidayDate As CellValue = worksheet.Cells(row, 0).Value
                    Dim T_HolidayDesc As String = Convert.ToString(worksheet.Cells(row, 1).Value.ToString).Trim()
                    Dim T_State As String = Convert.ToString(worksheet.Cells(row, 2).Value.ToString).Trim()
                    Dim T_Country As String = Convert.ToString(worksheet.Cells(row, 3).Value.ToString).Trim()

                    Dim parsedDate As Date
                    If Date.TryParse(T_HolidayDate.ToString(), parsedDate) AndAlso
                       Not String.IsNullOrWhiteSpace(T_HolidayDesc) AndAlso
                       Not String.IsNullOrWhiteSpace(T_State) AndAlso Not String.IsNullOrWhiteSpace(T_Country) Then

                        Dim existing = URServices.UtilitiesService.GetSingleHoliday(T_Country, T_State, parsedDate)

                        ' A new date is inserted. An existing one has its description replaced and
                        ' is stamped with the current user and the service's system time before
                        ' saving; only the first matching row is changed.
                        If existing.Rows.Count = 0 Then
                            URServices.UtilitiesService.AddPublicHoliday(T_Country, T_State, parsedDate, T_HolidayDesc)
                            insertCount += 1
                        Else
                            existing(0).HolidayDesc = T_HolidayDesc
                            existing(0).KeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID
                            existing(0).KeyInDate = URServices.UtilitiesService.G_dtSysNow
                            URServices.UtilitiesService.UpdatePublicHolidayCalsavo(existing)
                            updateCount += 1
                        End If
                    End If
                Next

                ' "Success" here is the number of inserts; updates are counted separately.
                MessageBox.Show($"Upload complete. Success: {insertCount}, Updated: {updateCount}")

                ' Reload the calendar view
                BtnSearch_Click(Nothing, EventArgs.Empty)
            Else
                MessageBox.Show("Upload cancelled.")
            End If
            End Using
            End Using

        Catch ex As Exception
            ' Any exception ends the row loop at that point, so later rows are not processed and
            ' the calendar is not reloaded.
            MessageBox.Show("An error occured: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' All three selections are required before confirmation is asked.
    ''' </summary>
    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        Try

            Dim selectedCountry As String = CmbCountry.EditValue
            Dim selectedState As String = CmbState.EditValue
            Dim selectedYear As Integer = cmbYear.EditValue

            If String.IsNullOrWhiteSpace(selectedCountry) OrElse String.IsNullOrWhiteSpace(selectedState) OrElse selectedYear <= 0 Then
                MessageBox.Show("Please select a valid Year, Country, and State.", "Missing Information", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            If MessageBox.Show($"Are you sure you want to delete all public holidays for {selectedCountry}-{selectedState} in {selectedYear}?", "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                Dim startOfYear As New Date(selectedYear, 1, 1)
                Dim endOfYear As New Date(selectedYear, 12, 31)

                Dim currentDate As Date = startOfYear
                ' Deletes day by day, so a full year means 365 or 366 service calls. An error on
                ' any single day is shown after the loop, which continues with the next day.
                Dim exFailed As Exception = Nothing
                While currentDate <= endOfYear
                    Try
                        URServices.UtilitiesService.DeletePublicHoliday(selectedCountry, selectedState, currentDate)

                    Catch ex As Exception
                        ' Only the most recent failure is kept, so the message after the loop
                        ' shows one error even if several days failed.
                        exFailed = ex
                    End Try
                    currentDate = currentDate.AddDays(1)
                End While

                If exFailed IsNot Nothing Then
                    MessageBox.Show("An error occurred: " & exFailed.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show("All public holidays for " & selectedYear & " deleted.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' Rebuilds the calendar so removed holidays disappear; this runs whether or not a
                ' day failed.
                Me.BtnSearch_Click(Nothing, EventArgs.Empty)
            End If

        Catch ex As Exception
            MessageBox.Show("An error occurred: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Raised with a message when loading the calendar fails, for a host to show as status text.
    ''' </summary>
    Public Event Status(ByVal Str As String)

End Class
