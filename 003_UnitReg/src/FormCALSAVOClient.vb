Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports CalteNia
Imports CalteNia.RS_AccountService

Public Class FormCALSAVOClient
    ''' <summary>
    ''' Holds the client code. An empty string means a new client and any other value means edit
    ''' mode. Load and BtnSave_Click both branch on it.
    ''' </summary>
    Dim m_Code As String = ""

    Public Sub New(ByVal v_iMode As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Both lookups share these two handlers. LoadCmb tells them apart by control Name, so a
        ' renamed control would load no list.
        AddHandler CmbJalraNexype.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbJalraNexype.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbCountry.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCountry.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
    End Sub

    ''' <summary>
    ''' Call before the form loads; a non-empty code switches the form to edit mode.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    ''' <summary>
    ''' Chooses the list source by the control's Name and passes v_sKey as the filter. A name with
    ''' no Case returns without loading anything.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbJalraNexype"
                    QuickCMBLoad("JALRANEXYPE", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbCountry"
                    QuickCMBLoad("COUNTRYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' The policy decides whether to rethrow. A bare Throw keeps the original stack trace,
            ' and otherwise the form stays open.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            ' The Ellipsis button reloads the full list with an empty filter before opening the
            ' popup. The Plus button acts only for CmbJalraNexype.
            If e.Button.Kind = ButtonPredefines.Ellipsis Then
                LoadCmb(sender, "")
                sender.ShowPopup()
            ElseIf e.Button.Kind = ButtonPredefines.Plus Then
                If sender.Name = "CmbJalraNexype" Then
                    Dim FType As New FormCALSAVOJalraNexype
                    FType.ShowDialog()
                    FType.Dispose()
                    ' The list is reloaded after the dialog closes, so entries added there show up
                    ' at once.
                    LoadCmb(sender, "")
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
        ' This fires when the typed text is not in the list. The list is reloaded, filtered by
        ' that text, and the popup is reopened. An empty string passes this check and gives the
        ' full list.
        If sender.Text IsNot Nothing Then
            LoadCmb(sender, sender.Text)
            sender.ShowPopup()
        End If
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Validation runs before any service call, so a failing rule sends nothing to the
            ' service.
            If dvpData.Validate Then
                ' One fetch serves both modes. A new client is looked up by the typed code for the
                ' duplicate check, and an existing client by m_Code.
                Dim dtClient As dsAccount.ClientCalsavoDataTable = URServices.AccountingService.GetClientSdfbyClientCode(If(m_Code = "", TxtCode.Text, m_Code))
                Dim dr As dsAccount.ClientCalsavoRow
                If m_Code = "" Then
                    ' A client already stored under the typed code stops the save.
                    If dtClient.Rows.Count > 0 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    dr = dtClient.NewClientCalsavoRow
                    dr("qClientCode") = TxtCode.Text
                    dr("qCompanyID") = g_CurrentCompanyID
                    ' Every column of the client table is required: the ones this form does not
                    ' show start empty.
                    Dim dtNow As Date = URServices.UtilitiesService.G_dtSysNow
                    For Each col As DataColumn In dtClient.Columns
                        ' Any column left as DBNull gets a typed empty value. A String gets "", a
                        ' Date gets dtNow, a Byte() gets an empty array, and other types get 0
                        ' converted by ChangeType. For example, an Int32 column gets 0 and a
                        ' Boolean column gets False.
                        If IsDBNull(dr(col)) Then dr(col) = If(col.DataType Is GetType(String), "", If(col.DataType Is GetType(Date), CObj(dtNow), If(col.DataType Is GetType(Byte()), CObj(New Byte() {}), Convert.ChangeType(0, col.DataType))))
                    Next
                    dtClient.Rows.Add(dr)
                End If
                ' In new mode the table holds only the added row. In edit mode every row returned
                ' for m_Code gets the same values, and if none came back nothing is written.
                For Each dr In dtClient
                    dr("qJalraNexype") = CmbJalraNexype.EditValue
                    dr("Surname") = TxtSurname.Text
                    dr("Firstname") = TxtFirstname.Text
                    dr("ICNumber") = TxtICNumber.Text
                    dr("Tel") = TxtTel.Text
                    dr("Email") = TxtEmail.Text
                    dr("Address") = TxtAddress.Text
                    ' An unset country is stored as "" instead of Nothing.
                    dr("Country") = If(CmbCountry.EditValue, "")
                    dr("LastKeyInDate") = URServices.UtilitiesService.G_dtSysNow()
                    dr("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
                Next
                ' One update call covers both paths: the new row is in the Added state and edited
                ' rows are in the Modified state.
                URServices.AccountingService.UpdateClientCalsavo(dtClient)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after the update returns. An exception leaves it open with
                ' the user's entries intact.
                Me.Close()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOClient_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' A new client skips loading, and its lists are filled only when a lookup button is
            ' pressed.
            If m_Code <> "" Then
                ' The code is the lookup key, so it stays fixed while editing.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code
                ' The lists are filled with an empty filter before the stored keys are set into
                ' them.
                LoadCmb(CmbJalraNexype)
                LoadCmb(CmbCountry)
                ' Each returned row overwrites the controls, so with several rows the last one
                ' wins. With no rows the fields stay blank.
                For Each dr As dsAccount.ClientCalsavoRow In URServices.AccountingService.GetClientSdfbyClientCode(m_Code)
                    CmbJalraNexype.SetMyValue(dr("qJalraNexype"))
                    TxtSurname.Text = dr("Surname")
                    TxtFirstname.Text = dr("Firstname")
                    TxtICNumber.Text = dr("ICNumber")
                    TxtTel.Text = dr("Tel")
                    TxtEmail.Text = dr("Email")
                    TxtAddress.Text = dr("Address")
                    CmbCountry.SetMyValue(dr("Country"))
                Next
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
