' A user control that runs start-of-day, end-of-day and end-of-month batches. Picking a process
' type loads that root's script rows into the grid and marks each one completed or pending. Start
' checks the global lock and current sequence against the last SOD and EOD sequence numbers, runs
' each script through the process service, and collects warnings. It then reloads the grid and
' sets the progress bar from the new current sequence. sRootID is set only by LoadScripts, so
' Start acts on whichever root was chosen last.
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports CalteNia
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ValmeLor

Public Class UcHomeBatchProcess
    Dim DT As New DataTable
    Dim sRootID As String
    Dim iLstEODSeqNo As Integer
    Dim iLstSODSeqNo As Integer
    ''' <summary>
    ''' Has the same signature as UpdateProgress, so Invoke can call UpdateProgress again on the UI
    ''' thread.
    ''' </summary>
    Delegate Sub SetUpdatePgr(v_iRow As Integer, v_iValue As Integer, v_sMsg As String, v_sErrMsg As String, v_sStatusMsg As String)

    ''' <summary>
    ''' Does not marshal to the UI thread, so callers must already be on it. With v_bEndRow set, it
    ''' marks row v_iBarRow of the loaded DT as "Completed" and leaves the bar alone.
    ''' </summary>
    Public Sub UpdateProgress2(v_iProgress As Integer, v_sMsg As String, v_sErrMsg As String, v_iBarRow As Integer, Optional v_bEndRow As Boolean = False)

        Try
            If v_bEndRow = False Then
                PBarBatch.Position = v_iProgress
                LblMsg.Text = v_sMsg
                LblPercent.Text = v_iProgress.ToString & "%"
            Else
                DT.Rows(v_iBarRow)("LastKeyInBy") = "Completed"
            End If

            ' Each piece split on ";" becomes a warning line, so an empty string still adds one
            ' blank entry.
            For Each sMsg As String In v_sErrMsg.Split(";")
                ListWarning.Items.Add(sMsg.ToString)
            Next

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Public Sub RefreshStatus()
        ' Shows the first global row for the current company: business date, process type, current
        ' sequence and EOD lock.
        Dim dsCommonData As New RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable
        Dim Dtxrow As RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoRow = URServices.UtilitiesService.GetGlobalCalsavo(g_CurrentCompanyID)(0)
        LblBizDate.Text = Dtxrow.BizDate
        LabelProcessType.Text = Dtxrow.ProcessType
        LabelCurrSeq.Text = Dtxrow.CurrSequence
        LabelEODFlag.Text = Dtxrow.EODLock
        Dtxrow = Nothing
    End Sub

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        RefreshStatus()
    End Sub

    ''' <summary>
    ''' Safe to call from a worker thread, because it re-invokes itself on the control's thread when
    ''' InvokeRequired is true.
    ''' </summary>
    Public Sub UpdateProgress(v_iRow As Integer, v_iValue As Integer, v_sMsg As String, v_sErrMsg As String, v_sStatusMsg As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New SetUpdatePgr(AddressOf UpdateProgress)
                Me.Invoke(d, New Object() {v_iRow, v_iValue, v_sMsg, v_sErrMsg, v_sStatusMsg})
            Else
                ' A value of -1 only restores the cursor and writes no status cell, since the
                ' check below needs zero or more.
                If v_iValue = -1 Then
                    Me.Cursor = Cursors.Default
                End If
                If v_iValue >= 0 Then
                    GridView1.SetRowCellValue(v_iRow, "col_Status", v_iValue)
                    GridView1.RefreshRow(v_iRow)
                    GridView1.SelectRow(v_iRow)
                End If

                If Len(v_sStatusMsg) > 0 Then
                    GridView1.SetRowCellValue(v_iRow, "col_Message", v_sStatusMsg)
                    GridView1.RefreshRow(v_iRow)
                    GridView1.SelectRow(v_iRow)
                End If

                ' In a condition, Len is True for any non-zero length, so an empty message adds no
                ' line.
                If Len(v_sMsg) Then
                    ListWarning.Items.Add(v_sMsg)
                    ListWarning.SelectedIndex = ListWarning.Items.Count - 1
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub LoadScripts(v_sRootID As String)
        ' Runs before the loop below reads g_EODLock and g_CurrSequence.
        UpdateGlobalVariable()

        PBarBatch.Position = Convert.ToInt32(Math.Round(0, 0))
        LblPercent.Text = Math.Round(0, 0) & " %"
        LblMsg.Text = "Process"

        sRootID = v_sRootID

        ' Replaces DT, so row indexes given to UpdateProgress2 refer to the newly loaded rows.
        DT = URServices.UtilitiesService.GetProcessSequecebyRootScript(v_sRootID)
        DT.Columns.Add("col_Status").DefaultValue = False
        DT.Columns.Add("col_Message")

        ' With the EOD lock set, rows whose root script starts with "EO" are shown complete and
        ' the rest pending. Otherwise, with g_CurrSequence 5, sequences 1 to 4 are complete and 5
        ' onward pending. The "Col_Status" spelling works because DataRow column lookup ignores
        ' case.
        For Each rowElement In DT.Rows

            If g_EODLock = True Then
                If rowElement("RootScript").ToString.StartsWith("EO") Then
                    rowElement("Col_Status") = 100
                    rowElement("col_Message") = "100% Completed"
                Else
                    rowElement("Col_Status") = 0
                    rowElement("col_Message") = "Pending"
                End If
            Else
                If rowElement("Sequence") < g_CurrSequence Then
                    rowElement("Col_Status") = 100
                    rowElement("col_Message") = "100% Completed"
                Else
                    rowElement("Col_Status") = 0
                    rowElement("col_Message") = "Pending"
                End If
            End If
        Next
        Grid_Data.DataSource = DT
    End Sub

    Private Sub CmbProcessType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbProcessType.SelectedIndexChanged
        Try
            ' Index 0, 1 and 2 map to SOD, EOD and EOM, and only EOM shows the end-of-month date
            ' fields.
            Select Case CmbProcessType.SelectedIndex

                Case 0 'SOD
                    LoadScripts("SOD")
                    LblEndOfMonth.Visible = False
                    dtEndOfMonth.Visible = False
                Case 1 'EOD
                    LoadScripts("EOD")
                    LblEndOfMonth.Visible = False
                    dtEndOfMonth.Visible = False
                Case 2 'EOM
                    LoadScripts("EOM")
                    LblEndOfMonth.Visible = True
                    dtEndOfMonth.Visible = True
            End Select

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnStart_Click(sender As Object, e As EventArgs) Handles BtnStart.Click
        Try
            Dim DTSeq As New DataTable
            Dim v_sMsg As String = ""
            Dim iSequence As Integer
            Dim bEODLock As Boolean
            Dim iPernt As Integer

            ' Has to run first, because the checks and progress math below use iLstSODSeqNo and
            ' iLstEODSeqNo.
            GetLstSeqNo()

            ListWarning.Items.Clear()

            Dim Dtxrow As DataRow = URServices.UtilitiesService.GlobalData()(0)
            bEODLock = Dtxrow("EODLock")
            iSequence = Dtxrow("CurrSequence")

            ' SOD is refused until the EOD lock is set. EOD is refused while the lock is set and
            ' the current sequence is still at or below the last SOD sequence; with 3 SOD scripts,
            ' a sequence of 3 or less stops it.
            If bEODLock = False And sRootID = "SOD" Then
                MsgBox("SOD not allowed, please proceed EOD first", MsgBoxStyle.Information, "Process Aborted")
                Exit Sub
            ElseIf iSequence < iLstSODSeqNo + 1 And bEODLock = True And (sRootID = "EOD" Or sRootID = "EOD|EOM") Then
                MsgBox("End Of Day Completed, Pls proceed to start of day", MsgBoxStyle.Information, "EOD Completed")
                Exit Sub
            End If

            If sRootID = "EOD" Or sRootID = "EOD|EOM" Then
                If MsgBox("Would you like to confirm EOD?", MsgBoxStyle.OkCancel, "Confirm EOD") = MsgBoxResult.Cancel Then
                    Exit Sub
                End If
            End If

            Dim DTSCR As New DataTable
            DTSCR = URServices.UtilitiesService.GetProcessSequecebyRootScript(sRootID)
            ' Runs every script of the root in order, passing False. When the list already holds
            ' items, a leading ";" makes the split add a blank line before the new warnings.
            For iPernt = 0 To DTSCR.Rows.Count - 1
                URServices.ProcessService.SODEODProcess(sRootID, DTSCR(iPernt)("qScriptID"), False, v_sMsg)

                If v_sMsg <> "" Then
                    If ListWarning.Items.Count <> 0 Then v_sMsg = ";" & v_sMsg
                    For Each sMsg As String In v_sMsg.Split(";")
                        ListWarning.Items.Add(sMsg.ToString)
                    Next
                End If
            Next

            ' Reloads the grid so row states follow the sequence the scripts left behind.
            LoadScripts(sRootID)

            iSequence = URServices.UtilitiesService.GlobalData()(0)("CurrSequence")

            If sRootID = "SOD" Then

                ' Caps the sequence at the last SOD number. With 3 SOD scripts and sequence 4, the
                ' value becomes 3, which gives 100%.
                If iSequence > iLstSODSeqNo Then
                    iSequence = iLstSODSeqNo
                End If

                PBarBatch.Position = Math.Round((iSequence / iLstSODSeqNo) * 100, 0, MidpointRounding.AwayFromZero)
                LblPercent.Text = Math.Round((iSequence / iLstSODSeqNo) * 100, 0, MidpointRounding.AwayFromZero) & " %"
                LblMsg.Text = "Complete Start of Day"

                MsgBox("Start Of Day Completed", MsgBoxStyle.Information, "SOD Completed")

            Else
                '        iSequence = (iLstSODSeqNo + 1) through EOD
                If iSequence < iLstSODSeqNo + 1 Then
                    iSequence = iLstEODSeqNo
                End If

                PBarBatch.Position = Math.Round((iSequence / iLstEODSeqNo) * 100, 0, MidpointRounding.AwayFromZero)
                LblPercent.Text = Math.Round((iSequence / iLstEODSeqNo) * 100, 0, MidpointRounding.AwayFromZero) & " %"
                LblMsg.Text = "Complete End of Day"

                MsgBox("End Of Day Completed", MsgBoxStyle.Information, "EOD Completed")
            End If

            RefreshStatus()

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Loads the combined SOD and EOD list, counts its SOD rows as the last SOD sequence, and takes
    ''' the total row count as the last EOD sequence. These counts equal real sequence numbers only
    ''' when sequences start at 1 and SOD rows come first.
    ''' </summary>
    Sub GetLstSeqNo()

        Dim DTScrps As New RS_UtilitiesService.dsCommonCalsavo.ProcessSequenceCalsavoDataTable

        DTScrps = URServices.UtilitiesService.GetProcessSequecebyRootScript("SOD|EOD")

        iLstSODSeqNo = DTScrps.Compute("Count(Sequence)", "RootScript = 'SOD'")
        iLstEODSeqNo = DTScrps.Rows.Count

    End Sub

End Class
