' A dialog that creates or edits one company record, using typed data tables that are fetched and
' saved through URServices.UtilitiesService. m_Code picks the mode and must be set through setCode
' before the form loads. When it is empty, Save inserts a row keyed by the typed company ID;
' otherwise Load fills the fields from the stored row and Save overwrites that row. The country
' lookup fills its list on demand from its button and new-text events, and the logo button stores
' a chosen file path that Save reads back into bytes.
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia


Public Class FormCALSAVOCompany
    ''' <summary>
    ''' Empty means create mode; any other value is the company ID being edited, read by both Load
    ''' and Save.
    ''' </summary>
    Dim m_Code As String = ""
    Sub New()
        InitializeComponent()
        ' Both lookup events share handlers that call LoadCmb, which picks the data source by
        ' control name, so any lookup wired here also needs a matching Case there.
        AddHandler Me.CmbCountry.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler Me.CmbCountry.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler Me.btnCompanyLogo.ButtonClick, AddressOf BrowseHandler
    End Sub

    ''' <summary>
    ''' Load reads m_Code once, so this must run before the form is shown for edit mode to take
    ''' effect.
    ''' </summary>
    Public Sub setCode(v_sCode As String)
        m_Code = v_sCode
    End Sub
    ''' <summary>
    ''' Dispatches on the control's Name string; a name with no Case does nothing. v_sKey is the
    ''' text passed to QuickCMBLoad and defaults to empty for a full reload.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Dim v_sname = v_ObjCmb.Name
            Select Case v_sname
                Case "CmbCountry"
                    QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select

        Catch ex As Exception
            ' The policy's return value decides whether the exception is rethrown, and the bare
            ' Throw keeps the original stack trace; the same pattern guards every handler below.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the ellipsis button reloads the list; other buttons keep the editor's default
            ' behaviour.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                ' sender is typed Object, so LoadCmb's LookUpEdit parameter and ShowPopup are
                ' resolved at run time.
                LoadCmb(sender)
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            If sender.Text IsNot Nothing Then
                ' Reloads the list with the typed text as key and reopens the popup.
                LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Nothing is saved, and the form stays open, unless the validation component accepts
            ' the fields.
            If dvpData.Validate() Then
                Dim v_dtCompanysdf As New RS_UtilitiesService.dsCommonCalsavo.aaAAACompanyCalsavoDataTable
                If m_Code = "" Then
                    ' The same lookup serves as the duplicate check and, when it finds no row,
                    ' gives an empty table with the right schema for the new row.
                    v_dtCompanysdf = URServices.UtilitiesService.GetCompanysdfbyCompanyID(TxtCompanyID.Text)
                    If v_dtCompanysdf.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCompanyID.Text + " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    Else
                        Dim v_drCompanysdf As RS_UtilitiesService.dsCommonCalsavo.aaAAACompanyCalsavoRow
                        v_drCompanysdf = v_dtCompanysdf.NewaaAAACompanyCalsavoRow
                        With v_drCompanysdf
                            .qCompanyID = TxtCompanyID.Text
                            .CompanyCode = TxtCompanyCode.Text
                            .CompanyName = TxtCompName.Text
                            .RegisterRef = TxtRegNo.Text
                            .BizType = TxtBizType.Text
                            .Address = TxtAddress.Text
                            .qCityID = TxtCity.Text
                            .PostCode = TxtPostCode.Text
                            .qStateID = TxtState.Text
                            .qCountryID = CmbCountry.Text
                            .Tel = TxtTel.Text
                            .Fax = TxtFax.Text
                            .Email = TxtEmail.Text
                            .Website = TxtWebsite.Text
                            ' "[Loaded]" is set by Load when a stored logo is shown. It means no
                            ' new file was picked, so the logo column is left unchanged (or unset
                            ' for a new company); any other text is taken as a file path and read
                            ' again here.
                            If btnCompanyLogo.Text <> "[Loaded]" Then
                                Dim CompLogo As Byte() = ReadFile(btnCompanyLogo.Text)
                                .CompanyLogo = CompLogo
                            End If
                            ' The image is kept only as bytes, so the path column is cleared.
                            .LogoPath = ""
                            ' Each save, in both modes, stamps the service's current time and the
                            ' signed-in user.
                            .KeyInDate = URServices.UtilitiesService.G_dtSysNow()
                            .KeyInBy = SecurityManager.CurrentUser.qUserID

                        End With
                        v_dtCompanysdf.Rows.Add(v_drCompanysdf)
                    End If
                Else
                    ' Edit mode fetches the rows again and overwrites every one with the field
                    ' values. The ID is not written, since the ID box is disabled in this mode.
                    v_dtCompanysdf = URServices.UtilitiesService.GetCompanysdfbyCompanyID(m_Code)
                    For Each row As RS_UtilitiesService.dsCommonCalsavo.aaAAACompanyCalsavoRow In v_dtCompanysdf
                        With row
                            .CompanyCode = TxtCompanyCode.Text
                            .CompanyName = TxtCompName.Text
                            .RegisterRef = TxtRegNo.Text
                            .BizType = TxtBizType.Text
                            .Address = TxtAddress.Text
                            .qCityID = TxtCity.Text
                            .PostCode = TxtPostCode.Text
                            .qStateID = TxtState.Text
                            .qCountryID = CmbCountry.Text
                            .Tel = TxtTel.Text
                            .Fax = TxtFax.Text
                            .Email = TxtEmail.Text
                            .Website = TxtWebsite.Text

                            If btnCompanyLogo.Text <> "[Loaded]" Then
                                Dim CompLogo As Byte() = ReadFile(btnCompanyLogo.Text)
                                .CompanyLogo = CompLogo
                            End If
                            .LogoPath = ""
                            .KeyInDate = URServices.UtilitiesService.G_dtSysNow()
                            .KeyInBy = SecurityManager.CurrentUser.qUserID
                        End With
                    Next
                End If
                ' One call saves both cases: the table holds either a newly added row or modified
                ' existing rows.
                URServices.UtilitiesService.UpdatecompanyCalsavo(v_dtCompanysdf)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after a save that did not throw.
                Me.Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOBankAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                TxtCompanyID.Enabled = False
                TxtCompanyID.Text = m_Code
                ' Reads row 0 only. If no row comes back, or a text column holds DBNull, the
                ' assignment throws and is passed to the policy, leaving the fields partly filled.
                Dim v_dtCompany = URServices.UtilitiesService.GetCompanysdfbyCompanyID(m_Code)
                TxtCompanyCode.Text = v_dtCompany(0).Item("CompanyCode")
                TxtCompName.Text = v_dtCompany(0).Item("CompanyName")
                TxtRegNo.Text = v_dtCompany(0).Item("RegisterRef")
                TxtBizType.Text = v_dtCompany(0).Item("BizType")
                TxtAddress.Text = v_dtCompany(0).Item("Address")
                TxtCity.Text = v_dtCompany(0).Item("qCityID")
                TxtPostCode.Text = v_dtCompany(0).Item("PostCode")
                TxtState.Text = v_dtCompany(0).Item("qStateID")
                CmbCountry.SetMyValue(CStr(v_dtCompany(0).Item("qCountryID")))
                TxtTel.Text = v_dtCompany(0).Item("Tel")
                TxtFax.Text = v_dtCompany(0).Item("Fax")
                TxtEmail.Text = v_dtCompany(0).Item("Email")
                TxtWebsite.Text = v_dtCompany(0).Item("Website")

                ' The stored bytes are decoded for the preview, and the marker text tells Save not
                ' to treat the button's text as a file path.
                If v_dtCompany(0).Item("CompanyLogo") IsNot DBNull.Value Then
                    Dim img As Byte() = v_dtCompany(0).Item("CompanyLogo")
                    If img IsNot Nothing Then
                        Dim ms As New System.IO.MemoryStream(img)
                        picCompanyLogo.Image = Image.FromStream(ms)
                        btnCompanyLogo.Text = "[Loaded]"
                    End If

                End If


            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads a whole file into memory. CInt on the length throws for files over Int32.MaxValue
    ''' bytes, and if the policy swallows an error the method returns Nothing.
    ''' </summary>
    Private Function ReadFile(sPath As String) As Byte()

        ' Initialize byte array with a null value initially.
        Dim data As Byte() = Nothing

        Try
            ' Use FileInfo object to get file size.
            Dim fInfo As New System.IO.FileInfo(sPath)
            Dim numBytes As Long = fInfo.Length

            ' Open FileStream to read file
            Using fStream As New System.IO.FileStream(sPath, System.IO.FileMode.Open, System.IO.FileAccess.Read)


                ' Use BinaryReader to read file stream into byte array.
                Using br As New System.IO.BinaryReader(fStream)

                    ' When you use BinaryReader, you need to supply number of bytes to read from file.
                    ' In this case we want to read entire file. So supplying total number of bytes.
                    data = br.ReadBytes(CInt(numBytes))
                End Using
            End Using
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

        Return data

    End Function

    ''' <summary>
    ''' ShowDialog's result is ignored; Cancel leaves FileName empty, so nothing changes.
    ''' </summary>
    Private Sub BrowseHandler(sender As Object, e As EventArgs)
        Try
            Dim dialog As New OpenFileDialog

            dialog.ShowDialog()
            If dialog.FileName <> "" Then
                ' The path is kept in the button's text because Save reads the file again from it.
                CType(sender, ButtonEdit).Text = dialog.FileName
                Dim CompLogo As Byte() = ReadFile(dialog.FileName)
                Dim ms As New System.IO.MemoryStream(CompLogo)
                ' Image.FromStream needs its stream open for the image's lifetime, so the
                ' MemoryStream is not disposed. A non-image file throws here after the path has
                ' already been set.
                picCompanyLogo.Image = Image.FromStream(ms)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
