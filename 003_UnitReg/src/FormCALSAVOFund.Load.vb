' Fills the fund maintenance form from the stored record of the fund whose code is in m_Code, and
' does nothing when that code is empty. When m_Mode is empty the form shows that fund itself: the
' code box is locked, the fund name is filled, and the EPF scheme choice is frozen once the fund
' has any transactions. For any other mode, every field except the code and the name is copied
' from the same record, and the code box stays editable. Both branches share one field-to-control
' mapping, so a change to one usually needs the same change in the other.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Partial Public Class FormCALSAVOFund
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub FormCALSAVOFund_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' With no fund code nothing is loaded, and every control keeps its designer default.
            If m_Code = "" Then Exit Sub

            ' An empty mode selects the branch that shows the record for m_Code itself; the Else
            ' branch only borrows its settings.
            If m_Mode = "" Then
                ' Locking the code box keeps the loaded record's key fixed while it is edited.
                TxtCode.Enabled = False

                TxtCode.Text = m_Code
                ' The new table is only a typed placeholder; the service result on the next line
                ' replaces it.
                Dim dtTrn As New CalteNia.RS_TransactionService.dsTransaction.UnitTrnDataTable
                dtTrn = URServices.TransactionService.GetDataByqFundCode(m_Code)
                ' Any transaction row for this fund code disables the EPF scheme combo. The loop
                ' below still sets its SelectedIndex, so the stored value stays visible but can't
                ' be changed.
                If dtTrn.Rows.Count > 0 Then
                    CmbEPFSchemeFlag.Enabled = False
                End If


                Dim dt As New CalteNia.RS_AccountService.dsAccount.FundCalsavoDataTable
                dt = URServices.AccountingService.GetFundSdfbyFundCode(m_Code)
                ' Each row overwrites the same controls. With several rows the last one wins, and
                ' with none the controls keep their defaults.
                For Each drow In dt

                    TxtFundName.Text = drow.FundName
                    CmbCurrency.SetMyValue(drow.FundCurrency)
                    CmbCompany.SetMyValue(drow.qCompanyID)
                    txtALTFund.Text = drow.AltFundCode
                    CmbFundCom.SetMyValue(drow.qFundComCategory)
                    CmbFundClass.SetMyValue(drow.qFundClassCode)
                    CmbFundType.SetMyValue(drow.qFundType)
                    CmbFundStructure.SetMyValue(drow.qFundStructure)
                    CmbFundUniverse.Text = drow.FundUniverse
                    TxtFundTenure.Text = drow.FundTenure
                    CmbFundManager.SetMyValue(drow.Manager)
                    CmbFundTrustee.SetMyValue(drow.Trustee)
                    CmbFundCustodian.SetMyValue(drow.Custodian)
                    CmbFundSubCustodian.SetMyValue(drow.SubCustodian)
                    CmbFeederManager.SetMyValue(drow.FeederManager)
                    TxtFeederComm.Text = drow.FeederCom
                    TxtFeederTrailerRate.Text = drow.FeederTrailerRate
                    CmbBankAccount.SetMyValue(drow.qBankAccountCode)
                    ' Only the code "A" selects index 0. Any other status value, including an
                    ' empty one, selects index 1.
                    If drow.Status = "A" Then
                        CmbStatus.SelectedIndex = 0
                    Else
                        CmbStatus.SelectedIndex = 1
                    End If
                    ' A UnitRounding of 2 selects index 0 with a two-decimal mask on the minimum
                    ' redemption box. Any other value, such as 4 or 3, selects index 1 with a
                    ' four-decimal mask. The mask is set here, before the amount is written near
                    ' the end of the loop, so that value is shown in the chosen precision.
                    If drow.UnitRounding = 2 Then
                        CmbUnitRounding.SelectedIndex = 0
                        txtMinRedeemAmt.Properties.MaskSettings.MaskExpression = "n2"
                    Else
                        CmbUnitRounding.SelectedIndex = 1
                        txtMinRedeemAmt.Properties.MaskSettings.MaskExpression = "n4"
                    End If
                    CmbBenchmark.SetMyValue(drow.Benchmark)

                    TxtDistributionPolicy.Text = drow.DistributionPolicy
                    TxtInvestmentPolicy.Text = drow.InvestmentPolicy
                    TxtMaxUnits.Text = drow.MaxUnits
                    TxtMinFundSize.Text = drow.MinFundSize
                    TxtMinIniAmt.Text = drow.MinInitInvAmt
                    TxtMinAddAmt.Text = drow.MinAddInvAmt
                    TxtMinAccBal.Text = drow.MinAccBalance
                    TxtMngFeeRate.Value = drow.MngFeeRate
                    calcPerfFeeRate.Value = drow.PerfFeeRate
                    calcHurdleRate.Value = drow.HurdleRate
                    TxtPriceRounding.Text = drow.PriceRounding
                    TxtSettlementLag.Text = drow.SettlementLag
                    txtMaxSettLag.Text = drow.MaxSettLag
                    CmbMaxSettLagType.SetMyValue(drow.MaxSettLagType)
                    ' The stored redeem and upfront method numbers are used directly as item
                    ' positions, so the combo items must stay in the same order as the stored
                    ' codes.
                    CmbRedeemMethod.SelectedIndex = drow.RedeemMethod
                    CmbUpfrontCalcMethod.SelectedIndex = drow.UpFrontCalcMethod
                    ' The Boolean flag is converted to the text "True" or "False", which has to
                    ' match the combo's item text.
                    CmbSwitchFlag.Text = drow.SwitchFlag
                    CmbSwitchGroup.SetMyValue(drow.qSwitchGroup)
                    ' The switch group value is loaded even when switching is off. In that case
                    ' the combo is only disabled, so the stored group still shows.
                    If drow.SwitchFlag = False Then
                        CmbSwitchGroup.Enabled = False
                    Else
                        CmbSwitchGroup.Enabled = True
                    End If
                    CmbIslamicFlag.Text = drow.IslamicFlag
                    ' For both EPF combos, False maps to index 0 and True to index 1. This is the
                    ' reverse of the clearing-basis, upfront-in-cost and reinvest-with-cost combos
                    ' further down.
                    If drow.EPFSchemeFlag = False Then
                        CmbEPFSchemeFlag.SelectedIndex = 0
                    Else
                        CmbEPFSchemeFlag.SelectedIndex = 1
                    End If
                    If drow.EPFApproved = False Then
                        CmbEPFApproved.SelectedIndex = 0
                    Else
                        CmbEPFApproved.SelectedIndex = 1
                    End If
                    CmbTrailerFlag.Text = drow.TrailerFlag

                    ' Each stored date is assigned straight to its editor's DateTime.
                    dtStartDate.DateTime = drow.StartDate
                    dtLaunchDate.DateTime = drow.LaunchDate
                    dtMaturityDate.DateTime = drow.MaturityDate
                    dtFinYearEnd.DateTime = drow.FinancialYearEnd
                    dtIniOfferPeriod.DateTime = drow.InitialOfferPeriod
                    dtEndofIOP.DateTime = drow.EndofIOP

                    ' Here True maps to index 0 and False to index 1, the opposite of the EPF
                    ' combos above.
                    If drow.FundClearBasis = True Then
                        CmbFundClearBasis.SelectedIndex = 0
                    Else
                        CmbFundClearBasis.SelectedIndex = 1
                    End If


                    If drow.UpfrontInCost = True Then
                        CmbUpFrontInCost.SelectedIndex = 0
                    Else
                        CmbUpFrontInCost.SelectedIndex = 1
                    End If

                    If drow.ReInvWithCost = True Then
                        CmbReInvWithCost.SelectedIndex = 0
                    Else
                        CmbReInvWithCost.SelectedIndex = 1
                    End If

                    CmbFXSource.SetMyValue(drow.FXSource)
                    ' This text is written after the precision mask chosen from UnitRounding has
                    ' been set.
                    txtMinRedeemAmt.Text = drow.MinRedeemAmt
                    txtMinSwitchAmt.Text = drow.MinSwitchUnit
                Next
            Else
                ' Here the code and fund name boxes are left untouched, TxtCode stays enabled, and
                ' the transaction check that locks the EPF scheme combo is skipped.
                Dim dt As New CalteNia.RS_AccountService.dsAccount.FundCalsavoDataTable
                dt = URServices.AccountingService.GetFundSdfbyFundCode(m_Code)
                For Each drow In dt
                    ' From this point the field mapping repeats the first branch line for line,
                    ' including the same index ordering for every Boolean combo.
                    txtALTFund.Text = drow.AltFundCode
                    CmbFundCom.SetMyValue(drow.qFundComCategory)
                    CmbFundClass.SetMyValue(drow.qFundClassCode)
                    CmbFundType.SetMyValue(drow.qFundType)
                    CmbFundStructure.SetMyValue(drow.qFundStructure)
                    CmbFundUniverse.Text = drow.FundUniverse
                    TxtFundTenure.Text = drow.FundTenure
                    CmbFundManager.SetMyValue(drow.Manager)
                    CmbFundTrustee.SetMyValue(drow.Trustee)
                    CmbFundCustodian.SetMyValue(drow.Custodian)
                    CmbFundSubCustodian.SetMyValue(drow.SubCustodian)
                    CmbFeederManager.SetMyValue(drow.FeederManager)
                    TxtFeederComm.Text = drow.FeederCom
                    TxtFeederTrailerRate.Text = drow.FeederTrailerRate
                    CmbBankAccount.SetMyValue(drow.qBankAccountCode)
                    If drow.Status = "A" Then
                        CmbStatus.SelectedIndex = 0
                    Else
                        CmbStatus.SelectedIndex = 1
                    End If
                    ' Gives the same result as the first branch: 2 selects index 0 with the
                    ' two-decimal mask, and anything else selects index 1 with the four-decimal
                    ' mask.
                    If drow.UnitRounding = 2 Then
                        CmbUnitRounding.SelectedIndex = 0
                        txtMinRedeemAmt.Properties.MaskSettings.MaskExpression = "n2"
                    Else
                        CmbUnitRounding.SelectedIndex = 1
                        txtMinRedeemAmt.Properties.MaskSettings.MaskExpression = "n4"
                    End If
                    CmbBenchmark.SetMyValue(drow.Benchmark)

                    TxtDistributionPolicy.Text = drow.DistributionPolicy
                    TxtInvestmentPolicy.Text = drow.InvestmentPolicy
                    TxtMaxUnits.Text = drow.MaxUnits
                    TxtMinFundSize.Text = drow.MinFundSize
                    TxtMinIniAmt.Text = drow.MinInitInvAmt
                    TxtMinAddAmt.Text = drow.MinAddInvAmt
                    TxtMinAccBal.Text = drow.MinAccBalance
                    TxtMngFeeRate.Value = drow.MngFeeRate
                    calcPerfFeeRate.Value = drow.PerfFeeRate
                    calcHurdleRate.Value = drow.HurdleRate
                    TxtPriceRounding.Text = drow.PriceRounding
                    TxtSettlementLag.Text = drow.SettlementLag
                    txtMaxSettLag.Text = drow.MaxSettLag
                    CmbMaxSettLagType.SetMyValue(drow.MaxSettLagType)
                    CmbRedeemMethod.SelectedIndex = drow.RedeemMethod
                    CmbUpfrontCalcMethod.SelectedIndex = drow.UpFrontCalcMethod
                    CmbSwitchFlag.Text = drow.SwitchFlag
                    CmbSwitchGroup.SetMyValue(drow.qSwitchGroup)
                    If drow.SwitchFlag = False Then
                        CmbSwitchGroup.Enabled = False
                    Else
                        CmbSwitchGroup.Enabled = True
                    End If
                    CmbIslamicFlag.Text = drow.IslamicFlag
                    ' False selects index 0 here too, matching the first branch's EPF mapping
                    ' rather than the clearing-basis mapping.
                    If drow.EPFSchemeFlag = False Then
                        CmbEPFSchemeFlag.SelectedIndex = 0
                    Else
                        CmbEPFSchemeFlag.SelectedIndex = 1
                    End If
                    If drow.EPFApproved = False Then
                        CmbEPFApproved.SelectedIndex = 0
                    Else
                        CmbEPFApproved.SelectedIndex = 1
                    End If
                    CmbTrailerFlag.Text = drow.TrailerFlag

                    dtStartDate.DateTime = drow.StartDate
                    dtLaunchDate.DateTime = drow.LaunchDate
                    dtMaturityDate.DateTime = drow.MaturityDate
                    dtFinYearEnd.DateTime = drow.FinancialYearEnd
                    dtIniOfferPeriod.DateTime = drow.InitialOfferPeriod
                    dtEndofIOP.DateTime = drow.EndofIOP

                    If drow.FundClearBasis = True Then
                        CmbFundClearBasis.SelectedIndex = 0
                    Else
                        CmbFundClearBasis.SelectedIndex = 1
                    End If


                    If drow.UpfrontInCost = True Then
                        CmbUpFrontInCost.SelectedIndex = 0
                    Else
                        CmbUpFrontInCost.SelectedIndex = 1
                    End If

                    If drow.ReInvWithCost = True Then
                        CmbReInvWithCost.SelectedIndex = 0
                    Else
                        CmbReInvWithCost.SelectedIndex = 1
                    End If

                    CmbFXSource.SetMyValue(drow.FXSource)
                    txtMinRedeemAmt.Text = drow.MinRedeemAmt
                    txtMinSwitchAmt.Text = drow.MinSwitchUnit
                Next

            End If


        Catch ex As Exception
            ' The "PresentationPolicy" exception-handling policy decides what happens. A True
            ' result rethrows the exception to the caller. Otherwise it is swallowed, and the form
            ' stays as far as it was filled when the error occurred.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
