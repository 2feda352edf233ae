Imports System.Windows.Forms
Imports UnitReg
Imports Xunit

' Jobs of the accounts and clients group (issue 11), run through the program's own screens.
Public Class AccountTests

    Private Shared Function GridKeys(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String) As List(Of String)
        Dim keys As New List(Of String)
        For i As Integer = 0 To view.DataRowCount - 1
            keys.Add(CStr(view.GetRowCellValue(i, field)))
        Next
        Return keys
    End Function

    ' Runs the clicks of a dialog after its modal handler returns, so the message boxes they open
    ' are answered (the harness does not look at windows while a handler runs).
    Private Shared Sub Later(ByVal f As Form, ByVal action As Action)
        f.BeginInvoke(action)
    End Sub

    ' #44 Account CAT
    <Fact>
    Public Sub AccountCategoriesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen As UCHomeCALSAVOAccountCAT = TheProgram.Open(Of UCHomeCALSAVOAccountCAT)(TheProgram.Main().BBIAccountCAT)
                   For Each code As String In {"C11CA", "C11CB", "C11CA"}
                       Ui.WhenModal(Sub(f)
                                        Dim d As FormCALSAVOAccountCAT = CType(f, FormCALSAVOAccountCAT)
                                        d.TxtCode.Text = code
                                        d.TxtDesc.Text = "Category " & code
                                        d.ChkCorporate.Checked = (code = "C11CB")
                                        Later(f, Sub()
                                                     d.BtnSave.PerformClick()
                                                     If d.Visible Then d.Close()
                                                 End Sub)
                                    End Sub)
                       screen.BtnNew.PerformClick()
                   Next
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("C11CA already exist in the system!"))
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
                   screen.TxtSearch.Text = "C11C"
                   screen.BtnSearch.PerformClick()
                   Assert.Equal({"C11CA", "C11CB"}, GridKeys(screen.GridView1, "AccountCAT").OrderBy(Function(k) k))
               End Sub)
    End Sub

    ' #26 Client Type
    <Fact>
    Public Sub ClientTypesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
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
                                                         refused = d.TxtCode.ErrorText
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
                   Assert.Equal({"C11A", "C11B"}, GridKeys(screen.GridView1, "qJalraNexype").OrderBy(Function(k) k))
               End Sub)
    End Sub

    ''' <summary>Keys a new client into the client dialog and saves it.</summary>
    Private Shared Sub TypeClient(ByVal f As Form, ByVal code As String, ByVal surname As String)
        Dim d As FormCALSAVOClient = CType(f, FormCALSAVOClient)
        d.TxtCode.Text = code
        d.LoadCmb(d.CmbJalraNexype)
        d.CmbJalraNexype.EditValue = "C11A"
        d.TxtSurname.Text = surname
        d.TxtFirstname.Text = "Ann"
        d.TxtICNumber.Text = "IC-" & code
        Later(f, Sub()
                     d.BtnSave.PerformClick()
                     If d.Visible Then d.Close()
                 End Sub)
    End Sub

    ' #25 Client
    <Fact>
    Public Sub ClientsAreSavedAndListed()
        ClientTypesAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen As UcHomeCALSAVOClient = TheProgram.Open(Of UcHomeCALSAVOClient)(TheProgram.Main().BBIClient)
                   For Each code As String In {"C11K1", "C11K2", "C11K1"}
                       Ui.WhenModal(Sub(f) TypeClient(f, code, "Tan " & code))
                       screen.BtnNew.PerformClick()
                   Next
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("C11K1 already exist in the system!"))
                   screen.TxtSearch.Text = "C11K"
                   screen.BtnSearch.PerformClick()
                   Assert.Equal({"C11K1", "C11K2"}, GridKeys(screen.GridView1, "qClientCode").OrderBy(Function(k) k))
                   Assert.Equal("Tan C11K2", CStr(screen.GridView1.GetRowCellValue(GridKeys(screen.GridView1, "qClientCode").IndexOf("C11K2"), "Surname")))
               End Sub)
    End Sub
End Class
