Imports System.IO
Imports System.Windows.Forms
Imports UnitReg
Imports Xunit

' Company, codes and settings: each job through its ribbon item and screens, as a user works them.
Public Class CompanyTests

    ''' <summary>Clicks button; the dialog it opens is filled by fill (which clicks Save) and closed if still open.</summary>
    Private Shared Sub InDialog(Of T As Form)(ByVal button As Object, ByVal fill As Action(Of T))
        ' The Later callback is registered before the click because the click does not return
        ' until the dialog it opens is closed. Save may already close the form and set its
        ' DialogResult. A refused Save leaves the form open with DialogResult None, and Close is
        ' then needed so that PerformClick can return and the test can go on.
        Ui.WhenModal(Sub(f) Later(f, Sub()
                                         fill(CType(f, T))
                                         If Not f.IsDisposed AndAlso f.DialogResult = DialogResult.None Then f.Close()
                                     End Sub))
        button.PerformClick()
    End Sub


    ''' <summary>
    ''' Reads the bound DataTable rather than the grid view, so values come in the table's row
    ''' order. A DBNull cell becomes an empty string through ToString. The cast throws if the grid
    ''' is bound to anything other than a DataTable.
    ''' </summary>
    Private Shared Function Listed(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal column As String) As List(Of String)
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r(column).ToString()).ToList()
    End Function

    ''' <summary>
    ''' Writes a 4 by 4 PNG to a fixed name in the temp folder and returns its path. Each call
    ''' overwrites the same file, so every caller shares one logo file. Only the path is used, as
    ''' the text of a logo button.
    ''' </summary>
    Private Shared Function Logo() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "K12logo.png")
        Using b As New Drawing.Bitmap(4, 4)
            b.Save(path, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    ''' <summary>
    ''' Covers three steps: a refused save with an empty ID, two saves, and a search that lists both
    ''' companies.
    ''' </summary>
    <Fact>
    Public Sub CompanyIsSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   ' Opens the screen through its ribbon item on the main form, and the returned
                   ' screen drives the rest of the test.
                   Dim s = TheProgram.Open(Of UcHomeCALSAVOCompany)(TheProgram.Main().BBICompany)
                   Dim refused As String = Nothing
                   ' Only a name is filled, so the ID check fails. The error text is copied out
                   ' before InDialog closes the still-open form, because it cannot be read once
                   ' the form is gone.
                   InDialog(Of FormCALSAVOCompany)(s.BtnNew, Sub(d)
                                                                 d.TxtCompName.Text = "No ID"
                                                                 d.BtnSave.PerformClick()
                                                                 refused = d.TxtCompanyID.ErrorText
                                                             End Sub)
                   Assert.Equal("This value is not valid", refused)
                   ' Each pass opens a fresh New dialog. Both IDs share the prefix that the later
                   ' search uses.
                   For Each id As String In {"K12CA", "K12CB"}
                       InDialog(Of FormCALSAVOCompany)(s.BtnNew, Sub(d)
                                                                     d.TxtCompanyID.Text = id
                                                                     d.TxtCompanyCode.Text = id
                                                                     d.TxtCompName.Text = "Company " & id
                                                                     d.TxtRegNo.Text = "R-" & id
                                                                     d.TxtBizType.Text = "Trust"
                                                                     ' The country combo is loaded before its EditValue
                                                                     ' is set, which is the same order this class uses
                                                                     ' for every LoadCmb combo.
                                                                     d.LoadCmb(d.CmbCountry)
                                                                     d.CmbCountry.EditValue = "MY"
                                                                     d.btnCompanyLogo.Text = Logo()
                                                                     d.BtnSave.PerformClick()
                                                                 End Sub)
                   Next
                   ' Searching on the shared prefix limits the grid to this test's rows, so the
                   ' expected list does not depend on other data in the store.
                   s.TxtSearch.Text = "K12C"
                   s.BtnSearch.PerformClick()
                   Assert.Equal({"K12CA", "K12CB"}, Listed(s.Grid_Data, "qCompanyID"))
                   ' Row index 1 is the second ID in row order, K12CB, so its name must be
                   ' "Company K12CB".
                   Assert.Equal("Company K12CB", Listed(s.Grid_Data, "CompanyName")(1))
               End Sub)
    End Sub

    ''' <summary>
    ''' Same pattern as the company test. The blank code comes first in the loop and is the only one
    ''' expected to be refused.
    ''' </summary>
    <Fact>
    Public Sub CounterPartiesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeCALSAVOCounterParty)(TheProgram.Main().BBICounterParty)
                   Dim refused As String = Nothing
                   ' refused is assigned only on the blank pass, so the two valid codes that
                   ' follow cannot overwrite the captured error text.
                   For Each code As String In {"", "K12CPA", "K12CPB"}
                       InDialog(Of FormCALSAVOCounterParty)(s.BtnNew, Sub(d)
                                                                          d.TxtCode.Text = code
                                                                          d.TxtName.Text = "Party " & code
                                                                          ' Index 1 picks the second entry of the type combo,
                                                                          ' so every party is saved with the same type.
                                                                          d.CmbCPType.SelectedIndex = 1
                                                                          d.TxtAddress.Text = "1 Jalan K12"
                                                                          d.TxtTel.Text = "03-1234"
                                                                          d.TxtMobile.Text = "012-1234"
                                                                          d.BtnSave.PerformClick()
                                                                          If code = "" Then refused = d.TxtCode.ErrorText
                                                                      End Sub)
                   Next
                   Assert.Equal("This value is not valid", refused)
                   s.TxtSearch.Text = "K12CP"
                   s.BtnSearch.PerformClick()
                   Assert.Equal({"K12CPA", "K12CPB"}, Listed(s.Grid_Data, "qCPCode"))
               End Sub)
    End Sub

    ''' <summary>
    ''' Adds an edit step after the two saves. The edit must change only the description and keep
    ''' the code.
    ''' </summary>
    <Fact>
    Public Sub PlansAreSavedEditedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeCALSAVOPlan)(TheProgram.Main().BBIPlan)
                   Dim refused As String = Nothing
                   For Each code As String In {"", "K12PA", "K12PB"}
                       InDialog(Of FormCALSAVOPlan)(s.BtnNew, Sub(d)
                                                                  d.TxtCode.Text = code
                                                                  d.TxtDesc.Text = "Plan " & code
                                                                  d.BtnSave.PerformClick()
                                                                  If code = "" Then refused = d.TxtCode.ErrorText
                                                              End Sub)
                   Next
                   Assert.Equal("This value is not valid", refused)
                   s.TxtSearch.Text = "K12P"
                   s.BtnSearch.PerformClick()
                   ' After the prefix search, handle 1 is the second row, K12PB, so Edit opens
                   ' that plan and not K12PA.
                   s.GridView1.FocusedRowHandle = 1
                   InDialog(Of FormCALSAVOPlan)(s.BtnEdit, Sub(d)
                                                               d.TxtDesc.Text = "Plan B renamed"
                                                               d.BtnSave.PerformClick()
                                                           End Sub)
                   ' Both codes are still listed in the same order after the edit. This shows the
                   ' edit updated K12PB in place and did not add a row.
                   Assert.Equal({"K12PA", "K12PB"}, Listed(s.Grid_Data, "qPlanCode"))
                   Assert.Equal("Plan B renamed", Listed(s.Grid_Data, "Description")(1))
               End Sub)
    End Sub

    ''' <summary>
    ''' Each campaign needs three category combos, a date range and two rates. The edit step checks
    ''' that the categories survive a save that changes only a rate.
    ''' </summary>
    <Fact>
    Public Sub CampaignsAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeCALSAVOCampaign)(TheProgram.Main().BBICampaign)
                   Dim refused As String = Nothing
                   For Each code As String In {"", "K12CMA", "K12CMB"}
                       InDialog(Of FormCALSAVOCampaign)(s.BtnNew, Sub(d)
                                                                      d.TxtCode.Text = code
                                                                      ' Pairs each combo with the value it should take.
                                                                      ' Each combo is loaded first and then set, so all
                                                                      ' three go through the same two steps.
                                                                      For Each pick In {Tuple.Create(d.CmbAccountCat, "K12CAT"), Tuple.Create(d.CmbAgentCom, "K12AG"), Tuple.Create(d.CmbFundCom, "K12")}
                                                                          d.LoadCmb(pick.Item1)
                                                                          pick.Item1.EditValue = pick.Item2
                                                                      Next
                                                                      ' VB date literals are month/day/year, so the range
                                                                      ' runs from 1 March to 31 March 2026.
                                                                      d.dtStartDate.DateTime = #3/1/2026#
                                                                      d.dtEndDate.DateTime = #3/31/2026#
                                                                      d.TxtUpfrontRate.Text = "0.05"
                                                                      d.TxtCommissionRate.Text = "0.02"
                                                                      d.BtnSave.PerformClick()
                                                                      If code = "" Then refused = d.TxtCode.ErrorText
                                                                  End Sub)
                   Next
                   Assert.Equal("This value is not valid", refused)
                   s.TxtSearch.Text = "K12CM"
                   s.BtnSearch.PerformClick()
                   Assert.Equal({"K12CMA", "K12CMB"}, Listed(s.Grid_Data, "qCampaignCode"))
                   ' Row 1 is K12CMB, the second valid campaign, read straight from the bound
                   ' table so stored columns can be checked.
                   Dim b As DataRow = CType(s.Grid_Data.DataSource, DataTable).Rows(1)
                   ' The four fields are joined into one string so a single assertion reports them
                   ' all. The literal #3/31/2026# formats to "2026-03-31", followed by the three
                   ' category codes in combo order.
                   Assert.Equal("2026-03-31/K12CAT/K12AG/K12", CDate(b("EndDate")).ToString("yyyy-MM-dd") & "/" & CStr(b("AccountCAT")) & "/" & CStr(b("qAgentComCategory")) & "/" & CStr(b("qFundComCategory")))
                   ' Edit: the stored campaign opens with its categories; a changed rate is saved with them.
                   s.GridView1.FocusedRowHandle = 1
                   ' No category combo is touched in this dialog. The values checked afterwards
                   ' therefore come from what the form loaded for the stored campaign.
                   InDialog(Of FormCALSAVOCampaign)(s.BtnEdit, Sub(d)
                                                                   d.TxtCommissionRate.Text = "0.03"
                                                                   d.BtnSave.PerformClick()
                                                               End Sub)
                   ' The row is read again because the grid's table reflects the state after the
                   ' edit, not the row object fetched before it.
                   b = CType(s.Grid_Data.DataSource, DataTable).Rows(1)
                   ' ToString("0.00") turns the stored decimal back into "0.03", so the new
                   ' commission rate is compared as text next to the unchanged categories.
                   Assert.Equal("0.03/K12CAT/K12AG/K12", CDec(b("CommissionRate")).ToString("0.00") & "/" & CStr(b("AccountCAT")) & "/" & CStr(b("qAgentComCategory")) & "/" & CStr(b("qFundComCategory")))
               End Sub)
    End Sub

    ''' <summary>
    ''' A charge code has a calculation basis, a min/max range and four tiers of fixed amount,
    ''' threshold and rate. The test fills all of these and then checks the basis again after an
    ''' edit.
    ''' </summary>
    <Fact>
    Public Sub ChargeCodesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeCALSAVOChargeCode)(TheProgram.Main().BBIChargeCode)
                   Dim refused As String = Nothing
                   For Each code As String In {"", "K12CHA", "K12CHB"}
                       InDialog(Of FormCALSAVOChargeCode)(s.BtnNew, Sub(d)
                                                                        d.TxtCode.Text = code
                                                                        d.TxtDesc.Text = "Charge " & code
                                                                        d.cmbCalcBasis.EditValue = "Amount"
                                                                        d.TxtMin.Text = "0"
                                                                        d.TxtMax.Text = "1000"
                                                                        ' The twelve tier editors are listed in one array so
                                                                        ' each gets the same value "1". None of them is left
                                                                        ' empty when Save runs.
                                                                        For Each t As DevExpress.XtraEditors.TextEdit In {d.TxtFixAmt1, d.TxtThresholdAmt1, d.TxtChargeRate1, d.TxtFixAmt2, d.TxtThresholdAmt2, d.TxtChargeRate2,
                                                                                                                         d.TxtFixAmt3, d.TxtThresholdAmt3, d.TxtChargeRate3, d.TxtFixAmt4, d.TxtThresholdAmt4, d.TxtChargeRate4}
                                                                            t.Text = "1"
                                                                        Next
                                                                        d.BtnSave.PerformClick()
                                                                        If code = "" Then refused = d.TxtCode.ErrorText
                                                                    End Sub)
                   Next
                   Assert.Equal("This value is not valid", refused)
                   s.TxtSearch.Text = "K12CH"
                   s.BtnSearch.PerformClick()
                   Assert.Equal({"K12CHA", "K12CHB"}, Listed(s.Grid_Data, "qChargeCode"))
                   ' Edit: the stored code opens with its calculation basis; a changed description is saved with it.
                   s.GridView1.FocusedRowHandle = 1
                   InDialog(Of FormCALSAVOChargeCode)(s.BtnEdit, Sub(d)
                                                                     d.TxtDesc.Text = "Charge renamed"
                                                                     d.BtnSave.PerformClick()
                                                                 End Sub)
                   ' Description and CalcBasis from row 1 are compared as one pair. The edit must
                   ' change the first and leave "Amount" as it was saved.
                   Assert.Equal({"Charge renamed", "Amount"}, {Listed(s.Grid_Data, "Description")(1), Listed(s.Grid_Data, "CalcBasis")(1)})
               End Sub)
    End Sub

    ''' <summary>
    ''' Transaction codes follow the same refuse-then-save pattern. A running-number prefix is
    ''' filled for every try, including the refused one.
    ''' </summary>
    <Fact>
    Public Sub TransactionCodesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeCALSAVOTransactionCode)(TheProgram.Main().BBITransactionCode)
                   Dim refused As String = Nothing
                   For Each code As String In {"", "K12TA", "K12TB"}
                       InDialog(Of FormCALSAVOTransactionCode)(s.BtnNew, Sub(d)
                                                                             d.TxtCode.Text = code
                                                                             d.TxtDesc.Text = "Trn " & code
                                                                             d.txtRunNoPrefix.Text = "K12"
                                                                             d.BtnSave.PerformClick()
                                                                             If code = "" Then refused = d.TxtCode.ErrorText
                                                                         End Sub)
                   Next
                   Assert.Equal("This value is not valid", refused)
                   s.TxtSearch.Text = "K12T"
                   s.BtnSearch.PerformClick()
                   Assert.Equal({"K12TA", "K12TB"}, Listed(s.Grid_Data, "qTrnCode"))
               End Sub)
    End Sub

    ''' <summary>
    ''' This test checks that a duplicate is refused by message and that a blank is refused
    ''' silently. Neither try may add a row.
    ''' </summary>
    <Fact>
    Public Sub RunningNumbersAreSavedOnceAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeCALSAVORunNo)(TheProgram.Main().BBIRunNo)
                   ' The blank prefix is refused by the form's rules, with no message.
                   For Each code As String In {"K12RA", "K12RB", "K12RA", ""}
                       ' Every try fills the same separator, year, month, starting number, length
                       ' and year count, so only the prefix differs between passes.
                       InDialog(Of FormCALSAVORunNo)(s.BtnNew, Sub(d)
                                                                   d.TxtCode.Text = code
                                                                   d.TxtDesc.Text = "Numbers " & code
                                                                   d.TxtSeparator.Text = "-"
                                                                   d.TxtFinYear.Text = "2026"
                                                                   d.TxtFinMth.Text = "1"
                                                                   d.TxtCurRunNo.Text = "0"
                                                                   d.TxtLength.Text = "5"
                                                                   d.TxtNoOfYear.Text = "2"
                                                                   d.BtnSave.PerformClick()
                                                               End Sub)
                   Next
                   ' Last() gives the duplicate message for the third try only because the blank
                   ' fourth try adds no message after it.
                   Assert.Contains("K12RA already exist in the system!", Ui.Messages.Last())
                   s.TxtSearch.Text = "K12R"
                   s.BtnSearch.PerformClick()
                   ' Only two rows appear: the second K12RA and the blank prefix were both kept
                   ' out of the store.
                   Assert.Equal({"K12RA", "K12RB"}, Listed(s.Grid_Data, "qPrefix"))
               End Sub)
    End Sub

    ''' <summary>
    ''' Every attribute uses the same attribute code, FXSource. The listing checks both the
    ''' attribute values and the code, and the edit must keep the code.
    ''' </summary>
    <Fact>
    Public Sub AttributesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeCALSAVOAttribute)(TheProgram.Main().BBIAttribute)
                   Dim refused As String = Nothing
                   For Each attr As String In {"", "K12AA", "K12AB"}
                       InDialog(Of FormCALSAVOAttribute)(s.BtnNew, Sub(d)
                                                                       ' The code combo is loaded before its value is set.
                                                                       ' The blank attribute then goes through the same
                                                                       ' path as the valid ones.
                                                                       d.LoadCmb(d.CmbAttributeCode)
                                                                       d.CmbAttributeCode.EditValue = "FXSource"
                                                                       d.TxtAttribute.Text = attr
                                                                       d.TxtDesc.Text = "Source " & attr
                                                                       d.BtnSave.PerformClick()
                                                                       If attr = "" Then refused = d.TxtAttribute.ErrorText
                                                                   End Sub)
                   Next
                   Assert.Equal("This value is not valid", refused)
                   s.TxtSearch.Text = "K12A"
                   s.BtnSearch.PerformClick()
                   Assert.Equal({"K12AA", "K12AB"}, Listed(s.Grid_Data, "Attribute"))
                   ' Row 0's AttributeCode shows that the combo value chosen in the dialog was the
                   ' one stored.
                   Assert.Equal("FXSource", Listed(s.Grid_Data, "AttributeCode")(0))
                   ' Edit: the stored attribute opens with its code; a changed description is saved.
                   s.GridView1.FocusedRowHandle = 1
                   InDialog(Of FormCALSAVOAttribute)(s.BtnEdit, Sub(d)
                                                                    d.TxtDesc.Text = "Source renamed"
                                                                    d.BtnSave.PerformClick()
                                                                End Sub)
                   ' Row 1 keeps "FXSource" while its description changes. This shows the edit
                   ' form loaded and saved the stored code along with the new text.
                   Assert.Equal({"FXSource", "Source renamed"}, {Listed(s.Grid_Data, "AttributeCode")(1), Listed(s.Grid_Data, "Description")(1)})
               End Sub)
    End Sub

    ''' <summary>A code of the "f" type ("f[0-9]{3}"): three digits typed stand and are saved.</summary>
    <Fact>
    Public Sub AttributeOfAFormatCodeTakesWhatItsMaskAllows()
        ' Keys are typed rather than assigned, so the attribute editor's input mask is applied to
        ' what reaches the form.
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeCALSAVOAttribute)(TheProgram.Main().BBIAttribute)
                   InDialog(Of FormCALSAVOAttribute)(s.BtnNew, Sub(d)
                                                                   d.LoadCmb(d.CmbAttributeCode)
                                                                   ' The trailing carriage return commits the typed
                                                                   ' code in the combo, so the attribute field is set
                                                                   ' up for that code before digits are typed into it.
                                                                   Ui.TypeKeys(d.CmbAttributeCode, "K12Fmt" & vbCr)
                                                                   Ui.TypeKeys(d.TxtAttribute, "123")
                                                                   Ui.TypeKeys(d.TxtDesc, "Three digits")
                                                                   d.BtnSave.PerformClick()
                                                               End Sub)
                   ' The check goes to the service directly instead of the grid. Exactly one row
                   ' for code K12Fmt and attribute "123" shows that the three digits were accepted
                   ' and stored once.
                   Assert.Equal(1, CalteNia.URServices.GeneralService.GetDataByAttriCodeByAttri("K12Fmt", "123").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub HolidaysAreMarkedOnTheCalendarByCountryStateAndYear()
        ' s is declared outside Ui.Run so that day and click, built before the screen is opened,
        ' read the screen that is assigned inside it.
        Dim s As UcHomeCALSAVOHoliday = Nothing
        ' Finds a day button by its "Date_month_day" name, searching nested controls. Indexing (0)
        ' throws if the calendar has no such day.
        Dim day As Func(Of Integer, Integer, DevExpress.XtraEditors.SimpleButton) = Function(m, d) CType(s.PnlDay.Controls.Find("Date_" & m & "_" & d, True)(0), DevExpress.XtraEditors.SimpleButton)
        ' Each click registers the holiday form's handler before the day's click handler is called
        ' directly. The handler fills the public and company texts and saves them.
        Dim click As Action(Of Integer, Integer, String, String) =
            Sub(m, d, pub, com)
                Ui.WhenModal(Sub(f) Later(f, Sub()
                                                 Dim h = CType(f, FormCALSAVOHoliday)
                                                 h.TxtPubHol.Text = pub
                                                 h.TxtComHol.Text = com
                                                 h.BtnSave.PerformClick()
                                             End Sub))
                ' Calls the screen's mouse handler with a left single click at 0,0 rather than
                ' clicking the button, so the day's own button is the sender.
                s.Pic_MouseClick(day(m, d), New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            End Sub
        Ui.Run(Sub()
                   Ui.Reset()
                   s = TheProgram.Open(Of UcHomeCALSAVOHoliday)(TheProgram.Main().BBIHoliday)
                   s.cmbYear.EditValue = 2031
                   s.CmbCountry.EditValue = "MY"
                   ' With a year and country but no state, Delete stops with the validation
                   ' message and does not touch any holidays.
                   s.BtnDelete.PerformClick()
                   Assert.Contains("Please select a valid Year, Country, and State.", Ui.Messages.Last())
                   s.CmbState.EditValue = "SGR"
                   s.BtnSearch.PerformClick()
                   click(3, 10, "K12 State Day", "")
                   click(3, 11, "K12 Second Day", "K12 Every Year")
                   ' Searching again reloads the calendar so the Tags reflect what was stored. The
                   ' test expects 1 for a public holiday only and 3 for public plus company, as
                   ' day 3/10 and day 3/11 show.
                   s.BtnSearch.PerformClick()
                   Assert.Equal(1, CInt(day(3, 10).Tag))
                   Assert.Equal(3, CInt(day(3, 11).Tag))
                   Assert.Equal("K12 State Day", day(3, 10).ToolTip)
                   ' Clearing both texts removes the 3/10 mark (Tag 0). Clearing only the company
                   ' text leaves 3/11 at 1, the public-only value. The checks run without a new
                   ' search, so the click itself updates the calendar.
                   click(3, 10, "", "")
                   click(3, 11, "K12 Second Day", "")
                   Assert.Equal(0, CInt(day(3, 10).Tag))
                   Assert.Equal(1, CInt(day(3, 11).Tag))
                   ' In 2032, 3/11 shows Tag 0, so the public holiday saved for 2031 is tied to
                   ' that year. By this point the company text has already been cleared.
                   s.cmbYear.EditValue = 2032
                   s.BtnSearch.PerformClick()
                   Assert.Equal(0, CInt(day(3, 11).Tag))
                   s.cmbYear.EditValue = 2031
                   s.BtnSearch.PerformClick()
                   ' Back in 2031, both texts for 3/11 are cleared so the year holds no hand-made
                   ' holidays before the upload.
                   click(3, 11, "", "")
                   Assert.Equal(0, CInt(day(3, 11).Tag))
                   ' Upload: a workbook of two holidays (date, description, state, country under a header row).
                   Dim file As String = Path.Combine(Path.GetTempPath(), "K12Holidays" & Now.Ticks & ".xlsx")
                   ' Excel is driven through late-bound COM, which needs Excel installed on the
                   ' machine that runs the test.
                   Dim xl As Object = CreateObject("Excel.Application")
                   Dim wb As Object = xl.Workbooks.Add(), ws As Object = wb.Worksheets(1)
                   ' Row 0 is the header. The two data rows give dates as text in year-month-day
                   ' form, with state SGR and country MY matching the screen's selection.
                   Dim lines As Object()() = {New Object() {"Date", "Description", "State", "Country"}, New Object() {"2031-05-01", "K12 Labour Day", "SGR", "MY"}, New Object() {"2031-08-31", "K12 Merdeka", "SGR", "MY"}}
                   For r As Integer = 0 To 2
                       For col As Integer = 0 To 3
                           ws.Cells(r + 1, col + 1).Value = lines(r)(col)
                       Next
                   Next
                   wb.SaveAs(file)
                   ' The file dialog that Upload opens is answered by typing the workbook path,
                   ' using the helper from OrderTests.
                   Ui.WhenModal(Sub(f) OrderTests.TypeFileName(f, file))
                   s.BtnUpload.PerformClick()
                   ' "Success: 2, Updated: 0" is expected because neither date was marked before.
                   ' The tooltips checked next show that the upload also refreshed the calendar.
                   Assert.Contains("Upload complete. Success: 2, Updated: 0", Ui.Messages)
                   Assert.Equal("K12 Labour Day/K12 Merdeka", day(5, 1).ToolTip & "/" & day(8, 31).ToolTip)
                   ' Delete the year, once confirmed: the calendar is empty again.
                   Ui.Answer(DialogResult.Yes)
                   s.BtnDelete.PerformClick()
                   Assert.Contains("All public holidays for 2031 deleted.", Ui.Messages)
                   ' After the year is deleted, every day button on the panel must carry Tag 0,
                   ' not just the days this test marked.
                   Assert.All(s.PnlDay.Controls.OfType(Of DevExpress.XtraEditors.SimpleButton)(), Sub(b) Assert.Equal(0, CInt(b.Tag)))
               End Sub)
    End Sub

    ''' <summary>
    ''' Three saves are tried, the second K12GA being a duplicate. The dashboard's company label is
    ''' checked after the saves and again after both rows are deleted.
    ''' </summary>
    <Fact>
    Public Sub GlobalRowsAreSavedListedAndRefreshTheDashboard()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim s = TheProgram.Open(Of UcHomeGlobal)(TheProgram.Main().BBIGlobalCalsavo)
                   ' The repeated K12GA is expected to be refused with the "already exist"
                   ' message. The dates, sequences and currency are filled the same way each time.
                   For Each id As String In {"K12GA", "K12GB", "K12GA"}
                       InDialog(Of FormGlobal)(s.BtnNew, Sub(d)
                                                             d.TxtCode.Text = id
                                                             d.TxtDescription.Text = "Global " & id
                                                             d.cmbCountry.EditValue = "MY"
                                                             d.txtMthEndDay.Text = "31"
                                                             d.dtBizDate.DateTime = #1/2/2026#
                                                             d.dtLstBizDate.DateTime = #12/31/2025#
                                                             d.dtCloseDate.DateTime = #12/31/2025#
                                                             d.dtRollCheckDate.DateTime = #1/2/2026#
                                                             d.DtGSTRegDate.DateTime = #1/2/2026#
                                                             ' The current and closing sequences are set to 1 and
                                                             ' 5. The edit step later checks that sequence 1 is
                                                             ' still stored.
                                                             d.CmbCurrSequence.EditValue = 1
                                                             d.CmbCloseCurrSequence.EditValue = 5
                                                             d.CmbEODLock.EditValue = "False"
                                                             d.CmbProcessType.Text = "0"
                                                             d.cmbGlobalCurrency.EditValue = "MYR"
                                                             ' K12GA is saved without a logo.
                                                             If id <> "K12GA" Then d.btnCompanyLogo.Text = Logo()
                                                             d.BtnSave.PerformClick()
                                                         End Sub)
                   Next
                   ' First() is the message from the first K12GA save, and Last() is the refusal
                   ' of the repeat.
                   Assert.Equal("Data Successfully Saved.", Ui.Messages.First())
                   Assert.Contains("K12GA already exist in the system!", Ui.Messages.Last())
                   ' The dashboard control is found inside the FormHome MDI child of the main
                   ' form. First throws if no such child is open.
                   Dim home As UcHomeMain = Ui.Find(Of UcHomeMain)(TheProgram.Main().MdiChildren.First(Function(f) TypeOf f Is FormHome))
                   ' After the saves, the test expects the dashboard to show K12GB's description.
                   Assert.Equal("Global K12GB", home.lblCompanyName.Text)
                   s.TxtSearch.Text = "K12G"
                   s.BtnSearch.PerformClick()
                   Assert.Equal({"K12GA", "K12GB"}, Listed(s.Grid_Data, "qCompanyID"))
                   ' Edit: the stored row opens with its country and sequences; a changed description is saved with them.
                   s.GridView1.FocusedRowHandle = 1
                   InDialog(Of FormGlobal)(s.BtnEdit, Sub(d)
                                                          d.TxtDescription.Text = "Global K12GB renamed"
                                                          d.BtnSave.PerformClick()
                                                      End Sub)
                   ' The edited row is read back through the service, not the grid. This shows the
                   ' description change was stored while the country and current sequence stayed
                   ' as first saved.
                   Dim edited = CalteNia.URServices.UtilitiesService.GetGlobalCalsavo("K12GB")(0)
                   Assert.Equal("Global K12GB renamed/MY/1", edited.Description & "/" & edited.Country & "/" & edited.CurrSequence)
                   ' Row 0 is deleted twice with Yes answered each time. After the first delete
                   ' the remaining row moves up to handle 0.
                   For i As Integer = 1 To 2
                       s.GridView1.FocusedRowHandle = 0
                       Ui.Answer(DialogResult.Yes)
                       s.BtnDelete.PerformClick()
                   Next
                   Assert.Empty(Listed(s.Grid_Data, "qCompanyID"))
                   ' RefreshMain is called by hand. With no global rows left, the label is
                   ' expected to fall back to "UnitReg Company".
                   home.RefreshMain()
                   Assert.Equal("UnitReg Company", home.lblCompanyName.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each of the three edits reads the URL and check box before writing, so each read shows what
    ''' the previous edit saved.
    ''' </summary>
    <Fact>
    Public Sub OtherGlobalSettingsAreSavedAndReadBack()
        Ui.Run(Sub()
                   Ui.Reset()
                   TheProgram.Main()
                   Dim read As New List(Of String)
                   ' The two editors are looked up by name among the first tab's direct controls.
                   ' A missing name gives Nothing, and the next member access throws.
                   Dim edit As Action(Of String, Boolean) =
                       Sub(url, copy)
                           Ui.WhenModal(Sub(f) Later(f, Sub()
                                            Dim g = CType(f, FormGlobalSetting)
                                            read.Add(g.TabMain.TabPages(0).Controls("CtrlWebUrlCrystalReportWebViewer").Text & "|" &
                                                     CType(g.TabMain.TabPages(0).Controls("CtrlExcelCopyFromShareFolder"), DevExpress.XtraEditors.CheckEdit).Checked)
                                            g.TabMain.TabPages(0).Controls("CtrlWebUrlCrystalReportWebViewer").Text = url
                                            CType(g.TabMain.TabPages(0).Controls("CtrlExcelCopyFromShareFolder"), DevExpress.XtraEditors.CheckEdit).Checked = copy
                                            ' Yes is supplied through Ui.Answer before OK is
                                            ' clicked, in the same way the delete steps in this
                                            ' class confirm their prompts.
                                            Ui.Answer(DialogResult.Yes)
                                            g.BtnOK.PerformClick()
                                        End Sub))
                           TheProgram.Main().BBIGlobalSettingCalsavo.PerformClick()
                       End Sub
                   edit("http://127.0.0.1/K12", True)
                   edit("", False)
                   edit("", False)
                   ' The first read shows a blank URL and an unchecked box. The second shows the
                   ' first edit's values, and the third shows the blank values saved by the second
                   ' edit. The third edit writes blanks again, so the settings end as they began.
                   Assert.Equal({"|False", "http://127.0.0.1/K12|True", "|False"}, read)
                   ' "rror" matches both "Error" and "error" anywhere in a message, so no message
                   ' of either case may appear.
                   Assert.DoesNotContain(Ui.Messages, Function(m) m.Contains("rror"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ProcessSequenceOrdersTheScriptsOfARoot()
        Ui.Run(Sub()
                   Ui.Reset()
                   TheProgram.Main()
                   Dim seen As New List(Of String)
                   Dim stored As New List(Of String)
                   ' The callback makes no assertions of its own. It records grid contents into
                   ' seen and stored, which are checked once the ribbon click returns after
                   ' p.Close.
                   Ui.WhenModal(Sub(f) Later(f, Sub()
                                    Dim p = CType(f, FormCALSAVOProcessSequence)
                                    ' Saving before a root script is chosen produces the "Please
                                    ' select the Root Script." message checked below.
                                    p.BtnSave.PerformClick()
                                    ' Index 1 selects a root. After sequence row 1 is removed and
                                    ' saved, the test expects EodComplete in the available list
                                    ' and EodStart alone in the sequence.
                                    p.CmbRootScript.SelectedIndex = 1
                                    p.GridViewSequence.FocusedRowHandle = 1
                                    p.BtnRemove.PerformClick()
                                    p.BtnSave.PerformClick()
                                    seen.Add(String.Join(",", Listed(p.gcScript, "qScriptID")) & "/" & String.Join(",", Listed(p.gcSequence, "qScriptID")))
                                    ' Reads the stored sequence for root "SOD|EOD" after the first
                                    ' save. The expected value is SodStart:1, SodComplete:2,
                                    ' EodStart:3, numbered in order.
                                    stored.AddRange(CalteNia.URServices.UtilitiesService.GetProcessSequecebyRootScript("SOD|EOD").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("qScriptID")) & ":" & CStr(r("Sequence"))))
                                    ' Script row 0, EodComplete, is added back to the end of the
                                    ' sequence. Moving sequence row 1 up gives
                                    ' "EodComplete,EodStart".
                                    p.GridViewScript.FocusedRowHandle = 0
                                    p.BtnAdd.PerformClick()
                                    p.GridViewSequence.FocusedRowHandle = 1
                                    p.BtnUp.PerformClick()
                                    seen.Add(String.Join(",", Listed(p.gcSequence, "qScriptID")))
                                    ' Down undoes the Up, so the saved order is EodStart then
                                    ' EodComplete and the available list is empty. stored is not
                                    ' read again after this save.
                                    p.BtnDown.PerformClick()
                                    p.BtnSave.PerformClick()
                                    seen.Add(String.Join(",", Listed(p.gcScript, "qScriptID")) & "/" & String.Join(",", Listed(p.gcSequence, "qScriptID")))
                                    p.Close()
                                End Sub))
                   TheProgram.Main().BBIProcessSequence.PerformClick()
                   Assert.DoesNotContain(Ui.Messages, Function(m) m.StartsWith("test step failed"))
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Please select the Root Script."))
                   Assert.Equal({"EodComplete/EodStart", "EodComplete,EodStart", "/EodStart,EodComplete"}, seen)
                   Assert.Equal({"SodStart:1", "SodComplete:2", "EodStart:3"}, stored)
               End Sub)
    End Sub

End Class
