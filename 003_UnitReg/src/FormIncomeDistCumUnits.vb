' Shows the holdings behind one income distribution event for a single fund. The caller must pass
' the event details through setCode before the form loads, because the Load handler reads those
' fields once. It fills the header labels, looks up the fund name, then fetches holding rows for
' the fund at the entitlement date and binds them to the grid. The Excel button exports whatever
' the grid currently shows.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Public Class FormIncomeDistCumUnits
    Dim m_sEventID As String = ""
    Dim m_sFundCode As String = ""
    Dim m_dtEntitlementDate As Date
    Dim m_dtExDate As Date
    Dim m_sDistNo As String = ""
    Dim m_dWTHTaxRate As Double

    ''' <summary>
    ''' Call this before showing the form; values set after Load has run never reach the labels or
    ''' the grid.
    ''' </summary>
    Public Sub setCode(ByVal v_sEventID As String, ByVal v_sFundCode As String, ByVal v_dtEntitlementDate As Date, ByVal v_dtExDate As Date, ByVal v_sDistNo As String, ByVal v_dWTHTaxRate As Double)
        m_sEventID = v_sEventID
        m_sFundCode = v_sFundCode
        m_dtEntitlementDate = v_dtEntitlementDate
        m_dtExDate = v_dtExDate
        m_sDistNo = v_sDistNo
        m_dWTHTaxRate = v_dWTHTaxRate
    End Sub

    Private Sub FormIncomeDistCumUnits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Income Distribution Holding Details"

            lblEventID.Text = m_sEventID
            lblFundCode.Text = m_sFundCode

            ' An empty fund code skips the name lookup here and, further down, leaves the grid
            ' unbound.
            If m_sFundCode = "" Then
                lblFundName.Text = ""
            Else
                lblFundName.Text = URServices.UtilitiesService.GetDesc("FundName", "FundCalsavo", "qFundCode", m_sFundCode, "")
            End If

            lblEntitlementDate.Text = Format(m_dtEntitlementDate, "dd-MMM-yyyy")
            lblExDate.Text = Format(m_dtExDate, "dd-MMM-yyyy")
            lblDistNo.Text = m_sDistNo

            ' The grid is cleared first so the early exit below leaves it empty rather than
            ' holding an earlier data source.
            gcHolDetails.DataSource = Nothing
            If m_sFundCode = "" Then Exit Sub

            Dim dtHolding As New RS_TransactionService.dsTransaction.spIncomeDistAccUnitsDetailsDataTable
            dtHolding = URServices.TransactionService.GetDistUnitByFundAccDetails(m_sFundCode, m_dtEntitlementDate, "%%")
            ' With a zero withholding rate, the column expression makes every row's DistWTHTaxFlag
            ' 0, whatever the service returned.
            If m_dWTHTaxRate = 0 Then
                ' add computed column of DistWTHTaxFlag by setting value 0
                dtHolding.Columns("DistWTHTaxFlag").Expression = 0
            End If
            gcHolDetails.DataSource = dtHolding

            gvHolDetails.BestFitColumns()

        Catch ex As Exception
            ' HandleException returns True when the policy calls for a rethrow; otherwise the
            ' error is absorbed and the form stays open.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        Try
            Dim browseFile As New SaveFileDialog
            browseFile.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            browseFile.ShowDialog()
            ' Cancelling the dialog leaves FileName empty, so nothing is exported.
            If browseFile.FileName = "" Then Exit Sub
            gcHolDetails.ExportToXls(browseFile.FileName)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
