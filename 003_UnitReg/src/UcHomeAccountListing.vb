' Lists accounts in a master-detail grid with two detail levels: fund history for the chosen date
' range, and client details. LoadAccListing rebuilds the shared DataSet on each call. It loads the
' account and fund-history tables, relates them by account code and sets up the history view. It
' then calls LoadClientCalsavo, which adds a third table and relation using the keyColumn field.
' Form load, Search and Refresh all reload through LoadAccListing, while the other buttons export
' the grid to .xls or preview it for printing.
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeAccountListing

    Dim DS As New DataSet

    Dim keyColumn As DataColumn
    Dim keyClientCodeColumn As DataColumn
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The start date defaults to the last month-close date derived from g_dtBizDate, and the
        ' end date copies it, so the first load covers a single-day range.
        StartDate.Text = URServices.UtilitiesService.GetLastMthCloseDate(g_dtBizDate)
        EndDate.Text = StartDate.Text
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub LoadAccListing()
        Try

            Dim vAccDT As New DataTable
            Dim vAccByFundHstDT As New DataTable

            ' A fresh DataSet is needed because relation names "AccByFundHst" and "Client" are
            ' added on every load, and adding a duplicate name to the same DataSet throws.
            DS = New DataSet

            ' CDate throws if either box does not hold a valid date, and the Catch below then
            ' handles it.
            Dim vStartDate As Date = CDate(StartDate.Text)
            Dim vEndDate As Date = CDate(EndDate.Text)

            GCAccListing.DataSource = Nothing

            vAccDT = URServices.UtilitiesService.GetALLColDT("", "AccountCalsavo", "", Nothing, Nothing, Nothing)
            vAccByFundHstDT = URServices.AccountingService.Getv_AccountbyFundHstbyHistoryDate(vStartDate, vEndDate)

            ' Kept as a field because LoadClientCalsavo uses it as the parent key, so LoadClientCalsavo
            ' must run after this line.
            keyColumn = vAccDT.Columns("qAccountCode")
            keyClientCodeColumn = vAccDT.Columns("qClientCode")

            Dim keyFundHstColumn As DataColumn = vAccByFundHstDT.Columns("AccountCode")

            DS.Tables.Add(vAccDT)
            DS.Tables.Add(vAccByFundHstDT)
            ' With default constraints this puts a unique constraint on qAccountCode, so duplicate
            ' account codes, or history rows whose AccountCode has no matching account, make Add
            ' throw.
            DS.Relations.Add("AccByFundHst", keyColumn, keyFundHstColumn)

            GCAccListing.DataSource = vAccDT

            ' Each level node must be named after its relation so the grid can find the detail
            ' rows. Clearing first stops repeated loads from stacking nodes, and LoadClientCalsavo
            ' adds the second node later.
            GCAccListing.LevelTree.Nodes.Clear()
            GCAccListing.LevelTree.Nodes.Add("AccByFundHst", GridViewAccountByFundHst)
            GridViewAccountByFundHst.ViewCaption = "Account By Fund History"
            ' Columns must exist before FormatColumn looks up "AccountCode", "Units" and "Cost" by
            ' name. A missing column fails there.
            GridViewAccountByFundHst.PopulateColumns(vAccByFundHstDT)
            GCAccListing.ForceInitialize()

            FormatColumn(GridViewAccountByFundHst, New String() {"Units", "Cost"})
            GridViewAccountByFundHst.OptionsBehavior.Editable = False
            GridViewAccountByFundHst.BestFitColumns()
            'table 2 load
            LoadClientCalsavo()
        Catch ex As Exception
            ' HandleException returns True only when the policy asks for a rethrow. Otherwise the
            ' error is handled and the grid may stay empty.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub LoadClientCalsavo()
        Try

            Dim vClientCalsavoDT As New DataTable

            vClientCalsavoDT = URServices.AccountingService.Getv_AccountClient()

            Dim keyClientColumn As DataColumn = vClientCalsavoDT.Columns("AccountCode")
            DS.Tables.Add(vClientCalsavoDT)

            ' The relation hangs client rows off the same account-code parent column, so each
            ' account row can expand into both history and client levels.
            DS.Relations.Add("Client", keyColumn, keyClientColumn)
            GCAccListing.LevelTree.Nodes.Add("Client", GridViewClientCalsavo)
            GridViewClientCalsavo.ViewCaption = "Client Details"
            GridViewClientCalsavo.OptionsBehavior.Editable = False
            GridViewClientCalsavo.BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub FormatColumn(ByVal v_GV As DevExpress.XtraGrid.Views.Grid.GridView, ByVal v_sCol() As String)
        Try
            ' The account-code column gets a custom footer summary whose display format shows only
            ' the label text.
            v_GV.Columns("AccountCode").SummaryItem.SummaryType = SummaryItemType.Custom
            v_GV.Columns("AccountCode").SummaryItem.FieldName = "Account Code"
            v_GV.Columns("AccountCode").SummaryItem.DisplayFormat = "Total: "
            ' Each listed column shows and sums with "{0:n}", so 1234.5 displays as 1,234.50 under
            ' a culture using comma groups and two decimals.
            For Each col As String In v_sCol
                With v_GV.Columns(col)
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    .DisplayFormat.FormatString = "{0:n}"
                    .SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    .SummaryItem.FieldName = col
                    .SummaryItem.DisplayFormat = "{0:n}"
                End With
            Next
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        Try
            DS = New DataSet
            LoadAccListing()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        Try
            Dim v_GVViews() As DevExpress.XtraGrid.Views.Grid.GridView = {GridViewAccountCalsavo, GridViewAccountByFundHst}
            Dim v_PrintingSystem As New DevExpress.XtraPrinting.PrintingSystemBase
            Dim compositeLink As New CompositeLinkBase
            compositeLink.PrintingSystemBase = v_PrintingSystem

            Dim dlg As New SaveFileDialog
            'Set the parameters to filter the output by excel spreadsheet
            dlg.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            'Set the file name
            dlg.ShowDialog()
            ' FileName stays empty when the dialog is cancelled, so nothing is exported.
            If dlg.FileName <> "" Then
                GCAccListing.ExportToXls(dlg.FileName)
            End If
            dlg.Dispose()
            compositeLink.Dispose()
            v_PrintingSystem.Dispose()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        Try

            ' The preview includes whatever detail levels are currently expanded in the grid.
            GCAccListing.ShowPrintPreview()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSearch.Click
        ' LoadAccListing catches its own exceptions, so Search needs no handler of its own.
        LoadAccListing()
    End Sub

    Private Sub UcHomeAccountListing_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            DS = New DataSet
            LoadAccListing()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
