' A user control that lists agents in a master-detail grid where each agent row can expand into
' account history, override history, trailer history and transactions, all fetched for the same
' date window. The constructor calls LoadAgentAccount, which builds the master agent table and the
' account-history level and then calls the other three loaders in turn. Each loader adds its table
' to the shared DataSet, relates it to the master agent-code column held in keyColumn, and
' registers its grid view as a level-tree node named after that relation. FormatColumn sets
' captions, numeric formats and footer sums on each detail view. Refresh rebuilds everything, and
' the Excel and Print buttons export or preview the grid as it stands.
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class UcHomeAgentListing
    ''' <summary>
    ''' Holds every table and relation, since a DataRelation needs its parent and child tables in
    ''' the same DataSet. Refresh replaces it so the fixed relation names can be added again.
    ''' </summary>
    Dim DS As New DataSet
    ''' <summary>
    ''' Parent side of every relation, set in LoadAgentAccount. The other loaders read it, so they
    ''' only work after that assignment.
    ''' </summary>
    Dim keyColumn As DataColumn    'AgentAccountHst,Override, transaction needed to be linked with Agent StaticData via AgentCode

    Public Sub New()
        InitializeComponent()
        LoadAgentAccount()
    End Sub
    Private Sub LoadAgentAccount()
        Try
            Dim dtCalsavo As New DataTable
            Dim dtAgentAccHst As New DataTable
            Dim dt3mthCloseDate As Date
            Dim dtCurrMthCloseDate As Date
            ' The window ends at the last month-close date and starts six months earlier. For a
            ' close date of 31 March, AddMonths(-6) clamps to 30 September.
            dtCurrMthCloseDate = URServices.GeneralService.GetLastMonthCloseDate(Now)
            dt3mthCloseDate = dtCurrMthCloseDate.AddMonths(-6)
            ' Detaches the grid before new tables are bound, so it does not show stale rows while
            ' the data is rebuilt.
            GCAgentListing.DataSource = Nothing
            dtCalsavo = URServices.AgentService.GetAgentListing("%%")
            dtAgentAccHst = URServices.AgentService.GetAgentAccountHist(dt3mthCloseDate, dtCurrMthCloseDate)
            keyColumn = dtCalsavo.Columns("qAgentCode")
            Dim dcRelColumn As DataColumn = dtAgentAccHst.Columns("AgentCode")
            DS.Tables.Add(dtCalsavo)
            DS.Tables.Add(dtAgentAccHst)
            ' Relations.Add creates constraints by default. Duplicate agent codes in the master
            ' table, or history rows whose AgentCode has no master row, make this throw and end up
            ' in the catch block.
            DS.Relations.Add("AgentAccHst", keyColumn, dcRelColumn)
            GCAgentListing.DataSource = dtCalsavo
            ' The node name must match the relation name so the grid shows this view for the
            ' AgentAccHst child rows.
            GCAgentListing.LevelTree.Nodes.Add("AgentAccHst", GridViewAgentAccHst)    'Nodes to be added in sequence
            GridViewAgentAccHst.ViewCaption = "Agent Account History"
            GridViewAgentAccHst.PopulateColumns(dtAgentAccHst)
            GCAgentListing.ForceInitialize()
            ' These three arrays are read by index together in FormatColumn, so they must stay the
            ' same length and in the same order.
            Dim vbookColumn() As String = {"SaleVolume", "SaleVolwComm", "BaseComm", "BaseCommGST", "TrailerComm", "TrailerCommGST", "OverrideSaleComm", "OverrideSaleCommGST", "TotalCommEarn", "CommGST", "CommPaid", "CommGSTPaid"}
            Dim vColCaption() As String = {"Sale Volume", "Sale Volumn (Comm)", "Base Comm", "Base Comm Tax", "Trailer Comm", "Trailer Comm Tax", "Override Base Comm", "Override Comm Tax", "Total Comm Earn", "Total Comm Tax", "Comm Paid", "Comm Tax Paid"}
            Dim vColVisible() As Boolean = {True, True, True, True, True, True, True, True, True, True, True, True}
            FormatColumn(GridViewAgentAccHst, vbookColumn, vColCaption, vColVisible)
            Dim col As DevExpress.XtraGrid.Columns.GridColumn = GridViewAgentAccHst.Columns("SaleVolume")
            col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            col.SummaryItem.FieldName = "SaleVolume"
            Dim col2 As DevExpress.XtraGrid.Columns.GridColumn = GridViewAgentAccHst.Columns("SaleVolwComm")
            col2.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            col2.SummaryItem.FieldName = "SaleVolwComm"
            GridViewAgentAccHst.OptionsBehavior.Editable = False
            ' This column is named closeDate here but CloseDate in the override table. DataTable
            ' column lookup falls back to a case-insensitive match, so either spelling finds it.
            GridViewAgentAccHst.Columns("closeDate").Caption = "Close Date"
            GridViewAgentAccHst.Columns("closeDate").MinWidth = 100
            GridViewAgentAccHst.BestFitColumns()
            ' The call order sets the order of the detail levels under each agent row.
            LoadAgentOverriding(dt3mthCloseDate, dtCurrMthCloseDate)
            LoadAgentTrailerHst(dt3mthCloseDate, dtCurrMthCloseDate)
            LoadAgentTrans(dt3mthCloseDate, dtCurrMthCloseDate)

        Catch ex As Exception
            ' HandleException returns True only when the configured policy asks for a rethrow.
            ' Otherwise the error is absorbed, and the steps after the failing one are skipped for
            ' this load.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub LoadAgentOverriding(v_dt3mthClose As Date, ByVal v_dtCloseDate As Date)
        Try
            Dim dt3MthOverrideHst As New DataTable
            dt3MthOverrideHst = URServices.AgentService.GetAgentOverrideHst(v_dt3mthClose, v_dtCloseDate)
            ' An empty result adds no table, relation or node, so no override level appears under
            ' any agent for this load.
            If dt3MthOverrideHst.Rows.Count < 1 Then Exit Sub
            ' The lowercase spelling still resolves through the case-insensitive column lookup.
            Dim dcRelColumn As DataColumn = dt3MthOverrideHst.Columns("Agentcode")
            DS.Tables.Add(dt3MthOverrideHst)
            DS.Relations.Add("AgentOverride", keyColumn, dcRelColumn)
            GCAgentListing.LevelTree.Nodes.Add("AgentOverride", GridViewAgentOverride)
            GridViewAgentOverride.ViewCaption = "Agent Override"
            GridViewAgentOverride.PopulateColumns(dt3MthOverrideHst)
            GridViewAgentOverride.OptionsBehavior.Editable = False
            Dim vColumn() As String = {"SubAgentSales", "SubAgentComm", "OverrideComm", "OverrideCommGST"}
            Dim vColumnCaption() As String = {"Sub Agent Sales", "Sub Agent Comm", "Overriede Base Comm", "Override Comm Tax"}
            Dim vColumnVisible() As Boolean = {True, True, True, True}
            FormatColumn(GridViewAgentOverride, vColumn, vColumnCaption, vColumnVisible)
            GridViewAgentOverride.Columns("CloseDate").Caption = "Close Date"
            GridViewAgentOverride.Columns("CloseDate").MinWidth = 100
            GridViewAgentOverride.BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub LoadAgentTrailerHst(ByVal v_dt3mthClose As Date, ByVal v_dtCloseDate As Date)
        Try
            Dim dtTrailereHst As New DataTable
            dtTrailereHst = URServices.AgentService.GetAgentTrailereHst(v_dt3mthClose, v_dtCloseDate)
            ' Same empty-result rule as the override history: no trailer level is created when no
            ' rows come back.
            If dtTrailereHst.Rows.Count < 1 Then Exit Sub
            Dim dcRelColumn As DataColumn = dtTrailereHst.Columns("Agentcode")
            DS.Tables.Add(dtTrailereHst)
            DS.Relations.Add("AgentTrailer", keyColumn, dcRelColumn)
            GCAgentListing.LevelTree.Nodes.Add("AgentTrailer", GridViewAgentTrailerHst)
            GridViewAgentTrailerHst.ViewCaption = "Agent Trailer"
            GridViewAgentTrailerHst.PopulateColumns(dtTrailereHst)
            GridViewAgentTrailerHst.OptionsBehavior.Editable = False
            Dim vColumn() As String = {"TrailerComm", "TrailerCommGST"}
            Dim vColumnCaption() As String = {"Trailer Comm", "Trailer Comm Tax"}
            Dim vColumnVisible() As Boolean = {True, True}
            FormatColumn(GridViewAgentTrailerHst, vColumn, vColumnCaption, vColumnVisible)
            GridViewAgentTrailerHst.Columns("EndDate").Caption = "Close Date"
            GridViewAgentTrailerHst.Columns("EndDate").MinWidth = 100
            GridViewAgentTrailerHst.BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' This method has no empty-result check, so the transactions level is added even when the
    ''' table has no rows.
    ''' </summary>
    Private Sub LoadAgentTrans(v_dt3mthClose As Date, ByVal v_dtClose As Date)
        Try
            Dim dtAgentTrn As New DataTable
            dtAgentTrn = URServices.TransactionService.GetAgentTransaction(v_dt3mthClose, v_dtClose)
            Dim dcRelColumn As DataColumn = dtAgentTrn.Columns("AgentCode")
            DS.Tables.Add(dtAgentTrn)
            DS.Relations.Add("AgentTrans", keyColumn, dcRelColumn)
            GCAgentListing.LevelTree.Nodes.Add("AgentTrans", GridViewAgentTrn)
            GridViewAgentTrn.ViewCaption = "Agent Transactions"
            GridViewAgentTrn.PopulateColumns(dtAgentTrn)
            GridViewAgentTrn.OptionsBehavior.Editable = False
            ' Grouping by AccMonth turns each month into a collapsible group inside an agent's
            ' transaction list.
            GridViewAgentTrn.Columns("AccMonth").Group()  'Data Grouping By AccMonth

            Dim vColumn() As String = {"TransCost", "TranUnits", "GrossProceed", "UPFrCharAmt", "BaseCommAmt", "BankChargesAmt", "ServiceFee", "NetProceed", "GSTAmount", "CommGST"}
            Dim vColumnCaption() As String = {"Trans Cost", "Tran Units", "Gross Proceed", "Upfront|Redeem Fee", "Base Comm Amount", "Bank Charges", "Service Fee", "Net Proceed", "Upfront Tax", "Comm Tax"}
            Dim vColumnVisible() As Boolean = {True, True, True, True, True, True, True, True, True, True}
            FormatColumn(GridViewAgentTrn, vColumn, vColumnCaption, vColumnVisible)
            GridViewAgentTrn.Columns("UPFrCharRate").Caption = "Upfront Rate"
            GridViewAgentTrn.Columns("qTrnCode").Caption = "Tran Code"
            GridViewAgentTrn.BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' Requires an AgentCode column in the view and a real column for every name in v_sCol. A
    ''' missing name returns Nothing and throws when its properties are set, and that error goes to
    ''' the exception policy.
    ''' </summary>
    Private Sub FormatColumn(ByVal v_GV As DevExpress.XtraGrid.Views.Grid.GridView, ByVal v_sCol() As String, ByVal v_sColCaption() As String, v_bVisible() As Boolean)
        Try
            v_GV.Columns("AgentCode").SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Custom
            v_GV.Columns("AgentCode").SummaryItem.FieldName = "AgentCode"
            ' The AgentCode footer shows only this label, which sits beside the summed columns as
            ' a row title.
            v_GV.Columns("AgentCode").SummaryItem.DisplayFormat = "Total: "   'Caption for summary 
            ' Count is the LINQ extension on the array. The caption and visibility arrays are
            ' indexed with the same i, so a shorter array throws IndexOutOfRange.
            For i As Integer = 0 To v_sCol.Count - 1
                Dim col As DevExpress.XtraGrid.Columns.GridColumn = v_GV.Columns(v_sCol(i))
                col.Visible = v_bVisible(i)
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ' The n format adds group separators and two decimals, so 1234.5 shows as 1,234.50
                ' under a culture that uses commas and dots.
                col.DisplayFormat.FormatString = "{0:n}"
                col.Caption = v_sColCaption(i)
                ' A footer sum for each listed column, formatted the same way as the cells.
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.FieldName = v_sCol(i)
                col.SummaryItem.DisplayFormat = "{0:n}"
            Next
            v_GV.BestFitColumns()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ' A new DataSet is needed because adding the relation named AgentAccHst a second time to
        ' the old one would throw.
        DS = New DataSet
        ' Clearing the nodes stops views from being registered twice under the same relation
        ' names.
        GCAgentListing.LevelTree.Nodes.Clear()
        LoadAgentAccount()
    End Sub
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Try
            Dim GVArray() As DevExpress.XtraGrid.Views.Grid.GridView = {GridViewAgentCalsavo, GridViewAgentAccHst, GridViewAgentOverride, GridViewAgentTrn}
            Using pps As New DevExpress.XtraPrinting.PrintingSystemBase
            Using Links As New DevExpress.XtraPrintingLinks.CompositeLinkBase
            Links.PrintingSystemBase = pps
            Using fs As New SaveFileDialog
            fs.Filter = "Excel SpreadSheet (*.xls)|*.xls"
            ' If the dialog is cancelled, FileName stays empty and nothing is exported.
            fs.ShowDialog()
            If fs.FileName <> "" Then
                ' Exports the grid control directly, so the file reflects the grid's current
                ' layout and expanded state.
                GCAgentListing.ExportToXls(fs.FileName)
            End If
            End Using
            End Using
            End Using

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Try
            ' Opens a print preview of the grid as currently laid out, including any expanded
            ' detail levels.
            GCAgentListing.ShowPrintPreview()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
