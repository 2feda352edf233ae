' Handles the events on the income distribution event control. It opens a holdings detail form for
' the current event, keeps the total distribution and the withholding tax amount in step with
' their inputs, and ticks or clears every grid row. Each handler passes exceptions to the
' PresentationPolicy and rethrows only when the policy returns True.
Imports CalteNia
Imports CalteNia.UnitRegistryService
Imports System.Transactions
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports DevExpress.XtraEditors.Controls

Partial Public Class UcHomeIncomeDistributionEvent
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub btnHolDetails_Click(sender As Object, e As EventArgs) Handles btnHolDetails.Click
        Try
            Dim vfrm As New FormIncomeDistCumUnits
            ' Hands the form the event ID, fund, entitlement and ex dates, distribution number and
            ' withholding rate currently shown on this control.
            vfrm.setCode(txtEventID.Text, cmbFundCode.EditValue, dtpEntitlementDate.EditValue, dtpExDate.EditValue, txtDistNo.Text, CalcWTHTax.Value)
            vfrm.Show()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub calcGDistPerUnnit_EditValueChanged(sender As Object, e As EventArgs) Handles calcGDistPerUnnit.EditValueChanged
        Try
            ' The product is rounded to two decimals with halves away from zero, e.g. 0.0125 per
            ' unit times 3 units gives 0.0375, stored as 0.04.
            calcTotDist.Value = Math.Round((calcGDistPerUnnit.Value * calcTotUnits.Value), 2, MidpointRounding.AwayFromZero)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub calcTotDist_EditValueChanged(sender As Object, e As EventArgs) Handles calcTotDist.EditValueChanged, CalcWTHTax.EditValueChanged, calcWTHTaxUnit.EditValueChanged
        Try
            ' Shared by three editors. A zero rate sets the withholding amount to zero.
            If CalcWTHTax.Value <> 0 Then
                ' Taxable income is rounded before it is multiplied by the rate, and the product
                ' is rounded again, e.g. 1000.005 becomes 1000.01, and at rate 0.1 gives 100.001,
                ' stored as 100.00.
                CalcWTHTaxAmt.Value = Math.Round(Math.Round(calcTaxIncome.Value, 2, MidpointRounding.AwayFromZero) * CalcWTHTax.Value, 2, MidpointRounding.AwayFromZero)
            Else
                CalcWTHTaxAmt.Value = 0
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub chkAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkAll.CheckedChanged
        Try
            Dim dt As New DataTable
            ' The loop edits the bound table itself, which must carry a Select column.
            dt = gcGenIncDist.DataSource
            For Each drow In dt.Rows
                drow("Select") = chkAll.Checked
            Next
            ' Clearing and reassigning the source rebinds the grid so the changed checkboxes show.
            gcGenIncDist.DataSource = Nothing
            gcGenIncDist.DataSource = dt
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
