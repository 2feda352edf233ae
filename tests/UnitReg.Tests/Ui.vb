' Test harness: runs the program's windows on one UI thread, as the program does, and answers the
' modal windows it opens (message boxes and dialogs) in the order the test queued the answers.
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

Public Module Ui
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly seen As New Dictionary(Of Form, Date)
    Private host As Control
    Private uiThread As Threading.Thread
    ''' <summary>Counts the UI threads started; windows of an earlier one are not used again.</summary>
    Public Generation As Integer
    ''' <summary>The texts of the message boxes shown since the last Reset, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>Starts the UI thread (not from a type initializer: its thread reads this module).</summary>
    Private Sub EnsureStarted()
        If uiThread IsNot Nothing AndAlso uiThread.IsAlive Then Return
        Dim ready As New ManualResetEvent(False)
        seen.Clear()
        answers.Clear()
        Dim t As New Thread(Sub()
                                host = New Control()
                                host.CreateControl()
                                Dim timer As New Windows.Forms.Timer With {.Interval = 100}
                                AddHandler timer.Tick, AddressOf Poll
                                timer.Start()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        If Generation = 0 Then AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf StopUiThread
        uiThread = t
        Generation += 1
    End Sub

    ''' <summary>
    ''' Ends the UI thread before the test domain unloads: Mono aborts a thread that is painting a
    ''' window and then times out finalizing the domain, and the runner fails. The windows are
    ''' disposed (not closed, which would ask to log out) and the message loop ends.
    ''' </summary>
    Private Sub StopUiThread(ByVal sender As Object, ByVal e As EventArgs)
        If uiThread Is Nothing OrElse Not uiThread.IsAlive Then Return
        host.BeginInvoke(New MethodInvoker(Sub()
                                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                   f.Dispose()
                                               Next
                                               Application.ExitThread()
                                           End Sub))
        uiThread.Join(10000)
    End Sub

    ''' <summary>Runs the action on the UI thread and waits for it; its exception is rethrown.</summary>
    Public Sub Run(ByVal action As Action)
        EnsureStarted()
        Dim err As Exception = Nothing
        Dim done As IAsyncResult = host.BeginInvoke(New MethodInvoker(Sub()
                                                                          Try
                                                                              action()
                                                                          Catch ex As Exception
                                                                              err = ex
                                                                          End Try
                                                                      End Sub))
        If Not done.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(90)) Then
            ' The stuck thread is left behind; the next test starts a UI thread (and program) anew.
            uiThread = Nothing
            Throw New TimeoutException("The UI thread did not finish within 90 seconds")
        End If
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ''' <summary>True when the program ended its UI thread (Application.Exit) within the time.</summary>
    Public Function ProgramEnded(ByVal milliseconds As Integer) As Boolean
        Return uiThread.Join(milliseconds)
    End Function

    ''' <summary>Clicks the close button of a tab page, as the mouse does.</summary>
    Public Sub ClickCloseButton(ByVal tabs As TabControl, ByVal index As Integer)
        Dim r As Drawing.Rectangle = tabs.GetTabRect(index)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, r.Right - 9, r.Top + r.Height \ 2, 0)
        tabs.GetType().GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tabs, New Object() {click})
    End Sub

    ''' <summary>The next modal window is handed to the handler (fill it, click its buttons).</summary>
    Public Sub WhenModal(ByVal handler As Action(Of Form))
        answers.Enqueue(handler)
    End Sub

    ''' <summary>The next modal window (a message box) is closed with this answer.</summary>
    Public Sub Answer(ByVal result As DialogResult)
        answers.Enqueue(Sub(f) f.DialogResult = result)
    End Sub

    Public Sub Reset()
        answers.Clear()
        Messages.Clear()
    End Sub

    ''' <summary>Lets the UI thread handle pending events (timers, BeginInvoke) until the condition holds (a minute at most).</summary>
    Public Sub PumpUntil(ByVal condition As Func(Of Boolean))
        Dim until As Date = Now.AddMinutes(1)
        While Not condition() AndAlso Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    Private lastTick As Date = Now

    Private Sub Poll(ByVal sender As Object, ByVal e As EventArgs)
        ' While the program works (no tick for a while) its open dialogs do not age.
        Dim busy As TimeSpan = Now - lastTick - TimeSpan.FromMilliseconds(100)
        lastTick = Now
        If busy.TotalSeconds > 1 Then
            For Each f As Form In seen.Keys.ToList()
                If seen(f) < Date.MaxValue.AddDays(-2) Then seen(f) = seen(f).Add(busy)
            Next
        End If
        If Environment.GetEnvironmentVariable("UI_TRACE") IsNot Nothing Then Console.Error.WriteLine("poll " & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType().Name & ":" & x.Modal & ":" & x.Visible)))
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            If seen.ContainsKey(f) Then
                ' A modal window its handler left open is cancelled after 20 idle seconds, so a
                ' failing test does not hold the UI thread.
                If Now > seen(f).AddSeconds(20) Then
                    Messages.Add("left open " & f.GetType().Name)
                    seen(f) = Date.MaxValue.AddDays(-1)
                    f.DialogResult = DialogResult.Cancel
                End If
                Continue For
            End If
            seen(f) = Now
            Dim text As String = MessageText(f)
            If text IsNot Nothing Then Messages.Add(text)
            If answers.Count > 0 Then
                ' Run after this tick: Mono does not raise the timer again while a tick runs, and
                ' the handler may open further modal windows.
                Dim handler As Action(Of Form) = answers.Dequeue()
                host.BeginInvoke(New MethodInvoker(Sub() handler(f)))
            Else
                ' Nothing queued for this window: a message is acknowledged, a dialog cancelled.
                If text Is Nothing Then Messages.Add("unexpected dialog " & f.GetType().Name)
                f.DialogResult = If(text Is Nothing, DialogResult.Cancel, DialogResult.OK)
            End If
        Next
    End Sub

    Private Function MessageText(ByVal f As Form) As String
        Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If fi IsNot Nothing Then Return CStr(fi.GetValue(f))
        If f.GetType().Name.Contains("MessageBox") Then Return String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text))
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the action from the dialog's own loop, so the message boxes it opens are answered too; a
    ''' step that throws is recorded in Messages ("test step failed: ...") and closes the dialog.
    ''' </summary>
    Public Sub Later(ByVal f As Form, ByVal action As Action)
        f.BeginInvoke(New MethodInvoker(Sub()
                                            Try
                                                action()
                                            Catch ex As Exception
                                                Messages.Add("test step failed: " & ex.ToString())
                                                If Not f.IsDisposed Then f.Close()
                                            End Try
                                        End Sub))
    End Sub

    ''' <summary>The rows a grid shows (the rows of the DataTable bound to it).</summary>
    Public Function Rows(ByVal grid As DevExpress.XtraGrid.GridControl) As DataRow()
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().ToArray()
    End Function

    ''' <summary>True when a row of the grid holds the value in the column.</summary>
    Public Function Has(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal col As String, ByVal value As Object) As Boolean
        Return Rows(grid).Any(Function(r) r(col).ToString() = value.ToString())
    End Function

    ''' <summary>The values of a field in the rows of a grid view, in the order shown.</summary>
    Public Function Values(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String) As List(Of String)
        Return Enumerable.Range(0, view.RowCount).Select(Function(i) Convert.ToString(view.GetRowCellValue(i, field))).ToList()
    End Function

    ''' <summary>Double-clicks a grid (the table inside it, as the mouse does) on the row whose field holds value.</summary>
    Public Sub DoubleClickRow(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String, ByVal value As String)
        view.FocusedRowHandle = Values(view, field).IndexOf(value)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Find(Of DataGridView)(grid), New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Types the text into an editor a key at a time, as the keyboard does: the editor takes the
    ''' focus, each key goes through KeyPress and lands at the caret (over the selection), and what
    ''' each key raises is handled before the next. A lookup's ComboBox (Mono hides its text box)
    ''' takes the keys itself; vbCr is the Enter key (KeyDown).
    ''' </summary>
    Public Sub TypeKeys(ByVal editor As Control, ByVal text As String)
        Dim tb As Object = If(CType(Find(Of TextBox)(editor), Control), Find(Of ComboBox)(editor))
        If Not tb.Focus() Then Throw New InvalidOperationException(editor.Name & " takes no focus")
        Application.DoEvents()
        For Each ch As Char In text
            If ch = vbCr Then
                GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tb, New Object() {New KeyEventArgs(Keys.Enter)})
                Continue For
            End If
            Dim e As New KeyPressEventArgs(ch)
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tb, New Object() {e})
            If Not e.Handled Then tb.SelectedText = ch
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Leaves the focused editor for the next control, as the Tab key does.</summary>
    Public Sub Tab(ByVal editor As Control)
        editor.FindForm().SelectNextControl(Find(Of TextBox)(editor), True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a grid's cell (the data row's, the field's column) with the mouse, scrolled to it first: a check box toggles.</summary>
    Public Sub ClickCell(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As DataRow, ByVal field As String)
        Dim dgv As DataGridView = GoToCell(grid, row, field)
        Dim b As Drawing.Rectangle = dgv.GetCellDisplayRectangle(dgv.CurrentCell.ColumnIndex, dgv.CurrentCell.RowIndex, False)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, b.X + b.Width \ 2, b.Y + b.Height \ 2, 0)
        For Each m As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(m, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dgv, New Object() {click})
        Next
    End Sub

    ''' <summary>Types the text into a grid's cell (the data row's, the field's column): its editor opened, the text in it, left open.</summary>
    Public Sub TypeCell(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As DataRow, ByVal field As String, ByVal text As String)
        Dim dgv As DataGridView = GoToCell(grid, row, field)
        dgv.BeginEdit(True) : dgv.EditingControl.Text = text
    End Sub

    ''' <summary>Makes the data row's cell of the field the grid's current cell (scrolled to it); returns the DataGridView.</summary>
    Public Function GoToCell(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As DataRow, ByVal field As String) As DataGridView
        Dim dgv As DataGridView = Find(Of DataGridView)(grid)
        dgv.CurrentCell = dgv.Rows.Cast(Of DataGridViewRow)().First(Function(r) CType(r.DataBoundItem, DataRowView).Row Is row).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.OwningColumn.DataPropertyName = field)
        Return dgv
    End Function

    ''' <summary>The first control of type T below the parent (the tab page a screen opened on, ...).</summary>
    Public Function Find(Of T As Control)(ByVal parent As Control) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T Then Return CType(c, T)
            Dim inner As T = Find(Of T)(c)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function
End Module
