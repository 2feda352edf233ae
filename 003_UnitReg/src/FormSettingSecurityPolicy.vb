' Builds a security settings screen at run time from the SECURITY settings returned by
' SettingService, and writes the edited values back. On load, one tab page is made for each
' SECURITY category. Each tab's Tag holds an "x,y" layout cursor, and LoadSettingData moves it
' down as it stacks a title label and an editor for each setting, named "Ctrl" plus the setting
' name. btnSave_Click fetches the settings again, finds each editor by its tab and control name,
' copies its value into the row and sends the table back through UpdateSetting. The tabs must
' exist before LoadSettingData runs, and both load and save rely on the same category IDs and
' setting names.
Imports CalteNia.URServices
Imports DevExpress.XtraEditors
Imports CrystalDecisions.Shared
Imports ValmeLor.MdlGlobal
Imports System.ServiceModel
Imports DevExpress.XtraTab
Imports CalteNia.RS_SettingService
Imports CalteNia
Imports System.Globalization

Public Class FormSettingSecurityPolicy
    ''' <summary>
    ''' Set from the stored DataEncryption value while the editors are built; toggling the box does
    ''' not change it.
    ''' </summary>
    Dim bEncryptionState As Boolean = False
    ''' <summary>
    ''' Tabs are created before any setting is placed, because LoadSettingData finds each tab by the
    ''' name "TabCategory" plus the category ID. The Tag "300,10" starts every tab's layout cursor
    ''' at x 300, y 10.
    ''' </summary>
    Private Sub FormSettingSecurityPolicy_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dataCategory As New dsCISecurity._SettingCategoryDataTable
            dataCategory = SettingService.GetSettingCategory()
            For Each dataRow As DataRow In dataCategory.Select("SC_Type = 'SECURITY'")
                Dim newTab As New XtraTabPage
                newTab.Text = dataRow("SC_Title")
                newTab.Name = "TabCategory" & dataRow("SC_ID")
                newTab.Tag = "300,10"
                Me.TabMain.TabPages.Add(newTab)
            Next
            LoadSettingData()
        Catch ex As Exception
            ' Resets the cursor, then lets the PresentationPolicy exception policy decide what to
            ' do; a True result rethrows the original exception.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#Region "Methods"
    ''' <summary>
    ''' Places one label and editor per setting on its category's tab, reading and advancing the
    ''' tab's Tag cursor through GetValue and SetValue. Afterwards it grows and centres the form to
    ''' fit the tallest tab.
    ''' </summary>
    Private Sub LoadSettingData()
        Try
            Dim dataSetting As New dsCISecurity._SettingDataTable
            dataSetting = SettingService.GetSettingBySettingType("SECURITY")
            For rowData As Integer = 0 To dataSetting.Rows.Count - 1
                dataSetting.Item(rowData).S_Title = dataSetting.Item(rowData).S_Title
                dataSetting.Item(rowData).S_CaptionLine = dataSetting.Item(rowData).S_CaptionLine
            Next

            ' tempHeight is the room a row needs beyond its label. The Memo case sets it, and
            ' every other type resets it to 2 after the control is placed.
            Dim tempHeight As Integer = 0
            Dim tempControl As New Control
            Dim tempTab As XtraTabPage
            For rowData As Integer = 0 To dataSetting.Rows.Count - 1
                ' The lookup is by control name, so each setting's category must have a tab
                ' created in the Load handler.
                tempTab = TabMain.Controls("TabCategory" & dataSetting.Item(rowData).S_SC_ID)

                Select Case dataSetting.Item(rowData).S_ST_ID
                    Case SettingType.Text '/STRING
                        tempControl = New TextEdit
                        CType(tempControl, TextEdit).Text = dataSetting.Item(rowData).S_Value
                    Case SettingType.Numeric 'NUMERIC
                        tempControl = New TextEdit
                        CType(tempControl, TextEdit).Text = dataSetting.Item(rowData).S_Value
                        CType(tempControl, TextEdit).Properties.Mask.MaskType = Mask.MaskType.Numeric
                    Case SettingType.CheckBox 'BOOLEAN
                        tempControl = New CheckEdit
                        ' S_Value is a string converted implicitly to Boolean, so it must read as
                        ' a Boolean such as "True" or "False".
                        CType(tempControl, CheckEdit).Checked = dataSetting.Item(rowData).S_Value
                        tempControl.Text = ""
                        ' CheckedHandler uses the setting name in Tag to pick out the
                        ' DataEncryption box.
                        tempControl.Tag = dataSetting.Item(rowData).S_Name
                        ' The handler is attached after Checked is set, so showing the stored
                        ' value raises no warning.
                        AddHandler CType(tempControl, CheckEdit).CheckStateChanged, AddressOf CheckedHandler
                        If dataSetting.Item(rowData).S_Name = "DataEncryption" Then
                            bEncryptionState = dataSetting.Item(rowData).S_Value
                        End If
                    Case SettingType.CalendarDate ' /DATE
                        tempControl = New DateEdit
                        Try
                            ' The value must match g_DefaultDateFormatString in the
                            ' g_DefaultLocalization culture. If it doesn't, the box keeps its
                            ' default date and the stored text is kept in Tag, so Save leaves it
                            ' unless edited. Save writes back in the same format string.
                            CType(tempControl, DateEdit).DateTime = Date.ParseExact(dataSetting.Item(rowData).S_Value, g_DefaultDateFormatString, New CultureInfo(g_DefaultLocalization))
                        Catch ex As Exception
                            tempControl.Tag = dataSetting.Item(rowData).S_Value
                            System.Windows.Forms.MessageBox.Show("Error in loading the date format")
                        End Try
                    Case SettingType.FileName '/ File BROWSER
                        tempControl = New ButtonEdit
                        CType(tempControl, ButtonEdit).Text = dataSetting.Item(rowData).S_Value
                        AddHandler CType(tempControl, ButtonEdit).ButtonClick, AddressOf BrowseHandler

                    Case SettingType.Email 'EMAIL
                        tempControl = New TextEdit
                        CType(tempControl, TextEdit).Text = dataSetting.Item(rowData).S_Value
                    Case SettingType.Memo 'MEMO 
                        tempControl = New MemoEdit
                        CType(tempControl, MemoEdit).Text = dataSetting.Item(rowData).S_Value
                        ' A memo row adds its own height minus the 20 that the label height
                        ' already adds, so the next row starts below the memo.
                        tempHeight = tempControl.Height - 20
                    Case SettingType.FolderName '/ Folder BROWSER
                        tempControl = New ButtonEdit
                        CType(tempControl, ButtonEdit).Text = dataSetting.Item(rowData).S_Value
                        AddHandler CType(tempControl, ButtonEdit).ButtonClick, AddressOf FolderBrowserHandler
                    Case SettingType.Password 'Password 
                        tempControl = New TextEdit
                        CType(tempControl, TextEdit).Properties.PasswordChar = "*"
                        tempControl.Text = dataSetting.Item(rowData).S_Value
                End Select

                ' An optional bold heading is drawn 2 px above the cursor, and the cursor then
                ' moves down 20 px so the setting row sits under it.
                If Trim(dataSetting.Item(rowData).S_CaptionLine) <> "" Then
                    Dim newCaption As New Label
                    newCaption.Width = 300
                    newCaption.Height = 20
                    newCaption.AutoSize = False
                    Dim newfont As New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Pixel, 0)
                    newCaption.Font = newfont
                    newCaption.Text = dataSetting.Item(rowData).S_CaptionLine
                    newCaption.Top = GetValue(tempTab.Tag, 1) - 2
                    newCaption.Left = 5

                    tempTab.Controls.Add(newCaption)
                    'atur posisi
                    SetValue(tempTab.Tag, 1, GetValue(tempTab.Tag, 1) + 20)
                End If
                Dim tempLabel As New Label
                tempLabel.Width = 200
                tempLabel.Height = 20
                tempLabel.AutoSize = False
                tempLabel.Text = dataSetting.Item(rowData).S_Title
                ' The title sits in a 200 px column ending 75 px left of the cursor x. With x 300
                ' it spans 25 to 225, and the editor starts at 225.
                tempLabel.Left = GetValue(tempTab.Tag, 0) - (200 + 75)
                tempLabel.Top = GetValue(tempTab.Tag, 1) + 2
                ' A title that wraps gets a taller label, and that extra height pushes the next
                ' row down as well.
                resizeLabel(tempLabel)
                tempLabel.SendToBack()
                tempTab.Controls.Add(tempLabel)

                tempControl.Left = GetValue(tempTab.Tag, 0) - 75
                tempControl.Top = GetValue(tempTab.Tag, 1)
                tempControl.Width = 300
                ' Save finds the editor by this name within the tab, so setting names must be
                ' unique within a category.
                tempControl.Name = "Ctrl" & dataSetting.Item(rowData).S_Name
                tempTab.Controls.Add(tempControl)
                ' A single-line row advances the cursor by 8 + 2 + the label height. For example,
                ' y 10 with a 20 px label becomes 40.
                If dataSetting.Item(rowData).S_ST_ID <> SettingType.Memo Then tempHeight = 2

                'atur posisi
                SetValue(tempTab.Tag, 1, GetValue(tempTab.Tag.ToString, 1) + 8 + tempHeight + tempLabel.Height)
                ' A 1 px black rule is drawn 2 px above the new cursor, and the cursor moves 3 px
                ' further.
                If dataSetting.Item(rowData).S_PutLineAfter = 1 Then
                    Dim newLabel As New Label
                    newLabel.Width = 300
                    newLabel.Height = 1
                    newLabel.AutoSize = False
                    newLabel.Text = ""
                    newLabel.BackColor = Drawing.Color.Black
                    newLabel.Top = GetValue(tempTab.Tag.ToString, 1) - 2
                    newLabel.Left = 5

                    tempTab.Controls.Add(newLabel)
                    'atur posisi
                    SetValue(tempTab.Tag, 1, GetValue(tempTab.Tag.ToString, 1) + 3)
                End If

                ' Once content passes y 300, the form grows so that 300 px remain below the lowest
                ' row. For example, y 420 needs a height of at least 720. The form never shrinks
                ' here.
                If GetValue(tempTab.Tag.ToString, 1) > 300 Then
                    If Me.Height < GetValue(tempTab.Tag.ToString, 1) + 300 Then Me.Height = GetValue(tempTab.Tag.ToString, 1) + 300
                End If
            Next

            ' Centring is done after every tab is laid out, so it uses the final height.
            Me.Top = (Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2
            Me.Left = (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2


        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the label's width and measures the wrapped text against an unbounded height to get the
    ''' height it needs. Any exception is swallowed, and the label keeps its 20 px height.
    ''' </summary>
    Private Sub resizeLabel(ByVal labelControl As Label)
        Try
            Dim sizeLabel As New Size(labelControl.Width, Integer.MaxValue)
            Dim textLabel As String = labelControl.Text
            sizeLabel = TextRenderer.MeasureText(textLabel, labelControl.Font, sizeLabel, TextFormatFlags.WordBreak)
            labelControl.Height = sizeLabel.Height
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The string is "x,y". Index 0 gives x and index 1 gives y, and the chosen part is converted
    ''' to Integer implicitly, so a non-numeric part throws.
    ''' </summary>
    Private Function GetValue(ByVal Str As String, ByVal Index As Integer) As Integer
        Return Str.Split(",")(Index)
    End Function

    ''' <summary>
    ''' Callers pass tempTab.Tag, which is a property. VB copies a ByRef argument back into the
    ''' property after the call, and that is how the tab's cursor gets updated. Only the first two
    ''' parts are rebuilt, so the string must have exactly two; for example, "300,40" with Index 1
    ''' and Value 62 becomes "300,62".
    ''' </summary>
    Private Sub SetValue(ByRef Str As Object, ByVal Index As Integer, ByVal Value As Integer)
        Dim tmpVal As String() = Str.ToString.Split(",")
        tmpVal(Index) = Value
        Str = tmpVal(0) & "," & tmpVal(1)
    End Sub

    ''' <summary>
    ''' The dialog result is not checked. On cancel FileName stays empty, so the existing text is
    ''' kept.
    ''' </summary>
    Private Sub BrowseHandler(sender As Object, e As System.EventArgs)
        Try
            Using ofd As New OpenFileDialog
                ofd.ShowDialog()
                If ofd.FileName <> "" Then
                    CType(sender, ButtonEdit).Text = ofd.FileName
                End If
            End Using
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Only shows a warning for the DataEncryption box when it is checked or unchecked. The new
    ''' value is stored only by btnSave_Click.
    ''' </summary>
    Private Sub CheckedHandler(sender As Object, e As System.EventArgs)
        Try
            If CType(sender, CheckEdit).Tag = "DataEncryption" Then
                If CType(sender, CheckEdit).CheckState = Windows.Forms.CheckState.Checked Then
                    System.Windows.Forms.MessageBox.Show("System will perform the Encryption process and patch the database after you click the Save button.", "Warning", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
                Else
                    If CType(sender, CheckEdit).CheckState = Windows.Forms.CheckState.Unchecked Then
                        System.Windows.Forms.MessageBox.Show("System will perform the Decryption process and patch the database after you click the Save button.", "Warning", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Warning)
                    End If
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' A trailing backslash is added so the stored folder ends in a separator. On cancel
    ''' SelectedPath stays empty and the text is kept.
    ''' </summary>
    Private Sub FolderBrowserHandler(sender As Object, e As System.EventArgs)
        Try
            Using ofd As New FolderBrowserDialog
                ofd.ShowDialog()
                If ofd.SelectedPath <> "" Then
                    CType(sender, ButtonEdit).Text = ofd.SelectedPath & "\"
                End If
            End Using
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Reads the settings again instead of reusing the table built at load, and matches each row to
    ''' its editor by category tab and "Ctrl" plus name. The rows returned must therefore be the
    ''' same set that was shown.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Try
            Dim dataSetting As dsCISecurity._SettingDataTable = SettingService.GetSettingBySettingType("SECURITY")

            Dim idxRow As Integer
            Dim ctrlName As String = ""
            Dim tempTab As XtraTabPage
            For idxRow = 0 To dataSetting.Rows.Count - 1
                ctrlName = "Ctrl" & dataSetting.Item(idxRow).S_Name
                tempTab = TabMain.Controls("TabCategory" & dataSetting.Item(idxRow).S_SC_ID)

                Select Case dataSetting.Item(idxRow).S_ST_ID
                    Case SettingType.Text '/STRING
                        dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), TextEdit).Text
                    Case SettingType.Numeric 'NUMERIC
                        dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), TextEdit).Text
                    Case SettingType.CheckBox 'BOOLEAN
                        ' Assigning a Boolean to the string column stores its text form. For
                        ' DataEncryption, "True" or "False" is then written from CheckState, and
                        ' an indeterminate state keeps the value taken from Checked.
                        dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), CheckEdit).Checked
                        If dataSetting.Item(idxRow).S_Name = "DataEncryption" Then
                            'jika setting encryption True and false 
                            If CType(tempTab.Controls(ctrlName), CheckEdit).CheckState = Windows.Forms.CheckState.Checked Then
                                dataSetting.Item(idxRow).S_Value = "True"
                            Else
                                If CType(tempTab.Controls(ctrlName), CheckEdit).CheckState = Windows.Forms.CheckState.Unchecked Then
                                    dataSetting.Item(idxRow).S_Value = "False"
                                End If
                            End If
                        End If
                    Case SettingType.CalendarDate ' /DATE
                        If tempTab.Controls(ctrlName).Tag Is Nothing OrElse CType(tempTab.Controls(ctrlName), DateEdit).IsModified Then
                            dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), DateEdit).DateTime.ToString(g_DefaultDateFormatString, New CultureInfo(g_DefaultLocalization))
                        End If
                    Case SettingType.FileName '/ File BROWSER
                        dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), ButtonEdit).Text
                    Case SettingType.Email 'EMAIL
                        dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), TextEdit).Text
                    Case SettingType.Memo 'MEMO 
                        ' Memo and password values are read from EditValue rather than Text and
                        ' stored as strings.
                        dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), MemoEdit).EditValue.ToString
                    Case SettingType.FolderName '/ Folder BROWSER
                        dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), ButtonEdit).Text
                    Case SettingType.Password
                        dataSetting.Item(idxRow).S_Value = CType(tempTab.Controls(ctrlName), TextEdit).EditValue.ToString
                End Select
            Next
            ' All rows, including unchanged ones, go back in one call. The success message and
            ' Close run only if that call returns without an exception.
            SettingService.UpdateSetting(dataSetting)

            System.Windows.Forms.MessageBox.Show("Your data has been successfully saved", "Saved", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)

            Me.Close()
        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

End Class
