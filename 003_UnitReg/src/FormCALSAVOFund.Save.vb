' Saves the fund record edited on this form and keeps the fund-code box in step with that save.
' The save either builds one new row, when no code was loaded or the form is duplicating, or loads
' the rows stored under the loaded code and overwrites each one with the form's values. Both paths
' then pass the table to UpdateFundCalsavo and close the form. The code box's LostFocus handler
' looks up the typed code and records a clash in that box's CausesValidation property, which the
' save reads before it builds a new row. Errors in either handler go to the PresentationPolicy
' exception policy.
Imports CalteNia
Imports CalteNia.RS_AccountService.dsAccount
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class FormCALSAVOFund
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Picks insert or update from m_Code and m_Mode, which are set elsewhere on the form. For
    ''' example, an opened fund whose mode is not "Dup" takes the update branch. A blank code, or
    ''' "Dup" mode, takes the insert branch.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try

            ' If the check on dvpData fails, the form stays open and nothing is written.
            If dvpData.Validate = False Then Exit Sub
            Dim tbCALSAVOFund As New FundCalsavoDataTable

            ' Or evaluates both sides. Either condition makes this an insert, so a duplicated fund
            ' is saved as a new row under whatever code is typed.
            If m_Code = "" Or m_Mode = "Dup" Then

                ' CausesValidation is False only after TxtCode_LostFocus found the typed code
                ' already stored. The save then stops with no message box, and the box keeps the
                ' error text that handler set.
                If TxtCode.CausesValidation = False Then Exit Sub

                ' The new row has the table's schema but belongs to the table only after the
                ' Rows.Add below.
                Dim RowFund As FundCalsavoRow = tbCALSAVOFund.NewFundCalsavoRow

                With RowFund
                    ' Values are read from the controls as they stand. Where a column is not a
                    ' string, VB converts the text on assignment. Text that cannot convert raises
                    ' an exception, which goes to the Catch with nothing saved.
                    .qFundCode = TxtCode.Text
                    .FundName = TxtFundName.Text
                    .FundCurrency = CmbCurrency.Text
                    .qCompanyID = CmbCompany.Text
                    .AltFundCode = txtALTFund.Text
                    .qFundComCategory = CmbFundCom.Text
                    .qFundClassCode = CmbFundClass.Text
                    .qFundType = CmbFundType.Text
                    .qFundStructure = CmbFundStructure.Text
                    .FundUniverse = CmbFundUniverse.Text
                    .FundTenure = TxtFundTenure.Text
                    .Manager = CmbFundManager.Text
                    .Trustee = CmbFundTrustee.Text
                    .Custodian = CmbFundCustodian.Text
                    .SubCustodian = CmbFundSubCustodian.Text
                    .FeederManager = CmbFeederManager.Text
                    .FeederCom = TxtFeederComm.Text
                    .FeederTrailerRate = TxtFeederTrailerRate.Text
                    .qBankAccountCode = CmbBankAccount.Text
                    ' Item 0 of the status box stores "A", and any other item stores "I".
                    If CmbStatus.SelectedIndex = 0 Then
                        .Status = "A"
                    Else
                        .Status = "I"
                    End If
                    ' Item 0 stores 2, and any other item stores 4.
                    If CmbUnitRounding.SelectedIndex = 0 Then
                        .UnitRounding = 2
                    Else
                        .UnitRounding = 4
                    End If
                    .Benchmark = CmbBenchmark.Text
                    .DistributionPolicy = TxtDistributionPolicy.Text
                    .InvestmentPolicy = TxtInvestmentPolicy.Text
                    .MaxUnits = TxtMaxUnits.Text
                    .MinFundSize = TxtMinFundSize.Text
                    .MinInitInvAmt = TxtMinIniAmt.Text
                    .MinAddInvAmt = TxtMinAddAmt.Text
                    .MinAccBalance = TxtMinAccBal.Text
                    .MinRedeemAmt = txtMinRedeemAmt.Text
                    .MinSwitchUnit = txtMinSwitchAmt.Text
                    .MngFeeRate = TxtMngFeeRate.Value
                    .PerfFeeRate = calcPerfFeeRate.Value
                    .HurdleRate = calcHurdleRate.Value
                    ' These two columns store the box's position, not its text, so reordering the
                    ' items changes what is saved.
                    .RedeemMethod = CmbRedeemMethod.SelectedIndex
                    .UpFrontCalcMethod = CmbUpfrontCalcMethod.SelectedIndex
                    .PriceRounding = TxtPriceRounding.Text
                    .SettlementLag = TxtSettlementLag.Text
                    .MaxSettLag = txtMaxSettLag.Text
                    .MaxSettLagType = CmbMaxSettLagType.EditValue
                    .SwitchFlag = CmbSwitchFlag.Text
                    ' An empty group is stored as "N/A" rather than as an empty string. This
                    ' includes the empty group left by CmbSwitchFlag_EditValueChanged.
                    If CmbSwitchGroup.Text = "" Then
                        .qSwitchGroup = "N/A"
                    Else
                        .qSwitchGroup = CmbSwitchGroup.Text
                    End If
                    .IslamicFlag = CmbIslamicFlag.Text
                    .TrailerFlag = CmbTrailerFlag.Text
                    ' Here item 0 means False and any other item means True. The three flags below
                    ' use the reverse, where item 0 means True.
                    .EPFSchemeFlag = If((CmbEPFSchemeFlag.SelectedIndex <> 0), True, False)
                    .EPFApproved = If((CmbEPFApproved.SelectedIndex <> 0), True, False)
                    .StartDate = dtStartDate.DateTime
                    .LaunchDate = dtLaunchDate.DateTime
                    .MaturityDate = dtMaturityDate.DateTime
                    .FinancialYearEnd = dtFinYearEnd.DateTime
                    .InitialOfferPeriod = dtIniOfferPeriod.DateTime
                    .EndofIOP = dtEndofIOP.DateTime
                    If CmbFundClearBasis.SelectedIndex = 0 Then
                        .FundClearBasis = True
                    Else
                        .FundClearBasis = False
                    End If

                    If CmbUpFrontInCost.SelectedIndex = 0 Then
                        .UpfrontInCost = True
                    Else
                        .UpfrontInCost = False
                    End If

                    If CmbReInvWithCost.SelectedIndex = 0 Then
                        .ReInvWithCost = True
                    Else
                        .ReInvWithCost = False
                    End If
                    .FXSource = CmbFXSource.EditValue
                    ' Each save stamps the row with G_dtSysNow and the current user's qUserID,
                    ' replacing any earlier stamp.
                    .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                    .LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID

                End With

                ' On the insert path, the table holds only this one added row when it reaches
                ' UpdateFundCalsavo.
                tbCALSAVOFund.Rows.Add(RowFund)

            Else
                ' Every row returned for the original code gets the same values. If none come
                ' back, the loop does nothing and UpdateFundCalsavo receives an empty table.
                tbCALSAVOFund = URServices.AccountingService.GetFundSdfbyFundCode(m_Code)
                ' The mapping below repeats the insert branch field by field. A column added to
                ' one branch and not the other is saved only on that path.
                For Each rowFund As FundCalsavoRow In tbCALSAVOFund
                    With rowFund
                        ' The code comes from the text box, not from m_Code, so the rows keep
                        ' m_Code only if the box still holds it.
                        .qFundCode = TxtCode.Text
                        .FundName = TxtFundName.Text
                        .FundCurrency = CmbCurrency.Text
                        .qCompanyID = CmbCompany.Text
                        .AltFundCode = txtALTFund.Text
                        .qFundComCategory = CmbFundCom.Text
                        .qFundClassCode = CmbFundClass.Text
                        .qFundType = CmbFundType.Text
                        .qFundStructure = CmbFundStructure.Text
                        .FundUniverse = CmbFundUniverse.Text
                        .FundTenure = TxtFundTenure.Text
                        .Manager = CmbFundManager.Text
                        .Trustee = CmbFundTrustee.Text
                        .Custodian = CmbFundCustodian.Text
                        .SubCustodian = CmbFundSubCustodian.Text
                        .FeederManager = CmbFeederManager.Text
                        .FeederCom = TxtFeederComm.Text
                        .FeederTrailerRate = TxtFeederTrailerRate.Text
                        .qBankAccountCode = CmbBankAccount.Text
                        If CmbStatus.SelectedIndex = 0 Then
                            .Status = "A"
                        Else
                            .Status = "I"
                        End If
                        If CmbUnitRounding.SelectedIndex = 0 Then
                            .UnitRounding = 2
                        Else
                            .UnitRounding = 4
                        End If
                        .Benchmark = CmbBenchmark.Text
                        .DistributionPolicy = TxtDistributionPolicy.Text
                        .InvestmentPolicy = TxtInvestmentPolicy.Text
                        .MaxUnits = TxtMaxUnits.Text
                        .MinFundSize = TxtMinFundSize.Text
                        .MinInitInvAmt = TxtMinIniAmt.Text
                        .MinAddInvAmt = TxtMinAddAmt.Text
                        .MinAccBalance = TxtMinAccBal.Text
                        .MinRedeemAmt = txtMinRedeemAmt.Text
                        .MinSwitchUnit = txtMinSwitchAmt.Text
                        .MngFeeRate = TxtMngFeeRate.Value
                        .PerfFeeRate = calcPerfFeeRate.Value
                        .HurdleRate = calcHurdleRate.Value
                        .RedeemMethod = CmbRedeemMethod.SelectedIndex
                        .UpFrontCalcMethod = CmbUpfrontCalcMethod.SelectedIndex
                        .PriceRounding = TxtPriceRounding.Text
                        .SettlementLag = TxtSettlementLag.Text
                        .MaxSettLag = txtMaxSettLag.Text
                        .MaxSettLagType = CmbMaxSettLagType.EditValue
                        .SwitchFlag = CmbSwitchFlag.Text
                        If CmbSwitchGroup.Text = "" Then
                            .qSwitchGroup = "N/A"
                        Else
                            .qSwitchGroup = CmbSwitchGroup.Text
                        End If
                        .IslamicFlag = CmbIslamicFlag.Text
                        .TrailerFlag = CmbTrailerFlag.Text
                        .EPFSchemeFlag = If((CmbEPFSchemeFlag.SelectedIndex <> 0), True, False)
                        .EPFApproved = If((CmbEPFApproved.SelectedIndex <> 0), True, False)
                        .StartDate = dtStartDate.DateTime
                        .LaunchDate = dtLaunchDate.DateTime
                        .MaturityDate = dtMaturityDate.DateTime
                        .FinancialYearEnd = dtFinYearEnd.DateTime
                        .InitialOfferPeriod = dtIniOfferPeriod.DateTime
                        .EndofIOP = dtEndofIOP.DateTime
                        If CmbFundClearBasis.SelectedIndex = 0 Then
                            .FundClearBasis = True
                        Else
                            .FundClearBasis = False
                        End If

                        If CmbUpFrontInCost.SelectedIndex = 0 Then
                            .UpfrontInCost = True
                        Else
                            .UpfrontInCost = False
                        End If

                        If CmbReInvWithCost.SelectedIndex = 0 Then
                            .ReInvWithCost = True
                        Else
                            .ReInvWithCost = False
                        End If
                        .FXSource = CmbFXSource.EditValue
                        .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        .LastKeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID

                    End With
                Next

            End If

            ' Both branches meet here. The message box and Close run only if the update returns
            ' without raising.
            URServices.AccountingService.UpdateFundCalsavo(tbCALSAVOFund)
            MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Me.Close()

        Catch ex As Exception
            ' HandleException returns True when the named policy asks for a rethrow, and Throw
            ' then keeps the original stack trace. Otherwise the exception ends here and the form
            ' stays open with its edits.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try

    End Sub

    Private Sub CmbSwitchFlag_EditValueChanged(sender As Object, e As EventArgs) Handles CmbSwitchFlag.EditValueChanged
        ' Choosing item 1 clears and disables the group box, so no earlier group is saved with it.
        If CmbSwitchFlag.SelectedIndex = 1 Then
            CmbSwitchGroup.EditValue = Nothing
            CmbSwitchGroup.Enabled = False
        Else
            ' Any other item, including no selection, re-enables the box but does not restore the
            ' group that was cleared.
            CmbSwitchGroup.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks for a duplicate code whenever the box loses focus, but only in insert or "Dup" mode.
    ''' In edit mode, the flag and error text keep whatever values they already had.
    ''' </summary>
    Private Sub TxtCode_LostFocus(sender As Object, e As EventArgs) Handles TxtCode.LostFocus
        Try
            If m_Mode = "Dup" Or m_Code = "" Then
                Dim objds As New FundCalsavoDataTable
                objds = URServices.AccountingService.GetFundSdfbyFundCode(TxtCode.Text)
                ' Any stored row under the typed code counts as a clash. An empty result clears
                ' the error text and sets the flag back to True, which lets BtnSave_Click build
                ' the new row.
                If objds.Rows.Count > 0 Then
                    TxtCode.ErrorText = "Duplicated Fund Code"
                    TxtCode.CausesValidation = False
                Else
                    TxtCode.ErrorText = ""
                    TxtCode.CausesValidation = True
                End If
            End If
        Catch ex As Exception
            ' Uses the same policy as the save handler, so a failed lookup either propagates or
            ' leaves the flag unchanged.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try

    End Sub

    Private Sub CmbUpfrontCalcMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbUpfrontCalcMethod.SelectedIndexChanged

    End Sub
End Class
