Imports Xunit

' #74 Enquiry: the free SQL box answers from the stored tables; a wrong script is refused.
Public Class EnquiryTests
    <Fact>
    Public Sub FreeSqlIsAnsweredFromTheStoreAndAWrongScriptRefused()
        Ui.Run(Sub()
                   Dim screen As UnitReg.UCHomeEnquiry = TheProgram.Open(Of UnitReg.UCHomeEnquiry)(TheProgram.Main().BBIEnquiry)
                   Ui.Reset()
                   screen.meSQL.Text = "SELEC qCompanyID FROM GlobalCalsavo"
                   screen.btnSQLEnquiry.PerformClick()
                   Assert.Contains("SQL script incorrect.", Ui.Messages)
                   screen.meSQL.Text = "SELECT qCompanyID FROM GlobalCalsavo"
                   screen.btnSQLEnquiry.PerformClick()
                   Assert.Equal("C001", CType(screen.GcEnquiry.DataSource, DataTable).Rows(0)("qCompanyID"))
               End Sub)
    End Sub
End Class
