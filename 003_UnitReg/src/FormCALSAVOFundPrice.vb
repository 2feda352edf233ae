Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

''' <summary>
''' A fund's unit price on a value date (UnitPricesTrn), in the pattern of FormCALSAVOTaxRate. An
''' empty fund code from setCode enters a new price; otherwise the stored price of that fund and
''' date is edited.
''' </summary>
Public Class FormCALSAVOFundPrice

    ''' <summary>
    ''' Set by setCode and copied into the value-date editor on load. In edit mode it is also the
    ''' key date for both the load and the save, while the date editor is locked.
    ''' </summary>
    Dim m_Date As Date = Nothing
    ''' <summary>
    ''' An empty value selects new-entry mode in both the Load and BtnSave_Click handlers. Any other
    ''' value selects edit mode for that fund.
    ''' </summary>
    Dim m_FundCode As String = ""

    Public Sub New()
        InitializeComponent()
        ' The fund lookup is filled only when its combo button is pressed, so opening the form
        ' does not query the fund list.
        AddHandler CmbFund.ButtonPressed, AddressOf CmbControl_ButtonPressed
    End Sub

    ''' <summary>Call before showing the form; a non-empty fund opens that fund's price of v_dtDate.</summary>
    Public Sub setCode(v_dtDate As Date, v_sFundCode As String)
        m_Date = v_dtDate
        m_FundCode = v_sFundCode
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            If e.Button.Kind = ButtonPredefines.Combo Then
                ' The list is reloaded on every press with an empty key, so it reflects the funds
                ' stored at the moment the popup opens.
                QuickCMBLoad("FUNDSDF", CmbFund, "", Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                CmbFund.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormCALSAVOFundPrice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpValueDate.EditValue = m_Date
        If m_FundCode <> "" Then
            ' Locking the fund and date editors keeps the key on screen equal to the one
            ' BtnSave_Click writes back.
            CmbFund.Enabled = False
            dtpValueDate.Enabled = False
            CmbFund.SetMyValue(m_FundCode)
            ' BtnSave_Click refuses to add a second row for the same fund and date, so normally
            ' one row is read here. If several rows come back, the last one's price wins.
            For Each dr As DataRow In URServices.TransactionService.GetUnitPricesTrnbyFundValuedate(m_FundCode, m_Date).Rows
                txtUnitPrice.EditValue = dr("UnitPrice")
            Next
        End If
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' The three editors have not-blank rules; nothing is saved while one is empty.
            If dvpData.Validate() Then
                ' Edit mode takes the key from the fields. New mode reads the editors, and .Date
                ' drops any time part, so a pick of 14:30 on a day is looked up and stored as
                ' midnight of that day.
                Dim sFund As String = If(m_FundCode <> "", m_FundCode, CStr(CmbFund.EditValue))
                Dim dtValue As Date = If(m_FundCode <> "", m_Date, dtpValueDate.DateTime.Date)
                ' The same query serves two purposes: the duplicate check in new mode and the rows
                ' to change in edit mode.
                Dim dt As RS_TransactionService.dsTransaction.UnitPricesTrnDataTable = URServices.TransactionService.GetUnitPricesTrnbyFundValuedate(sFund, dtValue)
                If m_FundCode = "" Then
                    If dt.Rows.Count >= 1 Then
                        MessageBox.Show("Fund: " & sFund & " - Value Date: " & dtValue.ToString("dd-MMM-yyyy") & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    Dim dr As DataRow = dt.NewRow()
                    dr("qFundCode") = sFund
                    dr("ValueDate") = dtValue
                    ' The new row goes into the table before the loop below, so one loop fills the
                    ' price and audit columns in both modes.
                    dt.Rows.Add(dr)
                End If
                ' If the edit-mode lookup returns no rows, this loop changes nothing before the
                ' update call.
                For Each dr As DataRow In dt.Rows
                    dr("UnitPrice") = txtUnitPrice.Value
                    dr("LastKeyInDate") = URServices.UtilitiesService.G_dtSysNow()
                    dr("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
                Next
                ' The form closes only after the update returns. An exception skips the close and
                ' goes to the presentation policy, leaving the entered values on screen.
                URServices.TransactionService.UpdateUnitPrices(dt)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
