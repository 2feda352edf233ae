' Provides a dialog for entering or editing the buy and sell exchange rates for one value date,
' commodity currency, price currency and FX source. The caller passes the key through setCode
' before showing the form. Blank currency codes open it in new-entry mode; otherwise Load locks
' the key fields and fills the existing rates. The three lookup combos share one set of handlers,
' which pick their list by control name. Save either checks for a duplicate and inserts a new row,
' or overwrites the rows found for the stored key, then closes the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class FormCALSAVOCurrencyRate

    ''' <summary>
    ''' Key of the rate to edit. While both currency fields stay empty, the form works in new-entry
    ''' mode.
    ''' </summary>
    Dim m_Date As Date = Nothing
    Dim m_CommCurr As String = ""
    Dim m_PriceCurr As String = ""
    Dim m_FXSource As Integer = 0

    ''' <summary>
    ''' Must run before the form loads, because the Load handler reads these fields to choose its
    ''' mode.
    ''' </summary>
    Public Sub setCode(v_dtDate As Date, v_sCommCurr As String, v_sPriceCurr As String, v_iFXSource As Integer)
        Me.m_Date = v_dtDate
        Me.m_CommCurr = v_sCommCurr
        Me.m_PriceCurr = v_sPriceCurr
        Me.m_FXSource = v_iFXSource
    End Sub

    Public Sub New()

        InitializeComponent()

        ' Each combo gets the same three handlers, which tell the controls apart by sender.Name.
        AddHandler CmbCommCurr.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCommCurr.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbCommCurr.Spin, AddressOf CmbControl_Spin

        AddHandler CmbPriceCurr.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbPriceCurr.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbPriceCurr.Spin, AddressOf CmbControl_Spin

        AddHandler CmbFXSource.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbFXSource.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbFXSource.Spin, AddressOf CmbControl_Spin

    End Sub

    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            ' Dispatches on the designer name, so renaming a combo stops its list loading. An
            ' unknown name loads nothing, and v_sKey is passed on to narrow the list.
            Select Case v_ObjCmb.Name
                Case "CmbCommCurr", "CmbPriceCurr"
                    Call QuickCMBLoad("CURRENCYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFXSource"
                    Call QuickCMBLoad("ATTRIBUTE", v_ObjCmb, v_sKey, "AttributeCode = 'FXSource'", Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' The policy decides whether the exception is swallowed or rethrown to the caller.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    Private Sub CmbControl_Spin(sender As Object, e As SpinEventArgs)
        ' Marking the spin as handled stops the mouse wheel or arrow keys from changing the
        ' selection.
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            ' sender is an untyped Object, so Name, ShowPopup and Tag are resolved late at run
            ' time.
            If (e.Button.Kind = ButtonPredefines.Ellipsis) Then
                Call LoadCmb(sender, "")
                sender.ShowPopup()
            ElseIf (e.Button.Kind = ButtonPredefines.Plus) Then
                Select Case sender.Name
                    Case "CmbCommCurr", "CmbPriceCurr"
                        Dim oFormCharge As New FormCALSAVOCurrency
                        oFormCharge.ShowDialog()
                        oFormCharge.Dispose()
                    Case "CmbFXSource"
                        Dim oFormAttr As New FormCALSAVOAttribute
                        ' The combo's Tag is handed on as the attribute code, so a combo with no
                        ' Tag would throw here.
                        oFormAttr.setCode(sender.Tag.ToString, "")
                        oFormAttr.ShowDialog()
                        oFormAttr.Dispose()
                End Select
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
        ' Typed text that is not in the list reloads the list with that text as the key, then
        ' reopens the popup.
        If sender.Text IsNot Nothing Then
            Call LoadCmb(sender, sender.text)
            sender.ShowPopup()
        End If
    End Sub

    Private Sub FormCALSAVOCurrency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form goes into edit mode when either currency code is set, not only when both are.
        If m_CommCurr = "" And m_PriceCurr = "" Then
            dtpValueDate.EditValue = m_Date
        Else
            dtpValueDate.Enabled = False
            CmbCommCurr.Enabled = False
            CmbPriceCurr.Enabled = False
            CmbFXSource.Enabled = False
            dtpValueDate.EditValue = m_Date
            CmbCommCurr.SetMyValue(m_CommCurr)
            CmbPriceCurr.SetMyValue(m_PriceCurr)
            CmbFXSource.SetMyValue(CStr(m_FXSource))

            Dim oDTSDFCurrRate As New RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
            oDTSDFCurrRate = URServices.GeneralService.GetCurrRateByDateCommPriceCurr(m_Date, m_CommCurr, m_PriceCurr, m_FXSource)
            ' If several rows match, the text boxes keep the last row's rates. If none match, they
            ' stay empty.
            For Each aRow As RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoRow In oDTSDFCurrRate
                txtBuyRate.Text = aRow.BuyRate
                txtSellRate.Text = aRow.SellRate
            Next
        End If


    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing is saved, and the form stays open, unless the data validation provider accepts
        ' every control.
        If dvpData.Validate = True Then
            If m_CommCurr = "" And m_PriceCurr = "" Then
                Dim oDTSDFCurrency As New RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
                oDTSDFCurrency = URServices.GeneralService.GetCurrRateByDateCommPriceCurr(dtpValueDate.EditValue, CmbCommCurr.EditValue, CmbPriceCurr.EditValue, CmbFXSource.EditValue)

                ' Refuses a second rate for the same date, currency pair and source. Exit Sub
                ' skips Me.Close, so the user can correct the entry.
                If oDTSDFCurrency.Rows.Count >= 1 Then
                    MessageBox.Show(CmbCommCurr.EditValue & "-" & CmbPriceCurr.EditValue & " (Source " & CmbFXSource.EditValue.ToString & ") for date " & dtpValueDate.DateTime.Date.ToString("dd-MMM-yyyy") & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                Dim dtCurrRateCalsavo As New RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable
                Dim dtrCurrRateCalsavo As RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoRow

                dtrCurrRateCalsavo = dtCurrRateCalsavo.NewaaAAACurrencyRateCalsavoRow

                dtrCurrRateCalsavo.CurrencyDate = dtpValueDate.EditValue
                dtrCurrRateCalsavo.qCommodityCurrID = CmbCommCurr.EditValue
                dtrCurrRateCalsavo.qPriceCurrID = CmbPriceCurr.EditValue
                dtrCurrRateCalsavo.FXSource = CmbFXSource.EditValue
                dtrCurrRateCalsavo.BuyRate = txtBuyRate.Text
                dtrCurrRateCalsavo.SellRate = txtSellRate.Text
                ' CalcType is set to 1 on both the insert path and the update path.
                dtrCurrRateCalsavo.CalcType = 1
                dtrCurrRateCalsavo.KeyInDate = Date.Now()
                dtrCurrRateCalsavo.KeyInBy = SecurityManager.CurrentUser.qUserID

                dtCurrRateCalsavo.Rows.Add(dtrCurrRateCalsavo)

                Call URServices.GeneralService.UpdateCurrencyRate(dtCurrRateCalsavo)

                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Else
                ' Edit mode looks rows up by the key given to setCode, not by the disabled combos.
                ' Every matching row gets the new rates and audit stamp.
                Dim dtCurrRateCalsavo As RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoDataTable = URServices.GeneralService.GetCurrRateByDateCommPriceCurr(m_Date, m_CommCurr, m_PriceCurr, m_FXSource)
                For Each aRow As RS_GeneralService.dsGeneralCALSAVO.aaAAACurrencyRateCalsavoRow In dtCurrRateCalsavo
                    aRow.BuyRate = txtBuyRate.Text
                    aRow.SellRate = txtSellRate.Text
                    aRow.CalcType = 1
                    aRow.KeyInDate = Date.Now()
                    aRow.KeyInBy = SecurityManager.CurrentUser.qUserID
                Next
                Call URServices.GeneralService.UpdateCurrencyRate(dtCurrRateCalsavo)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Reached after either save path. A failed validation leaves the form open.
            Me.Close()
        End If
    End Sub


End Class
