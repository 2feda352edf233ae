''' <summary>
''' Builds an error text from the exception, or from URResult when one is given, adds the stack
''' trace in some cases, swaps in fixed wording for a few recognised database errors, then shows it
''' in an error message box.
''' </summary>
Public Module ModExceptionHandler
    Public Sub HandledException(ByVal e As Exception, Optional ByVal URResult As String = "")
        Dim strMessage As String = "Error : " + e.Message + vbCr + vbCr + "Location :" + vbCr
        Dim startPosition As Integer = InStr(e.Message, ": ")
        Dim strTitle As String = "Application Error"
        If URResult <> "" Then
            strMessage = "Error: " & URResult & vbCr & vbCr & "Location :" & vbCr
        End If

        ' The search resumes after the first ": ", so the trace is added only when the message
        ' holds at most one; "Error: bad input" gets it.
        startPosition = InStr(startPosition + 1, e.Message, ": ")
        If startPosition > 0 Then
            startPosition = startPosition + 2
            Dim secondPosition As Integer = InStr(startPosition, e.Message, "at Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.")
        Else
            strMessage += Trim(e.StackTrace)
        End If

        If strMessage.Contains("String or binary data would be truncated.") Then
            strMessage = "Error! one of the fields length is more than the standard length"
        End If

        If strMessage.Contains("inner exception") Then
            strMessage = e.InnerException.ToString()
        End If
        ' Both words must appear in the text as built so far; this check runs last, so its title
        ' replaces the default.
        If (strMessage.Contains("FOREIGN KEY")) And (strMessage.Contains("qFundCode")) Then
            strMessage = "New Fund detected, please create the new fund to continue"
            strTitle = "New Fund Detected"
        End If
        MessageBox.Show(strMessage, strTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Module
