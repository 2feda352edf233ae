' A user control that lists unit orders for one value date and fund, counts them by status, and
' runs the booking process. The constructor attaches the fund lookup handlers, sets the default
' date and fund, and then fills the grid. A date change or a refresh click reloads the grid. The
' process button calls the processing service, shows its warnings, and reloads the grid. A fund of
' "ALL" becomes the "%%" wildcard for both the query and the processing call.
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia
Imports CalteNia.RS_TransactionService.dsTransaction
Imports DevExpress.XtraGrid.Views.Grid
Imports Components
Imports DevExpress.XtraGrid.Columns
Public Class UcHomeBookingProcess

#Region "Form Level Event"
    ''' <summary>
    ''' Initialise must run before LoadGrid because the query reads the date and fund editors.
    ''' </summary>
    Sub New()
        InitializeComponent()
        AddHandler cmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        Initialise()
        LoadGrid()
    End Sub
#End Region

#Region "Custom Function"
    Private Sub Initialise()
        dtpValueDate.EditValue = g_dtBizDate
        cmbFundCode.SetMyValue("ALL")
    End Sub

    Private Sub LoadGrid()
        Try
            Grid_Data.DataSource = Nothing
            Dim objTable As New pvUnitOrderDetailsDataTable
            ' The statuses X, N and C are passed as the filter-out list.
            objTable = URServices.TransactionService.GetUnitOrderByValueDateNFilterOutStatus(dtpValueDate.EditValue, "X|N|C", IIf(cmbFundCode.EditValue = "ALL", "%%", cmbFundCode.EditValue))

            Grid_Data.DataSource = objTable

            Dim iRecProc As Integer = 0
            Dim iRecUnprocess As Integer = 0
            ' Only Status "U" counts as processed, and every other value counts as pending. For
            ' example, statuses U, U and P give 2 processed and 1 pending.
            For Each row In objTable.Rows
                If row("Status") = "U" Then
                    iRecProc += 1
                Else
                    iRecUnprocess += 1
                End If
            Next

            GridView.BestFitColumns()

            LblProceesed.Text = iRecProc.ToString + " processed record(s)"
            LblUnprocessed.Text = iRecUnprocess.ToString + " record(s) pending process."

        Catch ex As Exception
            ' When the policy returns True, the exception is rethrown.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region

#Region "Control Event"
    Private Sub UcHomeBookingProcess_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BtnProcess_Click(sender As Object, e As EventArgs) Handles BtnProcess.Click
        Try
            Dim st As String = ""
            ListWarning.Items.Clear()
            ' Warnings are read back from st as one string split on semicolons, and each piece
            ' becomes one list entry.
            URServices.ProcessService.UnitOrderProcessing(dtpValueDate.EditValue, IIf(cmbFundCode.EditValue = "ALL", "%%", cmbFundCode.EditValue), st)
            If st <> "" Then
                Dim stTmp() As String = st.Split(";"c)
                For Each Line In stTmp
                    ListWarning.Items.Add(Line.ToString)
                Next
            End If
            MessageBox.Show("Process Done.", "Booking Process Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
            LoadGrid()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
            ' After a handled failure the grid is still reloaded, so it shows the current order
            ' states.
            LoadGrid()
        End Try
    End Sub

    ''' <summary>
    ''' This handler serves both the date change and the refresh button.
    ''' </summary>
    Private Sub dtpValueDate_EditValueChanged(sender As Object, e As EventArgs) Handles dtpValueDate.EditValueChanged, btnRefresh.Click
        Try
            If dtpValueDate.EditValue IsNot Nothing And cmbFundCode.EditValue IsNot Nothing Then
                LoadGrid()
            End If
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw

        End Try
    End Sub

    Private Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            ' Only the fund code editor is matched by its upper-cased name, so any other editor
            ' passed in loads nothing.
            Select Case UCase(v_ObjCmb.Name)
                Case "CMBFUNDCODE"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, True)
            End Select
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
    Private Sub CmbControl_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' Only the ellipsis button reloads the fund list and opens the popup.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Call LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' The typed text is passed to LoadCmb as the key.
            If sender.Text IsNot Nothing Then
                Call LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub
#End Region
End Class
