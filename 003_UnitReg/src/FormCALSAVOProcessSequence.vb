Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

''' <summary>
''' Orders the batch scripts of one root script (SOD, EOD, EOM, CLL): the scripts not in its
''' sequence on the left, the sequence on the right; Save sends the sequence in the order shown.
''' </summary>
Public Class FormCALSAVOProcessSequence
    ''' <summary>
    ''' Holds the scripts outside the sequence. LoadScripts replaces both tables on every reload, so
    ''' the grids are rebound to the new objects each time.
    ''' </summary>
    Dim DTScript As New RS_UtilitiesService.dsCommonCalsavo.ProcessSequenceCalsavoDataTable
    Dim DTSequence As New RS_UtilitiesService.dsCommonCalsavo.ProcessSequenceCalsavoDataTable

    Private Sub LoadScripts()
        Try
            DTScript = URServices.UtilitiesService.GetNonSelectedScriptByRootScript(CmbRootScript.Text)
            DTSequence = URServices.UtilitiesService.GetProcessSequecebyRootScript(CmbRootScript.Text)
            gcScript.DataSource = DTScript
            gcSequence.DataSource = DTSequence
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbRootScript_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbRootScript.SelectedIndexChanged
        LoadScripts()
    End Sub

    ''' <summary>Moves the focused row of one list to the end of the other.</summary>
    Private Sub MoveRow(ByVal v_From As RS_UtilitiesService.dsCommonCalsavo.ProcessSequenceCalsavoDataTable, ByVal v_View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal v_To As RS_UtilitiesService.dsCommonCalsavo.ProcessSequenceCalsavoDataTable)
        If v_View.FocusedRowHandle < 0 Then Exit Sub
        Dim dr As DataRow = v_View.GetDataRow(v_View.FocusedRowHandle)
        ' A new row is built from the script ID and root script because a DataRow belongs to only
        ' one table. Its Sequence is the target's count plus one, for example 4 when three rows
        ' are present.
        v_To.Rows.Add(dr("qScriptID"), dr("RootScript"), v_To.Rows.Count + 1)
        ' The row is removed from the source only after its values are copied, since removal
        ' leaves nothing to copy from.
        v_From.Rows.Remove(dr)
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        MoveRow(DTScript, GridViewScript, DTSequence)
    End Sub

    Private Sub BtnRemove_Click(sender As Object, e As EventArgs) Handles BtnRemove.Click
        MoveRow(DTSequence, GridViewSequence, DTScript)
    End Sub

    ''' <summary>
    ''' Up and Down share one handler, and j is the neighbouring index. The focused row handle is
    ''' used as an index into DTSequence.Rows, which holds while the grid shows rows in table order.
    ''' </summary>
    Private Sub BtnUp_Click(sender As Object, e As EventArgs) Handles BtnUp.Click, BtnDown.Click
        Dim i As Integer = GridViewSequence.FocusedRowHandle
        Dim j As Integer = If(sender Is BtnUp, i - 1, i + 1)
        If i < 0 OrElse j < 0 OrElse j >= DTSequence.Rows.Count Then Exit Sub
        ' The values are copied into a fresh row before RemoveAt, because a removed row cannot be
        ' inserted again with its data.
        Dim dr As DataRow = DTSequence.NewRow
        dr.ItemArray = DTSequence.Rows(i).ItemArray
        DTSequence.Rows.RemoveAt(i)
        ' For example, Up on index 2 removes that row and inserts its copy at index 1, then focus
        ' follows it.
        DTSequence.Rows.InsertAt(dr, j)
        GridViewSequence.FocusedRowHandle = j
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If CmbRootScript.Text = "" Then
                MessageBox.Show("Please select the Root Script.", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The order shown is the order saved.
            For i As Integer = 0 To DTSequence.Rows.Count - 1
                ' Renumbering from 1 replaces the count-plus-one numbers from MoveRow and closes
                ' the gaps left by removals. For example, after the middle of three rows is
                ' removed, sequences 1 and 3 become 1 and 2.
                DTSequence.Rows(i)("Sequence") = i + 1
            Next
            URServices.UtilitiesService.UpdateProcessSequenceCalsavo(DTSequence, CmbRootScript.Text)
            MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Reloading after the save shows both lists as stored for this root script.
            LoadScripts()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
