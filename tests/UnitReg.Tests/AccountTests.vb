Imports System.Windows.Forms
Imports UnitReg
Imports Xunit

' Jobs of the accounts and clients group, run through the program's own screens.
Public Class AccountTests


    ' Runs the clicks of a dialog after its modal handler returns, so the message boxes they open
    ' are answered (the harness does not look at windows while a handler runs).
    Private Shared Sub Later(ByVal f As Form, ByVal action As Action)
        ' BeginInvoke posts the action to the form's message queue instead of running it now. The
        ' action therefore runs only after the current handler returns, once the dialog's own loop
        ' pumps messages, so the clicks happen while the dialog is up and its message boxes can be
        ' answered. The form's window handle must already exist when this is called.
        f.BeginInvoke(action)
    End Sub

    ''' <summary>Stores rows in a server table: the fields named, blanks in the other fields its typed row requires.</summary>
    Private Shared Sub Stored(ByVal dt As DataTable, ByVal cols As String(), ByVal ParamArray rows As Object()())
        ' Each values array fills one row and must line up with cols: values(i) goes to column
        ' cols(i), and a row shorter than cols throws.
        For Each values As Object() In rows
            Dim r As DataRow = dt.NewRow()
            For Each col As DataColumn In dt.Columns
                ' Before the named fields are set, every non-nullable column gets a filler so the
                ' typed row can be added: "" for strings, one fixed date for dates, and the type's
                ' default for other value types (0 for a Decimal, False for a Boolean).
                If Not col.AllowDBNull Then r(col) = If(col.DataType Is GetType(String), CObj(""), If(col.DataType Is GetType(Date), CObj(#1/2/2026#), Activator.CreateInstance(col.DataType)))
            Next
            For i As Integer = 0 To cols.Length - 1
                r(cols(i)) = values(i)
            Next
            ' Rows are only collected here; nothing reaches the server until all of them are in
            ' dt.
            dt.Rows.Add(r)
        Next
        ' One call sends the whole table, and the server table is picked by dt.TableName. A typed
        ' table brings its name with it; a plain DataTable must be given the server table's name,
        ' as the price table below is.
        CalteNia.URServices.UtilitiesService.InsertByDataTable(dt.TableName, dt)
    End Sub

    ''' <summary>
    ''' Two accounts holding fund C11F (C11V1 also C11G) as the booking process leaves them: unit transactions
    ''' of December (one reversed) and of the business date, and the funds' unit prices at the month end.
    ''' </summary>
    Private Shared Sub Holdings()
        ' Returns early when C11V1 already exists, so a second test in the same run does not store
        ' the same keys again; it assumes every row below was stored with it.
        If CalteNia.URServices.AccountingService.GetAccountbyAccountCode("C11V1").Rows.Count > 0 Then Return
        Stored(New CalteNia.RS_AccountService.dsAccount.AccountCalsavoDataTable, {"qAccountCode", "qClientCode", "qAgentCode", "AccountName", "Status"},
               {"C11V1", "C11S1", "C11SG", "Holder One", "Ac"}, {"C11V2", "C11S2", "C11SG", "Holder Two", "Ac"})
        ' Worked units for the month end: C11V1 holds C11F 100 + 50 = 150 and C11G 2000.125. C11V2
        ' holds C11F 30 only, because C11T4 carries ReversalFlag 1 and C11T5 falls after the month
        ' end.
        Stored(New CalteNia.RS_TransactionService.dsTransaction.UnitTrnDataTable, {"qTranID", "qTrnCode", "qAccountCode", "qFundCode", "qAgentCode", "AccDate", "TranUnits", "TransCost", "ReversalFlag"},
               {"C11T1", "UP", "C11V1", "C11F", "C11SG", #12/10/2025#, 100D, 110D, 0}, {"C11T2", "UP", "C11V1", "C11F", "C11SG", #12/20/2025#, 50D, 60D, 0},
               {"C11T3", "UP", "C11V2", "C11F", "C11SG", #12/20/2025#, 30D, 33D, 0}, {"C11T4", "UP", "C11V2", "C11F", "C11SG", #12/21/2025#, 40D, 44D, 1},
               {"C11T5", "UP", "C11V2", "C11F", "C11SG", #1/2/2026#, 10D, 12D, 0}, {"C11T6", "UP", "C11V1", "C11G", "C11SG", #12/15/2025#, 2000.125D, 1800.5D, 0})
        ' A plain table with three nullable columns, so Stored adds no fillers here; its name is
        ' the server table that the rows go to.
        Dim prices As New DataTable("UnitPricesTrn")
        prices.Columns.Add("qFundCode")
        prices.Columns.Add("ValueDate", GetType(Date))
        prices.Columns.Add("UnitPrice", GetType(Decimal))
        ' Month-end prices used by the holdings: C11F at 1.2 and C11G at 2.
        Stored(prices, {"qFundCode", "ValueDate", "UnitPrice"}, {"C11F", #12/31/2025#, 1.2D}, {"C11G", #12/31/2025#, 2D})
    End Sub

    ' Account Listing
    <Fact>
    Public Sub HoldingsAreListedForStoredAccounts()
        Ui.Run(Sub()
                   TheProgram.Main()
                   ' The rows are seeded before the listing screen is opened, so the screen's load
                   ' already finds them.
                   Holdings()
                   Dim screen As UcHomeAccountListing = TheProgram.Open(Of UcHomeAccountListing)(TheProgram.Main().BBIAccountListing)
                   Dim accounts As DataTable = CType(screen.GCAccListing.DataSource, DataTable)
                   ' The DataTable filter keeps the accounts whose code starts with C11V ('*' is
                   ' the wildcard). The test then walks each account's AccByFundHst child rows and
                   ' flattens each one to account, units, value and close date.
                   Dim held As String() = accounts.Select("qAccountCode LIKE 'C11V*'").SelectMany(Function(a) a.GetChildRows("AccByFundHst")).
                       Select(Function(h) CStr(h("AccountCode")) & ":" & CDec(h("Units")) & ":" & CDec(h("Value")) & ":" & CDate(h("CloseDate")).ToString("yyyyMMdd")).ToArray()
                   ' Expected values: 150 × 1.2 = 180 and 2000.125 × 2 = 4000.25 for C11V1, and 30
                   ' × 1.2 = 36 for C11V2; all of them carry the same month-end close date.
                   Assert.Equal({"C11V1:150:180:20251231", "C11V1:2000.125:4000.25:20251231", "C11V2:30:36:20251231"}, held)
                   ' Double-clicked, C11V1 opens its levels: its holdings in the level's formats, and its client.
                   Ui.DoubleClickRow(screen.GCAccListing, screen.GridViewAccountCalsavo, "qAccountCode", "C11V1")
                   Dim fh As DevExpress.XtraGrid.Views.Grid.GridView = screen.GridViewAccountByFundHst
                   ' The Units display text follows the level's format, so 2000.125 shows as
                   ' 2,000.13 with two decimals, while Value is read raw. The client's name and
                   ' surname are appended after the two holdings.
                   Assert.Equal({"C11F:150.00:180", "C11G:2,000.13:4000.25", "Holder One Lee"}, Enumerable.Range(0, fh.RowCount).Select(Function(h) fh.GetRowCellValue(h, "FundCode") & ":" & fh.GetRowCellDisplayText(h, "Units") & ":" & CDec(fh.GetRowCellValue(h, "Value"))).
                       Concat(Values(screen.GridViewClientCalsavo, "AccName").Select(Function(n, h) n & " " & screen.GridViewClientCalsavo.GetRowCellValue(h, "Surname"))))
               End Sub)
    End Sub

    ' Account Upload
    <Fact>
    Public Sub UploadedAccountOpeningsBecomeAccounts()
        Ui.Run(Sub()
                   TheProgram.Main()
                   Ui.Reset()
                   ' Now.Ticks makes the temporary file name unique, so repeated runs do not reuse
                   ' one file.
                   Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "C11Upload" & Now.Ticks & ".csv")
                   ' The first two data rows carry the opening date in two different formats and
                   ' both are expected to parse; the third row's date cannot parse.
                   IO.File.WriteAllLines(file, {"EPFAccountNo,MemberName,ICNumber,AgentCode,InvestmentCode,OpeningDate", "C11E1,Member One,C11IC1,C11SG,E01,2026-01-02",
                                                "C11E2,Member Two,C11IC2,C11SG,E01,20260102", "C11E3,Member Three,C11IC3,C11SG,E01,someday"})
                   Dim screen As UcHomeCALSAVOAccountUpload = TheProgram.Open(Of UcHomeCALSAVOAccountUpload)(TheProgram.Main().BBIAccountUpload)
                   ' The path typed into the file box stands when its file dialog is cancelled.
                   screen.btnSelectFile.Text = file
                   ' The Cancel answer is set before the click that opens the file dialog.
                   Ui.Answer(DialogResult.Cancel)
                   ' Control.OnClick is protected, so it is invoked by reflection to raise
                   ' btnSelectFile's Click event.
                   GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(screen.btnSelectFile, New Object() {EventArgs.Empty})
                   screen.btnUpload.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Line 4 unable to parse and will be skipped."))
                   ' Only the two parsed rows reach the grid; the skipped row is dropped before
                   ' saving.
                   Assert.Equal(2, screen.GridViewEPFAccount.RowCount)
                   screen.btnSave.PerformClick()
                   Assert.Contains("Data successfully uploaded - 2 row(s) updated.", Ui.Messages)
                   Dim accounts As UcHomeCALSAVOAccount = TheProgram.Open(Of UcHomeCALSAVOAccount)(TheProgram.Main().BBIAccount)
                   accounts.TxtSearch.Text = "C11E"
                   accounts.BtnSearch.PerformClick()
                   ' The search on C11E should find exactly the two uploaded accounts; sorting
                   ' makes the check independent of grid order.
                   Assert.Equal({"C11E1:Member One", "C11E2:Member Two"}, Values(accounts.GridView1, "qAccountCode").Zip(Values(accounts.GridView1, "AccountName"), Function(k, n) k & ":" & n).OrderBy(Function(k) k))
                   ' The stored account's client code is the row's ICNumber, so C11E2 carries
                   ' C11IC2.
                   Assert.Equal("C11IC2", CalteNia.URServices.AccountingService.GetAccountbyAccountCode("C11E2").Rows(0)("qClientCode"))
               End Sub)
    End Sub

    ' Client View
    <Fact>
    Public Sub ClientViewShowsOneAccountsHoldingsAndTransactions()
        Ui.Run(Sub()
                   TheProgram.Main()
                   Holdings()
                   Dim screen As UcClientView = TheProgram.Open(Of UcClientView)(TheProgram.Main().BBIClientView)
                   ' A function rather than a snapshot, because the holdings grid is re-read after
                   ' each account change.
                   Dim held As Func(Of String()) = Function() Values(screen.gvHoldings, "qFundCode").Select(Function(f, i) f & ":" & CDec(screen.gvHoldings.GetRowCellValue(i, "Units")) & ":" & CDec(screen.gvHoldings.GetRowCellValue(i, "Value"))).ToArray()
                   ' Setting EditValue alone reloads the screen for that account; the assertions
                   ' that follow depend on this.
                   screen.CmbAccountCode.EditValue = "C11V2"
                   Assert.Equal("Holder Two/C11S2/C11SG", screen.TxtAccountName.Text & "/" & screen.TxtClient.Text & "/" & screen.TxtAgent.Text)
                   ' Held now: the December purchase and today's, not the reversed one.
                   Assert.Equal({"C11F:40:48"}, held())
                   ' The transaction grid lists the reversed C11T4 as well, although it adds
                   ' nothing to the holding.
                   Assert.Equal({"C11T3", "C11T4", "C11T5"}, Values(screen.gvTransactions, "qTranID"))
                   ' The other account: its two purchases at the month-end price, and a fractional holding after a whole one.
                   screen.CmbAccountCode.EditValue = "C11V1"
                   Assert.Equal({"C11F:150:180", "C11G:2000.125:4000.25"}, held())
                   ' Units show four decimals and Value two, in a different format from the
                   ' listing screen's.
                   Assert.Equal("150.0000/180.00", screen.gvHoldings.GetRowCellDisplayText(0, "Units") & "/" & screen.gvHoldings.GetRowCellDisplayText(0, "Value"))
                   ' Cost is the transaction's own 1800.5, not the month-end value of 4000.25.
                   Assert.Equal("2,000.1250/1,800.50", screen.gvHoldings.GetRowCellDisplayText(1, "Units") & "/" & screen.gvHoldings.GetRowCellDisplayText(1, "Cost"))
                   ' The order follows AccDate (C11T1, then C11T6, then C11T2), not the order of
                   ' the IDs.
                   Assert.Equal({"C11T1", "C11T6", "C11T2"}, Values(screen.gvTransactions, "qTranID"))
               End Sub)
    End Sub

    ' Account CAT
    <Fact>
    Public Sub AccountCategoriesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen As UCHomeCALSAVOAccountCAT = TheProgram.Open(Of UCHomeCALSAVOAccountCAT)(TheProgram.Main().BBIAccountCAT)
                   ' The second C11CA is refused as a duplicate, and the blank code by the form's rules.
                   For Each code As String In {"C11CA", "C11CB", "C11CA", ""}
                       ' The modal handler is registered before the BtnNew click that shows the
                       ' dialog, one handler for each pass of the loop.
                       Ui.WhenModal(Sub(f)
                                        Dim d As FormCALSAVOAccountCAT = CType(f, FormCALSAVOAccountCAT)
                                        d.TxtCode.Text = code
                                        d.TxtDesc.Text = "Category " & code
                                        ' Only C11CB is saved as corporate.
                                        d.ChkCorporate.Checked = (code = "C11CB")
                                        Later(f, Sub()
                                                     d.BtnSave.PerformClick()
                                                     ' A refused save (the duplicate or the blank code)
                                                     ' leaves the dialog open; closing it lets BtnNew
                                                     ' return and the loop go on.
                                                     If d.Visible Then d.Close()
                                                 End Sub)
                                    End Sub)
                       screen.BtnNew.PerformClick()
                   Next
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("C11CA already exist in the system!"))
                   ' Only the first C11CA and C11CB save; the duplicate and the blank code do not
                   ' add to the count.
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
                   screen.TxtSearch.Text = "C11C"
                   screen.BtnSearch.PerformClick()
                   ' Sorting makes the check independent of the grid's row order.
                   Assert.Equal({"C11CA", "C11CB"}, Values(screen.GridView1, "AccountCAT").OrderBy(Function(k) k))
               End Sub)
    End Sub

    ' Client Type
    <Fact>
    Public Sub ClientTypesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   ' Holds the validation text from the blank-code pass; it stays empty if no pass
                   ' is refused.
                   Dim refused As String = ""
                   Dim screen As UcHomeCALSAVOJalraNexype = TheProgram.Open(Of UcHomeCALSAVOJalraNexype)(TheProgram.Main().BBIJalraNexype)
                   For Each code As String In {"C11A", "", "C11B"}
                       Ui.WhenModal(Sub(f)
                                        Dim d As FormCALSAVOJalraNexype = CType(f, FormCALSAVOJalraNexype)
                                        d.TxtCode.Text = code
                                        d.TxtDesc.Text = "Type " & code
                                        Later(f, Sub()
                                                     d.BtnSave.PerformClick()
                                                     If d.Visible Then
                                                         ' The blank code fails the dialog's validation
                                                         ' provider on TxtCode, and that rule's ErrorText is
                                                         ' kept for the assertion.
                                                         If d.dvpData.GetInvalidControls().Contains(d.TxtCode) Then refused = d.dvpData.GetValidationRule(d.TxtCode).ErrorText
                                                         d.Close()
                                                     End If
                                                 End Sub)
                                    End Sub)
                       screen.BtnNew.PerformClick()
                   Next
                   Assert.Equal("This value is not valid", refused)
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
                   screen.TxtSearch.Text = "C11"
                   screen.BtnSearch.PerformClick()
                   Assert.Equal({"C11A", "C11B"}, Values(screen.GridView1, "qJalraNexype").OrderBy(Function(k) k))
               End Sub)
    End Sub

    ''' <summary>
    ''' Keys a new client into the client dialog and saves it; with a new client type, the type is
    ''' first added through the lookup's "+" button.
    ''' </summary>
    Friend Shared Sub TypeClient(ByVal f As Form, ByVal code As String, ByVal surname As String, ByVal newType As String)
        Dim d As FormCALSAVOClient = CType(f, FormCALSAVOClient)
        d.TxtCode.Text = code
        d.TxtSurname.Text = surname
        d.TxtFirstname.Text = "Ann"
        d.TxtICNumber.Text = "IC-" & code
        ' The save and any type dialog are deferred until the client dialog's handler has
        ' returned.
        Later(f, Sub()
                     If newType <> "" Then
                         ' The type dialog's handler is registered before the "+" button that
                         ' opens it.
                         Ui.WhenModal(Sub(t)
                                          Dim dt As FormCALSAVOJalraNexype = CType(t, FormCALSAVOJalraNexype)
                                          dt.TxtCode.Text = newType
                                          dt.TxtDesc.Text = "Type " & newType
                                          Later(t, Sub() dt.BtnSave.PerformClick())
                                      End Sub)
                         ' Buttons(2), the lookup's third button, is the "+" button that opens the
                         ' client-type dialog.
                         d.CmbJalraNexype.PerformButtonClick(d.CmbJalraNexype.Properties.Buttons(2))
                     End If
                     ' The lookup is reloaded so that a type added just now is in its list before
                     ' it is selected.
                     d.LoadCmb(d.CmbJalraNexype)
                     ' C11Z is selected on every call, so only the first client needs to add it;
                     ' later calls rely on it already existing.
                     d.CmbJalraNexype.EditValue = "C11Z"
                     d.BtnSave.PerformClick()
                     If d.Visible Then d.Close()
                 End Sub)
    End Sub

    ' Client
    <Fact>
    Public Sub ClientsAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen As UcHomeCALSAVOClient = TheProgram.Open(Of UcHomeCALSAVOClient)(TheProgram.Main().BBIClient)
                   For Each code As String In {"C11K1", "C11K2", "C11K1"}
                       ' Ui.Messages.Count is 0 only before the first save message. So only the
                       ' first C11K1 adds type C11Z, and the repeated C11K1 is refused as a
                       ' duplicate.
                       Ui.WhenModal(Sub(f) TypeClient(f, code, "Tan " & code, If(code = "C11K1" AndAlso Ui.Messages.Count = 0, "C11Z", "")))
                       screen.BtnNew.PerformClick()
                   Next
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("C11K1 already exist in the system!"))
                   screen.TxtSearch.Text = "C11K"
                   screen.BtnSearch.PerformClick()
                   Assert.Equal({"C11K1", "C11K2"}, Values(screen.GridView1, "qClientCode").OrderBy(Function(k) k))
                   ' The row is found by its code, so the surname check does not depend on the
                   ' grid's order.
                   Assert.Equal("Tan C11K2", CStr(screen.GridView1.GetRowCellValue(Values(screen.GridView1, "qClientCode").IndexOf("C11K2"), "Surname")))
               End Sub)
    End Sub
    ''' <summary>Adds a joint holder (or beneficiary) through FormCALSAVOAccountBeneficial.</summary>
    Private Shared Sub AddHolder(ByVal button As DevExpress.XtraEditors.SimpleButton, ByVal client As String, ByVal relationship As String)
        Ui.WhenModal(Sub(b)
                         Dim d As FormCALSAVOAccountBeneficial = CType(b, FormCALSAVOAccountBeneficial)
                         ' The client lookup is filled before SetMyValue, so the code can be
                         ' matched against its list.
                         d.LoadCmb(d.CmbClientCode)
                         d.CmbClientCode.SetMyValue(client)
                         d.TxtRelationship.Text = relationship
                         Later(b, Sub() d.BtnSave.PerformClick())
                     End Sub)
        ' The click comes after the handler is registered, so the holder dialog is filled when it
        ' opens.
        button.PerformClick()
    End Sub

    ' Account
    <Fact>
    Public Sub AccountsAreOpenedWithHoldersCopiedAndDeleted()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim refused As String = ""
                   Dim screen As UcHomeCALSAVOAccount = TheProgram.Open(Of UcHomeCALSAVOAccount)(TheProgram.Main().BBIAccount)
                   ' The blank code comes first and is refused by validation; only C11AC1 is
                   ' saved.
                   For Each code As String In {"", "C11AC1"}
                       Ui.WhenModal(Sub(f)
                                        Dim d As FormCALSAVOAccount = CType(f, FormCALSAVOAccount)
                                        d.TxtCode.Text = code
                                        d.TxtAccName.Text = "Account " & code
                                        ' Lookups take the seeded codes, and each mode or profile
                                        ' lookup takes the value "1".
                                        d.CmbAccountCAT.EditValue = "C11SC"
                                        d.CmbAgentCode.EditValue = "C11SG"
                                        d.CmbBankAccount1.EditValue = "C11SB"
                                        d.CmbIncDistBankAcc1.EditValue = "C11SB"
                                        For Each c As DevExpress.XtraEditors.LookUpEdit In {d.CmbRPMode, d.CmbWDLMode, d.CmbNetWorthMil, d.CmbTimeHorizon, d.CmbRiskAppetite, d.CmbCashflow, d.CmbSignMethod, d.CmbIndInsRank, d.CmbDistChannel}
                                            c.EditValue = "1"
                                        Next
                                        Later(f, Sub()
                                                     If code <> "" Then
                                                         d.XtraTabControl1.SelectedTabPage = d.XtraTabPageOptional
                                                         d.XtraTabControl1.SelectedTabPage = d.XtraTabPageAccDetails
                                                         d.ChkJointFlag.Checked = True
                                                         ' The two joint holders, C11S1 and then C11S2, are
                                                         ' added in that order and are expected back in it
                                                         ' after duplication.
                                                         AddHolder(d.BtnAddJoint, "C11S1", "Self")
                                                         AddHolder(d.BtnAddJoint, "C11S2", "Spouse")
                                                         d.XtraTabControl1.SelectedTabPage = d.XtraTabPageOptional
                                                         ' The beneficiary is added through BtnAdd while the
                                                         ' Optional page is selected; it is the single row
                                                         ' later counted in d.GridView.
                                                         AddHolder(d.BtnAdd, "C11S3", "Child")
                                                         Dim attachment As String = IO.Path.Combine(IO.Path.GetTempPath(), "C11Attachment.txt")
                                                         IO.File.WriteAllText(attachment, "C11")
                                                         ' The file dialog opened by BtnBrowse is answered
                                                         ' with the attachment's path.
                                                         Ui.WhenModal(Sub(o) OrderTests.TypeFileName(o, attachment))
                                                         d.BtnBrowse.PerformClick()
                                                     End If
                                                     d.BtnSave.PerformClick()
                                                     If d.Visible Then
                                                         ' When the save is refused, the validation text on
                                                         ' TxtCode is kept and the dialog is closed so BtnNew
                                                         ' returns.
                                                         If d.dvpData.GetInvalidControls().Contains(d.TxtCode) Then refused = d.dvpData.GetValidationRule(d.TxtCode).ErrorText
                                                         d.Close()
                                                     End If
                                                 End Sub)
                                    End Sub)
                       screen.BtnNew.PerformClick()
                   Next
                   Assert.Equal("This value is not valid", refused)
                   screen.TxtSearch.Text = "C11AC"
                   screen.BtnSearch.PerformClick()
                   ' Duplicate: the copy takes a new code and keeps the holders.
                   screen.GridView1.FocusedRowHandle = 0
                   Ui.WhenModal(Sub(f)
                                    Dim d As FormCALSAVOAccount = CType(f, FormCALSAVOAccount)
                                    d.TxtCode.Text = "C11AC2"
                                    Later(f, Sub() d.BtnSave.PerformClick())
                                End Sub)
                   ' Only the code is changed in the duplicate dialog before it is saved.
                   screen.BtnDuplicate.PerformClick()
                   Assert.Equal({"C11AC1", "C11AC2"}, Values(screen.GridView1, "qAccountCode").OrderBy(Function(k) k))
                   Dim holders As New List(Of String)
                   screen.GridView1.FocusedRowHandle = Values(screen.GridView1, "qAccountCode").IndexOf("C11AC2")
                   Ui.WhenModal(Sub(f)
                                    Dim d As FormCALSAVOAccount = CType(f, FormCALSAVOAccount)
                                    holders = Values(d.GridViewJoint, "qClientCode")
                                    ' Collects the main client, the joint flag and the beneficiary
                                    ' count as one entry, between the joint holders and the
                                    ' attachment names.
                                    holders.Add(d.CmbClientCode.EditValue & "/" & d.ChkJointFlag.Checked & "/" & d.GridView.DataRowCount)
                                    holders.AddRange(Values(d.gvAttachments, "FileName"))
                                    d.Close()
                                End Sub)
                   screen.BtnEdit.PerformClick()
                   ' Expected: the copy keeps both joint holders, C11S1 as main client with the
                   ' joint flag set, one beneficiary, and the attachment.
                   Assert.Equal({"C11S1", "C11S2", "C11S1/True/1", "C11Attachment.txt"}, holders)
                   screen.GridView1.FocusedRowHandle = Values(screen.GridView1, "qAccountCode").IndexOf("C11AC2")
                   ' The Yes answer is set before the delete asks for confirmation.
                   Ui.Answer(DialogResult.Yes)
                   screen.BtnDelete.PerformClick()
                   Assert.Equal({"C11AC1"}, Values(screen.GridView1, "qAccountCode"))
                   ' Two saves count here: C11AC1 and its duplicate C11AC2.
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
               End Sub)
    End Sub
End Class
