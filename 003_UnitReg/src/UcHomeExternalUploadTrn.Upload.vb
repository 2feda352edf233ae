Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
''' The upload itself: the rows of an Excel file laid out as the generated template (or of a CSV
''' file with the same columns, in EPF mode) become orders, checked as the order screen checks them,
''' shown for review and posted with TransactionService.SaveUnitOrder.
''' </summary>
Partial Public Class UcHomeExternalUploadTrn

    ''' <summary>
    ''' Built by btnUpload_Click, marked by RptDelete_Click, and posted and then set to Nothing by
    ''' BtnUpdate_Click.
    ''' </summary>
    Private DTUpload As DataTable

    ''' <summary>Excel mode picks a workbook and can make the template; EPF mode picks a CSV file.</summary>
    Private Sub UploadModeChanged()
        PanelExcelUpload.Visible = RadioExcel.Checked
        ' The CSV picker shows only in EPF mode, and the Excel panel only in Excel mode.
        lblSelectFile.Visible = RadioEPF.Checked
        ButtonEditUpload.Visible = RadioEPF.Checked
        ' Upload is enabled only when the path of the chosen mode is not empty.
        btnUpload.Enabled = If(RadioExcel.Checked, ButtonEditPath.Text, ButtonEditUpload.Text) <> ""
    End Sub

    ''' <summary>
    ''' Either path changing re-runs the same visibility and enable check.
    ''' </summary>
    Private Sub ButtonEdit_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonEditPath.EditValueChanged, ButtonEditUpload.EditValueChanged
        UploadModeChanged()
    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Try
            ' The template's 29 columns, one order a line below the header line.
            Dim lines As New List(Of Object())
            If RadioExcel.Checked Then
                Dim wb As New DevExpress.Spreadsheet.Workbook()
                wb.LoadDocument(ButtonEditPath.Text)
                Dim ws As DevExpress.Spreadsheet.Worksheet = wb.Worksheets(0)
                ' Row 0 is the header, so reading starts at 1 and runs up to LastUsedIndex
                ' inclusive.
                For r As Integer = 1 To ws.Rows.LastUsedIndex
                    Dim v(28) As Object
                    For c As Integer = 0 To 28
                        ' Value.Value gives the cell's underlying object, so a date cell arrives
                        ' as a Date, which CellDate takes directly.
                        v(c) = ws.Cells(r, c).Value.Value
                    Next
                    lines.Add(v)
                Next
            Else
                Using p As New Microsoft.VisualBasic.FileIO.TextFieldParser(ButtonEditUpload.Text)
                    p.SetDelimiters(",")
                    ' This first ReadFields call skips the CSV header line.
                    p.ReadFields()
                    While Not p.EndOfData
                        lines.Add(p.ReadFields())
                    End While
                End Using
            End If

            DTUpload = New RS_TransactionService.dsTransaction.UnitOrderDataTable
            ' The primary key and the non-null rules are dropped so that rows with an empty
            ' qOrderID, or with columns AddOrder does not fill, can be added.
            DTUpload.PrimaryKey = Nothing
            For Each col As DataColumn In DTUpload.Columns
                col.AllowDBNull = True
            Next
            ' TransMode and CommGST are added beyond the typed order columns.
            DTUpload.Columns.Add("TransMode")
            DTUpload.Columns.Add("CommGST", GetType(Decimal))
            Dim errors As New List(Of String)
            For i As Integer = 0 To lines.Count - 1
                Dim sErr As String = AddOrder(lines(i))
                If sErr <> "" Then errors.Add("Line " & (i + 2) & ": " & sErr)
            Next
            gcUploaded.DataSource = DTUpload
            LblStatus.Text = "Uploaded: " & DTUpload.Rows.Count & " record(s)"
            ' Lines that failed are left out, but any line that became an order can still be
            ' posted.
            BtnUpdate.Enabled = DTUpload.Rows.Count > 0
            If errors.Count > 0 Then MessageBox.Show(String.Join(vbCrLf, errors), "External Upload", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Shared Function Cell(ByVal v As Object(), ByVal i As Integer) As String
        ' An index past the end, or a Nothing cell, reads as empty text.
        Return If(i < v.Length AndAlso v(i) IsNot Nothing, Convert.ToString(v(i)).Trim, "")
    End Function

    Private Shared Function CellNum(ByVal v As Object(), ByVal i As Integer) As Double
        ' Thousands separators are removed first, so "1,234.50" gives 1234.5; Val gives 0 for
        ' empty text.
        Return Val(Cell(v, i).Replace(",", ""))
    End Function

    Private Shared Function CellDate(ByVal v As Object(), ByVal i As Integer, ByVal dtDefault As Date) As Date
        ' A Date is used as it is; text is parsed, and empty or unreadable text falls back to
        ' dtDefault.
        If i < v.Length AndAlso TypeOf v(i) Is Date Then Return CDate(v(i))
        Return If(IsDate(Cell(v, i)), CDate(Cell(v, i)), dtDefault)
    End Function

    ''' <summary>Adds one line of the file as an order; a line that can not be an order gives the reason.</summary>
    Private Function AddOrder(ByVal v As Object()) As String
        ' These are class fields, not locals, so each line overwrites the values left by the
        ' previous one.
        sAccountcode = Cell(v, 0) : sFundCode = Cell(v, 1) : sTrnCode = UCase(Cell(v, 2)) : sAgentcode = Cell(v, 3)
        ' The checks run in order; the first failure returns its reason and adds no row.
        If sAccountcode = "" Or sFundCode = "" Or sAgentcode = "" Then Return "account, fund and agent are required."
        If URServices.UtilitiesService.GetDesc("AccountName", "AccountCalsavo", "qAccountCode", sAccountcode, "") = "" Then Return "account " & sAccountcode & " does not exist."
        If URServices.UtilitiesService.GetDesc("FundName", "FundCalsavo", "qFundCode", sFundCode, "") = "" Then Return "fund " & sFundCode & " does not exist."
        ' The code was upper-cased above, so "up" counts as UP.
        If sTrnCode <> "UP" And sTrnCode <> "UR" Then Return "Tran Code must be UP (buy) or UR (sell)."
        sPlanCode = Cell(v, 4) : sCampaignCode = Cell(v, 5) : sChargeCode = Cell(v, 6) : sSettleMethod = Cell(v, 7)
        dOrderUnit = CellNum(v, 8) : dOrderPrice = CellNum(v, 9) : dGrossProceed = CellNum(v, 10)
        ' If units are 0, units become gross / price rounded to the fund's UnitRounding digits:
        ' gross 1000 at price 0.3 with 2 digits gives 3333.33; if instead gross is 0, it becomes
        ' units * price to 2 digits: 1000 units at 1.2345 give 1234.5.
        If dOrderUnit = 0 And dOrderPrice <> 0 Then
            dOrderUnit = Math.Round(dGrossProceed / dOrderPrice, CInt(Val(URServices.UtilitiesService.GetDesc("UnitRounding", "FundCalsavo", "qFundCode", sFundCode, ""))), MidpointRounding.AwayFromZero)
        ElseIf dGrossProceed = 0 Then
            dGrossProceed = Math.Round(dOrderUnit * dOrderPrice, 2, MidpointRounding.AwayFromZero)
        End If
        ' Both are still 0 when neither could be derived, e.g. 0 units and no amount.
        If dOrderUnit = 0 And dGrossProceed = 0 Then Return "the units or the amount of the order are required."
        ' The dates default in a chain: trade to the business date, value to trade, expected
        ' settlement to GetSettDate for that value date, and actual to expected.
        dtTradeDate = CellDate(v, 11, g_dtBizDate)
        dtValueDate = CellDate(v, 12, dtTradeDate)
        dtExpSettle = CellDate(v, 13, URServices.TransactionService.GetSettDate(sFundCode, sAgentcode, sTrnCode, dtValueDate, 0))
        dtActSettle = CellDate(v, 14, dtExpSettle)
        dBankCharges = CellNum(v, 15) : dUpFrontAmount = CellNum(v, 16) : dUpfrontRebate = CellNum(v, 18) : dUpfrontGST = CellNum(v, 19)
        dUpFrontRate = CellNum(v, 20) : dCommAmount = CellNum(v, 21) : dCommBaseRate = CellNum(v, 23) : dCommAdj = CellNum(v, 24)
        dNetProceed = CellNum(v, 25)
        ' As on the order screen: a buy takes the charges off the gross, a sell adds them.
        If dNetProceed = 0 Then dNetProceed = dGrossProceed + If(sTrnCode = "UP", -1, 1) * (dUpFrontAmount + CellNum(v, 17) + dUpfrontRebate + dBankCharges + dUpfrontGST)
        sChequeNo = Cell(v, 26)

        Dim dtBreach As RS_TransactionService.dsTransaction.spComplianceCheckDataTable
        ' The check runs per line on the derived value date, amount and units.
        dtBreach = URServices.TransactionService.ComplianceCheck(sFundCode, sAccountcode, sAgentcode, sTrnCode, dtValueDate, dGrossProceed, dOrderUnit)

        Dim dr As DataRow = DTUpload.NewRow
        dr("qOrderID") = ""
        dr("TradeDate") = dtTradeDate
        dr("ValueDate") = dtValueDate
        dr("qTrnCode") = sTrnCode
        dr("qFundCode") = sFundCode
        dr("qAccountCode") = sAccountcode
        dr("qAgentCode") = sAgentcode
        dr("qPlanCode") = sPlanCode
        dr("qChargecode") = sChargeCode
        dr("qCampaignCode") = sCampaignCode
        dr("ExpSettleDate") = dtExpSettle
        dr("ActSettleDate") = dtActSettle
        dr("SettleMethod") = sSettleMethod
        dr("SettleFlag") = 0
        dr("BankAccountNo") = ""
        dr("SettleReconKey") = sChequeNo
        dr("OrderUnits") = dOrderUnit
        dr("OrderPrice") = dOrderPrice
        dr("GrossProceed") = dGrossProceed
        dr("UPFrCharRate") = dUpFrontRate
        dr("UPFrCharAmt") = dUpFrontAmount
        dr("GSTAmount") = dUpfrontGST
        dr("BaseCommRate") = dCommBaseRate
        dr("BaseCommAmt") = dCommAmount
        dr("BankChargesAmt") = dBankCharges
        dr("CpgUpFrAmt") = CellNum(v, 17)
        dr("CpgCommAmt") = CellNum(v, 22)
        dr("UpfrontRebate") = dUpfrontRebate
        dr("CommAdj") = dCommAdj
        dr("NetProceed") = dNetProceed
        dr("TransMode") = Cell(v, 27)
        dr("CommGST") = CellNum(v, 28)
        dr("Remarks") = "External upload"
        ' BreachFlag is 1 only when the first returned row is flagged 1, while BreachDesc comes
        ' from the first row whatever its flag.
        dr("BreachFlag") = If(dtBreach.Rows.Count > 0 AndAlso dtBreach(0).BreachFlag = 1, 1, 0)
        dr("BreachDesc") = If(dtBreach.Rows.Count > 0, dtBreach(0).BreachDesc, "")
        dr("FullRedemption") = False
        dr("Status") = "N"
        dr("LastKeyInBy") = SecurityManager.CurrentUser.qUserID
        DTUpload.Rows.Add(dr)
        Return ""
    End Function

    ''' <summary>Posts the reviewed orders; they wait for approval like the orders keyed on the order screen.</summary>
    Private Sub BtnUpdate_Click(sender As Object, e As EventArgs) Handles BtnUpdate.Click
        Try
            ' Guards against posting before any upload, or after a successful posting has cleared
            ' the table.
            If DTUpload Is Nothing OrElse DTUpload.Rows.Count = 0 Then
                MsgBox("No uploaded records found!", MsgBoxStyle.Critical)
                Exit Sub
            End If
            Dim sErrMsg As String = ""
            ' The count is taken first because DTUpload is cleared on success.
            Dim iCount As Integer = DTUpload.Rows.Count
            ' On success the grid, the table and the button are reset, so a second click finds
            ' nothing to post; on failure everything stays as it was and sErrMsg is shown.
            If URServices.TransactionService.SaveUnitOrder(DTUpload, sErrMsg) Then
                gcUploaded.DataSource = Nothing
                DTUpload = Nothing
                BtnUpdate.Enabled = False
                LblStatus.Text = "Uploaded: " & 0 & " record(s)"
                MessageBox.Show(iCount & " order(s) posted.", "External Upload", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(sErrMsg, "External Upload", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>The delete button of a row leaves that line out of the posting.</summary>
    Private Sub RptDelete_Click(sender As Object, e As EventArgs) Handles RptDelete.ButtonClick
        Dim dr As DataRow = gvUploadedTrn.GetFocusedDataRow
        ' Nothing when no data row is focused, e.g. on an empty grid.
        If dr Is Nothing Then Exit Sub
        ' The row is only marked Deleted, and the bound view then stops showing it.
        dr.Delete()
        LblStatus.Text = "Uploaded: " & DTUpload.Rows.Count & " record(s)"
        BtnUpdate.Enabled = DTUpload.Rows.Count > 0
    End Sub

    ''' <summary>A double-click opens the created account.</summary>
    Private Sub GridControlNewAcc_DoubleClick(sender As Object, e As EventArgs) Handles GridControlNewAcc.DoubleClick
        Dim code As Object = GridViewNewAccount.GetFocusedRowCellValue("qAccountCode")
        If code Is Nothing Then Exit Sub
        Dim newFrm As New FormCALSAVOAccount
        newFrm.setCode(CStr(code))
        newFrm.ShowDialog()
        newFrm.Dispose()
        ' Reloads the account grid after the dialog closes.
        LoadAccGrid()
    End Sub

    ''' <summary>
    ''' Releases Excel's COM wrapper (the template code's calls). Without COM (Mono) Excel is the
    ''' stand-in of stubs/Excel, whose plain objects are left to the garbage collector.
    ''' </summary>
    Private Shared Function ReleaseComObject(ByVal o As Object) As Integer
        ' IsComObject avoids calling ReleaseComObject on a plain object, which would throw
        ' ArgumentException; such objects return 0.
        If System.Runtime.InteropServices.Marshal.IsComObject(o) Then Return System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
        Return 0
    End Function

    ''' <summary>Lines that break a fund rule are tinted.</summary>
    Private Sub gvUploadedTrn_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvUploadedTrn.RowStyle
        ' Negative handles are not data rows.
        If e.RowHandle < 0 Then Exit Sub
        ' DBNull prints as empty text and Val("") is 0, so only a nonzero flag tints the row
        ' MistyRose.
        If Val(If(gvUploadedTrn.GetRowCellValue(e.RowHandle, "BreachFlag"), 0).ToString) <> 0 Then e.Appearance.BackColor = Color.MistyRose
    End Sub

End Class
