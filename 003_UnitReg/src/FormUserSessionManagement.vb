' Shows the active user sessions from the settings service in a grid and lets an operator remove
' one or reload the list. The unbound MachineName column is filled lazily. The first request for a
' row caches a placeholder and starts a background reverse DNS lookup, and the result is written
' to the cache on the form's thread before the grid is refreshed. Each load clears the cache and
' bumps a generation counter, so results for an earlier list are dropped.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports CalteNia
Public Class FormUserSessionManagement
    ''' <summary>
    ''' Returns the source row index with the resolved name, so the callback knows which cache entry
    ''' to fill.
    ''' </summary>
    Private Delegate Function GetDataDelegate(ByVal index As Integer) As KeyValuePair(Of Integer, Object)

    ''' <summary>
    ''' MachineName values keyed by list source row index; an entry holds "Loading..." until its
    ''' lookup finishes.
    ''' </summary>
    Dim unboundValues As New System.Collections.Generic.Dictionary(Of Integer, Object)()

    ''' <summary>
    ''' Incremented on each load, so lookups started for an earlier list are ignored when they finish.
    ''' </summary>
    Dim loadGeneration As Integer = 0

    Private Sub btnRemoveSession_Click(sender As Object, e As EventArgs) Handles btnRemoveSession.Click
        ' Only the first selected row is acted on; with no selection nothing happens.
        If GridUserSession.GetSelectedRows.Length = 0 Then Exit Sub
        Dim UserID As String = GridUserSession.GetRowCellValue(GridUserSession.GetSelectedRows.First, "U_ID")
        Dim IpAd As String = GridUserSession.GetRowCellValue(GridUserSession.GetSelectedRows.First, "clientIPAddress")
        ' Button2 makes No the default, so pressing Enter does not remove the session.
        Dim result = MessageBox.Show("Do you wish to remove selected user [" + UserID + "] session?", "Confirm",
                                     MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        If result = DialogResult.No Then
            Exit Sub
        End If

        URServices.SettingService.RemoveUserSession(UserID, IpAd)
        GridControlUserSession_Load(Nothing, Nothing)
    End Sub

    Private Sub GridControlUserSession_Load(sender As Object, e As EventArgs) Handles GridControlUserSession.Load
        Dim RetrieveResult As RS_SettingService.UserSecurityInfo() = URServices.SettingService.Get_UserSessions()
        ' Clearing before rebinding keeps old row indexes from showing stale names, and the new
        ' generation makes in-flight lookups drop out in DataLoaded.
        unboundValues.Clear()
        loadGeneration += 1
        GridControlUserSession.DataSource = RetrieveResult
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        GridControlUserSession_Load(Nothing, Nothing)
    End Sub

    Private Sub GridUserSession_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridUserSession.CustomUnboundColumnData
        If Not e.Column.FieldName = "MachineName" Then Exit Sub
        If e.IsGetData Then
            If Not unboundValues.ContainsKey(e.ListSourceRowIndex) Then
                ' The placeholder is stored before the lookup starts, so repeat requests for a
                ' pending row start no second lookup.
                unboundValues.Add(e.ListSourceRowIndex, "Loading...")
                Dim worker As GetDataDelegate = New GetDataDelegate(AddressOf Me.GetData)
                ' Runs GetData on a pool thread, passing the current generation as the async
                ' state.
                worker.BeginInvoke(e.ListSourceRowIndex, AddressOf DataLoaded, loadGeneration)
            End If
            e.Value = unboundValues(e.ListSourceRowIndex)
        End If
    End Sub

    Private Function GetData(ByVal index As Integer) As KeyValuePair(Of Integer, Object)
        ' Invoke blocks this worker thread until the cell is read on the form's thread.
        Dim ipAddress As String = Me.Invoke(New Func(Of Object)(Function() GridUserSession.GetListSourceRowCellValue(index, "clientIPAddress")))

        Return New KeyValuePair(Of Integer, Object)(index, resolveHostName(ipAddress))
    End Function

    Private Sub DataLoaded(ByVal r As IAsyncResult)
        ' Runs on the worker thread; EndInvoke on the original delegate yields the index/name
        ' pair.
        Dim res As KeyValuePair(Of Integer, Object) = TryCast(TryCast(r, System.Runtime.Remoting.Messaging.AsyncResult).AsyncDelegate, GetDataDelegate).EndInvoke(r)
        Me.BeginInvoke(New Action(Sub()
                                      ' A lookup started at generation 1 that finishes after a
                                      ' refresh raised it to 2 is discarded.
                                      If CInt(r.AsyncState) = loadGeneration Then
                                          unboundValues(res.Key) = res.Value
                                          UpdateGrid()
                                      End If
                                  End Sub))
    End Sub

    ''' <summary>
    ''' Runs on the lookup's thread once a machine name has come back: the grid is refreshed on the
    ''' form's thread, so the unbound column reads the cached name.
    ''' </summary>
    Private Sub UpdateGrid()
        ' When reached through DataLoaded it is already on the form's thread, so this branch is
        ' skipped.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New MethodInvoker(AddressOf UpdateGrid))
            Exit Sub
        End If
        GridUserSession.RefreshData()
    End Sub

    Private Function resolveHostName(ipaddress As String) As String
        Dim name As String
        Try
            name = System.Net.Dns.GetHostEntry(ipaddress).HostName
        Catch e As Exception
            ' Any lookup failure yields an empty name, which replaces the placeholder.
            name = ""
        End Try
        Return name
    End Function

End Class
