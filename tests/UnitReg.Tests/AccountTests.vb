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
                   Assert.Equal({"C11A", "C11B"}, GridKeys(screen.GridView1, "qJalraNexype").OrderBy(Function(k) k))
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
        Later(f, Sub()
                     If newType <> "" Then
                         Ui.WhenModal(Sub(t)
                                          Dim dt As FormCALSAVOJalraNexype = CType(t, FormCALSAVOJalraNexype)
                                          dt.TxtCode.Text = newType
                                          dt.TxtDesc.Text = "Type " & newType
                                          Later(t, Sub() dt.BtnSave.PerformClick())
                                      End Sub)
                         d.CmbJalraNexype.PerformButtonClick(d.CmbJalraNexype.Properties.Buttons(2))
                     End If
                     d.LoadCmb(d.CmbJalraNexype)
                     d.CmbJalraNexype.EditValue = "C11Z"
                     d.BtnSave.PerformClick()
                     If d.Visible Then d.Close()
                 End Sub)
    End Sub

    ' #25 Client
    <Fact>
    Public Sub ClientsAreSavedAndListed()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim screen As UcHomeCALSAVOClient = TheProgram.Open(Of UcHomeCALSAVOClient)(TheProgram.Main().BBIClient)
                   For Each code As String In {"C11K1", "C11K2", "C11K1"}
                       Ui.WhenModal(Sub(f) TypeClient(f, code, "Tan " & code, If(code = "C11K1" AndAlso Ui.Messages.Count = 0, "C11Z", "")))
                       screen.BtnNew.PerformClick()
                   Next
                   Assert.Contains(Ui.Messages, Function(m) m.Contains("C11K1 already exist in the system!"))
                   screen.TxtSearch.Text = "C11K"
                   screen.BtnSearch.PerformClick()
                   Assert.Equal({"C11K1", "C11K2"}, GridKeys(screen.GridView1, "qClientCode").OrderBy(Function(k) k))
                   Assert.Equal("Tan C11K2", CStr(screen.GridView1.GetRowCellValue(GridKeys(screen.GridView1, "qClientCode").IndexOf("C11K2"), "Surname")))
               End Sub)
    End Sub
    ''' <summary>Adds a joint holder (or beneficiary) through FormCALSAVOAccountBeneficial.</summary>
    Private Shared Sub AddHolder(ByVal button As DevExpress.XtraEditors.SimpleButton, ByVal client As String, ByVal relationship As String)
        Ui.WhenModal(Sub(b)
                         Dim d As FormCALSAVOAccountBeneficial = CType(b, FormCALSAVOAccountBeneficial)
                         d.LoadCmb(d.CmbClientCode)
                         d.CmbClientCode.SetMyValue(client)
                         d.TxtRelationship.Text = relationship
                         Later(b, Sub() d.BtnSave.PerformClick())
                     End Sub)
        button.PerformClick()
    End Sub

    ' #19 Account
    <Fact>
    Public Sub AccountsAreOpenedWithHoldersCopiedAndDeleted()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim refused As String = ""
                   Dim screen As UcHomeCALSAVOAccount = TheProgram.Open(Of UcHomeCALSAVOAccount)(TheProgram.Main().BBIAccount)
                   For Each code As String In {"", "C11AC1"}
                       Ui.WhenModal(Sub(f)
                                        Dim d As FormCALSAVOAccount = CType(f, FormCALSAVOAccount)
                                        d.TxtCode.Text = code
                                        d.TxtAccName.Text = "Account " & code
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
                                                         AddHolder(d.BtnAddJoint, "C11S1", "Self")
                                                         AddHolder(d.BtnAddJoint, "C11S2", "Spouse")
                                                         d.XtraTabControl1.SelectedTabPage = d.XtraTabPageOptional
                                                         AddHolder(d.BtnAdd, "C11S3", "Child")
                                                     End If
                                                     Console.Error.WriteLine("DBG client=" & CStr(d.CmbClientCode.EditValue) & " addr=" & CStr(d.CmbClientAddressCode.EditValue) & " joint=" & String.Join(",", GridKeys(d.GridViewJoint, "qClientCode")) & " ben=" & String.Join(",", GridKeys(d.GridView, "qClientCode")))
                                                     d.BtnSave.PerformClick()
                                                     If d.Visible Then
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
                   screen.BtnDuplicate.PerformClick()
                   Console.Error.WriteLine("DBG " & String.Join("|", Ui.Messages))
                   Assert.Equal({"C11AC1", "C11AC2"}, GridKeys(screen.GridView1, "qAccountCode").OrderBy(Function(k) k))
                   Dim holders As New List(Of String)
                   screen.GridView1.FocusedRowHandle = GridKeys(screen.GridView1, "qAccountCode").IndexOf("C11AC2")
                   Ui.WhenModal(Sub(f)
                                    Dim d As FormCALSAVOAccount = CType(f, FormCALSAVOAccount)
                                    holders = GridKeys(d.GridViewJoint, "qClientCode")
                                    holders.Add(d.CmbClientCode.EditValue & "/" & d.ChkJointFlag.Checked & "/" & d.GridView.DataRowCount)
                                    d.Close()
                                End Sub)
                   screen.BtnEdit.PerformClick()
                   Assert.Equal({"C11S1", "C11S2", "C11S1/True/1"}, holders)
                   Ui.Answer(DialogResult.Yes)
                   screen.BtnDelete.PerformClick()
                   Assert.Equal({"C11AC1"}, GridKeys(screen.GridView1, "qAccountCode"))
                   Assert.Equal(2, Ui.Messages.Where(Function(m) m.Contains("Data Successfully Saved.")).Count())
               End Sub)
    End Sub
End Class
