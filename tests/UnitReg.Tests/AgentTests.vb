' Jobs of the agents and commissions, each through its own screen from the ribbon.
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each Fact drives one screen of the program through its UI. It opens a home control from a
''' main-form ribbon item, registers a handler for the next modal editor, and clicks New or Edit so
''' that the editor opens and the handler fills it and saves. It then searches or lists, and asserts
''' on the grid rows and on the messages shown along the way.
''' </summary>
Public Class AgentTests

    ''' <summary>The next dialog is filled by fill once its ShowDialog runs (so its own message boxes get answered).</summary>
    Private Shared Sub OnModal(Of T As Form)(ByVal fill As Action(Of T))
        ' The fill delegate is posted with BeginInvoke, so it only runs once the dialog's message
        ' loop is pumping. If the next modal is not a T, the cast fails inside that posted call.
        ' OnModal must therefore be called before the click that opens the dialog, as each loop
        ' below does.
        Ui.WhenModal(Sub(f) f.BeginInvoke(New MethodInvoker(Sub() fill(CType(f, T)))))
    End Sub


    <Fact>
    Public Sub AgencyIsEnteredAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   ' The agency home control is opened through the main form's BBIAgency item. Its
                   ' BtnNew, TxtSearch, BtnSearch and Grid_Data drive the rest of the test.
                   Dim uc As UnitReg.UCHomeCALSAVOAgency = TheProgram.Open(Of UnitReg.UCHomeCALSAVOAgency)(TheProgram.Main().BBIAgency)
                   ' A blank code is refused: the form stays open until the user closes it.
                   For Each code As String In {"A10AG1", "A10AG2", ""}
                       ' One handler is registered per iteration, and the BtnNew click at the end
                       ' of the same iteration opens the dialog it fills. Because the dialog is
                       ' modal, the handler runs while code still holds this iteration's value.
                       OnModal(Of UnitReg.FormCALSAVOAgency)(Sub(d)
                                        d.TxtType.Text = code
                                        d.TxtDesc.Text = "Agency " & code
                                        d.BtnSave.PerformClick()
                                        ' A refused save leaves the dialog visible, so it is
                                        ' closed here to let ShowDialog return and the loop move
                                        ' on. When the save already dismissed it, Visible is False
                                        ' and nothing more happens.
                                        If d.Visible Then d.Close()
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   ' Exactly two messages with the save text are expected: one for each of the two
                   ' valid codes, and none for the blank one.
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
                   ' The prefix A10AG matches both A10AG1 and A10AG2, so the search should bring
                   ' back both saved agencies.
                   uc.TxtSearch.Text = "A10AG"
                   uc.BtnSearch.PerformClick()
                   ' The code column is checked for the first agency and the name column for the
                   ' second, so both fields of the form are shown to reach the stored rows.
                   Assert.True(Has(uc.Grid_Data, "qAgencyCode", "A10AG1") AndAlso Has(uc.Grid_Data, "AgencyName", "Agency A10AG2"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentTypeIsEnteredAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UCHomeCALSAVOAgentType = TheProgram.Open(Of UnitReg.UCHomeCALSAVOAgentType)(TheProgram.Main().BBIAgentType)
                   ' A blank type is refused: the form stays open until the user closes it.
                   For Each code As String In {"A10T1", "A10T2", ""}
                       ' The loop runs the same way as the agency loop, with two valid type codes
                       ' followed by a blank one.
                       OnModal(Of UnitReg.FormCALSAVOAgentType)(Sub(d)
                                        d.TxtType.Text = code
                                        d.TxtDesc.Text = "Type " & code
                                        d.BtnSave.PerformClick()
                                        ' The dialog is closed only when the refused blank type
                                        ' leaves it open.
                                        If d.Visible Then d.Close()
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   ' The blank type must not add a third save confirmation.
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
                   uc.TxtSearch.Text = "A10T"
                   uc.BtnSearch.PerformClick()
                   ' The search prefix A10T matches both stored types. The assertion reads the
                   ' type column of one row and the description column of the other.
                   Assert.True(Has(uc.Grid_Data, "qAgentType", "A10T1") AndAlso Has(uc.Grid_Data, "Description", "Type A10T2"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentGroupIsEnteredListedAndADuplicateRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOAgentGroup = TheProgram.Open(Of UnitReg.UcHomeCALSAVOAgentGroup)(TheProgram.Main().BBIAgentGroup)
                   ' The third code repeats the first, so its save is expected to be refused with
                   ' the duplicate message checked below.
                   For Each code As String In {"A10G1", "A10G2", "A10G1"}
                       OnModal(Of UnitReg.FormCALSAVOAgentGroup)(Sub(d)
                                        d.TxtAgentGroupCode.Text = code
                                        d.TxtDesc.Text = "Group " & code
                                        d.BtnSave.PerformClick()
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Agent Group Code already exists"))
                   uc.TxtSearch.Text = "A10G"
                   uc.BtnSearch.PerformClick()
                   ' Exactly two rows show that the duplicate A10G1 was not stored a second time.
                   Assert.Equal(2, Rows(uc.GridControl1).Count)
                   Assert.True(Has(uc.GridControl1, "Description", "Group A10G1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentCommissionCategoryIsEnteredListedAndAnEmptyCodeRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOAgentCommisionCategory = TheProgram.Open(Of UnitReg.UcHomeCALSAVOAgentCommisionCategory)(TheProgram.Main().BBIAgentComCategory)
                   Dim refused As String = Nothing
                   ' The blank code comes first, so the refusal is captured before the two valid
                   ' categories are saved.
                   For Each code As String In {"", "A10C1", "A10C2"}
                       OnModal(Of UnitReg.FormCALSAVOAgentCommissionCategory)(Sub(d)
                                        d.TxtCode.Text = code
                                        d.TxtDesc.Text = "Category " & code
                                        d.BtnSave.PerformClick()
                                        ' Only the blank code reads the validation text off
                                        ' TxtCode and closes the dialog. A valid save is left to
                                        ' finish on its own.
                                        If code = "" Then
                                            refused = d.TxtCode.ErrorText
                                            d.Close()
                                        End If
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   ' The captured error text must be the validation message. If it is Nothing, the
                   ' blank-code branch never ran.
                   Assert.Equal("This value is not valid", refused)
                   uc.TxtSearch.Text = "A10C"
                   uc.BtnSearch.PerformClick()
                   ' Exactly two rows are expected, because the blank code stored nothing.
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   Assert.True(Has(uc.Grid_Data, "Description", "Category A10C2"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SubAgentTypeIsEnteredAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UCHomeCALSAVOSubAgentType = TheProgram.Open(Of UnitReg.UCHomeCALSAVOSubAgentType)(TheProgram.Main().BBISubAgentType)
                   ' These type codes are plain numbers without the A10 prefix, so the search at
                   ' the end uses the description text instead.
                   For Each code As String In {"1001", "1002"}
                       OnModal(Of UnitReg.FormCALSAVOSubAgentType)(Sub(d)
                                        d.TxtType.Text = code
                                        d.TxtDesc.Text = "A10 Sub Type " & code
                                        d.BtnSave.PerformClick()
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   uc.TxtSearch.Text = "A10 Sub Type"
                   uc.BtnSearch.PerformClick()
                   ' The type column is compared with the integer 1001, not the string, so the
                   ' grid must hold that column as a number.
                   Assert.True(Has(uc.Grid_Data, "SubAgentType", 1001) AndAlso Has(uc.Grid_Data, "Description", "A10 Sub Type 1002"))
               End Sub)
    End Sub

    <Fact>
    Public Sub CommissionRelationshipIsEnteredListedAndADuplicateRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOCommissionRelationship = TheProgram.Open(Of UnitReg.UcHomeCALSAVOCommissionRelationship)(TheProgram.Main().BBICommissionRelationship)
                   ' Each array is {master rank, sub rank}. The third pair repeats the second, so
                   ' it should hit the duplicate check.
                   For Each ranks As Integer() In {New Integer() {1, 2}, New Integer() {1, 3}, New Integer() {1, 3}}
                       OnModal(Of UnitReg.FormCALSAVOCommissionRelationship)(Sub(d)
                                        ' The combo's list is filled first, so that the EditValue
                                        ' A10SC can match one of its items.
                                        d.LoadCmb(d.CmbAgentCom)
                                        d.CmbAgentCom.EditValue = "A10SC"
                                        d.CmbMasterRank.SelectedIndex = ranks(0)
                                        d.CmbSubRank.SelectedIndex = ranks(1)
                                        ' The rate is the sub rank halved. Pair {1,2} gives 1 and
                                        ' pair {1,3} gives 1.5, which is the OvrRate asserted
                                        ' after the search.
                                        d.TxtRate.Text = CStr(ranks(1) / 2)
                                        d.BtnSave.PerformClick()
                                        ' This closes the dialog when the duplicate pair leaves it
                                        ' open.
                                        If d.Visible Then d.Close()
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   ' One of the three saves must produce the duplicate message.
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("already exist in the system"))
                   uc.TxtSearch.Text = "A10SC"
                   uc.BtnSearch.PerformClick()
                   ' Two rows confirm that the repeated pair {1,3} was not stored again.
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   Assert.True(Has(uc.Grid_Data, "OvrRate", 1.5))
                   ' Edit: the stored relationship opens with its category; a changed rate is saved.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(Rows(uc.Grid_Data), Function(r) CInt(r("SubRank")) = 3)
                   OnModal(Of UnitReg.FormCALSAVOCommissionRelationship)(Sub(d)
                                        ' The rate becomes 1.75 only if the edit dialog loaded
                                        ' category A10SC. Otherwise the rate is left empty, the
                                        ' save fails and the assertion below does not find 1.75.
                                        d.TxtRate.Text = If(d.CmbAgentCom.Text = "A10SC", "1.75", "")
                                        d.BtnSave.PerformClick()
                                        If d.Visible Then d.Close()
                                    End Sub)
                   uc.BtnEdit.PerformClick()
                   ' If the assertion fails, its message carries every message collected during
                   ' the test.
                   Assert.True(Has(uc.Grid_Data, "OvrRate", 1.75), String.Join(" / ", Ui.Messages))
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentIsEnteredListedAndAnEmptyCodeRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOAgent = TheProgram.Open(Of UnitReg.UcHomeCALSAVOAgent)(TheProgram.Main().BBIAgent)
                   Dim refused As String = Nothing
                   ' The blank agent code is tried first, and its refusal is captured the same way
                   ' as for the commission category.
                   For Each code As String In {"", "A10AGT1", "A10AGT2"}
                       OnModal(Of UnitReg.FormCALSAVOAgent)(Sub(d)
                                        d.TxtCode.Text = code
                                        d.TxtAgentName.Text = "Agent " & code
                                        ' The commission-category combo is loaded before its value
                                        ' is set. Rank index 2 is picked for every agent.
                                        d.LoadCmb(d.CmbAgentCom)
                                        d.CmbAgentCom.EditValue = "A10SC"
                                        d.CmbRank.SelectedIndex = 2
                                        d.dtStartDate.EditValue = New Date(2026, 1, 2)
                                        d.TxtEmail.Text = code & "@example.com"
                                        d.BtnSave.PerformClick()
                                        If code = "" Then
                                            refused = d.TxtCode.ErrorText
                                            d.Close()
                                        End If
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   Assert.Equal("This value is not valid", refused)
                   uc.TxtSearch.Text = "A10AGT"
                   uc.BtnSearch.PerformClick()
                   ' Exactly two rows are expected: the blank code stored nothing.
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   Assert.True(Has(uc.Grid_Data, "AgentName", "Agent A10AGT2"))
                   ' The Rank column's button opens the agent's rank change.
                   Dim opened As String = Nothing
                   ' The handler is registered directly, without OnModal, so it runs without the
                   ' BeginInvoke posting. It records the dialog's type name and cancels it;
                   ' setting DialogResult on a modal form ends its ShowDialog.
                   Ui.WhenModal(Sub(f)
                                    opened = f.GetType().Name
                                    f.DialogResult = DialogResult.Cancel
                                End Sub)
                   ' Find digs the inner DataGridView out of the grid control, so that a cell
                   ' click can be raised on it.
                   Dim table As DataGridView = Find(Of DataGridView)(uc.Grid_Data)
                   ' OnCellContentClick is protected, so reflection calls it with the rank
                   ' column's index and row 0. This raises the same CellContentClick event as a
                   ' click on that cell's button.
                   GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(table, New Object() {New DataGridViewCellEventArgs(table.Columns("gvColAgentRank").Index, 0)})
                   Assert.Equal("FormAgentAction", opened)
                   ' The row holding A10AGT1 is focused, so that the delete acts on it.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(Rows(uc.Grid_Data), Function(r) r("qAgentCode").ToString() = "A10AGT1")
                   ' The Yes answer is set up before BtnDelete, so the delete confirmation is
                   ' accepted.
                   Ui.Answer(DialogResult.Yes)
                   uc.BtnDelete.PerformClick()
                   Assert.Contains("Confirm Delete A10AGT1?", Ui.Messages)
                   ' After the delete, only A10AGT2 is left in the grid. The confirmation text
                   ' names the deleted code.
                   Assert.Equal({"A10AGT2"}, Rows(uc.Grid_Data).Select(Function(r) r("qAgentCode").ToString()).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentFundTrailerIsEnteredListedAndAnEmptyGroupRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim main As UnitReg.FormUnitRegMain = TheProgram.Main()
                   ' A typed fund table is built in memory and written only when the fund is not
                   ' yet stored.
                   Dim funds As New CalteNia.RS_AccountService.dsAccount.FundCalsavoDataTable
                   For Each code As String In {"A10F1", "A10F2"}
                       Dim f As DataRow = funds.NewRow()
                       For Each col As DataColumn In funds.Columns
                           ' Every column that refuses DBNull gets a default: an empty string,
                           ' today's date, or zero converted to the column's type. Without this,
                           ' Rows.Add would throw on the unfilled required columns.
                           If Not col.AllowDBNull Then f(col) = If(col.DataType Is GetType(String), "", If(col.DataType Is GetType(Date), CObj(Today), Convert.ChangeType(0, col.DataType)))
                       Next
                       f("qFundCode") = code : f("FundName") = "Fund " & code : f("qCompanyID") = "C001"
                       funds.Rows.Add(f)
                   Next
                   ' GetDesc returns an empty string when A10F1 has no FundName row. Only in that
                   ' case are both funds written, so a second run does not insert them again.
                   If CalteNia.URServices.UtilitiesService.GetDesc("FundName", "FundCalsavo", "qFundCode", "A10F1", "") = "" Then CalteNia.URServices.AccountingService.UpdateFundCalsavo(funds)
                   Dim uc As UnitReg.UcHomeCALSAVOAgentFundTrailer = TheProgram.Open(Of UnitReg.UcHomeCALSAVOAgentFundTrailer)(main.BBIAgentFundTrailer)
                   Dim refused As String = Nothing
                   ' Each entry is {agent group, fund}. The first has no group and must be
                   ' refused. The other two store trailers of group A10SG for two funds.
                   For Each entry As String() In {New String() {"", "A10F1"}, New String() {"A10SG", "A10F1"}, New String() {"A10SG", "A10F2"}}
                       OnModal(Of UnitReg.FormCALSAVOAgentFundTrailer)(Sub(d)
                                        d.LoadCmb(d.CmbAgentGroupCode)
                                        ' An empty group code becomes Nothing, so the combo is
                                        ' left without a value rather than set to an empty string.
                                        d.CmbAgentGroupCode.EditValue = If(entry(0) = "", Nothing, entry(0))
                                        d.LoadCmb(d.CmbFundCode)
                                        d.CmbFundCode.EditValue = entry(1)
                                        ' The trailer rate is 0.5 for fund A10F1 and 0.25 for
                                        ' A10F2. The listing assertion looks for 0.25.
                                        d.TxtTrailerRate1.Text = If(entry(1) = "A10F1", "0.5", "0.25")
                                        d.TxtTrailerRate2.Text = "0.1"
                                        d.BtnSave.PerformClick()
                                        If entry(0) = "" Then
                                            refused = d.CmbAgentGroupCode.ErrorText
                                            d.Close()
                                        End If
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   Assert.Equal("This value is not valid", refused)
                   uc.TxtSearch.Text = "A10F"
                   uc.BtnSearch.PerformClick()
                   ' Two rows confirm that the entry without a group was not stored.
                   Assert.Equal(2, Rows(uc.GridControl1).Count)
                   Assert.True(Has(uc.GridControl1, "TrailerRate1", 0.25) AndAlso Has(uc.GridControl1, "qAgentGroupCode", "A10SG"))
                   ' Edit: the stored trailer opens with its group and fund; a changed rate is saved.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(Rows(uc.GridControl1), Function(r) r("qFundCode").ToString() = "A10F2")
                   OnModal(Of UnitReg.FormCALSAVOAgentFundTrailer)(Sub(d)
                                        ' The two combo texts are joined and must read A10SGA10F2.
                                        ' Only then is the rate set to 0.3; otherwise an empty
                                        ' rate makes the save fail.
                                        d.TxtTrailerRate1.Text = If(d.CmbAgentGroupCode.Text & d.CmbFundCode.Text = "A10SGA10F2", "0.3", "")
                                        d.BtnSave.PerformClick()
                                        If d.Visible Then d.Close()
                                    End Sub)
                   uc.BtnEdit.PerformClick()
                   Assert.True(Has(uc.GridControl1, "TrailerRate1", 0.3), String.Join(" / ", Ui.Messages))
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentListingShowsTheAgentsWithTheirAccounts()
        Ui.Run(Sub()
                   Ui.Reset()
                   ' Two agents of two agencies entered; their month-end accounts are seeded (the month-end process writes them).
                   Dim entry As UnitReg.UcHomeCALSAVOAgent = TheProgram.Open(Of UnitReg.UcHomeCALSAVOAgent)(TheProgram.Main().BBIAgent)
                   ' Each array is {agent code, agency code}, giving two agents that belong to
                   ' different agencies.
                   For Each agent As String() In {New String() {"A10L1", "A10SAG"}, New String() {"A10L2", "A10LAG"}}
                       OnModal(Of UnitReg.FormCALSAVOAgent)(Sub(d)
                                        d.TxtCode.Text = agent(0)
                                        d.TxtAgentName.Text = "Agent " & agent(0)
                                        d.LoadCmb(d.CmbAgentCom)
                                        d.CmbAgentCom.EditValue = "A10SC"
                                        ' The agency combo is loaded before its value is set, just
                                        ' like the commission-category combo above it.
                                        d.LoadCmb(d.CmbAgencyCode)
                                        d.CmbAgencyCode.EditValue = agent(1)
                                        d.CmbRank.SelectedIndex = 2
                                        d.dtStartDate.EditValue = New Date(2026, 1, 2)
                                        d.BtnSave.PerformClick()
                                    End Sub)
                       entry.BtnNew.PerformClick()
                   Next
                   ' The listing screen is opened only after both agents have been saved through
                   ' the entry screen.
                   Dim uc As UnitReg.UcHomeAgentListing = TheProgram.Open(Of UnitReg.UcHomeAgentListing)(TheProgram.Main().BBIAgentListing)
                   ' The listing's rows matching A10L* are sorted by code. Each one is rendered as
                   ' code:agency name:sale volumes. The volumes come from its AgentAccHst child
                   ' rows, are formatted with no decimals and are joined by commas. For example,
                   ' one child with volume 1000 gives A10L1:A10 Seed Agency:1000.
                   Dim listed As String() = CType(uc.GCAgentListing.DataSource, DataTable).Select("qAgentCode LIKE 'A10L*'", "qAgentCode").
                       Select(Function(a) a("qAgentCode").ToString() & ":" & a("AgencyName").ToString() & ":" & String.Join(",", a.GetChildRows("AgentAccHst").Select(Function(h) CDec(h("SaleVolume")).ToString("0")))).ToArray()
                   Assert.Equal({"A10L1:A10 Seed Agency:1000", "A10L2:A10 Listing Agency:2000"}, listed)
                   ' The transactions level shows its columns, the commission tax among them.
                   Assert.Equal("Comm Tax", uc.GridViewAgentTrn.Columns("CommGST").Caption)
                   ' With a trade in the window (seeded), the level lists it with its fund's currency.
                   Assert.Equal({"A10LF:USD"}, CType(uc.GCAgentListing.DataSource, DataTable).Select("qAgentCode = 'A10L1'")(0).GetChildRows("AgentTrans").Select(Function(t) t("FundCode").ToString() & ":" & t("FundCurrency").ToString()))
                   ' Double-clicked in the agents' view, A10L1 opens its levels: its trade and its trailer commission.
                   Ui.DoubleClickRow(uc.GCAgentListing, uc.GridViewAgentCalsavo, "qAgentCode", "A10L1")
                   ' The fund codes of the transaction level are followed by the trailer level's
                   ' first TrailerComm display text, so a single array holds both checks.
                   Assert.Equal({"A10LF", "5.00"}, Values(uc.GridViewAgentTrn, "FundCode").Concat({uc.GridViewAgentTrailerHst.GetRowCellDisplayText(0, "TrailerComm")}))
               End Sub)
    End Sub

    <Fact>
    Public Sub TrailerCommissionIsEnteredListedAndAnEmptyCategoryRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOTrailerComm = TheProgram.Open(Of UnitReg.UcHomeCALSAVOTrailerComm)(TheProgram.Main().BBITrailerComm)
                   Dim refused As String = Nothing
                   ' Each entry is {fund category, rank}. The blank category comes first and must
                   ' be refused. A0F is then stored for ranks 1 and 2.
                   For Each entry As Object() In {New Object() {"", 1}, New Object() {"A0F", 1}, New Object() {"A0F", 2}}
                       ' The Object entries are unpacked into typed locals, which the handler's
                       ' closure then uses.
                       Dim fundCat As String = CStr(entry(0)), rank As Integer = CInt(entry(1))
                       OnModal(Of UnitReg.FormCALSAVOTrailerComm)(Sub(d)
                                        d.dtEffectiveDate.EditValue = New Date(2026, 1, 2)
                                        d.LoadCmb(d.CmbFundComCat)
                                        d.CmbFundComCat.EditValue = If(fundCat = "", Nothing, fundCat)
                                        d.LoadCmb(d.CmbAgentComCat)
                                        d.CmbAgentComCat.EditValue = "A10SC"
                                        d.CmbRank.SelectedIndex = rank
                                        d.LoadCmb(d.CmbTrailerComType)
                                        d.CmbTrailerComType.EditValue = "A0T"
                                        ' The trailer rate is the rank times 0.25. Rank 1 gives
                                        ' 0.25 and rank 2 gives 0.5, which is the rate asserted
                                        ' after the search.
                                        d.TxtTrailerRate.Text = CStr(rank * 0.25)
                                        d.TxtThreshold.Text = "100000"
                                        d.TxtThTrailerRate.Text = "0.75"
                                        d.BtnSave.PerformClick()
                                        ' Only the blank category captures the combo's error text
                                        ' and closes the dialog.
                                        If fundCat = "" Then
                                            refused = d.CmbFundComCat.ErrorText
                                            d.Close()
                                        End If
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   Assert.Equal("This value is not valid", refused)
                   uc.TxtSearch.Text = "A0F"
                   uc.BtnSearch.PerformClick()
                   ' Two rows remain, because the entry without a category stored nothing.
                   Assert.Equal(2, Rows(uc.Grid_Data).Count)
                   Assert.True(Has(uc.Grid_Data, "TrailerRate", 0.5) AndAlso Has(uc.Grid_Data, "qTrailerComType", "A0T"))
                   ' Edit: the stored rate opens with its categories and type; a changed rate is saved with them.
                   uc.GridView1.FocusedRowHandle = Array.FindIndex(Rows(uc.Grid_Data), Function(r) CInt(r("Rank")) = 2)
                   OnModal(Of UnitReg.FormCALSAVOTrailerComm)(Sub(d)
                                        ' The rate becomes 0.6 only if the dialog loaded both A0F
                                        ' and A10SC. Their texts are concatenated for the
                                        ' comparison.
                                        d.TxtTrailerRate.Text = If(d.CmbFundComCat.Text & d.CmbAgentComCat.Text = "A0FA10SC", "0.6", "")
                                        d.BtnSave.PerformClick()
                                        If d.Visible Then d.Close()
                                    End Sub)
                   uc.BtnEdit.PerformClick()
                   ' A row with rate 0.6 and type A0T must exist. This shows that the edit kept
                   ' the trailer type while changing the rate.
                   Assert.True(Rows(uc.Grid_Data).Any(Function(r) CDec(r("TrailerRate")) = 0.6D AndAlso r("qTrailerComType").ToString() = "A0T"), String.Join(" / ", Ui.Messages))
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentPairsAreGeneratedEnteredAndListedAndADuplicateRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeMasterAgentHst = TheProgram.Open(Of UnitReg.UcHomeMasterAgentHst)(TheProgram.Main().BBIAgentPair)
                   ' The close date is set before generating, so the generation and the later
                   ' entries use the same date.
                   uc.cmbCloseDate.EditValue = New Date(2025, 12, 31)
                   ' Both filters are expected to start at ALL.
                   Assert.Equal("ALL/ALL", uc.CmbAgentCommCat.Text & "/" & uc.CmbAgentCode.Text)
                   ' Yes is set up before the generate click, so its confirmation is accepted.
                   Ui.Answer(DialogResult.Yes)
                   uc.btnGenerate.PerformClick()
                   ' The second pair reverses the first, and the third adds A10S1>A10S2. One of
                   ' these saves is expected to be refused as already existing.
                   For Each pair As String() In {New String() {"A10S1", "A10S3"}, New String() {"A10S3", "A10S1"}, New String() {"A10S1", "A10S2"}}
                       OnModal(Of UnitReg.FormMasterAgentHst)(Sub(d)
                                        d.cmbCloseDate.EditValue = New Date(2025, 12, 31)
                                        d.CmbAgentCode.EditValue = pair(0)
                                        d.CmbSubAgentCode.EditValue = pair(1)
                                        ' The last-linked agent is set to the same agent as the
                                        ' master of the pair.
                                        d.CmbLstLinkAgentCode.EditValue = pair(0)
                                        d.TxtOverrideRate.Text = "2.5"
                                        d.BtnSave.PerformClick()
                                        If d.Visible Then d.Close()
                                    End Sub)
                       uc.BtnNew.PerformClick()
                   Next
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("already exist in the system"))
                   ' Listing reloads the grid, so the pairs below are read from stored rows.
                   uc.btnList.PerformClick()
                   Dim pairs As List(Of String) = Rows(uc.Grid_Data).Select(Function(r) r("qAgentCode").ToString() & ">" & r("qSubAgentCode").ToString()).ToList()
                   Assert.Contains("A10S1>A10S2", pairs)
                   ' A10S2>A10S3 is never entered in the loop, so it must come from the generate
                   ' step or from data already stored.
                   Assert.Contains("A10S2>A10S3", pairs)
                   Assert.Contains("A10S1>A10S3", pairs)
                   Assert.Contains("A10S3>A10S1", pairs)
                   ' Edit: the stored pair opens with its agents; a changed override rate is saved.
                   uc.GridView1.FocusedRowHandle = pairs.IndexOf("A10S1>A10S3")
                   OnModal(Of UnitReg.FormMasterAgentHst)(Sub(d)
                                        ' The override rate becomes 3.5 only when the dialog
                                        ' opened with agents A10S1 and A10S3.
                                        d.TxtOverrideRate.Text = If(d.CmbAgentCode.Text & ">" & d.CmbSubAgentCode.Text = "A10S1>A10S3", "3.5", "")
                                        d.BtnSave.PerformClick()
                                        If d.Visible Then d.Close()
                                    End Sub)
                   uc.BtnEdit.PerformClick()
                   ' First throws if the edited pair has vanished. Otherwise, its OverrideRate
                   ' must now read 3.5.
                   Assert.Equal(3.5D, CDec(Rows(uc.Grid_Data).First(Function(r) r("qAgentCode").ToString() & ">" & r("qSubAgentCode").ToString() = "A10S1>A10S3")("OverrideRate")))
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentActionPromotesAnAgentAndAnEmptyAgentIsRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeAgentAction = TheProgram.Open(Of UnitReg.UcHomeAgentAction)(TheProgram.Main().BBIAgentAction)
                   ' Clicking Action with no agent chosen must only produce the prompt to select
                   ' an agent code.
                   uc.BtnAction.PerformClick()
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("Please select an Agent Code."))
                   ' Each change is {agent, target rank}. A10S3 goes to rank 1 and A10S2 to rank
                   ' 4.
                   For Each change As Object() In {New Object() {"A10S3", 1}, New Object() {"A10S2", 4}}
                       ' The value starts at -1, so the later check fails if the dialog never
                       ' opened and the handler never ran.
                       Dim rankShown As Integer = -1
                       OnModal(Of UnitReg.FormAgentAction)(Sub(d)
                                        rankShown = CType(d.GridControlAgentAction.DataSource, DataTable).Rows.Count
                                        ' The rank combo is zero based: rank 1 is index 0 and rank
                                        ' 4 is index 3.
                                        d.ComboBoxEditRank.SelectedIndex = CInt(change(1)) - 1
                                        ' Moving to rank 1 is expected to read as a promotion. The
                                        ' other target, rank 4, is expected to read as a demotion.
                                        Assert.StartsWith(If(CInt(change(1)) = 1, "Promoting", "Demoting"), d.LabelControlMsg.Text)
                                        d.BtnSave.PerformClick()
                                    End Sub)
                       ' The agent's row is double-clicked before Action, so the dialog opens for
                       ' that agent.
                       DoubleClickRow(uc.Grid_Data, uc.GridView1, "qAgentCode", CStr(change(0)))
                       uc.BtnAction.PerformClick()
                       ' A positive count shows that the dialog's grid held rows when it opened.
                       Assert.True(rankShown > 0)
                   Next
                   Dim agents As DataRow() = Rows(uc.Grid_Data)
                   ' The ranks stored after both saves must match the targets of the two changes.
                   Assert.Equal(1, CInt(agents.First(Function(r) r("qAgentCode").ToString() = "A10S3")("Rank")))
                   Assert.Equal(4, CInt(agents.First(Function(r) r("qAgentCode").ToString() = "A10S2")("Rank")))
               End Sub)
    End Sub

    <Fact>
    Public Sub CommissionChartIsGeneratedItsRatesSavedAndListedAndAnEmptyFundCategoryRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeCALSAVOCommissionChart = TheProgram.Open(Of UnitReg.UcHomeCALSAVOCommissionChart)(TheProgram.Main().BBICommissionChart)
                   ' Listing with no fund category must be refused with the prompt shown.
                   uc.btnList.PerformClick()
                   Assert.Contains("Please select a Fund Commission Category.", Ui.Messages)
                   uc.CmbFundCommCat.EditValue = "A0F"
                   uc.CmbAgentCommCat.EditValue = "A10SC"
                   Ui.Answer(DialogResult.Yes)
                   ' Generate runs only after both categories are set. The Yes answer accepts its
                   ' confirmation.
                   uc.btnGenerate.PerformClick()
                   ' The generated rows of account category A10AC, once sorted, must cover ranks 0
                   ' to 4.
                   Assert.Equal({0, 1, 2, 3, 4}, Rows(uc.Grid_Data).Where(Function(r) r("AccountCAT").ToString() = "A10AC").Select(Function(r) CInt(r("Rank"))).OrderBy(Function(k) k).ToArray())
                   For Each rank As Integer In {1, 2}
                       ' Rank 1 is given rate 1.25 and rank 2 is given 2.5, each typed into its
                       ' own row's CommRate cell.
                       Ui.TypeCell(uc.Grid_Data, Rows(uc.Grid_Data).First(Function(r) r("AccountCAT").ToString() = "A10AC" AndAlso CInt(r("Rank")) = rank), "CommRate", CStr(rank * 1.25D))
                   Next
                   uc.BtnSave.PerformClick()
                   Assert.Contains("Data Successfully Saved.", Ui.Messages)
                   uc.CmbAccountCat.EditValue = "A10AC"
                   uc.btnList.PerformClick()
                   ' Keying the rows by rank makes ToDictionary throw if a rank appears twice, so
                   ' five entries also proves the ranks are distinct.
                   Dim rates As Dictionary(Of Integer, Decimal) = Rows(uc.Grid_Data).ToDictionary(Function(r) CInt(r("Rank")), Function(r) CDec(r("CommRate")))
                   Assert.Equal(5, rates.Count)
                   ' Ranks 1 and 2 keep the typed rates, while rank 3, which was never typed,
                   ' stays 0.
                   Assert.True(rates(1) = 1.25D AndAlso rates(2) = 2.5D AndAlso rates(3) = 0D)
               End Sub)
    End Sub

    <Fact>
    Public Sub AgentPaymentPaysTheCommissionOfAMonthCloseAndReversesAPaymentAndAnEmptyDateIsRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim uc As UnitReg.UcHomeAgentPayment = TheProgram.Open(Of UnitReg.UcHomeAgentPayment)(TheProgram.Main().BBIAgentPayment)
                   uc.cmbCloseDate.EditValue = New Date(2025, 12, 31)
                   uc.CmbAgentCode.EditValue = "ALL"
                   uc.btnList.PerformClick()
                   ' The lambda reads the grid again on every call, so each later check sees the
                   ' rows as they are after Pay or Reverse.
                   Dim outstanding As Func(Of String, Decimal) = Function(a) CDec(Rows(uc.Grid_Data).First(Function(r) r("AgentCode").ToString() = a)("Outstanding"))
                   ' These are the outstanding amounts expected before any payment is made.
                   Assert.True(outstanding("A10S1") = 320D AndAlso outstanding("A10S2") = 150D)
                   ' Every listed agent's Select cell is ticked, so the payment covers all of
                   ' them.
                   For Each r As DataRow In Rows(uc.Grid_Data)
                       Ui.ClickCell(uc.Grid_Data, r, "Select")
                   Next
                   ' The payment date is cleared first, so that the missing-date prompt can be
                   ' checked.
                   uc.dtPaymentDate.EditValue = Nothing
                   uc.BtnPay.PerformClick()
                   Assert.Contains("Please enter the Payment Date.", Ui.Messages)
                   uc.dtPaymentDate.EditValue = New Date(2026, 1, 5)
                   ' With a date set and Yes answered, the payment proceeds for every selected
                   ' agent.
                   Ui.Answer(DialogResult.Yes)
                   uc.BtnPay.PerformClick()
                   ' After payment, both agents must show zero outstanding.
                   Assert.True(outstanding("A10S1") = 0D AndAlso outstanding("A10S2") = 0D)
                   ' Each payment row is rendered as agent:amount:status. Each amount must equal
                   ' that agent's former outstanding, with status P.
                   Assert.Equal({"A10S1:320:P", "A10S2:150:P"}, Rows(uc.Grid_Payment).Select(Function(r) r("qAgentCode").ToString() & ":" & CDec(r("PaymentAmount")).ToString("0") & ":" & r("Status").ToString()).ToArray())
                   ' Only the A10S1 payment is selected for reversal.
                   Ui.ClickCell(uc.Grid_Payment, Rows(uc.Grid_Payment).First(Function(r) r("qAgentCode").ToString() = "A10S1"), "Select")
                   Ui.Answer(DialogResult.Yes)
                   uc.BtnReverse.PerformClick()
                   Assert.Equal("R", Rows(uc.Grid_Payment).First(Function(r) r("qAgentCode").ToString() = "A10S1")("Status"))
                   ' Reversing restores A10S1's 320 outstanding, while A10S2's paid amount stays
                   ' settled at 0.
                   Assert.True(outstanding("A10S1") = 320D AndAlso outstanding("A10S2") = 0D)
               End Sub)
    End Sub

    ''' <summary>
    ''' This clicks the first wizard button whose text is Next &gt; or Finish. First throws if
    ''' neither text is found.
    ''' </summary>
    Private Shared Sub WizardNext(ByVal d As UnitReg.FormCALSAVOAgentGroupAssign)
        AllControls(d.WizardControl1).OfType(Of Button)().First(Function(b) b.Text = "Next >" OrElse b.Text = "Finish").PerformClick()
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' The search is depth first: each control is yielded before its descendants, lazily as the
        ' caller enumerates.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    <Fact>
    Public Sub AgentGroupAssignAddsAgentsToAGroupAndAnEmptyGroupIsRefused()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim main As UnitReg.FormUnitRegMain = TheProgram.Main()
                   Dim refused As String = Nothing, available As List(Of String) = Nothing, buttons As String = Nothing
                   OnModal(Of UnitReg.FormCALSAVOAgentGroupAssign)(Sub(d)
                                        ' Only buttons placed directly in a FlowLayoutPanel are
                                        ' recorded, in control order. The test expects Cancel,
                                        ' Next > and < Back.
                                        buttons = String.Join("|", AllControls(d.WizardControl1).OfType(Of Button)().Where(Function(b) TypeOf b.Parent Is FlowLayoutPanel).Select(Function(b) b.Text))
                                        ' Mode index 1 is chosen before the first step.
                                        d.CmbMode.SelectedIndex = 1
                                        ' Next is pressed with no group set, which leaves the
                                        ' validation text on the group combo. It is read right
                                        ' after.
                                        WizardNext(d)
                                        refused = d.CmbAgentGroupCode.ErrorText
                                        ' With a group set, the second Next moves on to the agent
                                        ' selection step.
                                        d.CmbAgentGroupCode.EditValue = "A10SG"
                                        WizardNext(d)
                                        For Each code As String In {"A10S1", "A10S2"}
                                            ' The row handle is found by matching each row's
                                            ' displayed code. The agent is then added from that
                                            ' focused row.
                                            d.GridViewAgent.FocusedRowHandle = Enumerable.Range(0, d.GridViewAgent.RowCount).First(Function(h) d.GridViewAgent.GetRowCellDisplayText(h, "qAgentCode") = code)
                                            d.btnAgentAdd.PerformClick()
                                        Next
                                        ' The remaining available codes are read after both adds.
                                        ' The test expects neither added agent among them.
                                        available = Values(d.GridViewAgent, "qAgentCode")
                                        WizardNext(d)
                                        ' The two further clicks go through the remaining steps to
                                        ' Finish, which saves the assignment.
                                        WizardNext(d)
                                        If d.Visible Then d.Close()
                                    End Sub)
                   ' The wizard is opened straight from the ribbon item, without any home control.
                   main.BBIAgentGroupAssign.PerformClick()
                   Assert.Equal("Cancel|Next >|< Back", buttons)
                   Assert.Equal("This value is not valid", refused)
                   Assert.Empty(available.Intersect({"A10S1", "A10S2"}))
                   Assert.Contains("Agent Group Changes Saved.", Ui.Messages)
                   Dim assigned As List(Of String) = Nothing
                   ' A second run reopens the wizard for A10SG, to read what the first run stored.
                   OnModal(Of UnitReg.FormCALSAVOAgentGroupAssign)(Sub(d)
                                        d.CmbMode.SelectedIndex = 1
                                        d.CmbAgentGroupCode.EditValue = "A10SG"
                                        WizardNext(d)
                                        ' The agents already in the group are read from the
                                        ' selected list's data table after a single Next.
                                        assigned = CType(d.gcAgentListSelected.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("qAgentCode").ToString()).ToList()
                                        d.Close()
                                    End Sub)
                   main.BBIAgentGroupAssign.PerformClick()
                   ' Sorting before the comparison makes the check independent of the order of the
                   ' stored rows.
                   Assert.Equal({"A10S1", "A10S2"}, assigned.OrderBy(Function(x) x).ToArray())
               End Sub)
    End Sub

End Class
