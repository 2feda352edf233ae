' Lets the user pick a CSV or Excel source file, switch between Excel and EPF upload modes, and
' generate a blank Excel template with the expected column headers. The constructor calls
' InitializeComponent and then Initialize, which loads a default file name from the "OrderUpload"
' setting and selects Excel mode. Both file pickers write their path into their own button edit
' and share btnUpload, enabling it whenever the picked path is non-empty. Each handler routes any
' exception through the Enterprise Library "PresentationPolicy" and rethrows only when the policy
' says to.
Imports CalteNia.URServices
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports ValmeLor.Utility
Imports System
Imports System.IO
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices.Marshal
Imports ValmeLor.IMessage
Imports DevExpress.XtraSpreadsheet


Partial Public Class UcHomeExternalUploadTrn
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Opens a single-select CSV picker and stores the chosen path in the button edit's text. On
    ''' cancel the earlier text stays, so a previous choice survives.
    ''' </summary>
    Private Sub ButtonEditUpload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEditUpload.Click
        Try
            Dim open As New OpenFileDialog
            Dim filter As String
            filter = "csv file (*.*)|*.csv|All files (*.*)|*.*"
            open.Filter = filter
            open.Multiselect = False
            open.Title = "Select files"
            If open.ShowDialog = DialogResult.OK Then
                ButtonEditUpload.Text = open.FileName
            End If

            ' Checks the stored text rather than the dialog result, so cancelling after an earlier
            ' pick leaves btnUpload enabled.
            If String.IsNullOrEmpty(ButtonEditUpload.Text) Then
                btnUpload.Enabled = False
            Else
                btnUpload.Enabled = True

            End If

        Catch ex As Exception
            ' HandleException returns True when the policy asks for a rethrow, and the bare Throw
            ' keeps the original stack trace.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Excel counterpart of the CSV picker, toggling the same btnUpload. Only this edit's text is
    ''' checked here. For example, if a CSV path is already chosen and this picker is opened and
    ''' cancelled while still empty, btnUpload becomes disabled.
    ''' </summary>
    Private Sub ButtonEditPath_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEditPath.Click
        Try
            Dim open As New OpenFileDialog
            Dim filter As String
            filter = "Excel Files|*.xls;*.xlsx;*.xlsm|All files (*.*)|*.*"
            open.Filter = filter
            open.Multiselect = False
            open.Title = "Select files"
            If open.ShowDialog = DialogResult.OK Then
                ButtonEditPath.Text = open.FileName
            End If

            If String.IsNullOrEmpty(ButtonEditPath.Text) Then
                btnUpload.Enabled = False
            Else
                btnUpload.Enabled = True

            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Checking or unchecking either radio calls UploadModeChanged.
    ''' </summary>
    Private Sub RadioExcel_CheckedChanged(sender As Object, e As EventArgs) Handles RadioExcel.CheckedChanged
        UploadModeChanged()
    End Sub
    Private Sub RadioEPF_CheckedChanged(sender As Object, e As EventArgs) Handles RadioEPF.CheckedChanged
        UploadModeChanged()
    End Sub
    Private Sub TxtReportPath_EditValueChanged(sender As Object, e As EventArgs)
        FolderBrowserDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Uses late-bound Excel automation through CreateObject, so Excel must be installed on the
    ''' machine. The result is a new workbook whose first sheet has one header row describing the
    ''' upload layout.
    ''' </summary>
    Private Sub BtnGenUploadFile_Click(sender As Object, e As EventArgs) Handles BtnGenUploadFile.Click
        Try
            'Creates a new instance of Microsoft Office Excel 
            Dim ObjExcel = CreateObject("Excel.Application")

            'Adds a new workbook to Excel
            Dim ObjWorkbook = ObjExcel.Workbooks.Add

            'Adds a new sheet to the workbook
            Dim ObjWorksheet = ObjWorkbook.Worksheets(1)

            'Add the header for the columns
            ObjWorksheet.Cells(1, 1).Value = "Account Code"
            ' Header order defines the template's column layout. Account Code is in column 1 and
            ' Commission GST is in column 29.
            ObjWorksheet.Cells(1, 2).Value = "Fund Code"
            ObjWorksheet.Cells(1, 3).Value = "Tran Code"
            ObjWorksheet.Cells(1, 4).Value = "Agent Code"
            ObjWorksheet.Cells(1, 5).Value = "Plan Code"
            ObjWorksheet.Cells(1, 6).Value = "Campaign Code"
            ObjWorksheet.Cells(1, 7).Value = "Charges Code"
            ObjWorksheet.Cells(1, 8).Value = "Settle Method"
            ObjWorksheet.Cells(1, 9).Value = "Order Units"
            ObjWorksheet.Cells(1, 10).Value = "Order Price"
            ObjWorksheet.Cells(1, 11).Value = "Order Amount"
            ObjWorksheet.Cells(1, 12).Value = "Trade Date"
            ObjWorksheet.Cells(1, 13).Value = "Value Date"
            ObjWorksheet.Cells(1, 14).Value = "Exp Settle Date"
            ObjWorksheet.Cells(1, 15).Value = "Act Settle Date"
            ObjWorksheet.Cells(1, 16).Value = "Bank Charges"
            ObjWorksheet.Cells(1, 17).Value = "UPFront Charge Amt"
            ObjWorksheet.Cells(1, 18).Value = "Campaign UpFront Amt"
            ObjWorksheet.Cells(1, 19).Value = "UPFront Rebate"
            ObjWorksheet.Cells(1, 20).Value = "UPFront GST Amount"
            ObjWorksheet.Cells(1, 21).Value = "UPFront Charge Rate"
            ObjWorksheet.Cells(1, 22).Value = "Base Comm Amt"
            ObjWorksheet.Cells(1, 23).Value = "Campaign Comm Amt"
            ObjWorksheet.Cells(1, 24).Value = "Base Comm Rate"
            ObjWorksheet.Cells(1, 25).Value = "Comm Adjustment"
            ObjWorksheet.Cells(1, 26).Value = "Net Amount"
            ObjWorksheet.Cells(1, 27).Value = "Payment Reference"
            ObjWorksheet.Cells(1, 28).Value = "Mode of Transaction"
            ObjWorksheet.Cells(1, 29).Value = "Commission GST"

            'Modify the width of the columns
            For i = 1 To 28
                ObjWorksheet.Columns(i).ColumnWidth = 10
            Next

            Dim saveFileDialog As New SaveFileDialog
            saveFileDialog.Filter = "Excel SpreadSheet (*.xlsx)|*.xlsx"
            ' The dialog result is not read. A cancelled dialog leaves FileName empty, which the
            ' following check relies on.
            saveFileDialog.ShowDialog()

            'Save the file
            If saveFileDialog.FileName <> "" Then
                ' SaveAs runs only once a name is chosen, and the filter offers only .xlsx.
                ObjWorkbook.SaveAs(saveFileDialog.FileName)
                ' Excel is quit before its COM references are released. They are released from
                ' worksheet up to application so no child object outlives its parent.
                ObjExcel.Quit()

                'Free memory
                ReleaseComObject(ObjWorksheet)
                ReleaseComObject(ObjWorkbook)
                ReleaseComObject(ObjExcel)

                MsgBox("Upload file template created successfully.", MsgBoxStyle.Information)
            End If


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Private Sub TableLayoutPanel1_Paint_1(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub
    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub
    ''' <summary>
    ''' InitializeComponent must run first because Initialize reads and sets designer-created
    ''' controls.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        Initialize()
        ' The created-accounts tab page is taken out of the tab control at start-up, and BtnUpdate
        ' starts disabled.
        XtraTabC.TabPages.Remove(XtraTabPageCreatedAcc)
        BtnUpdate.Enabled = False
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub Initialize()
        Try
            Dim dt As New DataTable
            ' The first row's S_Value becomes the default upload file name. When the setting has
            ' no rows, the box is cleared.
            dt = SettingService.GetSettingBySettingName("OrderUpload")
            If dt.Rows.Count > 0 Then
                txtFileName.Text = dt(0)("S_Value").ToString()
            Else
                txtFileName.Text = ""
            End If
            ' Resets the status counter to zero uploaded records.
            LblStatus.Text = "Uploaded: " & 0 & " record(s)"
            RadioExcel.Checked = True
            RadioEPF.Checked = False
            ' Called explicitly because setting Checked raises CheckedChanged only when the value
            ' actually changes. If RadioExcel was already checked, the handler would not run.
            UploadModeChanged()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
    Private Sub LoadAccGrid()
        Try
            ' This empty table is replaced by the service result, so the grid binds to whatever
            ' AccountingService returns.
            Dim ds As New CalteNia.RS_AccountService.dsAccount.AccountCalsavoDataTable
            ds = AccountingService.GetAccountCalsavoList()
            GridControlNewAcc.DataSource = ds
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub UploadTrans(ByVal sFundCode As String, ByVal sStockCode As String, ByVal dtTradeDate As DateTime, ByVal dtAccDate As DateTime, ByVal dUFV As Double, ByVal dPrice As Double, ByVal dExchangeRate As Double, ByVal sRemarks As String)

    End Sub
End Class
