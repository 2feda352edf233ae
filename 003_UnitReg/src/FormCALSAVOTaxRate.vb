' Adds or edits one tax-rate entry keyed by tax code and effective date. The caller passes the key
' through setCode before the form loads. An empty code means a new entry; otherwise the key fields
' are locked and the rate and fixed amount are fetched from the general service. The tax-code
' lookup is filled on demand through LoadCmb. Saving validates the form, refuses a new entry whose
' key already exists, writes through the same service and closes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class FormCALSAVOTaxRate

    ''' <summary>
    ''' These hold the key from setCode; an empty m_TaxCode selects new-entry mode in both Load and
    ''' Save.
    ''' </summary>
    Dim m_Date As Date = Nothing
    Dim m_TaxCode As String = ""

    Public Sub New()
        InitializeComponent()
        AddHandler CmbTaxCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbTaxCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbTaxCode.Spin, AddressOf CmbControl_Spin
    End Sub

    ''' <summary>
    ''' Call this before the form is shown, because the Load handler reads these fields only once.
    ''' </summary>
    Public Sub setCode(v_dtDate As Date, v_sTaxCode As String)
        m_Date = v_dtDate
        m_TaxCode = v_sTaxCode
    End Sub


#Region "Function_Load"
    ''' <summary>
    ''' Dispatches on the control's Name, so only a control named "CmbTaxCode" is filled. v_sKey
    ''' carries typed text as a filter.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbTaxCode"
                    QuickCMBLoad("TAXCODESDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)

            End Select
        Catch ex As Exception
            ' The policy decides whether to rethrow; when it returns False the error is swallowed
            ' and the combo keeps its old list.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
#End Region

#Region "COMBO BOX EVENT HANDLER"
    Private Sub CmbControl_Spin(ByVal sender As Object, ByVal e As SpinEventArgs)
        ' Marking spin as handled stops the wheel or arrow keys from stepping through values that
        ' may not be loaded.
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the combo button reloads the list; any other editor button is ignored here.
            If (e.Button.Kind = ButtonPredefines.Combo) Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As System.Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        ' Typed text reloads the list filtered by that text and reopens the popup.
        If sender.Text IsNot Nothing Then
            LoadCmb(sender, sender.text)
            sender.ShowPopup()
        End If
    End Sub
#End Region


    Private Sub FormCALSAVOCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'if new data----------------------------------------------------------------------
        If m_TaxCode = "" Then
            dtpEffectiveDate.EditValue = m_Date
        Else
            dtpEffectiveDate.Enabled = False
            CmbTaxCode.Enabled = False
            dtpEffectiveDate.EditValue = m_Date
            CmbTaxCode.SetMyValue(m_TaxCode)

            Dim dt As New RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable
            dt = URServices.GeneralService.GetTaxRateDateByTaxCodeNEffectiveDate(m_Date, m_TaxCode)
            ' If several rows match, the last row's values stay in the text boxes; if none match,
            ' the boxes keep their defaults.
            For Each drr In dt
                txtTaxRate.Text = drr.Rate
                txtTaxFixAmt.Text = drr.Fix
            Next

        End If
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        If dvpData.Validate() Then

            Dim dta As RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable

            '1. for new data save

            dta = New RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable
            ' The duplicate check uses the values now on screen, which the user can change in new
            ' mode. For example, an existing code and date pair shows the error and keeps the form
            ' open.
            If m_TaxCode = "" Then
                'check existing record
                dta = URServices.GeneralService.GetTaxRateDateByTaxCodeNEffectiveDate(CDate(dtpEffectiveDate.EditValue), CmbTaxCode.EditValue)
                If dta.Rows.Count >= 1 Then
                    MessageBox.Show("Tax Code: " & CmbTaxCode.EditValue & "- Effective Date: " & dtpEffectiveDate.DateTime.Date.ToString("dd-MMM-yyyy") & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                Dim dtTaxRateHDR As New RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable
                Dim drrTaxHDR As RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoRow

                drrTaxHDR = dtTaxRateHDR.NewaaAAATaxRateCalsavoRow
                drrTaxHDR.EffectiveDate = dtpEffectiveDate.EditValue
                drrTaxHDR.qTaxCode = CmbTaxCode.EditValue
                drrTaxHDR.Rate = txtTaxRate.EditValue
                drrTaxHDR.Fix = txtTaxFixAmt.EditValue
                drrTaxHDR.KeyInDate = Date.Now()
                drrTaxHDR.KeyInBy = SecurityManager.CurrentUser.qUserID
                dtTaxRateHDR.Rows.Add(drrTaxHDR)
                URServices.GeneralService.UpdateTaxRateCalsavo(dtTaxRateHDR)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                '2. for old data save
            Else
                ' Edit mode re-reads by the original key, which the disabled fields cannot change.
                ' It then overwrites the rate, fixed amount and key-in stamp on each row returned.
                dta = URServices.GeneralService.GetTaxRateDateByTaxCodeNEffectiveDate(m_Date, m_TaxCode)
                For Each drr In dta
                    drr.Rate = txtTaxRate.EditValue
                    drr.Fix = txtTaxFixAmt.EditValue
                    drr.KeyInDate = Date.Now()
                    drr.KeyInBy = SecurityManager.CurrentUser.qUserID
                Next
                URServices.GeneralService.UpdateTaxRateCalsavo(dta)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' This line is reached only after a save; a failed validation or a duplicate leaves
            ' the form open.
            Me.Close()
        End If
    End Sub
End Class
