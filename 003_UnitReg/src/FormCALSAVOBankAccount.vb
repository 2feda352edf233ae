' Shows a form for creating or editing one bank account record, chosen by whether a code was
' passed in through setCode before the form loads. When a code is set, the Load handler fills the
' fields from the matching rows. When none is set, the record is treated as new. Save validates
' the input and, for a new record, rejects a code that already exists. It then writes the fields
' into a typed table that one service call persists. The currency lookup fills its list only when
' the user presses its ellipsis button or types a value.
Option Explicit On
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices
Imports Microsoft.Practices.EnterpriseLibrary
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Public Class FormCALSAVOBankAccount
    ''' <summary>
    ''' Empty means a new record. It must be set before Load runs, because Load reads it only once
    ''' to decide whether to fill the fields.
    ''' </summary>
    Private m_Code As String = ""

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Both handlers reload the currency list on demand instead of filling it when the form is
        ' built.
        AddHandler CmbCurrencyCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCurrencyCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
    End Sub

    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub
    ''' <summary>
    ''' Works by the control's Name, so a control with any other name is left untouched. v_sKey
    ''' carries the typed text from ProcessNewValue and stays empty when the ellipsis button is
    ''' used.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbCurrencyCode"
                    QuickCMBLoad("CURRENCYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' Rethrows only when the named Enterprise Library policy asks for it. A bare Throw
            ' keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try


    End Sub
    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            ' Only the ellipsis button triggers a reload here. Presses on any other button are
            ' ignored.
            If e.Button.Kind = ButtonPredefines.Ellipsis Then
                LoadCmb(DirectCast(sender, DevExpress.XtraEditors.LookUpEdit))
                ' sender is typed as Object, so ShowPopup is bound at run time.
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
        Try
            ' Reloads the list filtered by the text the user typed, then opens it so they can pick
            ' a match.
            If sender.Text Is Nothing = False Then
                LoadCmb(DirectCast(sender, DevExpress.XtraEditors.LookUpEdit), sender.text)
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

            ' If validation fails, nothing is saved and the form stays open.
            If dvpData.Validate = True Then
                Dim BankAccountDT As New CalteNia.RS_AccountService.dsAccount.BankAccountCalsavoDataTable
                Dim BankAccountDR As CalteNia.RS_AccountService.dsAccount.BankAccountCalsavoRow
                If m_Code = "" Then
                    ' Any existing row with this code stops the save before anything is written.
                    BankAccountDT = URServices.AccountingService.GetBankAccountsdfbyBankAcc(TxtCode.Text)
                    If BankAccountDT.Rows.Count >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return
                    End If
                    ' A row created from the queried table and added to it gets the Added state,
                    ' so the update call inserts it.
                    BankAccountDR = BankAccountDT.NewBankAccountCalsavoRow
                    BankAccountDR.qBankAccount = TxtCode.Text
                    BankAccountDR.BankAccName = TxtBankAccName.Text
                    BankAccountDR.bank = TxtBankName.Text
                    BankAccountDR.branch = TxtBranch.Text
                    BankAccountDR.qCurrCode = CmbCurrencyCode.Text
                    BankAccountDR.SwiftBIC = TxtSwiftBIC.Text
                    BankAccountDR.contact1 = TxtContact1.Text
                    BankAccountDR.contact2 = TxtContact2.Text
                    BankAccountDR.address = TxtAddress.Text
                    BankAccountDR.tel = TxtTel.Text
                    BankAccountDR.mobile = TxtMobile.Text
                    BankAccountDR.email = TxtEmail.Text
                    BankAccountDR.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                    BankAccountDR.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    BankAccountDT.Rows.Add(BankAccountDR)
                Else
                    ' The key field is never reassigned, so editing cannot rename an account. If
                    ' no row matches, the table reaches the update call unchanged.
                    BankAccountDT = URServices.AccountingService.GetBankAccountsdfbyBankAcc(m_Code)

                    For Each BankAccountDR In BankAccountDT
                        BankAccountDR.BankAccName = TxtBankAccName.Text
                        BankAccountDR.bank = TxtBankName.Text
                        BankAccountDR.branch = TxtBranch.Text
                        BankAccountDR.qCurrCode = CmbCurrencyCode.Text
                        BankAccountDR.SwiftBIC = TxtSwiftBIC.Text
                        BankAccountDR.contact1 = TxtContact1.Text
                        BankAccountDR.contact2 = TxtContact2.Text
                        BankAccountDR.address = TxtAddress.Text
                        BankAccountDR.tel = TxtTel.Text
                        BankAccountDR.mobile = TxtMobile.Text
                        BankAccountDR.email = TxtEmail.Text
                        BankAccountDR.LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        BankAccountDR.LastKeyInBy = SecurityManager.CurrentUser.qUserID

                    Next
                End If
                ' A single call persists either the inserted row or the modified rows.
                URServices.AccountingService.UpdateBankAccountCalsavo(BankAccountDT)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after a successful save. An exception skips both the
                ' message and the close.
                Me.Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOBankAccount_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If m_Code <> "" Then
                ' Locking the code box keeps the key equal to m_Code, which Save uses for the
                ' update path.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code
                Dim BankDt = URServices.AccountingService.GetBankAccountsdfbyBankAcc(m_Code)
                ' If several rows match, each overwrites the fields in turn. For example, with two
                ' rows the second row's values are the ones shown.
                For Each r In BankDt
                    TxtBankAccName.Text = r.BankAccName
                    TxtBankName.Text = r.bank
                    TxtBranch.Text = r.branch
                    CmbCurrencyCode.SetMyValue(r.qCurrCode)
                    TxtSwiftBIC.Text = r.SwiftBIC
                    TxtContact1.Text = r.contact1
                    TxtContact2.Text = r.contact2
                    TxtAddress.Text = r.address
                    TxtTel.Text = r.tel
                    TxtMobile.Text = r.mobile
                    TxtEmail.Text = r.email
                Next
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub


End Class
