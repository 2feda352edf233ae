' Adds or edits a currency record in a dialog. Calling setCode with a non-empty code before the
' form loads puts it in edit mode, with the code box locked and the description fetched through
' GeneralService; otherwise it adds a new record. Save first validates the inputs. In add mode it
' rejects a code that already exists and inserts a new row; in edit mode it restamps the fetched
' rows. Both paths record the current user and time, then close the form.
Imports CalteNia.URServices
Imports CalteNia.RS_GeneralService
Imports CalteNia
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class FormCALSAVOCurrency
    ''' <summary>
    ''' An empty string means add mode; any other value selects edit mode in both Load and Save.
    ''' </summary>
    Private m_Code As String = ""

    ''' <summary>
    ''' Takes effect only if called before Load runs, since Load reads m_Code once.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub FormCALSAVOCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If m_Code <> "" Then
            TxtCode.Enabled = False
            TxtCode.Text = m_Code

            Dim MyCurr As New dsGeneralCALSAVO.CurrencyCalsavoDataTable()
            MyCurr = GeneralService.GetCurrencyByCode(m_Code)
            ' If several rows return, the last description wins; if none, the box stays empty.
            For Each row As dsGeneralCALSAVO.CurrencyCalsavoRow In MyCurr
                TxtDesc.Text = row.CurrencyDesc
            Next
        End If
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        If dvpData.Validate Then

            Dim currencyCalsavo As New dsGeneralCALSAVO.CurrencyCalsavoDataTable()

            If m_Code = "" Then
                currencyCalsavo = GeneralService.GetCurrencyByCode(TxtCode.Text)
                ' Any existing row with the typed code aborts the save and leaves the form open.
                If (currencyCalsavo.Rows.Count >= 1) Then
                    MessageBox.Show(TxtCode.Text + " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                Dim currencyCalsavoSave As New dsGeneralCALSAVO.CurrencyCalsavoDataTable()
                Dim currNew As dsGeneralCALSAVO.CurrencyCalsavoRow = currencyCalsavoSave.NewCurrencyCalsavoRow
                currNew.qCurrCode = TxtCode.Text
                currNew.CurrencyDesc = TxtDesc.Text
                currNew.LastKeyInDate = DateTime.Now
                currNew.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                currencyCalsavoSave.Rows.Add(currNew)
                GeneralService.UpdateCurrency(currencyCalsavoSave)

                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else

                currencyCalsavo = GeneralService.GetCurrencyByCode(m_Code)
                ' Every returned row gets the same description and audit stamp; the code itself is
                ' never changed here.
                For Each drUpd As dsGeneralCALSAVO.CurrencyCalsavoRow In currencyCalsavo
                    drUpd.CurrencyDesc = TxtDesc.Text
                    drUpd.LastKeyInDate = DateTime.Now
                    drUpd.LastKeyInBy = SecurityManager.CurrentUser.qUserID
                Next
                GeneralService.UpdateCurrency(currencyCalsavo)

                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Reached only after a save call; failed validation or a duplicate code keep the form
            ' open.
            Me.Close()
        End If
    End Sub
End Class
