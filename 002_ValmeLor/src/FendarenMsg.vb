' Builds and shows the application's standard message boxes on top of the MessageBoxEx library,
' and returns the clicked button as a Visual Basic MsgBoxResult. Callers pick a predefined message
' by enum value and pass text for its placeholders. GetMsgObj maps that value to a text template,
' caption, button set and icon, formats the template and returns a configured box. Show displays
' that box, while GetMessage only reads back its formatted text. ShowMsg does the same setup for
' free text given by the caller, and both displaying paths turn the library's returned string into
' a MsgBoxResult through GetResult.
Imports Utils.MessageBoxExLib
Imports System.Windows.Forms

''' <summary>
''' Has only shared members, so it is used without creating an instance.
''' </summary>
Public Class FendarenMsg

    ''' <summary>
    ''' Every member has its own branch in GetMsgObj. A new member needs a matching Case there,
    ''' otherwise its box gets empty text and caption.
    ''' </summary>
    Enum MessageType
        DeleteItem
        ValidationNoTextValueEntered
        ValidationNoNumberEntered
        ValidationTextNotEnteredFor
        ErrorAuthenticationCantConnect
        ErrorAuthenticationUserInactive
        ErrorAuthenticationUserLocked
        ErrorAuthenticationUserPassWrong
        ErrorAuthenticationUserValidityFinish
        ErrorFirstCorrectErrors
        ErrorRecordNotFound
        ErrorRecordNotFoundWithParam
        ErrorLogonNameExists
        ErrorLockNotActive
        ErrorClientInValid
        AskSaveChanges
        InformationDataSaved
        ProcessErrorUpdFund
        ProcessErrorUnableCreateRecord
        UnitPricingErrorUnableToLocateSetting
        UnitPricingQuesRecloseUnitPricing
    End Enum

    ''' <summary>
    ''' Builds the box through GetMsgObj but never calls Show, so only the formatted text is used.
    ''' For DeleteItem with "Invoice" it returns "Are you sure you want to delete Invoice ?".
    ''' </summary>
    Public Shared Function GetMessage(ByVal Msg As MessageType, ParamArray Params() As String) As String
        Dim MsgObj As MessageBoxEx
        MsgObj = GetMsgObj(Msg, Params)
        GetMessage = MsgObj.Text
    End Function

    ''' <summary>
    ''' Displays the box built by GetMsgObj and converts the returned button name. The caller
    ''' compares the result with the values for the buttons that message offers, for example Yes, No
    ''' or Cancel for AskSaveChanges.
    ''' </summary>
    Public Shared Function Show(ByVal Msg As MessageType, ParamArray Params() As String) As Microsoft.VisualBasic.MsgBoxResult
        Dim MsgObj As MessageBoxEx
        MsgObj = GetMsgObj(Msg, Params)
        Return GetResult(MsgObj.Show())
    End Function

    ''' <summary>
    ''' Params holds positional arguments for the {n} placeholders, and Show and GetMessage forward
    ''' their own arrays unchanged. Each Case sets all four of text, caption, buttons and icon, so
    ''' the order of assignments inside a Case does not matter.
    ''' </summary>
    Private Shared Function GetMsgObj(ByVal Msg As MessageType, ParamArray Params() As String) As MessageBoxEx
        Dim IText As String = ""
        Dim IButtons As MessageBoxButtons
        Dim Icon As MessageBoxExIcon
        Dim SCaption As String = ""
        Select Case Msg

            ' Uses {0} for the name of the item, so callers pass one parameter. With YesNo
            ' buttons, Yes is the answer that agrees to the deletion.
            Case MessageType.DeleteItem
                IText = "Are you sure you want to delete {0} ?"
                SCaption = "Delete"
                IButtons = MessageBoxButtons.YesNo
                Icon = MessageBoxExIcon.Question

                'Validations
            Case MessageType.ValidationNoNumberEntered
                IText = "Error! No number value entered for {0}"
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
            Case MessageType.ValidationNoTextValueEntered
                IText = "Error! No text value entered for {0}"
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error

            Case MessageType.ErrorAuthenticationCantConnect
                IText = "Error! Connecting with User Authentication Server (Database)"
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error

            Case MessageType.ErrorAuthenticationUserInactive
                ' vbCrLf splits the text into separate lines inside the box.
                IText = "Your User is InActive." & vbCrLf & "Please contact system administrator."
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error

            Case MessageType.ErrorAuthenticationUserLocked
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
                IText = "Your User has been locked down." & vbCrLf & "Because of several time of entering wrong password." & vbCrLf & "Please contact System Administrator to Activate your user."

            Case MessageType.ErrorAuthenticationUserPassWrong
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
                IText = "Error! Username or Password is Wrong!"

            Case MessageType.ErrorAuthenticationUserValidityFinish
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
                IText = "Error! Your user validity time period finish." & vbCrLf & "Please contact System Administrator"

            Case MessageType.ErrorFirstCorrectErrors
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
                IText = "Error! First you should correct the errors"

            Case MessageType.ErrorRecordNotFound
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
                IText = "Error! Record not Found."

            Case MessageType.ErrorRecordNotFoundWithParam
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
                IText = "Error! Record not Found. For {0}"

            Case MessageType.AskSaveChanges
                ' Offers three buttons. Yes and No answer the question, and Cancel gives the
                ' caller a third result distinct from both.
                IText = "You have made some changes to the values don't you want to save it?"
                SCaption = "Save"
                IButtons = MessageBoxButtons.YesNoCancel
                Icon = MessageBoxExIcon.Error

            Case MessageType.InformationDataSaved
                IText = "Data Saved Succesfully"
                SCaption = "Save"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Information

            Case MessageType.ValidationTextNotEnteredFor
                IText = "Text Not Entered For {0}"
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error

            Case MessageType.ErrorLogonNameExists
                IText = "Error! Logon name exist, Choose another Logon name."
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error

                'Process Errors
            Case MessageType.ProcessErrorUpdFund
                IText = "Error! Unable to Update Fund {0}"
                SCaption = "Error, Update Fund"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
            Case MessageType.ProcessErrorUnableCreateRecord
                IText = "Error! Unable to Create Record {0}"
                SCaption = "Error, Create Record"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
            Case MessageType.UnitPricingErrorUnableToLocateSetting
                ' This is the only template with two placeholders, so callers must pass the
                ' setting first and the date second. Passing "X" and "Y" yields "... Setting for :
                ' X On Date : Y".
                IText = "Unable to Locate Current Unit Pricing Setting for : {0} On Date : {1}"
                SCaption = "Error, Setting Not Found"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error
            ' Asks Yes/No with {0} filled by the fund. The assignments come in a different order
            ' than in most cases, but all four are still set before End Select.
            Case MessageType.UnitPricingQuesRecloseUnitPricing
                SCaption = "Re-Close Unit Pricing"
                IButtons = MessageBoxButtons.YesNo
                Icon = MessageBoxExIcon.Error
                IText = "Warning! Fund {0} has been closed, do you wish to Re-Closed?"

            Case MessageType.ErrorLockNotActive
                IText = "Error! The software is not activate, Please first activate the software."
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error

            Case MessageType.ErrorClientInValid
                IText = "Error! You should update the software to the new version."
                SCaption = "Error"
                IButtons = MessageBoxButtons.OK
                Icon = MessageBoxExIcon.Error

        End Select

        ' String.Format replaces {0}, {1} with Params in order, and extra parameters are ignored.
        ' Templates without placeholders come through unchanged. Passing fewer parameters than a
        ' template's highest index plus one raises a FormatException.
        IText = String.Format(IText, Params)
        ' Passing Nothing creates the box without a name; ShowMsg is the only path here that can
        ' supply one.
        Dim Mb As MessageBoxEx = MessageBoxExManager.CreateMessageBox(Nothing)
        Mb.Icon = Icon
        Mb.Caption = SCaption
        Mb.Text = IText
        ' AddButtons runs last, after icon, caption and text are set, using the set chosen by the
        ' Select.
        Mb.AddButtons(IButtons)
        Return Mb
    End Function

    ''' <summary>
    ''' Shows arbitrary text. With only Text given, it shows an OK-only box with an empty caption
    ''' and MessageBoxExIcon.None.
    ''' </summary>
    Public Shared Function ShowMsg(ByVal Text As String, Optional ByVal Caption As String = "", Optional ByVal Buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal Icon As MessageBoxExIcon = MessageBoxExIcon.None, Optional ByVal Name As String = "") As Microsoft.VisualBasic.MsgBoxResult
        Dim MsgBox As MessageBoxEx

        ' An empty Name, which is the default, becomes Nothing, so unnamed boxes are created
        ' exactly as in GetMsgObj.
        If Name <> "" Then
            MsgBox = MessageBoxExManager.CreateMessageBox(Name)
        Else
            MsgBox = MessageBoxExManager.CreateMessageBox(Nothing)
        End If

        MsgBox.Icon = Icon
        MsgBox.Caption = Caption
        MsgBox.Text = Text

        MsgBox.AddButtons(Buttons)
        ' The library's Show returns the clicked button as a string rather than a DialogResult,
        ' which is why GetResult is needed.
        Dim TResult As String = MsgBox.Show()

        Return GetResult(TResult)
    End Function

    ''' <summary>
    ''' Maps the seven button names to the matching MsgBoxResult members by string comparison. A
    ''' string not listed leaves the Select without a Return, so the function ends with the default
    ''' value 0. That value equals none of those members, and a caller testing for a specific result
    ''' sees no match.
    ''' </summary>
    Private Shared Function GetResult(ByVal Str As String) As Microsoft.VisualBasic.MsgBoxResult
        Select Case Str
            Case "Abort"
                Return MsgBoxResult.Abort
            Case "Cancel"
                Return MsgBoxResult.Cancel
            Case "Ignore"
                Return MsgBoxResult.Ignore
            Case "No"
                Return MsgBoxResult.No
            Case "Ok"
                Return MsgBoxResult.Ok
            Case "Retry"
                Return MsgBoxResult.Retry
            Case "Yes"
                Return MsgBoxResult.Yes
        End Select
    End Function

End Class
