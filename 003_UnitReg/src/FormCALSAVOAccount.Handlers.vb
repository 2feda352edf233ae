Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_AccountService

Partial Public Class FormCALSAVOAccount

    ''' <summary>
    ''' Call before the form loads: a non-empty code opens that account (edit, or with setMode("Dup")
    ''' a copy under a new code).
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        ' Only stored here; FormCALSAVOAccount_Load reads m_Code, so this must be called before
        ' the form loads. An empty code makes Load start a blank new account with default status,
        ' company and business dates.
        m_Code = v_sCode
    End Sub

    Public Sub setMode(ByVal v_sMode As String)
        ' Only the value "Dup" is checked, in Load. Any other mode with a non-empty code opens the
        ' account for editing with TxtCode locked.
        m_Mode = v_sMode
    End Sub

    ''' <summary>
    ''' Picks the lookup's source by the control's Name and passes v_sKey through. Every name not
    ''' listed goes to the attribute case, so the payment-mode, risk, horizon, cashflow, net-worth,
    ''' signatory, rank and channel lookups that Load fills are attribute lookups. Any such control
    ''' must carry its attribute code in Tag.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbAccountCAT"
                    QuickCMBLoad("ACCOUNTCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbClientCode", "CmbClientAddressCode"
                    QuickCMBLoad("CLIENTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbAgentCode"
                    QuickCMBLoad("AGENTSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbBankAccount1", "CmbBankAccount2", "CmbIncDistBankAcc1", "CmbIncDistBankAcc2"
                    QuickCMBLoad("BANKACCOUNT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbCompanyID"
                    QuickCMBLoad("COMPANYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                ' Single quotes in the Tag are doubled before it goes into the filter expression,
                ' so a tag O'X becomes AttributeCode = 'O''X' rather than ending the string early.
                Case Else
                    ' The attribute lookups name their attribute code in their Tag.
                    QuickCMBLoad("ATTRIBUTE", v_ObjCmb, v_sKey, "AttributeCode = '" & Replace(v_ObjCmb.Tag.ToString, "'", "''") & "'", Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' The exception policy handles the error and returns True only when the policy asks
            ' for a rethrow. Throw then rethrows with the original stack. Every handler in this
            ' form ends the same way.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Marking the spin as handled stops the mouse wheel and up/down keys from stepping through the
    ''' items of the lookups wired to this handler. A value can then change only through the popup.
    ''' </summary>
    Private Sub CmbControl_Spin(sender As Object, e As SpinEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Both branches finish by reloading the lookup with no key, so the list shows what is
    ''' currently stored.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            ' The ellipsis refills the list before opening its popup, so items added since the
            ' form loaded appear.
            If e.Button.Kind = ButtonPredefines.Ellipsis Then
                LoadCmb(sender, "")
                sender.ShowPopup()
            ElseIf e.Button.Kind = ButtonPredefines.Up Then
                ' The up button opens the maintenance screen for the lookup's source. These names
                ' mirror LoadCmb's cases, and unlisted names again fall to the attribute screen.
                Select Case sender.Name
                    Case "CmbAccountCAT"
                        Dim frmChild As New FormCALSAVOAccountCAT
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbClientCode", "CmbClientAddressCode"
                        Dim frmChild As New FormCALSAVOClient(0)
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbAgentCode"
                        Dim frmChild As New FormCALSAVOAgent
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbBankAccount1", "CmbBankAccount2", "CmbIncDistBankAcc1", "CmbIncDistBankAcc2"
                        Dim frmChild As New FormCALSAVOBankAccount
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbCompanyID"
                        Dim frmChild As New FormCALSAVOCompany
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case Else
                        Dim frmChild As New FormCALSAVOAttribute
                        ' The attribute screen is opened on the attribute code held in the
                        ' lookup's Tag, the same code LoadCmb filters on.
                        frmChild.setCode(sender.Tag.ToString, "")
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                End Select
                ' Runs after any dialog closes, so items added or changed there can be chosen at
                ' once.
                LoadCmb(sender, "")
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Nothing and DBNull both give "", and anything else gives its ToString. Flag checks such as
    ''' V(...) = "True" therefore leave the box unchecked for a null column.
    ''' </summary>
    Private Shared Function V(ByVal o As Object) As String
        Return If(o Is Nothing OrElse IsDBNull(o), "", o.ToString)
    End Function

    ''' <summary>Status and dormant alert are stored as the first two letters of the item chosen.</summary>
    Private Shared Function ItemOf(ByVal cmb As ComboBoxEdit, ByVal code As String) As Object
        ' Returns the first item whose text starts with the stored code. For example, the stored
        ' "Ac" finds "Active". An empty code returns Nothing instead of matching the first item,
        ' because every string starts with "". When two items share their first two letters, the
        ' earlier item wins.
        Return cmb.Properties.Items.Cast(Of Object).FirstOrDefault(Function(i) code <> "" AndAlso i.ToString.StartsWith(code))
    End Function

    Private Sub FormCALSAVOAccount_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Every lookup is filled once, with no key, before any record value or default is
            ' placed in it.
            For Each c As LookUpEdit In {CmbAccountCAT, CmbClientCode, CmbClientAddressCode, CmbAgentCode, CmbRPMode, CmbWDLMode, CmbNetWorthMil, CmbTimeHorizon, CmbRiskAppetite, CmbCashflow,
                                         CmbBankAccount1, CmbBankAccount2, CmbIncDistBankAcc1, CmbIncDistBankAcc2, CmbCompanyID, CmbSignMethod, CmbIndInsRank, CmbDistChannel}
                LoadCmb(c)
            Next
            ' A new account gets the current company and the business date in all four date
            ' fields.
            If m_Code = "" Then
                CmbStatus.EditValue = "Active"
                CmbDormantAlert.EditValue = "New Account"
                CmbCompanyID.SetMyValue(g_CurrentCompanyID)
                DtpAccRegDate.EditValue = g_dtBizDate
                DtpInceptDate.EditValue = g_dtBizDate
                dtRPDate.EditValue = g_dtBizDate
                dtWDLDate.EditValue = g_dtBizDate
            Else
                ' The account code is the record's key, so at most one row is expected. If no row
                ' comes back, the fields stay blank.
                For Each r As DataRow In URServices.AccountingService.GetAccountbyAccountCode(m_Code).Rows
                    TxtCode.Text = V(r("qAccountCode"))
                    TxtAccName.Text = V(r("AccountName"))
                    TxtOriAccCode.Text = V(r("OriAccCode"))
                    CmbAccountCAT.SetMyValue(r("AccountCAT"))
                    CmbClientCode.SetMyValue(r("qClientCode"))
                    CmbClientAddressCode.SetMyValue(r("qClientAddressCode"))
                    CmbAgentCode.SetMyValue(r("qAgentCode"))
                    CmbBankAccount1.SetMyValue(r("BankAccountNo"))
                    CmbBankAccount2.SetMyValue(r("BankAccountNo2"))
                    CmbIncDistBankAcc1.SetMyValue(r("DistBankAccNo1"))
                    CmbIncDistBankAcc2.SetMyValue(r("DistBankAccNo2"))
                    CmbCompanyID.SetMyValue(r("qCompanyID"))
                    DtpAccRegDate.EditValue = r("AccountRegDate")
                    DtpInceptDate.EditValue = r("InceptionDate")
                    CmbIndInsRank.SetMyValue(r("IndividualInstitutionRank"))
                    CmbDistChannel.SetMyValue(r("DistributionChannel"))
                    CmbRPMode.SetMyValue(r("RegularPaymentMode"))
                    dtRPDate.EditValue = r("RegularPaymentDate")
                    TxtRPAmount.Text = V(r("RegularPaymentAmount"))
                    dtWDLDate.EditValue = r("RegularWDLDate")
                    TxtWDLAmount.Text = V(r("RegularWDLAmt"))
                    CmbWDLMode.SetMyValue(r("RegularWDL"))
                    TxtFrequency.Text = V(r("Frequency"))
                    CmbSignMethod.SetMyValue(r("SignatoryMethod"))
                    ' The flags are compared as text, so a True column reads back as "True" and
                    ' anything else, including null, reads as unchecked.
                    ChkWholesaleFlag.Checked = V(r("WholesaleFlag")) = "True"
                    ChkJointFlag.Checked = V(r("JointFlag")) = "True"
                    ' Status and dormant alert are stored as two-letter codes, so they are matched
                    ' back to full items through ItemOf.
                    CmbStatus.EditValue = ItemOf(CmbStatus, V(r("Status")))
                    CmbDormantAlert.EditValue = ItemOf(CmbDormantAlert, V(r("DormantAlert")))
                    TxtEPFInvCode.Text = V(r("EPFInvestmentCode"))
                    CmbNetWorthMil.SetMyValue(r("NetWorthMillion"))
                    CmbTimeHorizon.SetMyValue(r("TimeHorizon"))
                    CmbRiskAppetite.SetMyValue(r("RiskAppetite"))
                    CmbCashflow.SetMyValue(r("Cashflow"))
                    ChkEPFFlag.Checked = V(r("EPFFlag")) = "True"
                Next
                ' Flag 0 rows are the joint holders and flag 1 rows are the beneficiaries, the
                ' same flags AddHolder writes.
                DTJ = URServices.AccountingService.GetAccountBeneficialbyAccountBeneficialFlag(m_Code, 0)
                DTB = URServices.AccountingService.GetAccountBeneficialbyAccountBeneficialFlag(m_Code, 1)
                DTAttachments = URServices.AccountingService.AccountCalsavoAttachments_Get(m_Code)
                If m_Mode = "Dup" Then
                    ' A copy is saved as a new account with its holders, beneficiaries and attachments.
                    TxtCode.Text = ""
                    For Each t As DataTable In {DTJ, DTB, DTAttachments}
                        For Each r As DataRow In t.Rows
                            ' SetAdded needs rows in the Unchanged state. Once marked Added, the
                            ' copy's rows are inserted by BtnSave_Click's update calls instead of
                            ' updating the source account's rows. Their qAccountCode is rewritten
                            ' to the new code in the save.
                            r.SetAdded()
                        Next
                    Next
                Else
                    ' The account code is the record's key, so it stays fixed while editing.
                    TxtCode.Enabled = False
                End If
            End If
            ' The grids are bound directly to the tables that BtnSave_Click sends. Row deletes and
            ' edits made through the grids are therefore what gets saved.
            GridControl1.DataSource = DTJ
            GridControl.DataSource = DTB
            gridAttachments.DataSource = DTAttachments
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>Adds (or updates) a joint holder (flag 0) or beneficiary (flag 1) through the dialog.</summary>
    Private Sub AddHolder(ByVal dt As dsAccount.AccountBeneficialCalsavoDataTable, ByVal v_iFlag As Integer)
        ' The dialog gets the account code, the flag and the table itself. Only when it reports
        ' m_bSave are its client code and relationship used.
        Dim f As New FormCALSAVOAccountBeneficial
        f.setCode(TxtCode.Text, "", v_iFlag)
        f.setDT(dt)
        f.ShowDialog()
        If f.m_bSave Then
            Dim found As Boolean = False
            ' Deleted rows are skipped because reading their fields throws. A client already in
            ' the table only has its relationship updated, so each client appears at most once per
            ' table.
            For Each r As dsAccount.AccountBeneficialCalsavoRow In dt
                If r.RowState <> DataRowState.Deleted AndAlso r.qClientCode = f.m_sClientCode Then
                    r.Relationship = f.m_sRelationship
                    found = True
                End If
            Next
            If Not found Then
                ' qAccountCode is left unset here. BtnSave_Click fills it with the account's code
                ' before the table is sent.
                Dim nr As dsAccount.AccountBeneficialCalsavoRow = dt.NewAccountBeneficialCalsavoRow
                nr.qClientCode = f.m_sClientCode
                nr.Relationship = f.m_sRelationship
                nr("BeneficialFlag") = v_iFlag
                dt.Rows.Add(nr)
            End If
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' after its results are read.
        f.Dispose()
    End Sub

    ''' <summary>The first joint holder is the account's primary and address client.</summary>
    Private Sub SetPrimaryClient()
        ' Rows marked Deleted are excluded, and the first remaining row in table order becomes
        ' primary. For example, with holders A and B, removing A makes B the client and address
        ' client. With no holders left, both lookups are cleared.
        Dim holders As List(Of DataRow) = DTJ.Rows.Cast(Of DataRow).Where(Function(r) r.RowState <> DataRowState.Deleted).ToList
        CmbClientCode.SetMyValue(If(holders.Count > 0, holders(0)("qClientCode"), Nothing))
        CmbClientAddressCode.SetMyValue(If(holders.Count > 0, holders(0)("qClientCode"), Nothing))
    End Sub

    ''' <summary>The joint holders' list and its buttons show while the account is joint.</summary>
    Private Sub ChkJointFlag_CheckedChanged(sender As Object, e As EventArgs) Handles ChkJointFlag.CheckedChanged
        ' This also runs when Load sets Checked from the stored JointFlag, so a joint account
        ' opens with its list shown.
        GCJointClient.Visible = ChkJointFlag.Checked
        BtnAddJoint.Visible = ChkJointFlag.Checked
        BtnRemoveJoint.Visible = ChkJointFlag.Checked
    End Sub

    Private Sub BtnAddJoint_Click(sender As Object, e As EventArgs) Handles BtnAddJoint.Click
        Try
            AddHolder(DTJ, 0)
            SetPrimaryClient()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnRemoveJoint_Click(sender As Object, e As EventArgs) Handles BtnRemoveJoint.Click
        Try
            ' Only a non-negative handle refers to a data row. Delete removes a row added in this
            ' session outright and marks a loaded row Deleted, so the update call removes it from
            ' storage.
            If GridViewJoint.FocusedRowHandle > -1 Then
                GridViewJoint.GetDataRow(GridViewJoint.FocusedRowHandle).Delete()
                ' Removing a holder can change who is first, so the primary client is recomputed.
                SetPrimaryClient()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Try
            ' Beneficiaries do not affect the primary client, so SetPrimaryClient is not called.
            AddHolder(DTB, 1)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            If GridView.FocusedRowHandle > -1 Then
                GridView.GetDataRow(GridView.FocusedRowHandle).Delete()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnBrowse_Click(sender As Object, e As EventArgs) Handles BtnBrowse.Click
        Try
            Dim dlg As New OpenFileDialog
            If dlg.ShowDialog() = DialogResult.OK Then
                ' The whole file is read into FileData. For "report.pdf", FileName is "report.pdf"
                ' and UploadType is ".pdf", with the dot. For a new account TxtCode may still be
                ' empty, and the save later overwrites qAccountCode.
                Dim r As DataRow = DTAttachments.NewRow
                r("qAccountCode") = TxtCode.Text
                r("FileName") = IO.Path.GetFileName(dlg.FileName)
                r("UploadType") = IO.Path.GetExtension(dlg.FileName)
                r("FileData") = IO.File.ReadAllBytes(dlg.FileName)
                r("LastKeyInDate") = URServices.UtilitiesService.G_dtSysNow
                r("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
                DTAttachments.Rows.Add(r)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnRemoveAttachment_Click(sender As Object, e As EventArgs) Handles btnRemoveAttachment.Click
        Try
            If gvAttachments.FocusedRowHandle > -1 Then
                gvAttachments.GetDataRow(gvAttachments.FocusedRowHandle).Delete()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnAttachmentDownload_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnAttachmentDownload.ButtonClick
        Try
            If gvAttachments.FocusedRowHandle > -1 Then
                Dim r As DataRow = gvAttachments.GetDataRow(gvAttachments.FocusedRowHandle)
                Dim dlg As New SaveFileDialog
                ' The save dialog proposes the stored file name and writes the stored bytes back
                ' unchanged.
                dlg.FileName = V(r("FileName"))
                If dlg.ShowDialog() = DialogResult.OK Then
                    IO.File.WriteAllBytes(dlg.FileName, CType(r("FileData"), Byte()))
                End If
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' Nothing is read or written unless the validation provider accepts every rule on the
            ' form.
            If dvpData.Validate Then
                Dim dtAcc As dsAccount.AccountCalsavoDataTable
                Dim nr As DataRow = Nothing
                Dim dtNow As Date = URServices.UtilitiesService.G_dtSysNow
                ' TxtCode is disabled only when an existing account is being edited, so an enabled
                ' code means a new account or a copy.
                If TxtCode.Enabled Then
                    ' A new account (or a copy) may not take a code already stored.
                    dtAcc = URServices.AccountingService.GetAccountbyAccountCode(TxtCode.Text)
                    ' The code is looked up first, and any existing row stops the save before
                    ' anything is written.
                    If dtAcc.Rows.Count > 0 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    ' The new row joins the table once its required fields are filled below.
                    nr = dtAcc.NewRow
                    nr("qAccountCode") = TxtCode.Text
                    nr("LastApprovedBy") = SecurityManager.CurrentUser.qUserID
                    nr("LastApprovedDate") = dtNow
                Else
                    dtAcc = URServices.AccountingService.GetAccountbyAccountCode(m_Code)
                End If
                ' Loops over either the single new row or a snapshot of the loaded rows, so one
                ' block of assignments serves both cases.
                For Each r As DataRow In If(nr IsNot Nothing, {nr}, dtAcc.Rows.Cast(Of DataRow).ToArray)
                    r("qClientCode") = CmbClientCode.EditValue
                    r("qAgentCode") = CmbAgentCode.EditValue
                    r("qClientAddressCode") = CmbClientAddressCode.EditValue
                    r("AccountCAT") = CmbAccountCAT.EditValue
                    r("AccountName") = TxtAccName.Text
                    r("OriAccCode") = TxtOriAccCode.Text
                    r("BankAccountNo") = CmbBankAccount1.EditValue
                    ' The second bank and distribution accounts go through V, so an empty choice
                    ' is stored as "" rather than null.
                    r("BankAccountNo2") = V(CmbBankAccount2.EditValue)
                    r("DistBankAccNo1") = CmbIncDistBankAcc1.EditValue
                    r("DistBankAccNo2") = V(CmbIncDistBankAcc2.EditValue)
                    r("qCompanyID") = CmbCompanyID.EditValue
                    r("AccountRegDate") = DtpAccRegDate.EditValue
                    r("InceptionDate") = DtpInceptDate.EditValue
                    r("IndividualInstitutionRank") = CmbIndInsRank.EditValue
                    r("DistributionChannel") = CmbDistChannel.EditValue
                    ' Val reads leading digits and gives 0 for blank text. For example, EditValue
                    ' "2" stores 2, and Nothing becomes "" and stores 0.
                    r("RegularPaymentMode") = CInt(Val(V(CmbRPMode.EditValue)))
                    r("RegularPaymentDate") = dtRPDate.EditValue
                    ' Val reads the amount text, so "12.5" stores 12.5 and an empty box stores 0.
                    r("RegularPaymentAmount") = CDec(Val(TxtRPAmount.Text))
                    r("RegularWDLDate") = dtWDLDate.EditValue
                    r("RegularWDLAmt") = CDec(Val(TxtWDLAmount.Text))
                    r("RegularWDL") = CInt(Val(V(CmbWDLMode.EditValue)))
                    ' CShort throws for values outside the Short range, and the exception goes to
                    ' the policy before anything is saved.
                    r("Frequency") = CShort(Val(TxtFrequency.Text))
                    r("SignatoryMethod") = CmbSignMethod.EditValue
                    r("WholesaleFlag") = ChkWholesaleFlag.Checked
                    r("JointFlag") = ChkJointFlag.Checked
                    ' Only the first two letters are stored, so "Active" becomes "Ac". ItemOf maps
                    ' the code back when the account is loaded.
                    r("Status") = Strings.Left(CmbStatus.Text, 2)
                    r("DormantAlert") = Strings.Left(CmbDormantAlert.Text, 2)
                    r("EPFInvestmentCode") = TxtEPFInvCode.Text
                    r("NetWorthMillion") = CmbNetWorthMil.EditValue
                    r("TimeHorizon") = CmbTimeHorizon.EditValue
                    r("RiskAppetite") = CmbRiskAppetite.EditValue
                    r("Cashflow") = CmbCashflow.EditValue
                    r("EPFFlag") = ChkEPFFlag.Checked
                    r("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
                    r("LastKeyInDate") = dtNow
                Next
                If nr IsNot Nothing Then dtAcc.Rows.Add(nr)
                ' The account is written before its holders, beneficiaries and attachments. If a
                ' later call fails, the account row is already stored.
                URServices.AccountingService.UpdateAccountCalsavo(dtAcc)
                ' Holders, beneficiaries and attachments are kept under the account's code.
                For Each t As DataTable In {DTJ, DTB, DTAttachments}
                    For Each r As DataRow In t.Rows
                        ' Deleted rows are skipped because their fields cannot be read. Rows that
                        ' already carry the code are left as they are. For a copy, the source
                        ' account's code is replaced by the new one.
                        If r.RowState <> DataRowState.Deleted AndAlso V(r("qAccountCode")) <> TxtCode.Text Then r("qAccountCode") = TxtCode.Text
                    Next
                Next
                URServices.AccountingService.UpdateAccountBeneficial(DTJ)
                URServices.AccountingService.UpdateAccountBeneficial(DTB)
                URServices.AccountingService.AccountCalsavoAttachments_Update(DTAttachments)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after every update call has returned. On an exception it
                ' stays open with its data.
                Me.Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

End Class
