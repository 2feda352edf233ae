''' <summary>
''' Lets the user assign funds to one fund group, whose code must be passed to setCode before the
''' form loads; with no code, Load only blanks the label and nothing is fetched. Load fills two
''' tables: every fund from a lookup, and the funds already assigned to the group. The full grid's
''' row filter hides each fund that is in the assigned table. Add and Remove change only the
''' assigned table, as new or deleted rows, and then rebuild that filter through SelectedFundList.
''' Save hands the table, with its pending row states, to the accounting service and closes the
''' form.
''' </summary>
Public Class FormFundGrpAssign
    ''' <summary>
    ''' Fund group code; it is empty until setCode is called.
    ''' </summary>
    Dim m_Code As String = ""
    Dim DTFundList As New CalteNia.RS_UtilitiesService.dsCommonCalsavo.sp_ComponentDefaultLookUpDataTable
    ''' <summary>
    ''' Bound to the selected grid; its row states (Added, Deleted) carry the user's pending edits
    ''' to Save.
    ''' </summary>
    Dim DTFundListSelected As New CalteNia.RS_AccountService.dsAccount.FundGrpAssignCalsavoDataTable

    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Private Sub LoadFullFundListIntoGrid()
        Try
            DTFundList = CalteNia.URServices.UtilitiesService.GetLookUpData("qFundCode|FundName", "FundCalsavo", Nothing, Nothing, Nothing, Nothing)
            DTFundListSelected = CalteNia.URServices.AccountingService.GetFundGrpAssignSdfbyFundGrpCode(m_Code)
            ' An empty fund lookup clears both grids, even when the group already has assignments.
            If DTFundList.Rows.Count > 0 Then
                ' A bound DataTable is shown through its DefaultView, so the row filters set below
                ' change what gcFundList shows.
                gcFundListSelected.DataSource = DTFundListSelected
                CType(gcFundListSelected.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()

                gcFundList.DataSource = DTFundList
                CType(gcFundList.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).BestFitColumns()

                If DTFundListSelected.Rows.Count > 0 Then
                    DTFundList.DefaultView.RowFilter = ""
                    ' For example, with F1 and F2 assigned, the filter becomes qFundCode NOT IN
                    ' ('F1','F2').
                    DTFundList.DefaultView.RowFilter = "qFundCode NOT IN (" + SelectedFundList() + ")"
                End If
            Else
                gcFundList.DataSource = Nothing
                gcFundListSelected.DataSource = Nothing
            End If

        Catch ex As Exception
            ' When the policy returns True, Throw rethrows the exception with its original stack;
            ' otherwise it is swallowed.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOFundGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If m_Code = "" Then
                LblFundGrpCode.Text = ""
            Else
                LoadFullFundListIntoGrid()

                LblFundGrpCode.Text = m_Code
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnFundRemove_Click(sender As Object, e As EventArgs) Handles btnFundRemove.Click
        Dim strFundCode As String
        Try
            ' An empty code in the focused row ends the handler with no change.
            If GridViewFundSelected.GetRowCellDisplayText(GridViewFundSelected.FocusedRowHandle, "qFundCode") = String.Empty Then
                Return
            Else
                strFundCode = GridViewFundSelected.GetRowCellDisplayText(GridViewFundSelected.FocusedRowHandle, "qFundCode")
                If strFundCode = String.Empty Then
                    Return
                Else
                    For i As Integer = 0 To DTFundListSelected.Rows.Count - 1
                        ' Deleted rows are skipped, because reading fields of a Deleted row
                        ' throws.
                        If DTFundListSelected(i).RowState <> DataRowState.Deleted Then
                            If DTFundListSelected(i)("qFundCode") = strFundCode Then
                                ' Delete removes a row added in this session outright, but only
                                ' marks a loaded row Deleted, so Save can send the removal.
                                DTFundListSelected(i).Delete()
                                DTFundList.DefaultView.RowFilter = ""
                                ' With nothing left assigned, the filter stays cleared, because
                                ' NOT IN () with an empty list is not a valid filter expression.
                                If SelectedFundList() = "" Then
                                    Exit For
                                End If
                                DTFundList.DefaultView.RowFilter = "qFundCode NOT IN (" + SelectedFundList() + ")"
                                Exit For
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        ' Rows.Count also counts rows marked Deleted, so removals are still sent after every fund
        ' is removed. The call is skipped only when the table holds no rows at all. The message
        ' and close happen either way.
        If DTFundListSelected.Rows.Count > 0 Then
            CalteNia.URServices.AccountingService.UpdateFundGrpAssign( _
                DTFundListSelected _
                , m_Code _
                )
        End If

        MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a comma-separated, single-quoted list of the codes that are still assigned, such as
    ''' 'F1','F2'. It returns an empty string when none are left.
    ''' </summary>
    Private Function SelectedFundList() As String
        Try
            Dim strFundCode As String = ""

            For i As Integer = 0 To DTFundListSelected.Rows.Count - 1
                If DTFundListSelected(i).RowState <> DataRowState.Deleted Then
                    If strFundCode <> "" Then
                        strFundCode += ","
                    End If
                    strFundCode += "'" + DTFundListSelected(i).qFundCode.ToString() + "'"
                End If
            Next

            Return strFundCode
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Function

    Private Sub BtnFundAdd_Click(sender As Object, e As EventArgs) Handles btnFundAdd.Click
        Dim strFundCode As String
        Try
            If GridViewFund.GetRowCellDisplayText(GridViewFund.FocusedRowHandle, "qFundCode") = String.Empty Then
                Return
            Else
                strFundCode = GridViewFund.GetRowCellDisplayText(GridViewFund.FocusedRowHandle, "qFundCode")
                If strFundCode = String.Empty Then
                    Return
                Else
                    Dim dr As CalteNia.RS_AccountService.dsAccount.FundGrpAssignCalsavoRow

                    dr = DTFundListSelected.NewRow
                    ' The group code comes from the label, which Load set to m_Code.
                    dr.qFundGrpCode = LblFundGrpCode.Text
                    dr.qFundCode = strFundCode
                    dr.KeyInDate = CalteNia.URServices.UtilitiesService.G_dtSysNow()
                    dr.KeyInBy = CalteNia.SecurityManager.CurrentUser.qUserID
                    ' Adding the row to the bound table shows it in the selected grid at once.
                    DTFundListSelected.Rows.Add(dr)

                    DTFundList.DefaultView.RowFilter = ""
                    ' Rebuilding the filter hides the fund just added, so it cannot be picked
                    ' twice from the full list.
                    DTFundList.DefaultView.RowFilter = "qFundCode NOT IN (" + SelectedFundList() + ")"
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try

    End Sub
End Class
