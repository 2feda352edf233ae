''' <summary>
''' The header strip and its controls are built in the designer partial class.
''' </summary>
Public Class UcHomeAgentAction

    Public Sub New()
        InitializeComponent()
        ' The combo's ellipsis button and typed-in values both lead to the same lookup load, so
        ' the list is only filled on demand.
        AddHandler CmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
    End Sub

    ''' <summary>The agents with their rank and upline.</summary>
    Private Sub LoadGrid()
        Try
            Grid_Data.DataSource = Nothing
            ' The pipe-separated field list includes qAgentCode, which Grid_Data_DoubleClick reads
            ' back from the focused row.
            Grid_Data.DataSource = CalteNia.URServices.UtilitiesService.GetLookUpData("qAgentCode|AgentName|Rank|Upline|qAgentComCategory", "AgentCalsavo", "", Nothing, Nothing, "qAgentCode")
            GridView1.BestFitColumns()
        Catch ex As Exception
            ' HandleException returns True when the policy calls for rethrowing, and a bare Throw
            ' keeps the original stack trace.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        ' Only the ellipsis button reloads the list; other buttons on the combo fall through
        ' untouched.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            QuickCMBLoad("AGENTSDF", sender, "")
            ' sender is typed as Object, so ShowPopup is bound at run time.
            sender.ShowPopup()
        End If
    End Sub

    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        If sender.Text IsNot Nothing Then
            ' Passes the typed text where the ellipsis handler passes an empty string.
            QuickCMBLoad("AGENTSDF", sender, sender.Text)
            sender.ShowPopup()
        End If
    End Sub

    ''' <summary>The agent's ranking in FormAgentAction, where a new rank promotes or demotes it.</summary>
    Private Sub BtnAction_Click(sender As Object, e As EventArgs) Handles BtnAction.Click
        Try
            ' Both Nothing and an empty string count as no agent selected.
            If CmbAgentCode.EditValue Is Nothing OrElse CStr(CmbAgentCode.EditValue) = "" Then
                MessageBox.Show("Please select an Agent Code.", "Agent Action", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim frm As New FormAgentAction
            frm.LoadAgentRank(CStr(CmbAgentCode.EditValue))
            frm.ShowDialog()
            ' ShowDialog does not dispose the form on close, so it is disposed here before the
            ' grid is reloaded to show any rank change.
            frm.Dispose()
            LoadGrid()
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub Grid_Data_DoubleClick(sender As Object, e As EventArgs) Handles Grid_Data.DoubleClick
        ' Negative handles, as for group rows or no focused row, are skipped.
        If GridView1.FocusedRowHandle > -1 Then
            CmbAgentCode.SetMyValue(GridView1.GetFocusedRowCellValue("qAgentCode"))
        End If
    End Sub

    Private Sub UcHomeAgentAction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadGrid()
    End Sub
End Class
