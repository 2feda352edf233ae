' Edits the OTHER-type settings in a tabbed form. On load it adds one tab per GLOBAL setting
' category, then builds a title label and an editor for each setting on its category's tab,
' stacking them downward. Each tab's Tag holds "x,y" text: an anchor column and a running vertical
' cursor that every placed control reads and advances. Editors are named "Ctrl" plus the setting
' name, so SaveSetting, which fetches the settings again, can find each editor on its tab by name,
' copy its value back and send the whole table to UpdateSetting.
Imports CrystalDecisions.ReportSource
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports System.Security.Cryptography
Imports ValmeLor
Imports System.Data.SqlClient
Imports System.Globalization

Public Class FormGlobalSetting
    ''' <summary>
    ''' Called from the constructor after InitializeComponent, so the designer's controls already
    ''' exist when their captions are set.
    ''' </summary>
    Private Sub ApplyUIText()
        Me.Text = "Other Global Setting"
        Me.LblTitle.Text = "Other Global Setting"
        Me.BtnOK.Text = "Save"
        Me.BtnOK.ToolTip = "Click to save."

    End Sub
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ApplyUIText()

    End Sub

    ''' <summary>
    ''' Reads field Index of a comma-separated string. With the "300,10" tab tag, index 0 gives 300
    ''' and index 1 gives 10. VB's implicit conversion turns the text field into the Integer result,
    ''' so a non-numeric field throws.
    ''' </summary>
    Private Function GetValue(Str As String, Index As Integer) As Integer
        Return Str.Split(",")(Index)
    End Function

    ''' <summary>
    ''' Replaces field Index, then rebuilds the string from only the first two fields, matching the
    ''' two-field tab tag. When a property such as xtraTabPage.Tag is passed ByRef, VB writes the
    ''' new string back to the property after the call.
    ''' </summary>
    Private Sub SetValue(ByRef Str As Object, Index As Integer, Value As Integer)
        Dim ArrStr() As String
        ArrStr = Str.ToString().Split(",")
        ArrStr(Index) = Value
        Str = ArrStr(0) & "," & ArrStr(1)
    End Sub

    Private Sub BrowseHandler(sender As Object, e As System.EventArgs)
        Try
            'Handle the button
            Dim op As New OpenFileDialog
            op.ShowDialog()
            ' A cancelled dialog leaves FileName empty, so the editor keeps its current text.
            If op.FileName <> "" Then
                CType(sender, DevExpress.XtraEditors.ButtonEdit).Text = op.FileName
            End If
        Catch ex As Exception
            ' HandleException returns True when the named policy asks for a rethrow; otherwise the
            ' exception ends here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FolderBrowserHandler(sender As Object, e As System.EventArgs)
        Try
            'Handle the button
            Dim op As New FolderBrowserDialog()
            op.ShowDialog()
            If op.SelectedPath <> "" Then
                ' With the appended backslash, a folder chosen through this button is stored
                ' ending in a separator.
                CType(sender, DevExpress.XtraEditors.ButtonEdit).Text = op.SelectedPath & "\"
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub LoadSettingData()
        Try
            Dim ds As New CalteNia.RS_SettingService.dsCISecurity._SettingDataTable
            ds = CalteNia.URServices.SettingService.GetSettingBySettingType("OTHER")
            For i = 0 To ds.Rows.Count - 1
                ds(i).S_Title = ds(i).S_Title
                ds(i).S_CaptionLine = ds(i).S_CaptionLine
            Next
            ' Extra vertical space for the current row. A memo sets it to its editor height minus
            ' 20, and every other type resets it to 2 before the cursor advances.
            Dim memoHeight As Integer = 0
            Dim tempobj As New System.Windows.Forms.Control
            For i = 0 To ds.Rows.Count - 1
                Dim xtraTabPage As DevExpress.XtraTab.XtraTabPage = CType(TabMain.Controls("TabCategory" & ds(i).S_SC_ID), DevExpress.XtraTab.XtraTabPage)

                Select Case ds(i).S_ST_ID
                    Case SettingType.Text
                        tempobj = New DevExpress.XtraEditors.TextEdit
                        tempobj.Text = ds(i).S_Value
                    Case SettingType.Numeric
                        tempobj = New DevExpress.XtraEditors.TextEdit
                        tempobj.Text = ds(i).S_Value
                        CType(tempobj, DevExpress.XtraEditors.TextEdit).Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
                    Case SettingType.CheckBox
                        tempobj = New DevExpress.XtraEditors.CheckEdit
                        ' VB converts the stored text to Boolean, so the text has to be something
                        ' like True or False.
                        CType(tempobj, DevExpress.XtraEditors.CheckEdit).Checked = ds(i).S_Value
                        tempobj.Text = ""
                    Case SettingType.CalendarDate
                        tempobj = New DevExpress.XtraEditors.DateEdit
                        Try
                            ' SaveSetting writes the date with the same format string, so a value
                            ' that loads here can be saved and loaded again. If parsing fails,
                            ' a message is shown, the editor keeps its default date, and the
                            ' stored text is kept in Tag so SaveSetting leaves it unless edited.
                            CType(tempobj, DevExpress.XtraEditors.DateEdit).DateTime = DateTime.ParseExact(ds(i).S_Value, ValmeLor.MdlGlobal.g_DefaultDateFormatString, New System.Globalization.CultureInfo(ValmeLor.MdlGlobal.g_DefaultLocalization))
                        Catch ex As Exception
                            tempobj.Tag = ds(i).S_Value
                            MessageBox.Show("Error in loading the date format")
                        End Try
                    Case SettingType.FileName
                        tempobj = New DevExpress.XtraEditors.ButtonEdit
                        tempobj.Text = ds(i).S_Value
                        AddHandler CType(tempobj, DevExpress.XtraEditors.ButtonEdit).ButtonClick, AddressOf BrowseHandler
                    Case SettingType.Password
                        tempobj = New DevExpress.XtraEditors.TextEdit
                        tempobj.Text = ds(i).S_Value
                    Case SettingType.Memo
                        tempobj = New DevExpress.XtraEditors.MemoEdit
                        tempobj.Text = ds(i).S_Value
                        memoHeight = tempobj.Height - 20
                    Case SettingType.FolderName
                        tempobj = New DevExpress.XtraEditors.ButtonEdit
                        tempobj.Text = ds(i).S_Value
                        AddHandler CType(tempobj, DevExpress.XtraEditors.ButtonEdit).ButtonClick, AddressOf FolderBrowserHandler
                End Select
                ' An optional caption heading is drawn at the current cursor and pushes the cursor
                ' down 20 pixels before the setting itself.
                If Trim(ds(i).S_CaptionLine) <> "" Then
                    Dim lbl As New Label
                    lbl.Width = 500
                    lbl.Height = 20
                    lbl.AutoSize = False
                    Dim font1 As New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Pixel, 0)
                    lbl.Font = font1
                    lbl.Text = ds(i).S_CaptionLine
                    lbl.Top = GetValue(xtraTabPage.Tag, 1) - 2
                    lbl.Left = 5
                    xtraTabPage.Controls.Add(lbl)
                    SetValue(xtraTabPage.Tag, 1, GetValue(xtraTabPage.Tag, 1) + 20)
                End If
                Dim lblSettingTitle As New Label
                lblSettingTitle.Width = 200
                lblSettingTitle.Height = 20
                lblSettingTitle.AutoSize = False
                lblSettingTitle.Text = ds(i).S_Title
                ' With the tag "300,10", the title label sits at left 25, top 12, and the editor
                ' below at left 225, top 10.
                lblSettingTitle.Left = GetValue(xtraTabPage.Tag, 0) - 275
                lblSettingTitle.Top = GetValue(xtraTabPage.Tag, 1) + 2
                ' A long title wraps and grows taller here, and that height feeds the cursor
                ' advance below.
                resizeLabel(lblSettingTitle)
                lblSettingTitle.SendToBack()
                xtraTabPage.Controls.Add(lblSettingTitle)

                tempobj.Left = GetValue(xtraTabPage.Tag, 0) - 75
                tempobj.Top = GetValue(xtraTabPage.Tag, 1)
                tempobj.Width = 300
                ' This name is the key SaveSetting uses to find the editor again on the same tab.
                tempobj.Name = "Ctrl" & ds(i).S_Name

                'if CurrentCompanyID then just change the value is reflected in global variable CurrentCompanyID
                If ds(i).S_Name = "GlobalID" Then
                    tempobj.Text = g_CurrentCompanyID
                    tempobj.Enabled = False
                End If


                xtraTabPage.Controls.Add(tempobj)

                If ds(i).S_ST_ID <> SettingType.Memo Then memoHeight = 2
                ' Worked example: a non-memo row starting at 10 with a 20-pixel title moves the
                ' cursor to 10 + 8 + 2 + 20 = 40.
                SetValue(xtraTabPage.Tag, 1, GetValue(xtraTabPage.Tag.ToString(), 1) + 8 + memoHeight + lblSettingTitle.Height)
                'Load category caption and put set line 
                If ds(i).S_PutLineAfter = 1 Then
                    ' A one-pixel black rule is drawn just above the cursor, which then moves down
                    ' 3 pixels.
                    Dim lbl As New Label
                    lbl.Width = 500
                    lbl.Height = 1
                    lbl.AutoSize = False
                    lbl.Text = ""
                    lbl.BackColor = Color.Black
                    lbl.Top = GetValue(xtraTabPage.Tag.ToString(), 1) - 2
                    lbl.Left = 5
                    xtraTabPage.Controls.Add(lbl)
                    SetValue(xtraTabPage.Tag, 1, GetValue(xtraTabPage.Tag.ToString(), 1) + 3)
                End If
                ' Once a tab's cursor passes 300, the form grows to the cursor plus 250 if it is
                ' shorter than the cursor plus 225. The form only ever grows here, and the check
                ' uses the tab of the current row.
                If GetValue(xtraTabPage.Tag.ToString(), 1) > 300 Then
                    If Me.Height < GetValue(xtraTabPage.Tag.ToString(), 1) + 225 Then
                        Me.Height = GetValue(xtraTabPage.Tag.ToString(), 1) + 250
                    End If
                End If
            Next

            ' Centring runs after every row is placed, so it uses the final, possibly enlarged,
            ' height.
            Me.Top = ((Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2)
            Me.Left = ((Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub SaveSetting()
        Try
            Dim ds As New CalteNia.RS_SettingService.dsCISecurity._SettingDataTable
            ' The settings are fetched again rather than reused. Each returned row must therefore
            ' still have an editor named Ctrl plus its name on its category tab; otherwise the
            ' lookup yields Nothing and the property access throws into the catch below.
            ds = CalteNia.URServices.SettingService.GetSettingBySettingType("OTHER")
            Dim s As String = ""
            Dim i As Integer = 0
            Dim xtraTabPage As DevExpress.XtraTab.XtraTabPage = Nothing
            For i = 0 To ds.Rows.Count - 1

                s = "Ctrl" & ds(i).S_Name
                xtraTabPage = CType(TabMain.Controls("TabCategory" & ds(i).S_SC_ID), DevExpress.XtraTab.XtraTabPage)

                Select Case ds(i).S_ST_ID
                    Case SettingType.Text
                        ds(i).S_Value = CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.TextEdit).Text
                    Case SettingType.Numeric
                        ds(i).S_Value = CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.TextEdit).Text
                    Case SettingType.CheckBox
                        ds(i).S_Value = CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.CheckEdit).Checked
                    Case SettingType.CalendarDate
                        If CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.DateEdit).Tag Is Nothing OrElse CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.DateEdit).IsModified Then
                            ds(i).S_Value = CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.DateEdit).DateTime.ToString(ValmeLor.MdlGlobal.g_DefaultDateFormatString, New System.Globalization.CultureInfo(ValmeLor.MdlGlobal.g_DefaultLocalization))
                        End If
                    Case SettingType.FileName
                        ds(i).S_Value = CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.ButtonEdit).Text
                    Case SettingType.Password
                        ds(i).S_Value = CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.TextEdit).Text
                    Case SettingType.Memo
                        ds(i).S_Value = CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.MemoEdit).EditValue.ToString
                    Case SettingType.FolderName
                        ds(i).S_Value = CType(xtraTabPage.Controls(s), DevExpress.XtraEditors.ButtonEdit).Text

                End Select
            Next
            ' Every row goes to the service in one call, whether or not its value changed.
            CalteNia.URServices.SettingService.UpdateSetting(ds)

        Catch ex As Exception
            ' The cursor is reset and the exception rethrown, so the caller's policy reports it
            ' once and no success message is shown for a save that did not happen.
            Me.Cursor = Cursors.Default
            Throw
        End Try

    End Sub
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOK.Click
        Try
            ' Saving, the success message and closing happen only after a Yes answer. A failing
            ' save rethrows out of SaveSetting, so the message and Close are skipped and the
            ' policy below handles the exception.
            If MessageBox.Show("Are you sure you want to save?", "Save", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                SaveSetting()
                MessageBox.Show("Your data has been successfully saved", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()


            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    'load setting category
    Private Sub FormGlobalSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim dtSettingCategory As New CalteNia.RS_SettingService.dsCISecurity._SettingCategoryDataTable
            dtSettingCategory = CalteNia.URServices.SettingService.GetSettingCategory


            ' Only GLOBAL categories get tabs. The name "TabCategory" plus SC_ID is the key
            ' LoadSettingData and SaveSetting use to find a setting's tab.
            Dim rowArray() As System.Data.DataRow = dtSettingCategory.Select("SC_Type = 'GLOBAL'")
            For Each row As System.Data.DataRow In rowArray
                Dim xtraTabPage As New DevExpress.XtraTab.XtraTabPage
                xtraTabPage.Text = row.Item("SC_Title")
                xtraTabPage.Name = "TabCategory" & row.Item("SC_ID")
                ' Layout start for the tab: anchor column 300 and vertical cursor 10.
                xtraTabPage.Tag = "300,10"
                TabMain.TabPages.Add(xtraTabPage)
            Next

            ' Runs after every tab has been added, because it places each control by looking up
            ' its tab by name.
            LoadSettingData()


        Catch ex As Exception
            Me.Cursor = Cursors.Default
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub resizeLabel(labelControl As Label)
        Try
            ' The width is fixed and the height unbounded, so the measurement returns the height
            ' the text needs when wrapped at the label's width. Any failure leaves the height as
            ' it was.
            Dim szMax As New Size(labelControl.Width, Integer.MaxValue)
            Dim sz As Size = TextRenderer.MeasureText(labelControl.Text, labelControl.Font, szMax, TextFormatFlags.WordBreak)
            labelControl.Height = sz.Height
        Catch
        End Try
    End Sub

End Class
