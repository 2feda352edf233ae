' Validation method in the DataAnnotations custom-validation signature: it accepts zero or any
' positive decimal and otherwise returns a failure tied to the validated member's name.
Imports System.ComponentModel.DataAnnotations
Public Class ProcValidatorClass

    Public Shared Function ValidateAbsValue(ByVal v_dValue As Decimal, ByVal context As ValidationContext) As ValidationResult
        Dim v_stringArray = New String() {context.MemberName}
        If v_dValue >= 0 Then
        Else
            Return New ValidationResult("Value must be greater than 0", v_stringArray)
        End If
        Return ValidationResult.Success
    End Function

End Class
