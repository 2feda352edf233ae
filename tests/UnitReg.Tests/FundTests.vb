' Jobs of the fund and money static data, each through its own screen from the ribbon.
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test opens its screen from the main ribbon, enters records through that screen's dialog,
''' and reads them back from the screen's grid. Every test uses its own code prefix, such as F9C or
''' F9K, so a search returns only that test's rows.
''' </summary>
Public Class FundTests


    ''' <summary>
    ''' Clicks New once per code; the dialog (of type T) is filled by fill(dialog, code), and its
    ''' Save is clicked. An empty code is refused by the dialog's not-blank rule: it stays open.
    ''' </summary>
    Private Shared Sub Enter(Of T As Form)(ByVal newButton As ToolStripButton, ByVal codes As String(), ByVal fill As Action(Of T, String), ByVal save As Func(Of T, DevExpress.XtraEditors.SimpleButton), Optional ByVal key As Func(Of T, Control) = Nothing)
        ' Holds the outcome of the blank-code attempt: the key control's ErrorText if the dialog
        ' stayed open, or "closed" if it shut. It stays Nothing when codes has no blank, and key
        ' is only read for a blank code.
        Dim refused As String = Nothing
        For Each code As String In codes
            ' The handler is registered before the click below that opens the dialog. A fresh
            ' handler is registered for each code, so each dialog is filled with its own code.
            Ui.WhenModal(Sub(f)
                             ' The opened dialog must be of type T, or this cast throws.
                             Dim d As T = CType(f, T)
                             fill(d, code)
                             ' Clicked after this answer returns, so the message boxes it shows are answered too.
                             d.BeginInvoke(New MethodInvoker(Sub()
                                                                 save(d).PerformClick()
                                                                 ' key must return a DevExpress BaseEdit, because its
                                                                 ' ErrorText is read through this cast.
                                                                 If code = "" Then refused = If(d.Visible, CType(key(d), DevExpress.XtraEditors.BaseEdit).ErrorText, "closed")
                                                                 ' A refused record leaves the dialog open: the user closes it.
                                                                 If d.Visible Then d.DialogResult = DialogResult.Cancel
                                                             End Sub))
                         End Sub)
            ' This click opens the dialog that the handler registered above fills and saves.
            newButton.PerformClick()
        Next
        ' When a blank code was entered, the refused dialog must still be open and show exactly
        ' this error text. A dialog that closed leaves "closed" in refused and fails the check.
        If codes.Contains("") Then Assert.Equal("This value is not valid", refused)
    End Sub

    ''' <summary>
    ''' Both controls are looked up by name across all child controls, and the first match is taken.
    ''' This lets one helper serve screens of different types. A screen without these names makes
    ''' the (0) index throw.
    ''' </summary>
    Private Shared Sub Search(ByVal uc As Control, ByVal text As String)
        uc.Controls.Find("TxtSearch", True)(0).Text = text
        CType(uc.Controls.Find("BtnSearch", True)(0), DevExpress.XtraEditors.SimpleButton).PerformClick()
    End Sub

    ''' <summary>
    ''' Enters prefix &amp; "1", prefix &amp; "2" and a blank code, then searches by the prefix and
    ''' expects exactly two rows: the blank code must not be stored. The dialog's controls are found
    ''' by the names TxtCode, TxtDesc and BtnSave, so any dialog with those names fits.
    ''' </summary>
    Private Shared Sub CodeAndDescriptionListing(Of T As {Form, New})(ByVal uc As UnitReg.UcHomeCALSAVOListing, ByVal prefix As String, ByVal descColumn As String)
        Ui.Reset()
        ' A blank code is in the list, so the key function is passed and points at TxtCode, the
        ' control whose error text is checked.
        Enter(Of T)(uc.BtnNew, {prefix & "1", prefix & "2", ""},
                    Sub(d, code)
                        CType(d.Controls.Find("TxtCode", True)(0), Control).Text = code
                        ' The description is "Desc " plus the code, for example "Desc F9C2", which
                        ' the check after the search looks for.
                        CType(d.Controls.Find("TxtDesc", True)(0), Control).Text = "Desc " & code
                    End Sub,
                    Function(d) CType(d.Controls.Find("BtnSave", True)(0), DevExpress.XtraEditors.SimpleButton),
                    Function(d) d.Controls.Find("TxtCode", True)(0))
        ' For example, prefix "F9C" matches F9C1 and F9C2.
        Search(uc, prefix)
        ' The assertion's message joins the collected messages with " / ", so a failure shows what
        ' the screen reported.
        Assert.True(2 = Rows(uc.Grid_Data).Count, String.Join(" / ", Ui.Messages))
        ' descColumn is the grid's description column, whose name differs between screens.
        Assert.True(Has(uc.Grid_Data, descColumn, "Desc " & prefix & "2"))
    End Sub

    <Fact>
    Public Sub FundClassIsEnteredAndListed()
        ' F9C1, entered here, is the fund class that FillFund chooses for a new fund.
        Ui.Run(Sub() CodeAndDescriptionListing(Of UnitReg.FormCALSAVOFundClass)(TheProgram.Open(Of UnitReg.UcHomeCALSAVOFundClass)(TheProgram.Main().BBIFundClass), "F9C", "FundClassDesc"))
    End Sub

    <Fact>
    Public Sub FundStructureIsEnteredAndListed()
        Ui.Run(Sub() CodeAndDescriptionListing(Of UnitReg.FormCALSAVOFundStructure)(TheProgram.Open(Of UnitReg.UcHomeCALSAVOFundStructure)(TheProgram.Main().BBIFundStructure), "F9S", "Description"))
    End Sub

    <Fact>
    Public Sub FundTypeIsEnteredAndListed()
        Ui.Run(Sub() CodeAndDescriptionListing(Of UnitReg.FormCALSAVOFundType)(TheProgram.Open(Of UnitReg.UcHomeCALSAVOFundType)(TheProgram.Main().BBIFundType), "F9T", "FundTypeDesc"))
    End Sub

    <Fact>
    Public Sub BenchmarkIsEnteredAndListed()
        Ui.Run(Sub() CodeAndDescriptionListing(Of UnitReg.FormCALSAVOBenchMark)(TheProgram.Open(Of UnitReg.UcHomeCALSAVOBenchMark)(TheProgram.Main().BBIBenchmark), "F9B", "Description"))
    End Sub

    <Fact>
    Public Sub CurrencyIsEnteredAndListed()
        Ui.Run(Sub() CodeAndDescriptionListing(Of UnitReg.FormCALSAVOCurrency)(TheProgram.Open(Of UnitReg.UcHomeCALSAVOCurrency)(TheProgram.Main().BBICurrency), "F9Y", "CurrencyDesc"))
    End Sub

    <Fact>
    Public Sub TrailerCommissionTypeIsEnteredAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOTrailerCommissionType = TheProgram.Open(Of UnitReg.UcHomeCALSAVOTrailerCommissionType)(TheProgram.Main().BBITrailerComType)
                   ' This dialog exposes its controls as fields, so they are set directly rather
                   ' than found by name.
                   Enter(Of UnitReg.FormCALSAVOTrailerCommissionType)(uc.BtnNew, {"F9R1", "F9R2", ""},
                       Sub(d, code)
                           d.TxtCode.Text = code
                           d.TxtDesc.Text = "Trailer " & code
                       End Sub, Function(d) d.BtnSave, Function(d) d.TxtCode)
                   uc.TxtSearch.Text = "F9R"
                   uc.BtnSearch.PerformClick()
                   ' Two rows remain: F9R1 and F9R2, without the blank code.
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   Assert.True(Has(uc.Grid_Data, "Description", "Trailer F9R1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub FundCommissionCategoryIsEnteredListedAndADuplicateRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOFundCommissionCategory = TheProgram.Open(Of UnitReg.UcHomeCALSAVOFundCommissionCategory)(TheProgram.Main().BBIFundComCategory)
                   ' F9M1 is given twice. The second save is refused with a message, and Enter
                   ' then cancels the dialog that was left open.
                   Enter(Of UnitReg.FormCALSAVOFundCommissionCategory)(uc.BtnNew, {"F9M1", "F9M2", "F9M1", ""},
                       Sub(d, code)
                           d.TxtCode.Text = code
                           d.TxtDesc.Text = "Category " & code
                       End Sub, Function(d) d.BtnSave, Function(d) d.TxtCode)
                   ' The refusal message names the repeated code.
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("F9M1 already exist in the system!"))
                   Search(uc, "F9M")
                   ' Still two rows, so the repeated F9M1 was not stored a second time.
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   Assert.True(Has(uc.Grid_Data, "Description", "Category F9M2"))
               End Sub)
    End Sub

    <Fact>
    Public Sub BankAccountIsEnteredAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOBankAccount = TheProgram.Open(Of UnitReg.UcHomeCALSAVOBankAccount)(TheProgram.Main().BBIBankAccount)
                   Enter(Of UnitReg.FormCALSAVOBankAccount)(uc.BtnNew, {"F9K1", "F9K2", ""},
                       Sub(d, code)
                           d.TxtCode.Text = code
                           ' All ten text fields get the same value, for example "Bank F9K2".
                           For Each t As DevExpress.XtraEditors.TextEdit In {d.TxtBankAccName, d.TxtBankName, d.TxtBranch, d.TxtSwiftBIC, d.TxtContact1, d.TxtContact2, d.TxtAddress, d.TxtTel, d.TxtMobile, d.TxtEmail}
                               t.Text = "Bank " & code
                           Next
                           d.CmbCurrencyCode.EditValue = "MYR"
                       End Sub, Function(d) d.BtnSave, Function(d) d.TxtCode)
                   uc.TxtSearch.Text = "F9K"
                   uc.BtnSearch.PerformClick()
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   ' The grid's "bank" column must hold the value typed for F9K2.
                   Assert.True(Has(uc.Grid_Data, "bank", "Bank F9K2"))
                   ' Edit: the stored account opens with its currency; a changed bank name is saved.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(Rows(uc.Grid_Data), Function(r) r("qBankAccount").ToString() = "F9K2")
                   ' The new bank name is "Edited " plus the currency the dialog shows. The check
                   ' below looks for "Edited MYR", so it passes only if the dialog opened with the
                   ' stored currency MYR. No blank code is given, so no key is passed.
                   Enter(Of UnitReg.FormCALSAVOBankAccount)(uc.BtnEdit, {"F9K2"}, Sub(d, code) d.TxtBankName.Text = "Edited " & d.CmbCurrencyCode.Text, Function(d) d.BtnSave)
                   Assert.True(Has(uc.Grid_Data, "bank", "Edited MYR"), String.Join(" / ", Ui.Messages))
               End Sub)
    End Sub

    <Fact>
    Public Sub SwitchGroupIsEnteredAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UCHomeCALSAVOSwitchGroup = TheProgram.Open(Of UnitReg.UCHomeCALSAVOSwitchGroup)(TheProgram.Main().BBISwitchGroup)
                   Enter(Of UnitReg.FormCALSAVOSwitchGroup)(uc.BtnNew, {"F9W1", "F9W2", ""},
                       Sub(d, code)
                           d.TxtCode.Text = code
                           ' The fee and maximum count are set as decimals through EditValue, not
                           ' as text.
                           d.TxtSwitchFee.EditValue = 25D
                           d.TxtMaxSwitchCount.EditValue = 3D
                       End Sub, Function(d) d.BtnSave, Function(d) d.TxtCode)
                   ' No search is run first: the two saved groups are already in the grid after
                   ' the saves.
                   Assert.True(Has(uc.Grid_Data, "qSwitchGroup", "F9W1") AndAlso Has(uc.Grid_Data, "qSwitchGroup", "F9W2"))
                   Assert.Equal(25D, CDec(Rows(uc.Grid_Data).First(Function(r) r("qSwitchGroup").ToString() = "F9W2")("SwitchFee")))
                   ' The fund dialog's switch group lookup offers them.
                   Dim fund As New UnitReg.FormCALSAVOFund
                   ' A fund dialog is built here only to load its switch group lookup. It is never
                   ' shown.
                   fund.LoadCmb(fund.CmbSwitchGroup)
                   ' The lookup's DataSource is read as a DataTable, and its qSwitchGroup values
                   ' must include the newly saved F9W2.
                   Assert.Contains("F9W2", CType(fund.CmbSwitchGroup.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("qSwitchGroup").ToString()))
               End Sub)
    End Sub

    <Fact>
    Public Sub FundGroupIsEnteredListedAndGivenItsFunds()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim funds As UnitReg.UcHomeCALSAVOFund = TheProgram.Open(Of UnitReg.UcHomeCALSAVOFund)(TheProgram.Main().BBIFund)
                   ' Fund F9F9 is entered first, so it is offered in the group assignment below.
                   Enter(Of UnitReg.FormCALSAVOFund)(funds.BtnNew, {"F9F9"}, AddressOf FillFund, Function(d) d.BtnSave)
                   Dim uc As UnitReg.UcHomeCALSAVOFundGrp = TheProgram.Open(Of UnitReg.UcHomeCALSAVOFundGrp)(TheProgram.Main().BBIFundGrp)
                   CodeAndDescriptionListing(Of UnitReg.FormCALSAVOFundGrp)(uc, "F9G", "Description")
                   ' Fund F9F9 is assigned to the focused group, then read back in the assignment.
                   Dim available As List(Of String) = Nothing
                   ' The F9G1 row is focused, so the assignment dialog opens for that group.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(Rows(uc.Grid_Data), Function(r) r("qFundGrpCode").ToString() = "F9G1")
                   Ui.WhenModal(Sub(f)
                                    Dim d As UnitReg.FormFundGrpAssign = CType(f, UnitReg.FormFundGrpAssign)
                                    ' Rows are scanned by their display text, and the one showing
                                    ' F9F9 is focused before Add is clicked.
                                    For i As Integer = 0 To d.GridViewFund.RowCount - 1
                                        If d.GridViewFund.GetRowCellDisplayText(i, "qFundCode") = "F9F9" Then d.GridViewFund.FocusedRowHandle = i
                                    Next
                                    d.btnFundAdd.PerformClick()
                                    ' The fund codes still offered are read after Add, so the
                                    ' check below can see that F9F9 left that list.
                                    available = Values(d.GridViewFund, "qFundCode")
                                    ' Save is queued so it runs after this handler returns.
                                    d.BeginInvoke(New MethodInvoker(Sub() d.BtnSave.PerformClick()))
                                End Sub)
                   uc.BtnAssign.PerformClick()
                   Assert.DoesNotContain("F9F9", available)
                   Dim assigned As DataTable = Nothing
                   ' The dialog is opened a second time only to read its selected-funds table,
                   ' then cancelled so nothing more is saved.
                   Ui.WhenModal(Sub(f)
                                    assigned = CType(CType(f, UnitReg.FormFundGrpAssign).gcFundListSelected.DataSource, DataTable)
                                    f.DialogResult = DialogResult.Cancel
                                End Sub)
                   uc.BtnAssign.PerformClick()
                   ' F9F9 must be listed with group F9G1, which shows that the first dialog's save
                   ' was stored.
                   Assert.Contains(assigned.Rows.Cast(Of DataRow)(), Function(r) r("qFundCode").ToString() = "F9F9" AndAlso r("qFundGrpCode").ToString() = "F9G1")
               End Sub)
    End Sub

    <Fact>
    Public Sub TaxRateIsEnteredAndListedByEffectiveDate()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOTaxRate = TheProgram.Open(Of UnitReg.UcHomeCALSAVOTaxRate)(TheProgram.Main().BBITaxRate)
                   ' The value date, 1 January 2026, is set before the rates are entered.
                   uc.dtpValueDate.EditValue = #1/1/2026#
                   ' The tax codes the program reads are offered before their first rate.
                   Dim codes As New UnitReg.FormCALSAVOTaxRate
                   codes.LoadCmb(codes.CmbTaxCode)
                   ' The lookup must offer exactly these three codes, in this order.
                   Assert.Equal({"UPF", "USF", "COMM"}, CType(codes.CmbTaxCode.Properties.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("qTaxCode").ToString()))
                   Enter(Of UnitReg.FormCALSAVOTaxRate)(uc.BtnNew, {"F9X1", "F9X2", ""},
                       Sub(d, code)
                           ' A blank code leaves the tax code combo empty (Nothing). That combo is
                           ' the key whose error text Enter checks.
                           d.CmbTaxCode.EditValue = If(code = "", Nothing, code)
                           ' F9X1 gets rate 6, and every other code gets 8.
                           d.txtTaxRate.Text = If(code = "F9X1", "6", "8")
                           d.txtTaxFixAmt.Text = "0"
                       End Sub, Function(d) d.BtnSave, Function(d) d.CmbTaxCode)
                   ' The end date widens the listing to all of January 2026, which covers the
                   ' rates entered for 1 January.
                   uc.dtpEndDate.EditValue = #1/31/2026#
                   Search(uc, "F9X")
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   Assert.Equal(8D, CDec(Rows(uc.Grid_Data).First(Function(r) r("qTaxCode").ToString() = "F9X2")("Rate")))
                   ' Edit: the stored rate opens with its tax code; a changed rate is saved.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(Rows(uc.Grid_Data), Function(r) r("qTaxCode").ToString() = "F9X2")
                   ' The rate becomes 9 only if the dialog shows the stored code F9X2, and blank
                   ' otherwise. So the check below for 9 passes only if the stored rate opened
                   ' with its code.
                   Enter(Of UnitReg.FormCALSAVOTaxRate)(uc.BtnEdit, {"F9X2"}, Sub(d, code) d.txtTaxRate.Text = If(CStr(d.CmbTaxCode.Text) = code, "9", ""), Function(d) d.BtnSave)
                   Assert.Equal(9D, CDec(Rows(uc.Grid_Data).First(Function(r) r("qTaxCode").ToString() = "F9X2")("Rate")))
               End Sub)
    End Sub

    <Fact>
    Public Sub CurrencyRateIsEnteredAndListedByDate()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOCurrencyRate = TheProgram.Open(Of UnitReg.UcHomeCALSAVOCurrencyRate)(TheProgram.Main().BBICurrencyRate)
                   ' The rates are entered for 2 January 2026.
                   uc.dtpValueDate.EditValue = #1/2/2026#
                   Enter(Of UnitReg.FormCALSAVOCurrencyRate)(uc.BtnNew, {"F9USD", "F9SGD", ""},
                       Sub(d, code)
                           d.CmbCommCurr.EditValue = If(code = "", Nothing, code)
                           d.CmbPriceCurr.EditValue = "MYR"
                           d.CmbFXSource.EditValue = "1"
                           d.txtBuyRate.Text = If(code = "F9USD", "4.5", "3.3")
                           d.txtSellRate.Text = If(code = "F9USD", "4.6", "3.4")
                       End Sub, Function(d) d.BtnSave, Function(d) d.CmbCommCurr)
                   ' The start and end dates are the same day, so only rates for 2 January 2026
                   ' are listed.
                   uc.dtpEndDate.EditValue = #1/2/2026#
                   uc.TxtSearch.Text = "F9"
                   ' This screen lists through btnList, not BtnSearch, so the Search helper is not
                   ' used here.
                   uc.btnList.PerformClick()
                   Dim listed As DataRow() = Rows(uc.Grid_Data)
                   Assert.Equal(2, listed.Count)
                   Assert.Equal(3.4D, CDec(listed.First(Function(r) r("qCommodityCurrID").ToString() = "F9SGD")("SellRate")))
                   ' Edit: the stored rate opens with its currencies and source; a changed sell rate is saved.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(listed, Function(r) r("qCommodityCurrID").ToString() = "F9SGD")
                   ' The sell rate becomes 3.5 only if the commodity and price currencies together
                   ' read "F9SGDMYR", and blank otherwise.
                   Enter(Of UnitReg.FormCALSAVOCurrencyRate)(uc.BtnEdit, {"F9SGD"}, Sub(d, code) d.txtSellRate.Text = If(d.CmbCommCurr.Text & d.CmbPriceCurr.Text = code & "MYR", "3.5", ""), Function(d) d.BtnSave)
                   Assert.Equal(3.5D, CDec(Rows(uc.Grid_Data).First(Function(r) r("qCommodityCurrID").ToString() = "F9SGD")("SellRate")))
               End Sub)
    End Sub

    <Fact>
    Public Sub FundPriceIsEnteredAndListedByFundAndDate()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOFundPrice = TheProgram.Open(Of UnitReg.UcHomeCALSAVOFundPrice)(TheProgram.Main().BBIFundPrice)
                   ' The prices are entered for 5 January 2026. The listing dates are then widened
                   ' to the whole month, so that day is covered.
                   uc.dtpValueDate.EditValue = #1/5/2026#
                   Enter(Of UnitReg.FormCALSAVOFundPrice)(uc.BtnNew, {"F9P1", "F9P2", ""},
                       Sub(d, code)
                           d.CmbFund.EditValue = If(code = "", Nothing, code)
                           ' F9P1 gets 1.2345, and every other code gets 0.5.
                           d.txtUnitPrice.EditValue = If(code = "F9P1", 1.2345D, 0.5D)
                       End Sub, Function(d) d.BtnSave, Function(d) d.CmbFund)
                   uc.dtpValueDate.EditValue = #1/1/2026#
                   uc.dtpEndDate.EditValue = #1/31/2026#
                   Search(uc, "F9P")
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   Assert.Equal(1.2345D, CDec(Rows(uc.Grid_Data).First(Function(r) r("qFundCode").ToString() = "F9P1")("UnitPrice")))
                   ' Edit: the stored price opens with its fund; a changed price is saved.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(Rows(uc.Grid_Data), Function(r) r("qFundCode").ToString() = "F9P2")
                   ' The price becomes 0.75 only if the fund combo shows the stored fund F9P2, and
                   ' Nothing otherwise.
                   Enter(Of UnitReg.FormCALSAVOFundPrice)(uc.BtnEdit, {"F9P2"}, Sub(d, code) d.txtUnitPrice.EditValue = If(d.CmbFund.Text = code, 0.75D, Nothing), Function(d) d.BtnSave)
                   Assert.Equal(0.75D, CDec(Rows(uc.Grid_Data).First(Function(r) r("qFundCode").ToString() = "F9P2")("UnitPrice")))
               End Sub)
    End Sub

    ''' <summary>What a user types into a new fund.</summary>
    Private Shared Sub FillFund(ByVal d As UnitReg.FormCALSAVOFund, ByVal code As String)
        d.TxtCode.Text = code
        d.TxtFundName.Text = "Fund " & code
        ' Only the company combo is loaded here; the other values are set straight into EditValue.
        d.LoadCmb(d.CmbCompany)
        d.CmbCompany.EditValue = "C001"
        d.CmbCurrency.EditValue = "MYR"
        d.CmbFundCom.EditValue = "F9M"
        ' F9C1 is the fund class that FundClassIsEnteredAndListed enters.
        d.CmbFundClass.EditValue = "F9C1"
        d.CmbFundType.EditValue = "T"
        d.CmbFundStructure.EditValue = "S"
        d.TxtFundTenure.Text = "10"
        d.CmbFXSource.EditValue = "1"
        d.CmbMaxSettLagType.EditValue = "CD"
    End Sub

    <Fact>
    Public Sub FundIsEnteredDuplicatedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOFund = TheProgram.Open(Of UnitReg.UcHomeCALSAVOFund)(TheProgram.Main().BBIFund)
                   ' F9F1 is saved, and the blank code is refused through TxtCode.
                   Enter(Of UnitReg.FormCALSAVOFund)(uc.BtnNew, {"F9F1", ""}, AddressOf FillFund, Function(d) d.BtnSave, Function(d) d.TxtCode)
                   ' A fund without its tenure is refused by the validation.
                   Enter(Of UnitReg.FormCALSAVOFund)(uc.BtnNew, {""}, Sub(d, code)
                                                                          FillFund(d, "F9F3")
                                                                          d.TxtFundTenure.Text = code
                                                                      End Sub, Function(d) d.BtnSave, Function(d) d.TxtFundTenure)
                   Search(uc, "F9F")
                   ' The first listed row is focused, so Duplicate copies it.
                   uc.GridView1.FocusedRowHandle = 0
                   ' FillFund writes F9F2 over the copied fields before saving.
                   Enter(Of UnitReg.FormCALSAVOFund)(uc.BtnDuplicate, {"F9F2"}, AddressOf FillFund, Function(d) d.BtnSave)
                   Search(uc, "F9F")
                   ' Exactly two rows are expected, F9F1 and F9F2, and not F9F3.
                   Assert.True(2 = Rows(uc.Grid_Data).Count, String.Join(" / ", Ui.Messages))
                   Assert.True(Has(uc.Grid_Data, "FundName", "Fund F9F2") AndAlso Has(uc.Grid_Data, "qCompanyID", "C001"))
               End Sub)
    End Sub

    <Fact>
    Public Sub FundEditAndDuplicateOnAnEmptyListDoNothing()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOFund = TheProgram.Open(Of UnitReg.UcHomeCALSAVOFund)(TheProgram.Main().BBIFund)
                   ' "F9NONE" matches no fund, so Edit and Duplicate below run with an empty grid.
                   Search(uc, "F9NONE")
                   uc.BtnEdit.PerformClick()
                   uc.BtnDuplicate.PerformClick()
                   ' No message may be shown by either click on the empty grid.
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

End Class
