Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' Enquiry: of three plans stored through the program, the two a filter names are found by picking
' their table with the filter and by the free SQL box (answered from the stored tables); a wrong script is refused.
Public Class EnquiryTests
    <Fact>
    Public Sub TablePickFilterAndFreeSqlAreAnsweredFromTheStoreAndAWrongScriptRefused()
        Dim click As Action(Of Control) = Sub(c) GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim plans = TheProgram.Open(Of UnitReg.UcHomeCALSAVOPlan)(TheProgram.Main().BBIPlan)
                   For Each code As String In {"E1PA", "E1PB", "E1QC"}
                       Ui.WhenModal(Sub(f) Ui.Later(f, Sub()
                                                           Dim d = CType(f, UnitReg.FormCALSAVOPlan)
                                                           d.TxtCode.Text = code
                                                           d.TxtDesc.Text = "Plan " & code
                                                           d.BtnSave.PerformClick()
                                                       End Sub))
                       plans.BtnNew.PerformClick()
                   Next
                   Dim screen As UnitReg.UCHomeEnquiry = TheProgram.Open(Of UnitReg.UCHomeEnquiry)(TheProgram.Main().BBIEnquiry)
                   ' Table pick: the condition form asks for a filter (typed into the filter editor) and runs the query.
                   screen.LueTable.EditValue = "PlanCalsavo"
                   Ui.WhenModal(Sub(f) Ui.Later(f, Sub()
                                                       Ui.WhenModal(Sub(box)
                                                                        Ui.Find(Of TextBox)(box).Text = "[qPlanCode] Like 'E1P%'"
                                                                        box.DialogResult = DialogResult.OK
                                                                    End Sub)
                                                       click(screen.picEditFilter)
                                                       click(screen.picEditFilterOK)
                                                   End Sub))
                   screen.BtnEnquiry.PerformClick()
                   Assert.Equal({"E1PA", "E1PB"}, Ui.Rows(screen.GcEnquiry).Select(Function(r) CStr(r("qPlanCode"))))
                   ' Free SQL: given as typed; a wrong script is refused.
                   screen.meSQL.Text = "SELEC qCompanyID FROM GlobalCalsavo"
                   screen.btnSQLEnquiry.PerformClick()
                   Assert.Contains("SQL script incorrect.", Ui.Messages)
                   screen.meSQL.Text = "SELECT qPlanCode + ' / ' + ISNULL(Description, '') AS Label FROM PlanCalsavo WHERE qPlanCode LIKE 'E1P%' ORDER BY qPlanCode DESC"
                   screen.btnSQLEnquiry.PerformClick()
                   Assert.Equal({"E1PB / Plan E1PB", "E1PA / Plan E1PA"}, Ui.Rows(screen.GcEnquiry).Select(Function(r) CStr(r("Label"))))
                   ' Support Data for a fund and account from 2 January, on a machine that writes the day first: the workbook
                   ' saved where the dialog is told holds their stored trailer history.
                   Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "E1Support" & Now.Ticks & ".xls")
                   screen.TcEnquiry.SelectedTabPage = screen.tcpSupport
                   screen.cmbFundCode.SetMyValue("E1F")
                   screen.cmbAccountCode.SetMyValue("E1A")
                   screen.deStartDate.DateTime = #1/2/2026#
                   Ui.WhenModal(Sub(f) OrderTests.TypeFileName(f, file))
                   Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                   Try
                       screen.btnSupportData.PerformClick()
                   Finally
                       Threading.Thread.CurrentThread.CurrentCulture = culture
                   End Try
                   Dim ws As Object = CreateObject("Excel.Application").Workbooks.Open(file).Worksheets("Agent Trailer")
                   Assert.Equal({"E1G", "E1F", "E1A"}, {ws.Cells(2, 1).Value, ws.Cells(2, 3).Value, ws.Cells(2, 4).Value})
                   Assert.DoesNotContain(Ui.Messages, Function(m) m.StartsWith("test step failed") OrElse m.StartsWith("unexpected"))
               End Sub)
    End Sub
End Class
