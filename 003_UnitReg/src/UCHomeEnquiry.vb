Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
''' Lets a user look at any base table of the database in a grid, either by picking a table and
''' building a filter in the grid's filter editor or by running typed SQL, and exports grid contents
''' or fixed sets of tables to Excel workbooks. A table enquiry takes two steps: BtnEnquiry_Click
''' loads only the table's columns and opens grpQueryText inside the pop-up MultiPForm, then
''' picEditFilterOK_Click turns the filter text kept in filterString into a WHERE clause through
''' splitCriteriaString and convertSQLQuery and loads the top N rows. The two support exports each
''' run a list of queries and write each result to its own worksheet through AddNewSheet,
''' WriteHeader and ConvertDTToArray, then save the workbook and release the Excel COM objects. The
''' handlers share filterString, ErrMsg and the grpQueryText panel, which moves between this control
''' and MultiPForm.
''' </summary>
Public Class UCHomeEnquiry
    ''' <summary>
    ''' One pop-up form is reused for every enquiry; it hosts grpQueryText only while it is open,
    ''' and its FormClosed handler hands the panel back to this control.
    ''' </summary>
    Private MultiPForm As New Form
    ''' <summary>
    ''' Set by ShowQueryFilter to "&lt;ActiveFilterString&gt;---&lt;FilterPanelText&gt;";
    ''' picEditFilterOK_Click uses only the part after "---". It is set at the same time as
    ''' MmeQuery.Text, so a non-empty MmeQuery means this string holds the separator.
    ''' </summary>
    Dim filterString As String = " "
    ''' <summary>
    ''' Shared error text for the enquiry handlers, which read it after each RunSQL call and copy
    ''' any non-empty value into meMsg.
    ''' </summary>
    Dim ErrMsg As String = ""
    Public Sub New()
        InitializeComponent()

        ' Init runs before the handlers below are attached, so its table load, lookup loads and
        ' "ALL" selections happen with none of these handlers in place.
        Call Init()
        ' Add any initialization after the InitializeComponent() call.
        AddHandler MultiPForm.FormClosed, AddressOf multiPForm_Closed
        MultiPForm.StartPosition = FormStartPosition.CenterScreen
        MultiPForm.ShowIcon = False
        MultiPForm.AutoSize = True
        MultiPForm.FormBorderStyle = FormBorderStyle.FixedToolWindow

        ' All three lookups share one set of handlers, which tell them apart by control Name.
        AddHandler cmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler cmbFundCode.Spin, AddressOf CmbControl_Spin

        AddHandler cmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler cmbAgentCode.Spin, AddressOf CmbControl_Spin

        AddHandler cmbAccountCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbAccountCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler cmbAccountCode.Spin, AddressOf CmbControl_Spin

    End Sub
    ''' <summary>
    ''' A WinForms control has only one parent, so adding grpQueryText to Me.Controls takes it off
    ''' the closing form; it is then hidden, moved to (0,200) and sent behind the other controls
    ''' until the next enquiry shows it again.
    ''' </summary>
    Private Sub multiPForm_Closed(sender As Object, e As FormClosedEventArgs)
        Me.Controls.Add(grpQueryText)
        grpQueryText.Visible = False
        grpQueryText.Location = New System.Drawing.Point(0, 200)
        grpQueryText.SendToBack()
    End Sub
    ''' <summary>
    ''' Resets the control: clears the result grid, fills the table picker, sets a 100-row limit,
    ''' sets the date range used by the support-data export and loads the three lookups with "ALL"
    ''' selected.
    ''' </summary>
    Sub Init()
        grpQueryText.Text = "Additional Condition Text | Query Text"
        CeMaxRecord.Value = 100
        GcEnquiry.DataSource = Nothing
        LueTable.Properties.DataSource = Nothing
        Dim L_CALSAVO As New DataTable
        ' Only base tables are listed, sorted by name, so views are not offered in LueTable.
        L_CALSAVO = URServices.UtilitiesService.RunSQL("SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_TYPE = 'BASE TABLE' order by TABLE_NAME", ErrMsg).Tables(0)
        With LueTable.Properties
            .ValueMember = "TABLE_NAME"
            .DisplayMember = "TABLE_NAME"
            .DataSource = L_CALSAVO
        End With
        ' ErrMsg is still empty here unless this load set it, so the message shows either the
        ' success text or the load error.
        If ErrMsg = "" Then
            meMsg.Text = "System loaded all Table into TableDropBox." & vbNewLine & "User may select table or insert SQL Script to process."
        Else
            meMsg.Text = ErrMsg
        End If
        deStartDate.DateTime = URServices.UtilitiesService.GetBizDate(-1)
        deEndDate.DateTime = URServices.UtilitiesService.GetBizDate(0)
        LoadCmb(cmbFundCode)
        LoadCmb(cmbAgentCode)
        LoadCmb(cmbAccountCode)

        ' "ALL" is the value ExportSupportData replaces with the "%%" wildcard, so by default the
        ' export is filtered only by date.
        cmbAccountCode.SetMyValue("ALL")
        cmbFundCode.SetMyValue("ALL")
        cmbAgentCode.SetMyValue("ALL")
    End Sub
    ''' <summary>
    ''' Chooses the QuickCMBLoad source key from the control's Name and passes v_sKey, which is the
    ''' typed text when called from ProcessNewValue and empty otherwise. A name not in the list
    ''' loads nothing.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "cmbFundCode"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
                Case "cmbAgentCode"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
                Case "cmbAccountCode"
                    QuickCMBLoad("ACCOUNTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
                Case "cmbFundTo"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
            End Select

            Exit Sub
        Catch ex As Exception
            ' With the Enterprise Library exception block, HandleException returns True when the
            ' "PresentationPolicy" wants a rethrow; otherwise the exception ends here after the
            ' policy handles it.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#Region "CRITERIA"
    ''' <summary>
    ''' The Redo button reloads the whole list and opens the drop-down. The Delete button opens the
    ''' matching FormCALSAVO dialog modally and disposes it once closed; the list is not reloaded
    ''' afterwards, so the user presses Redo to see changes.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Redo Then
                LoadCmb(sender)
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
                Select Case sender.Name
                    Case "cmbFundCode"
                        Dim obj As New FormCALSAVOFund
                        obj.ShowDialog()
                        obj.Dispose()
                    Case "cmbAgentCode"
                        Dim obj As New FormCALSAVOAgent
                        obj.ShowDialog()
                        obj.Dispose()
                    Case "cmbAccountCode"
                        Dim obj As New FormCALSAVOAccount
                        obj.ShowDialog()
                        obj.Dispose()
                End Select
            End If
            Exit Sub
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' When typed text is not in the list, the lookup is reloaded with that text as the key and the
    ''' drop-down opened, so the user picks from the matching rows.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            If sender.Text IsNot Nothing Then
                LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If
            Exit Sub
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Marks every spin as handled, so arrow keys or the mouse wheel never step the lookup to
    ''' another value.
    ''' </summary>
    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        Try
            e.Handled = True
            Exit Sub
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Step one of a table enquiry: clears old results and filter state, loads only the table's
    ''' columns, then blocks in MultiPForm.ShowDialog until the OK picture or the user closes the
    ''' pop-up.
    ''' </summary>
    Private Sub BtnEnquiry_Click(sender As System.Object, e As System.EventArgs) Handles BtnEnquiry.Click
        Try
            ' The old filter, filterString and MmeQuery are cleared so criteria from the previous
            ' table cannot reach the next WHERE clause.
            GcEnquiry.DataSource = Nothing
            GridView1.ActiveFilterString = ""
            filterString = ""
            MmeQuery.Text = ""
            GvEnquiry.Columns.Clear()
            If LueTable.EditValue IsNot Nothing Then
                ' Both EditValue and Text are checked because Text is what gets joined into the
                ' SQL.
                If LueTable.Text <> "" Then
                    Dim S As New DataSet
                    ' "WHERE 1=0" matches no row, so for a table T the call returns T's column
                    ' layout with zero rows, enough for the filter editor to list the fields.
                    S = URServices.UtilitiesService.RunSQL("SELECT * FROM " & LueTable.Text & " WHERE 1=0", ErrMsg)
                    If ErrMsg <> "" Then
                        meMsg.Text = ErrMsg
                    End If
                    GcEnquiry.DataSource = S.Tables(0)
                    ' GridView1's columns are cleared before tempGrid is rebound so the columns
                    ' are rebuilt from the new table.
                    GridView1.Columns.Clear()
                    tempGrid.DataSource = S.Tables(0)
                    ' Captions are set to the raw field names so the filter editor and its panel
                    ' text show the field names that convertSQLQuery copies into the SQL.
                    For Each col In GridView1.Columns
                        col.Caption = col.FieldName
                    Next
                    ' Adding the panel to MultiPForm takes it off this control until
                    ' multiPForm_Closed adds it back.
                    MultiPForm.Controls.Add(grpQueryText)
                    grpQueryText.Enabled = True
                    rbGrid.Checked = True
                    grpQueryText.Visible = True
                    grpQueryText.Location = New System.Drawing.Point(0, 0)
                    MultiPForm.Size = New Size(384, 169)
                    MultiPForm.Text = "Additional Condition Text | Query Text"

                    MultiPForm.ShowDialog()
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            If ErrMsg <> "" Then
                meMsg.Text = ErrMsg
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Exports the current contents of GcEnquiry to the chosen file; cancelling the dialog leaves
    ''' FileName empty and nothing is written.
    ''' </summary>
    Private Sub BtnExcel_Click(sender As System.Object, e As System.EventArgs) Handles BtnExcel.Click
        Try

            Dim obj As SaveFileDialog = New SaveFileDialog
            obj.Filter = "Excel file|*.xls"
            obj.ShowDialog()
            If obj.FileName <> "" Then
                GcEnquiry.ExportToXls(obj.FileName)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Opens the filter editor for the columns loaded by BtnEnquiry_Click.
    ''' </summary>
    Private Sub picEditFilter_Click(sender As Object, e As EventArgs) Handles picEditFilter.Click
        Try
            ShowQueryFilter()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Step two of a table enquiry. With CeMaxRecord 100 and table T the query starts "SELECT TOP
    ''' 100 * FROM T"; a WHERE clause is added only when the filter editor produced a filter.
    ''' </summary>
    Private Sub picEditFilterOK_Click(sender As Object, e As EventArgs) Handles picEditFilterOK.Click
        Try
            Dim sTemp As String = "SELECT TOP " & CeMaxRecord.Value & " * FROM " & LueTable.Text
            If MmeQuery.Text <> "" Then
                ' Element 1 of the split is the filter panel text, the format convertSQLQuery
                ' parses; element 0, the ActiveFilterString, is not used here.
                sTemp = sTemp & " WHERE " & convertSQLQuery(splitCriteriaString(1))
            End If
            Dim S As New DataSet
            S = URServices.UtilitiesService.RunSQL(sTemp, ErrMsg)
            If ErrMsg <> "" Then
                meMsg.Text = ErrMsg
            End If
            GcEnquiry.DataSource = S.Tables(0)
            GvEnquiry.BestFitColumns()
            ' Closing the pop-up ends ShowDialog in BtnEnquiry_Click and raises multiPForm_Closed,
            ' which returns the panel.
            MultiPForm.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
            If ErrMsg <> "" Then
                meMsg.Text = ErrMsg
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Runs the typed SQL as is after clearing the previous results and filter state; an empty box
    ''' clears the grid and runs nothing.
    ''' </summary>
    Private Sub btnSQLEnquiry_Click(sender As Object, e As EventArgs) Handles btnSQLEnquiry.Click
        Try
            GcEnquiry.DataSource = Nothing
            GridView1.ActiveFilterString = ""
            filterString = ""
            MmeQuery.Text = ""
            GvEnquiry.Columns.Clear()
            If meSQL.Text <> "" Then
                Dim S As New DataSet
                S = URServices.UtilitiesService.RunSQL(meSQL.Text, ErrMsg)
                If ErrMsg <> "" Then
                    meMsg.Text = ErrMsg
                End If
                GcEnquiry.DataSource = S.Tables(0)
            End If
        Catch ex As Exception

            ' Unlike the other handlers, any exception here becomes a fixed message box and is not
            ' passed to the exception policy.
            MessageBox.Show("SQL script incorrect.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If ErrMsg <> "" Then
                meMsg.Text = ErrMsg
            End If
        End Try
    End Sub
#End Region
#Region "Filter and Query Formation"
    ''' <summary>
    ''' Does nothing while GridView1 has no columns, i.e. before a table is loaded. The filter
    ''' editor is modal, so the filter strings read after it already hold the user's edits.
    ''' </summary>
    Private Sub ShowQueryFilter()
        Try
            If GridView1.Columns.Count = 0 Then
                Exit Sub
            End If
            GridView1.ShowFilterEditor(GridView1.Columns(0))
            MmeQuery.Text = GridView1.ActiveFilterString
            ' "---" joins the two forms of the filter; splitCriteriaString separates them again.
            filterString = GridView1.ActiveFilterString & "---" & GridView1.FilterPanelText
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Splits filterString on "---"; "X---Y" gives {"X", "Y"}. A string without the separator gives
    ''' one element, so reading index 1 would throw.
    ''' </summary>
    Public Function splitCriteriaString() As ArrayList
        Dim tempAList As New ArrayList
        tempAList.AddRange(filterString.Split(New String() {"---"}, StringSplitOptions.None))
        Return tempAList
    End Function

    ''' <summary>
    ''' Rewrites filter panel text into SQL. It splits on " And " if that occurs, otherwise on " Or
    ''' ", so a filter with both keeps its " Or " parts whole inside And pieces. Each piece after
    ''' the first gets its connector put back in front. All operator tests below are case-sensitive
    ''' substring checks on the whole piece, column name and value included.
    ''' </summary>
    Private Function convertSQLQuery(strQueryMain As String) As String
        Dim strTemp As String = ""
        Dim AllListItems As New ArrayList
        Dim iSQLCriteriaType As Integer 'To indicate the current condition to add into bigger sql. =1 Ada And, =2 Ada Or, =3 contoh single tajuk Like
        If strQueryMain.Contains(" And ") Then
            AllListItems.AddRange(strQueryMain.Split(New String() {" And "}, StringSplitOptions.None))
            For i = 1 To AllListItems.Count - 1 Step 1
                AllListItems(i) = " And " + AllListItems(i)
            Next
        ElseIf strQueryMain.Contains(" Or ") Then
            AllListItems.AddRange(strQueryMain.Split(New String() {" Or "}, StringSplitOptions.None))
            For i = 1 To AllListItems.Count - 1 Step 1
                AllListItems(i) = " Or " + AllListItems(i)
            Next
        Else
            AllListItems.Add(strQueryMain)
        End If
        ' Example: "[A] = 1 And [B] Is null" splits into "[A] = 1" and " And [B] Is null"; the
        ' first is appended as " [A] = 1", the second is rewritten to "[B] IS NULL" and appended
        ' after " And ", giving " [A] = 1 And [B] IS NULL".
        Dim strSQL As String = "" 'Ruang SQL Final
        For i = 0 To AllListItems.Count - 1 Step 1
            ' The first piece has no connector and is always type 3; later pieces are type 1 or 2
            ' from the prefix added above.
            If AllListItems(i).ToString.Contains(" And ") Then
                iSQLCriteriaType = 1
            ElseIf AllListItems(i).ToString.Contains(" Or ") Then
                iSQLCriteriaType = 2
            Else
                iSQLCriteriaType = 3
            End If

            ' Drops one trailing space so the length-based cuts below end at the closing quote or
            ' bracket.
            If AllListItems(i).EndsWith(" ") Then
                AllListItems(i) = AllListItems(i).ToString.Substring(0, AllListItems(i).ToString.Length - 1)
            End If
            ' Turns "Between(a, b)" into SQL form: "[Amount] Between(1, 5)" gives s1 "1, 5", s2 "1
            ' ", s3 " 5" and the piece "[Amount] Between 1  And  5".
            If AllListItems(i).Contains("Between") Then
                Dim s1 As String = AllListItems(i).Substring(AllListItems(i).IndexOf("(") + 1, (AllListItems(i).IndexOf(")") - (AllListItems(i).IndexOf("(") + 1)))
                Dim s2 As String = s1.Substring(0, s1.IndexOf(",")) + " "
                Dim s3 As String = s1.Substring(s1.IndexOf(",") + 1)
                AllListItems(i) = AllListItems(i).Substring(0, AllListItems(i).IndexOf("(")) + " " + s2 + " And " + s3
            End If
            If AllListItems(i).Contains("Not") And AllListItems(i).Contains("Between") Then
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " Not " + AllListItems(i).Substring(AllListItems(i).IndexOf("]") + 1)
            End If
            'CONTAINS OPERATOR
            If AllListItems(i).Contains("Contains") And Not AllListItems(i).Contains("Not") Then
                ' Keeps the bracketed column and the text between the first quote and the one
                ' before ")": "[Name] Contains('ab')" becomes "[Name] Like '%ab%'". The connector
                ' prefix is dropped here and added back by iSQLCriteriaType below. Because "Like"
                ' is written in mixed case, the Like test further down rewrites it again to
                ' "'%%ab%%'", which matches the same rows.
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " Like '%" + AllListItems(i).Substring(AllListItems(i).IndexOf("'") + 1, AllListItems(i).IndexOf(")") - AllListItems(i).IndexOf("'") - 2) + "%'"
            End If
            If AllListItems(i).Contains("Contains") And AllListItems(i).Contains("Not") Then
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " NOT LIKE '%" + AllListItems(i).Substring(AllListItems(i).IndexOf("'") + 1, AllListItems(i).IndexOf(")") - AllListItems(i).IndexOf("'") - 2) + "%'"
            End If
            'STARTS WITH
            If AllListItems(i).Contains("Starts with") Then
                ' Wildcard only at the end. The upper-case "LIKE" written here is not matched
                ' again by the case-sensitive "Like" tests below.
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " LIKE '" + AllListItems(i).Substring(AllListItems(i).IndexOf("'") + 1, AllListItems(i).IndexOf(")") - AllListItems(i).IndexOf("'") - 2) + "%'"
            End If
            'ENDS WITH
            If AllListItems(i).Contains("Ends with") Then
                ' Wildcard only at the front, e.g. "[Name] Ends with('ab')" becomes "[Name] LIKE
                ' '%ab'".
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " LIKE '%" + AllListItems(i).Substring(AllListItems(i).IndexOf("'") + 1, AllListItems(i).IndexOf(")") - AllListItems(i).IndexOf("'") - 2) + "'"
            End If
            'LIKE OPERATOR
            If AllListItems(i).Contains("Like") And Not AllListItems(i).Contains("Not") Then
                ' Here the value runs from after the first quote to the last character but one, so
                ' "[Name] Like 'ab'" becomes "[Name] LIKE '%ab%'".
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " LIKE '%" + AllListItems(i).Substring(AllListItems(i).IndexOf("'") + 1, AllListItems(i).Length - AllListItems(i).IndexOf("'") - 2) + "%'"
            End If
            If AllListItems(i).Contains("Like") And AllListItems(i).Contains("Not") Then
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " NOT LIKE '%" + AllListItems(i).Substring(AllListItems(i).IndexOf("'") + 1, AllListItems(i).Length - AllListItems(i).IndexOf("'") - 2) + "%'"
            End If
            'IS NULL OPERATOR
            If AllListItems(i).Contains("null") And Not AllListItems(i).Contains("Not") Then
                ' Anything after the column name is replaced, so "[B] Is null" becomes "[B] IS
                ' NULL".
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " IS NULL"
            End If
            'IS NOT NULL OPERATOR
            If AllListItems(i).Contains("Not") And AllListItems(i).Contains("null") Then
                AllListItems(i) = AllListItems(i).Substring(AllListItems(i).IndexOf("["), AllListItems(i).IndexOf("]") - AllListItems(i).IndexOf("[") + 1) + " IS NOT NULL"
            End If
            ' A piece that still has its own " And " or " Or " text (an untouched comparison or a
            ' rewritten Between) is appended with a space only, so the connector is not doubled; a
            ' piece rewritten from "[" onward has lost it and gets it back from iSQLCriteriaType.
            If AllListItems(i).ToString.Contains(" Or ") Or AllListItems(i).ToString.Contains(" And ") Then
                iSQLCriteriaType = 3
            End If
            If iSQLCriteriaType = 1 Then
                strSQL = strSQL & " And " & AllListItems(i)
            ElseIf iSQLCriteriaType = 2 Then
                strSQL = strSQL & " Or " & AllListItems(i)
            ElseIf iSQLCriteriaType = 3 Then
                strSQL = strSQL & " " & AllListItems(i)
            End If
        Next
        ' The result starts with a space because the first piece is type 3; the caller puts it
        ' straight after " WHERE ".
        Return strSQL
    End Function
#End Region
    ''' <summary>
    ''' All three lookups need a value and non-empty text; "ALL" counts as a selection.
    ''' </summary>
    Private Sub btnSupportData_Click(sender As Object, e As EventArgs) Handles btnSupportData.Click
        If Not ((cmbFundCode.EditValue = Nothing) OrElse (cmbAgentCode.EditValue = Nothing) OrElse (cmbAccountCode.EditValue = Nothing)) AndAlso cmbFundCode.Text <> "" AndAlso cmbAgentCode.Text <> "" AndAlso cmbAccountCode.Text <> "" Then
            ExportSupportData()
        Else
            MessageBox.Show("Please select FundCode and AccountCode and AgentCode first.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    ''' <summary>
    ''' Excel is started before the Try so the block after the Try can quit it on every path,
    ''' including a cancelled save dialog. Ten queries are run, each written to its own worksheet,
    ''' and the workbook is saved to the chosen file.
    ''' </summary>
    Private Sub ExportSupportData()
        Dim Excel As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application
        Try
            Dim L_sFileName As String = Nothing
            Dim obj As SaveFileDialog = New SaveFileDialog
            obj.Filter = "Excel file|*.xls"
            obj.ShowDialog()
            If obj.FileName <> "" Then
                L_sFileName = obj.FileName
                meMsg.Text = ""
                ' The invariant culture keeps English month abbreviations, e.g. "05-Mar-2024"
                ' style text, whatever the user's regional settings.
                Dim L_StartDate = deStartDate.DateTime.ToString("dd-MMM-yyyy", System.Globalization.CultureInfo.InvariantCulture)
                Dim L_EndDate = deEndDate.DateTime.ToString("dd-MMM-yyyy", System.Globalization.CultureInfo.InvariantCulture)
                ' "ALL" becomes "%%", which with LIKE matches any non-null code; a chosen code has
                ' its quotes doubled so it stays inside the SQL string literal.
                Dim L_FundCode As String = If(cmbFundCode.Text = "ALL", "%%", cmbFundCode.Text.Replace("'", "''"))
                Dim L_AccountCode As String = If(cmbAccountCode.Text = "ALL", "%%", cmbAccountCode.Text.Replace("'", "''"))
                Dim L_AgentCode As String = If(cmbAgentCode.Text = "ALL", "%%", cmbAgentCode.Text.Replace("'", "''"))

                ' Both date bounds are inclusive. Each table filters on its own date column and on
                ' whichever of the fund, account and agent columns it has.
                Dim Q_UnitTrn As String = "SELECT * FROM UnitTrn where AccDate >= '" & L_StartDate & "' and AccDate <= '" & L_EndDate & "' and qFundCode like '" & L_FundCode & "' and qAccountCode like '" & L_AccountCode & "' and qAgentCode like '" & L_AgentCode & "'"
                Dim Q_UnitPricesTrn As String = "SELECT * FROM UnitPricesTrn where ValueDate >= '" & L_StartDate & "' and ValueDate <= '" & L_EndDate & "' and qFundCode like '" & L_FundCode & "'"
                Dim Q_IncomeDistEvent As String = "SELECT * FROM IncomeDistributionEvent where ExDate >= '" & L_StartDate & "' and ExDate <= '" & L_EndDate & "' and qFundCode like '" & L_FundCode & "'"
                Dim Q_UnitOrder As String = "SELECT * FROM UnitOrder where TradeDate >= '" & L_StartDate & "' and TradeDate <= '" & L_EndDate & "' and qFundCode like '" & L_FundCode & "' and qAccountCode like '" & L_AccountCode & "' and qAgentCode like '" & L_AgentCode & "'"
                Dim Q_SwitchPad As String = "SELECT * FROM SwitchPadWrk where AccDate >= '" & L_StartDate & "' and AccDate <= '" & L_EndDate & "' and qFundFrom like '" & L_FundCode & "' and qAccountCode like '" & L_AccountCode & "' and qAgentCode like '" & L_AgentCode & "'"
                Dim Q_TransferPad As String = "SELECT * FROM TransferPad where AccDate >= '" & L_StartDate & "' and AccDate <= '" & L_EndDate & "' and qFundCode like '" & L_FundCode & "' and AccountFrom like '" & L_AccountCode & "' and AgentFrom like '" & L_AgentCode & "'"
                Dim Q_AccountByFundHst As String = "SELECT * FROM AccountByFundHst where qHistoryDate >= '" & L_StartDate & "' and qHistoryDate <= '" & L_EndDate & "' and qFundCode like '" & L_FundCode & "' and qAccountCode like '" & L_AccountCode & "' and qAgentCode like '" & L_AgentCode & "'"
                Dim Q_AgentAUMHst As String = "SELECT * FROM AgentAUMHst where HistoryDate >= '" & L_StartDate & "' and HistoryDate <= '" & L_EndDate & "' and qFundCode like '" & L_FundCode & "' and qAccountCode like '" & L_AccountCode & "' and qAgentCode like '" & L_AgentCode & "'"
                Dim Q_AgentTrailerHst As String = "SELECT * FROM AgentTrailerHst where CloseDate >= '" & L_StartDate & "' and CloseDate <= '" & L_EndDate & "' and qFundCode like '" & L_FundCode & "' and qAccountCode like '" & L_AccountCode & "' and qAgentCode like '" & L_AgentCode & "'"
                ' The override history is filtered by agent and date only.
                Dim Q_AgentOverrideHst As String = "SELECT * FROM AgentOverrideHistory where CloseDate >= '" & L_StartDate & "' and CloseDate <= '" & L_EndDate & "' and qAgentCode like '" & L_AgentCode & "'"

                Dim TempDataSet As New DataSet
                Dim TempDataTable As New DataTable
                ' This local ErrMsg hides the shared field, so export errors never change what the
                ' enquiry handlers read.
                Dim ErrMsg As String = ""
                Dim Workbook As Microsoft.Office.Interop.Excel.Workbook
                Dim missing As Object = System.Reflection.Missing.Value
                With Excel
                    ' The new workbook starts with one sheet, which the first AddNewSheet call
                    ' (False) renames and fills instead of adding another.
                    .SheetsInNewWorkbook = 1
                    Workbook = .Workbooks.Add(missing)
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_UnitOrder, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, False, "Order Pad", 1)
                    ' Each error is appended to meMsg on its own line and reset so the next
                    ' query's check does not report it again.
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_SwitchPad, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    ' Sheets.Add inserts the new sheet before the active one and makes it active,
                    ' so the tabs end up in reverse order of these calls, with "Unit Trn" first
                    ' and "Order Pad" last.
                    AddNewSheet(Excel, TempDataTable, True, "Switch Pad", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_TransferPad, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Transfer Pad", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_IncomeDistEvent, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Dist Event", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_AgentTrailerHst, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Agent Trailer", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_AgentOverrideHst, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Agent Override", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_UnitPricesTrn, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Unit Prices", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_AccountByFundHst, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Acc By Fund", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_AgentAUMHst, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Agent AUM", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_UnitTrn, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Unit Trn", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    ' The Excel window is made visible but minimized and handed to the user while
                    ' the workbook is saved.
                    .Caption = "OneRegistry Support Data"
                    .Visible = True
                    .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMinimized
                    .UserControl = True
                End With
                If Not L_sFileName Is Nothing Then
                    If L_sFileName.Trim() <> "" Then
                        ' With alerts off, SaveAs replaces an existing file without asking.
                        Workbook.Application.DisplayAlerts = False
                        Workbook.SaveAs(L_sFileName, Microsoft.Office.Interop.Excel.XlFileFormat.xlWorkbookNormal, missing, missing, missing, missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlExclusive, missing, missing, missing, missing, missing)
                    End If
                End If
                ' The save has already happened, so closing with True changes nothing on disk.
                Workbook.Close(True, missing, missing)
                releaseObject(Workbook)
                Excel.Quit()
                releaseObject(Excel)
                ' Clearing the variable makes the block after the Try skip a second Quit and
                ' release on success.
                Excel = Nothing
                MessageBox.Show("Support Data File is successfully saved: " + L_sFileName, "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' With alerts off, the Quit below closes Excel without asking to save the unfinished
            ' workbook.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            If Excel IsNot Nothing Then Excel.DisplayAlerts = False
        End Try
        ' Reached after an error or a cancelled dialog, when Excel is still set, so the Excel
        ' process started at the top is closed.
        If Excel IsNot Nothing Then
            Excel.Quit()
            releaseObject(Excel)
        End If
    End Sub
    Private Sub btnSupportStatic_Click(sender As Object, e As EventArgs) Handles btnSupportStatic.Click
        ExportSupportStatic()
    End Sub
    ''' <summary>
    ''' Same pipeline as ExportSupportData, but with seven unfiltered queries, so no lookup or date
    ''' selection is needed first.
    ''' </summary>
    Private Sub ExportSupportStatic()
        Dim Excel As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application
        Try
            Dim L_sFileName As String = Nothing
            Dim obj As SaveFileDialog = New SaveFileDialog
            obj.Filter = "Excel file|*.xls"
            obj.ShowDialog()
            If obj.FileName <> "" Then
                L_sFileName = obj.FileName
                meMsg.Text = ""
                Dim Q_Company As String = "SELECT * FROM aaAAACompanyCalsavo"
                Dim Q_Fund As String = "SELECT * FROM FundCalsavo"
                Dim Q_ACC As String = "SELECT * FROM AccountCalsavo"
                ' The client sheet takes an explicit column list instead of every column of
                ' ClientCalsavo.
                Dim Q_Client As String = "SELECT qClientCode,qJalraNexype,Salutation,Surname,Firstname,OtherName,Gender,MaritalStatus,Race,Nationality,DateOfBirth,Religion,AnnualIncome,SourceOfIncome,ICNumber,Occupation,Tel,Mobile,Email,Address,PostCode,City,State,Country,MailingAddress,MPostCode,MCity,MState,MCountry,SecondIdentifierID,SecondIdentifierMaturityDT,ComRegNo,CorporateName,NatureOfBusiness,Department,InceptionDate,CorporateStatus,CorporateIncomeSource,IncomeTaxNumber,ClientStatus,AutoEmail,qEmailSettingID,EPFIslamic,EPFIslamicEffectiveDate,RelatedOrNot,TContactPerson,TDesignation,TICNumber,TTel,TMobile,TEmail,TSecContactPerson,TSecDesignation,TSecICNumber,TSecTel,TSecMobile,TSecEmail,LastKeyInBy,LastKeyInDate,LastApprovedBy,LastApprovedDate FROM ClientCalsavo"
                Dim Q_Agent As String = "SELECT * FROM AgentCalsavo"
                Dim Q_Agency As String = "SELECT * FROM AgencyCalsavo"
                Dim Q_Bank As String = "SELECT * FROM BankAccountCalsavo"

                Dim TempDataSet As New DataSet
                Dim TempDataTable As New DataTable
                Dim ErrMsg As String = ""
                Dim Workbook As Microsoft.Office.Interop.Excel.Workbook
                Dim missing As Object = System.Reflection.Missing.Value
                With Excel
                    .SheetsInNewWorkbook = 1
                    Workbook = .Workbooks.Add(missing)
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_Company, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    ' The first sheet is renamed in place; every later call adds a sheet before
                    ' it.
                    AddNewSheet(Excel, TempDataTable, False, "Company", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_Fund, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Fund", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_ACC, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Account", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()

                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_Client, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Client", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_Agent, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Agent", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_Agency, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Agency", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    TempDataSet.Tables.Clear()
                    TempDataSet = URServices.UtilitiesService.RunSQL(Q_Bank, ErrMsg)
                    TempDataTable = Nothing
                    TempDataTable = TempDataSet.Tables(0)
                    AddNewSheet(Excel, TempDataTable, True, "Bank Acc", 1)
                    If ErrMsg <> "" Then
                        meMsg.Text = meMsg.Text + vbNewLine + ErrMsg
                        ErrMsg = ""
                    End If
                    .Caption = "OneRegistry Support Static"
                    .Visible = True
                    .WindowState = Microsoft.Office.Interop.Excel.XlWindowState.xlMinimized
                    .UserControl = True
                End With
                If Not L_sFileName Is Nothing Then
                    If L_sFileName.Trim() <> "" Then
                        Workbook.Application.DisplayAlerts = False
                        Workbook.SaveAs(L_sFileName, Microsoft.Office.Interop.Excel.XlFileFormat.xlWorkbookNormal, missing, missing, missing, missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlExclusive, missing, missing, missing, missing, missing)
                    End If
                End If
                Workbook.Close(True, missing, missing)
                releaseObject(Workbook)
                Excel.Quit()
                releaseObject(Excel)
                Excel = Nothing
                MessageBox.Show("Support Static File is successfully saved: " + L_sFileName, "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            If Excel IsNot Nothing Then Excel.DisplayAlerts = False
        End Try
        If Excel IsNot Nothing Then
            Excel.Quit()
            releaseObject(Excel)
        End If
    End Sub
    ''' <summary>
    ''' Marshal.ReleaseComObject drops this runtime wrapper's reference to the COM object. Setting
    ''' obj to Nothing only clears the ByVal copy, which is why callers clear their own variables.
    ''' GC.Collect in Finally runs whether or not the release throws.
    ''' </summary>
    Public Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
    ''' <summary>
    ''' Writes one DataTable to a sheet: optionally adds a sheet, renames the active sheet, writes
    ''' headers at v_iHeaderRow and puts every row below them in one range assignment instead of
    ''' cell by cell.
    ''' </summary>
    Sub AddNewSheet(ByVal Excel As Microsoft.Office.Interop.Excel.Application, ByVal v_Dt As DataTable, ByVal v_bAddNewSheet As Boolean, ByVal v_sSheetName As String, ByVal v_iHeaderRow As Integer)
        If v_bAddNewSheet Then
            Excel.Sheets.Add()
        End If
        Excel.ActiveSheet.Name = v_sSheetName
        WriteHeader(Excel.ActiveSheet, v_Dt, v_iHeaderRow)

        Dim L_Cell As Microsoft.Office.Interop.Excel.Range
        ' "+" binds tighter than "&", so header row 1 gives "A" & 2, i.e. "A2".
        L_Cell = Excel.Range("A" & v_iHeaderRow + 1)
        ' A non-zero row count counts as True; an empty table leaves the range as the single cell
        ' below the header.
        If v_Dt.Rows.Count Then
            L_Cell = L_Cell.Resize(v_Dt.Rows.Count, v_Dt.Columns.Count)
        End If
        L_Cell.Value = ConvertDTToArray(v_Dt)

        ' Columns.AutoFit is called on the application, so it acts on the active sheet, the one
        ' just filled.
        Excel.Columns.AutoFit()
    End Sub
    ''' <summary>
    ''' Copies the table into a zero-based 2-D array sized rows by columns, e.g. 3 rows and 2
    ''' columns give Object(2, 1). DBNull values are written as empty strings.
    ''' </summary>
    Function ConvertDTToArray(ByVal v_DT As DataTable) As Object(,)
        Dim iRow As Integer
        Dim iCol As Integer
        Dim L_Array(v_DT.Rows.Count - 1, v_DT.Columns.Count - 1) As Object
        For iRow = 0 To v_DT.Rows.Count - 1
            For iCol = 0 To v_DT.Columns.Count - 1
                If IsDBNull(v_DT(iRow)(iCol)) Then
                    L_Array(iRow, iCol) = ""
                Else
                    L_Array(iRow, iCol) = v_DT(iRow)(iCol)
                End If
            Next iCol
        Next iRow
        Return L_Array
    End Function
    ''' <summary>
    ''' Writes column names across v_iHeaderRow from v_iStartCol and formats each whole sheet column
    ''' from the column's .NET type name in upper case; types not listed, such as String or Int64,
    ''' keep Excel's default format.
    ''' </summary>
    Public Sub WriteHeader(ByVal v_Obj As Object, ByVal v_DT As DataTable, Optional ByVal v_iHeaderRow As Integer = 1, Optional ByVal v_iStartCol As Integer = 1)
        Dim iCol As Integer
        Dim sColChar As String

        For iCol = 0 To v_DT.Columns.Count - 1
            v_Obj.Cells(v_iHeaderRow, v_iStartCol + iCol).Value = v_DT.Columns(iCol).ColumnName
            ' Excel column letters are needed for the whole-column range "C:C".
            sColChar = GetCharCol(iCol + 1, v_Obj)
            With v_Obj
                Select Case UCase(v_DT.Columns(iCol).DataType.Name)
                    Case "DATETIME"
                        .Range(sColChar & ":" & sColChar).NumberFormat = GetFormatString("DATE")
                    Case "DOUBLE", "DECIMAL"
                        .Range(sColChar & ":" & sColChar).NumberFormat = GetFormatString("MONEY")
                    Case "FLOAT"
                        .Range(sColChar & ":" & sColChar).NumberFormat = GetFormatString("RATE")
                    Case "INT16", "INT32", "INTEGER"
                        ' "CUST" with 0 decimals gives whole-number formatting for Int16 and Int32
                        ' columns.
                        .Range(sColChar & ":" & sColChar).NumberFormat = GetFormatString("CUST", 0)
                End Select
            End With
        Next
        ' Makes the whole header row bold once all names are written.
        v_Obj.Range(v_iHeaderRow & ":" & v_iHeaderRow).EntireRow.Font.Bold = True
    End Sub
    ''' <summary>
    ''' Returns an Excel number format with positive, negative and zero sections: negatives in red
    ''' brackets, zero as "-". Only "CUST" uses v_iNoDec; an unknown type returns "".
    ''' </summary>
    Function GetFormatString(ByVal v_sType As String, Optional ByVal v_iNoDec As Integer = 2) As String
        Dim v_sFormat As String = ""
        Dim sDec As String = ""
        Dim dDec As Double = 0

        ' For 2 decimals dDec is 100, and Mid from position 2 gives "00", so sDec is ".00"; for 0
        ' decimals dDec is 1, not above 1, so sDec stays "" and no decimal point is written.
        dDec = 10 ^ v_iNoDec
        If dDec > 1 Then sDec = "." + Mid(CInt(dDec).ToString, 2)

        Select Case UCase(v_sType)
            Case "MONEY"
                v_sFormat = "##,###,##0.00############;[Red](##,###,##.00############);-"
            Case "RATE", "FLOAT"
                v_sFormat = "##,###,##0.000000;[Red](##,###,##.000000);-"
            Case "PRICE"
                v_sFormat = "##,###,##0.0000;[Red](##,###,##.0000);-"
            Case "CUST"
                v_sFormat = "##,###,##0" & sDec & ";[Red](##,###,##0" & sDec & ");-"
            Case "DATE"
                v_sFormat = "dd-MMM-yyyy"
        End Select
        Return v_sFormat
    End Function
    ''' <summary>
    ''' Reads the A1 address of row 1 in that column and keeps the part between the first two "$":
    ''' column 3 gives "$C$1", split to {"", "C", "1"}, so "C"; column 28 gives "AB".
    ''' </summary>
    Function GetCharCol(ByVal v_iCol As Integer, ByVal v_WorkSheet As Object) As String
        Dim sStr As String

        sStr = v_WorkSheet.Cells(1, v_iCol).address.ToString
        Return Split(sStr, "$")(1)
    End Function
End Class
