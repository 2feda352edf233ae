' Sets up the fund maintenance form: the constructor attaches one shared set of three handlers to
' each lookup combo and then fills every field with a starting value through INITIALIZE. A combo's
' dropdown button reloads its list through LoadCmb with an empty filter and opens it. Typing a
' value the combo cannot match reloads the list filtered by that text. The plus button opens a
' modal maintenance form picked by the combo's Name. Exceptions in the button handler and in
' INITIALIZE go to the Enterprise Library "PresentationPolicy" and are rethrown only when that
' policy asks for it.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ValmeLor.ClassCommonLib
Partial Public Class FormCALSAVOFund
    Inherits DevExpress.XtraEditors.XtraForm

    Private m_Code As String = "", m_Mode As String = ""

    ''' <summary>
    ''' InitializeComponent must run first because it creates the combos. Attaching a handler to an
    ''' event of a control that is still Nothing throws a NullReferenceException.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        ' Every lookup combo gets the same three handlers, which tell the combos apart only
        ' through sender. A new lookup combo needs all three lines here and, for its plus button,
        ' a matching Name case in CmbControl_ButtonPressed.
        AddHandler CmbCurrency.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbCurrency.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbCurrency.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbCompany.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbCompany.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbCompany.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFundCom.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFundCom.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFundCom.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFundClass.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFundClass.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFundClass.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFundType.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFundType.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFundType.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFundStructure.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFundStructure.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFundStructure.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFundManager.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFundManager.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFundManager.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFundTrustee.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFundTrustee.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFundTrustee.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFundCustodian.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFundCustodian.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFundCustodian.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFundSubCustodian.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFundSubCustodian.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFundSubCustodian.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFeederManager.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFeederManager.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFeederManager.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbBankAccount.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbBankAccount.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbBankAccount.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbBenchmark.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbBenchmark.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbBenchmark.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbSwitchGroup.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbSwitchGroup.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbSwitchGroup.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbFXSource.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbFXSource.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbFXSource.Spin, AddressOf Me.CmbControl_Spin
        AddHandler CmbMaxSettLagType.ButtonPressed, AddressOf Me.CmbControl_ButtonPressed
        AddHandler CmbMaxSettLagType.ProcessNewValue, AddressOf Me.CmbControl_ProcessNewValue
        AddHandler CmbMaxSettLagType.Spin, AddressOf Me.CmbControl_Spin
        ' Defaults are applied last, once every control exists and has its handlers.
        INITIALIZE()

    End Sub



    ''' <summary>
    ''' sender is typed Object, so Name, Tag and ShowPopup are resolved by late binding at run time.
    ''' Button kinds other than Combo and Plus fall through and do nothing.
    ''' </summary>
    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' The list is refilled on each open, so entries added through a plus-button dialog
            ' show up the next time the dropdown is opened.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
                LoadCmb(sender, "")
                sender.ShowPopup()
            ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then

                ' The match is on the control's Name string. A renamed control, or
                ' CmbMaxSettLagType, matches no case, so its plus button does nothing.
                Select Case sender.Name
                    Case "CmbCurrency"
                        ' ShowDialog blocks until the child form closes. A form shown with
                        ' ShowDialog is not disposed on close, so each case disposes it
                        ' explicitly. The combo itself is not reloaded here.
                        Dim frmChild As New FormCALSAVOCurrency
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbCompany"
                        Dim frmChild As New FormCALSAVOCompany
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbFundCom"
                        Dim frmChild As New FormCALSAVOFundCommissionCategory
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbFundClass"
                        Dim frmChild As New FormCALSAVOFundClass
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbFundType"
                        Dim frmChild As New FormCALSAVOFundType
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbFundStructure"
                        Dim frmChild As New FormCALSAVOFundStructure
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    ' These five combos share one counterparty maintenance form.
                    Case "CmbFundManager", "CmbFundTrustee", "CmbFundCustodian", "CmbFundSubCustodian", "CmbFeederManager"
                        Dim frmChild As New FormCALSAVOCounterParty
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbBankAccount"
                        Dim frmChild As New FormCALSAVOBankAccount
                        frmChild.ShowDialog()
                        frmChild.Dispose()

                    Case "CmbBenchmark"
                        Dim frmChild As New FormCALSAVOBenchMark
                        frmChild.ShowDialog()
                        frmChild.Dispose()

                    Case "CmbSwitchGroup"
                        Dim frmChild As New FormCALSAVOSwitchGroup
                        ' setCode is called with an empty code before the dialog is shown.
                        frmChild.setCode("")
                        frmChild.ShowDialog()
                        frmChild.Dispose()
                    Case "CmbFXSource"
                        Dim frmChild As New FormCALSAVOAttribute
                        ' The combo's Tag is passed as the first argument to setCode. A Tag of
                        ' Nothing raises a NullReferenceException, which the Catch below sends to
                        ' the policy.
                        frmChild.setCode(sender.Tag.ToString, "")
                        frmChild.ShowDialog()
                        frmChild.Dispose()

                End Select

            End If
        Catch ex As Exception
            ' HandleException returns True when the policy wants the exception rethrown. A bare
            ' Throw keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Fires when the typed text matches no list entry. The list is reloaded with that text as the
    ''' filter. An empty string passes the Nothing check and loads with the same empty filter the
    ''' dropdown button uses. There is no Try here, so an exception from LoadCmb reaches the caller
    ''' unhandled.
    ''' </summary>
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        If sender.Text IsNot Nothing Then
            LoadCmb(sender, sender.text)
            sender.ShowPopup()

        End If

    End Sub


    ''' <summary>
    ''' Puts the form into its new-record state. Because SelectedIndex is set directly, each of
    ''' these combos must already hold items, or the assignment throws and the policy handles the
    ''' exception.
    ''' </summary>
    Private Sub INITIALIZE()
        Try
            CmbFeederManager.SetMyValue("N/A")
            ' An Integer assigned to Text is converted implicitly, so the field shows "0".
            TxtFeederComm.Text = 0
            TxtFeederTrailerRate.Text = 0
            CmbBankAccount.SetMyValue("N/A")
            CmbStatus.SelectedIndex = 0
            ' The unit rounding index read at the end of this method comes from this assignment.
            CmbUnitRounding.SelectedIndex = 0 'two decimal points
            CmbBenchmark.SetMyValue("KLSE")
            TxtDistributionPolicy.Text = "N/A"
            TxtInvestmentPolicy.Text = "N/A"
            TxtMaxUnits.Text = "1000000"
            TxtMinFundSize.Text = "100"
            TxtMinIniAmt.Text = "0"
            TxtMinAddAmt.Text = "0"
            TxtMinAccBal.Text = "1"
            TxtMngFeeRate.Value = 0
            calcHurdleRate.Value = 0
            calcPerfFeeRate.Value = 0
            CmbRedeemMethod.SelectedIndex = 0
            CmbUpfrontCalcMethod.SelectedIndex = 0
            TxtPriceRounding.Text = 0
            TxtSettlementLag.Text = 1
            txtMaxSettLag.Text = 99
            CmbMaxSettLagType.SetMyValue("CD")
            CmbSwitchFlag.SelectedIndex = 1
            CmbSwitchGroup.SetMyValue("N/A")
            ' The switch group combo starts disabled and holds "N/A".
            CmbSwitchGroup.Enabled = False
            CmbIslamicFlag.SelectedIndex = 1
            CmbTrailerFlag.SelectedIndex = 0
            CmbEPFSchemeFlag.SelectedIndex = 0
            CmbEPFApproved.SelectedIndex = 0
            ' Every date except the financial year end starts at g_dtBizDate. The later fields
            ' read dtStartDate back, so this line must stay before them.
            dtStartDate.DateTime = g_dtBizDate
            dtLaunchDate.DateTime = dtStartDate.DateTime
            dtMaturityDate.DateTime = dtStartDate.DateTime
            ' ConvertStrToDate turns this far-future text into a date for the financial year end
            ' default.
            dtFinYearEnd.DateTime = ConvertStrToDate("1-Jan-3000")
            dtIniOfferPeriod.DateTime = dtStartDate.DateTime
            dtEndofIOP.DateTime = dtStartDate.DateTime
            CmbFundClearBasis.SelectedIndex = 1
            CmbUpFrontInCost.SelectedIndex = 1
            CmbReInvWithCost.SelectedIndex = 0
            CmbFXSource.SetMyValue("1")
            txtMinRedeemAmt.Text = "0"
            txtMinSwitchAmt.Text = "0"
            ' CmbUnitRounding was set to index 0 above, so this always picks "n2" (two decimals)
            ' at start-up. "n4" gives four decimals and is only taken if the rounding default
            ' changes.
            If CmbUnitRounding.SelectedIndex = 0 Then
                txtMinRedeemAmt.Properties.MaskSettings.MaskExpression = "n2"
            Else
                txtMinRedeemAmt.Properties.MaskSettings.MaskExpression = "n4"
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub



End Class
