Imports CalteNia
Imports Xunit

' The program's lookup loader against the stored rows.
Public Class HelperTests
    <Fact>
    Public Sub FundLookupListsTheStoredFundsAndAnAllRowWhenAsked()
        Ui.Run(Sub()
                   TheProgram.Main()
                   Dim funds As New RS_AccountService.dsAccount.FundCalsavoDataTable
                   For Each code As String In {"H8A", "H8B"}
                       Dim r = funds.NewFundCalsavoRow()
                       r.qFundCode = code
                       r.FundName = "Helper fund " & code
                       For Each col As DataColumn In funds.Columns
                           ' Any column that does not allow nulls and is still empty gets a
                           ' filler: "X" for text, today for dates, and zero converted to the
                           ' column's type otherwise; without it, Rows.Add would refuse the row.
                           If Not col.AllowDBNull AndAlso r.IsNull(col) Then r(col) = If(col.DataType Is GetType(String), CObj("X"), If(col.DataType Is GetType(Date), CObj(Today), Convert.ChangeType(0, col.DataType)))
                       Next
                       funds.Rows.Add(r)
                   Next
                   ' The rows are stored through the service, so the loader finds them when it
                   ' reads the funds back.
                   URServices.AccountingService.UpdateFundCalsavo(funds)
                   Dim lookup As New DevExpress.XtraEditors.LookUpEdit
                   UnitReg.MainModule.QuickCMBLoad("FUNDSDF", lookup, Nothing)
                   ' The keys are read from the first column of the table the loader sets as the
                   ' lookup's data source.
                   Dim keys = CType(lookup.Properties.DataSource, DataTable).AsEnumerable().Select(Function(r) r(0).ToString()).ToList()
                   Assert.Contains("H8A", keys)
                   Assert.Contains("H8B", keys)
                   Assert.DoesNotContain("ALL", keys)
                   ' The same lookup is loaded again, this time asking for the extra row.
                   UnitReg.MainModule.QuickCMBLoad("FUNDSDF", lookup, Nothing, v_bAddAll:=True)
                   ' The added "ALL" row must come first, ahead of the stored funds.
                   Assert.Equal("ALL", CType(lookup.Properties.DataSource, DataTable).Rows(0)(0).ToString())
               End Sub)
    End Sub
End Class
