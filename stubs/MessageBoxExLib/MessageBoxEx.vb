' Stand-in for Utils.MessageBoxExLib (the message box library ValmeLor.FendarenMsg builds its
' dialogs with). Written from that caller: a named or unnamed box with text, caption, icon and the
' buttons of a MessageBoxButtons value; Show displays it modally and returns the clicked button's text.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Utils.MessageBoxExLib

    Public Enum MessageBoxExIcon
        None
        [Error]
        Information
        Question
        Warning
    End Enum

    Public NotInheritable Class MessageBoxExManager
        Private Shared ReadOnly _named As New Dictionary(Of String, MessageBoxEx)

        ''' <summary>Creates a box; a named box is kept and handed back for the same name.</summary>
        Public Shared Function CreateMessageBox(ByVal name As String) As MessageBoxEx
            If name Is Nothing Then Return New MessageBoxEx()
            Dim box As MessageBoxEx = Nothing
            If Not _named.TryGetValue(name, box) Then
                box = New MessageBoxEx()
                _named(name) = box
            End If
            Return box
        End Function
    End Class

    Public Class MessageBoxEx
        Private ReadOnly _buttons As New List(Of String)

        Public Property Icon As MessageBoxExIcon = MessageBoxExIcon.None
        Public Property Caption As String = ""
        Public Property Text As String = ""

        ''' <summary>Adds the buttons of a standard button set, in the order Windows shows them.</summary>
        Public Sub AddButtons(ByVal buttons As MessageBoxButtons)
            _buttons.Clear()
            Select Case buttons
                Case MessageBoxButtons.OK : _buttons.Add("Ok")
                Case MessageBoxButtons.OKCancel : _buttons.AddRange({"Ok", "Cancel"})
                Case MessageBoxButtons.YesNo : _buttons.AddRange({"Yes", "No"})
                Case MessageBoxButtons.YesNoCancel : _buttons.AddRange({"Yes", "No", "Cancel"})
                Case MessageBoxButtons.RetryCancel : _buttons.AddRange({"Retry", "Cancel"})
                Case MessageBoxButtons.AbortRetryIgnore : _buttons.AddRange({"Abort", "Retry", "Ignore"})
            End Select
        End Sub

        ''' <summary>Shows the dialog modally; returns the text of the clicked button ("Cancel" when closed).</summary>
        Public Function Show() As String
            If _buttons.Count = 0 Then _buttons.Add("Ok")
            Using frm As New Form()
                Dim result As String = If(_buttons.Contains("Cancel"), "Cancel", _buttons(_buttons.Count - 1))
                frm.Text = Caption
                frm.FormBorderStyle = FormBorderStyle.FixedDialog
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.MinimizeBox = False
                frm.MaximizeBox = False
                frm.ShowInTaskbar = False
                frm.AutoSize = True
                frm.AutoSizeMode = AutoSizeMode.GrowAndShrink
                frm.Padding = New Padding(12)

                Dim layout As New TableLayoutPanel With {.AutoSize = True, .ColumnCount = 2, .RowCount = 2}
                Dim sysIcon As Icon = Nothing
                Select Case Icon
                    Case MessageBoxExIcon.Error : sysIcon = SystemIcons.Error
                    Case MessageBoxExIcon.Information : sysIcon = SystemIcons.Information
                    Case MessageBoxExIcon.Question : sysIcon = SystemIcons.Question
                    Case MessageBoxExIcon.Warning : sysIcon = SystemIcons.Warning
                End Select
                If sysIcon IsNot Nothing Then
                    layout.Controls.Add(New PictureBox With {.Image = sysIcon.ToBitmap(), .SizeMode = PictureBoxSizeMode.AutoSize, .Name = "picIcon"}, 0, 0)
                End If
                layout.Controls.Add(New Label With {.Text = Text, .AutoSize = True, .MaximumSize = New Size(480, 0), .Margin = New Padding(8), .Name = "lblText"}, 1, 0)

                Dim buttonPanel As New FlowLayoutPanel With {.AutoSize = True, .FlowDirection = FlowDirection.LeftToRight, .Anchor = AnchorStyles.Right}
                For Each caption As String In _buttons
                    Dim btn As New Button With {.Text = caption, .Name = "btn" & caption}
                    AddHandler btn.Click, Sub(sender As Object, e As EventArgs)
                                              result = DirectCast(sender, Button).Text
                                              frm.DialogResult = DialogResult.OK
                                          End Sub
                    buttonPanel.Controls.Add(btn)
                Next
                layout.Controls.Add(buttonPanel, 1, 1)
                frm.Controls.Add(layout)
                frm.AcceptButton = DirectCast(buttonPanel.Controls(0), Button)
                frm.ShowDialog()
                Return result
            End Using
        End Function
    End Class

End Namespace
