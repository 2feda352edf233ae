Imports System.Reflection
Imports System.Windows.Forms
Imports UnitReg
Imports Xunit

''' <summary>Reports and e-mail (issue 15): e-mail settings, report definitions, Crystal and Excel reports, e-mail log.</summary>
Public Class ReportTests

    ''' <summary>The texts of a grid column, row by row.</summary>
    Private Shared Function Column(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String) As List(Of String)
        Return Enumerable.Range(0, view.RowCount).Select(Function(i) Convert.ToString(view.GetRowCellValue(i, field))).ToList()
    End Function

    ''' <summary>Double-clicks a grid on the row whose field holds value.</summary>
    Private Shared Sub DoubleClickRow(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String, ByVal value As String)
        view.FocusedRowHandle = Column(view, field).IndexOf(value)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub EmailSettingsAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen = TheProgram.Open(Of UcHomeCALSAVOEmailSetting)(TheProgram.Main().BBIEmailSettingCalsavo)
                   For Each subject In {"R15 Statement {ReportName}", "R15 Notice {Date}"}
                       Ui.WhenModal(Sub(f)
                                        Dim d = CType(f, FormEmailSetting)
                                        d.TxtSubject.Text = subject
                                        d.TextLine1.Text = "Dear client,"
                                        d.TextLine5.Text = "{CompanyDetails}"
                                        d.TxtUser.Text = "r15mailer"
                                        d.TextEmailAddress.Text = "r15@example.com"
                                        d.TxtHost.Text = "smtp.r15.test"
                                        d.TxtPort.Text = "587"
                                        d.ChkChangeEmailPassword.Checked = True
                                        d.TxtPassword.Text = "r15secret"
                                        d.BtnSave.PerformClick()
                                    End Sub)
                       screen.BtnNew.PerformClick()
                   Next
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
                   Dim subjects = Column(screen.GridView1, "EmailSubject")
                   Assert.Contains("R15 Statement {ReportName}", subjects)
                   Assert.Contains("R15 Notice {Date}", subjects)
                   Dim row = screen.GridView1.GetDataRow(subjects.IndexOf("R15 Notice {Date}"))
                   Assert.Equal("smtp.r15.test", row("EmailHost"))
                   Assert.Equal("r15secret", DecryptString(row("EmailPassword"), "r15mailer"))
               End Sub)
    End Sub

End Class
