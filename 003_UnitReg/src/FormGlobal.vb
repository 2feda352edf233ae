' Edits one global settings record keyed by company code, in one of two modes chosen by m_Code:
' empty for a new record, or set through setCode for an existing one. On load, an existing record
' is read from the utilities service into the controls. On save, AssignValue copies the controls
' into a new or fetched row, the row is sent back through the service, and the form closes. Four
' lookup boxes share one pair of handlers that dispatch to LoadCmb by control Name. Every handler
' passes its exceptions to PresentationPolicy and rethrows only when the policy asks.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Public Class FormGlobal
    ''' <summary>
    ''' Empty means a new record is being entered; any other value is the code of the record being
    ''' edited, and Load, BtnSave_Click and AssignValue all branch on it.
    ''' </summary>
    Private m_Code As String = ""

    ''' <summary>
    ''' Must be called before the form is shown, because FormGlobal_Load reads m_Code to decide
    ''' whether to fetch and fill an existing record.
    ''' </summary>
    Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    ''' <summary>
    ''' Picks the list source by the control's Name, so a control whose name is not listed here is
    ''' left untouched; v_sKey is passed on only for the country and currency boxes.
    ''' </summary>
    Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbCurrSequence"
                    ' The filter text leaves out sequences whose RootScript is CLL or EOM, while
                    ' the close-sequence box below keeps only EOM, so the two boxes offer separate
                    ' sets.
                    QuickCMBLoad("PROCESSSSEQUENCE", v_ObjCmb, Nothing, "RootScript <> 'CLL' AND RootScript <> 'EOM'", Nothing, Nothing, Nothing, 1, 1, False)
                Case "cmbCountry"
                    QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbCloseCurrSequence"
                    QuickCMBLoad("PROCESSSSEQUENCE", v_ObjCmb, Nothing, "RootScript = 'EOM'", Nothing, Nothing, Nothing, 1, 1, False)
                Case "cmbGlobalCurrency"
                    QuickCMBLoad("CURRENCYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select

        Catch ex As Exception
            ' When the policy returns False the exception is swallowed, and the box keeps whatever
            ' list it had before.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        ' Marking the spin as handled stops the editor's own spin behaviour on any control this is
        ' attached to.
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' sender is typed as Object, so Name, ShowPopup and the LoadCmb argument are resolved
            ' late, at run time.
            Select Case e.Button.Kind
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis
                    ' The ellipsis button reloads the list with no key before opening the popup,
                    ' so the list reflects current data.
                    Call LoadCmb(sender)
                    sender.ShowPopup()
                Case DevExpress.XtraEditors.Controls.ButtonPredefines.Plus
                    Select Case sender.Name
                        Case "CmbAgentCode"
                            ' The dialog is modal; Dispose runs only after it closes.
                            Dim f As New FormCALSAVOAgent
                            f.ShowDialog()
                            f.Dispose()
                    End Select
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' The text the user typed becomes the key for LoadCmb, and the popup is reopened on
            ' the reloaded list.
            If sender.Text IsNot Nothing Then
                LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns Nothing if the read fails and the policy swallows the error, and callers pass that
    ''' result straight on.
    ''' </summary>
    Private Function ReadFile(ByVal sPath As String) As Byte()

        'Initialize byte array with a null value initially.
        Dim data() As Byte = Nothing

        Try
            'Use FileInfo object to get file size.
            Dim fInfo As New System.IO.FileInfo(sPath)
            ' The Long length is later narrowed to Integer, so a length outside Integer range
            ' makes the conversion throw into the catch below.
            Dim numBytes As Long = fInfo.Length

            'Open FileStream to read file
            Using fStream As New System.IO.FileStream(sPath, System.IO.FileMode.Open, System.IO.FileAccess.Read)

                'Use BinaryReader to read file stream into byte array.
                Using br As New System.IO.BinaryReader(fStream)

                    'When you use BinaryReader, you need to supply number of bytes to read from file.
                    'In this case we want to read entire file. So supplying total number of bytes.
                    data = br.ReadBytes(CType(numBytes, Integer))
                End Using
            End Using
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

        Return data
    End Function

    Private Sub BrowseHandler(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim fd As New OpenFileDialog()
            fd.ShowDialog()
            ' Only FileName is checked, not the dialog result, so cancelling leaves it empty and
            ' nothing changes.
            If fd.FileName = "" Then Exit Sub
            ' The path stored here is what AssignValue later reads to load the logo bytes at save
            ' time; until then the logo is only previewed.
            CType(sender, DevExpress.XtraEditors.ButtonEdit).Text = fd.FileName 'image path
            Dim readfiledata() As Byte
            readfiledata = ReadFile(fd.FileName)

            Dim MS As New System.IO.MemoryStream(readfiledata)
            ' If the file is not an image, FromStream throws and the preview keeps its previous
            ' picture.
            picCompanyLogo.Image = System.Drawing.Image.FromStream(MS)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' The handlers are attached after InitializeComponent, because the controls exist only once it
    ''' has run.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        AddHandler BtnReportPath.ButtonClick, AddressOf FolderBrowserHandler

        ' All four lookup boxes share the same two handlers, which tell them apart by Name in
        ' LoadCmb.
        AddHandler CmbCurrSequence.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCurrSequence.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

        AddHandler CmbCloseCurrSequence.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCloseCurrSequence.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

        AddHandler cmbCountry.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbCountry.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

        AddHandler cmbGlobalCurrency.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbGlobalCurrency.ProcessNewValue, AddressOf CmbControl_ProcessNewValue

        AddHandler btnCompanyLogo.ButtonClick, AddressOf BrowseHandler

    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            '---------- Begin Update data-------------
            Dim tbl_Global As New CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable()

            ' In edit mode the stored row is fetched again and overwritten in place; an empty
            ' result makes tbl_Global(0) throw into the catch.
            If m_Code <> "" Then
                tbl_Global = CalteNia.URServices.UtilitiesService.GetGlobalCalsavo(m_Code)

                Call AssignValue(tbl_Global(0))
            Else
                tbl_Global = CalteNia.URServices.UtilitiesService.GetGlobalCalsavo(TxtCode.Text)
                ' For a new record, any existing row with the typed code blocks the save.
                If tbl_Global.Rows.Count >= 1 Then
                    MessageBox.Show(TxtCode.Text + " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    Dim rowGlobal As CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoRow
                    rowGlobal = tbl_Global.NewGlobalCalsavoRow
                    Call AssignValue(rowGlobal)
                    tbl_Global.Rows.Add(rowGlobal)
                End If

            End If
            ' Both the edited-row and new-row paths end here with one update call on the whole
            ' table.
            CalteNia.URServices.UtilitiesService.UpdateGlobalCalsavo(tbl_Global)

            MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' These refresh steps run only after a successful update, and the form closes last.
            Call UpdateGlobalVariable()
            Call UpdateDashBoard()

            Me.Close()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub AssignValue(ByVal v_Global As CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoRow)
        Try
            With v_Global
                ' The key is written only for new records, so an edit can never change qCompanyID.
                If m_Code = "" Then .qCompanyID = TxtCode.Text
                .Description = TxtDescription.Text
                .Address = TxtAddress.Text
                .PostCode = TxtPostCode.Text
                .City = TxtCity.Text
                .State = TxtState.Text
                .Country = cmbCountry.EditValue
                .Tel = TxtTel.Text
                .Fax = TxtFax.Text
                .MthEndCloseDay = txtMthEndDay.Text
                .RptPathStr = BtnReportPath.Text
                .BizDate = dtBizDate.DateTime
                .LstBizDate = dtLstBizDate.DateTime
                .CurrSequence = CmbCurrSequence.EditValue
                .EODLock = CmbEODLock.EditValue
                .CloseDate = dtCloseDate.DateTime
                .CurrCloseSequence = CmbCloseCurrSequence.EditValue
                ' Load puts the [Loaded] marker in this box, so unless the user browses to a new
                ' file the stored logo bytes are left unchanged.
                If btnCompanyLogo.Text <> "[Loaded]" AndAlso btnCompanyLogo.Text <> "" Then
                    Dim readfiledata() As Byte
                    readfiledata = ReadFile(btnCompanyLogo.Text)
                    .CompanyLogo = readfiledata
                End If
                .RollCheckDate = dtRollCheckDate.DateTime
                .ProcessType = CmbProcessType.Text
                .GSTRate = Convert.ToDouble(calcGSTRate.Value)
                .GSTRegDate = DtGSTRegDate.DateTime
                .GSTRegNo = TxtGSTNumber.Text
                .SkipWeekendHoliday = ChkSkipWeekendHoliday.Checked
                ' KeyInDate and KeyInBy are restamped on every save, including edits.
                .KeyInDate = Date.Now
                .KeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID
                .GlobalCurrency = cmbGlobalCurrency.EditValue

            End With
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormGlobal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                ' The code box is locked because the code is the key used to fetch this record
                ' again at save time.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code

                Dim tblglobal As New CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable()
                tblglobal = CalteNia.URServices.UtilitiesService.GetGlobalCalsavo(m_Code)
                If tblglobal.Rows.Count > 0 Then
                    Dim dr As CalteNia.RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoRow = tblglobal(0)

                    TxtCode.Text = dr.qCompanyID
                    TxtDescription.Text = dr.Description
                    TxtAddress.Text = dr.Address
                    TxtPostCode.Text = dr.PostCode
                    TxtCity.Text = dr.City
                    TxtState.Text = dr.State
                    cmbCountry.SetMyValue(dr.Country)
                    TxtTel.Text = dr.Tel
                    TxtFax.Text = dr.Fax
                    txtMthEndDay.Text = dr.MthEndCloseDay
                    dtLstBizDate.DateTime = dr.LstBizDate
                    dtBizDate.DateTime = dr.BizDate
                    CmbCurrSequence.SetMyValue(dr.CurrSequence)
                    CmbEODLock.EditValue = dr.EODLock
                    dtCloseDate.DateTime = dr.CloseDate
                    CmbCloseCurrSequence.SetMyValue(dr.CurrCloseSequence)
                    BtnReportPath.Text = dr.RptPathStr
                    TxtGSTNumber.Text = dr.GSTRegNo
                    DtGSTRegDate.DateTime = dr.GSTRegDate
                    calcGSTRate.Value = dr.GSTRate
                    ChkSkipWeekendHoliday.Checked = dr.SkipWeekendHoliday
                    dtRollCheckDate.DateTime = dr.RollCheckDate
                    Dim pic As Byte() = dr.CompanyLogo 'Read the image from DB
                    ' A record with no stored logo leaves the picture box empty.
                    If Not pic Is Nothing Then
                        Dim MS As New System.IO.MemoryStream(pic)
                        picCompanyLogo.Image = System.Drawing.Image.FromStream(MS) 'Save to picture box
                    End If
                    CmbProcessType.Text = dr.ProcessType
                    ' The marker tells AssignValue that the logo came from the database and must
                    ' not be read back as a file path.
                    btnCompanyLogo.Text = "[Loaded]"
                    cmbGlobalCurrency.SetMyValue(dr.GlobalCurrency)
                    dr = Nothing
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FolderBrowserHandler(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim fd As New FolderBrowserDialog()
            fd.ShowDialog()
            If fd.SelectedPath = "" Then Exit Sub
            ' The backslash is appended so that the stored report path ends with a separator; for
            ' example, C:\Reports is saved as C:\Reports\.
            CType(sender, DevExpress.XtraEditors.ButtonEdit).Text = fd.SelectedPath & "\"
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub txtMthEndDay_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles txtMthEndDay.Validating
        Try
            ' The month-end day must be 1 to 31. Non-numeric text makes CInt throw, and that
            ' cancels as well before going to the policy.
            If CInt(txtMthEndDay.Text) < 1 Or CInt(txtMthEndDay.Text) > 31 Then
                e.Cancel = True
            End If
        Catch ex As Exception
            ' Cancelling before calling the policy keeps focus on the box even when the policy
            ' swallows the exception.
            e.Cancel = True
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
