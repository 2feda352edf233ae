Imports ValmeLor
Imports Xunit

Public Class ValmeLorTests
    <Fact>
    Public Sub GetMessageFillsItsPlaceholders()
        Dim text = FendarenMsg.GetMessage(FendarenMsg.MessageType.ValidationTextNotEnteredFor, "Fund Code")
        Assert.Contains("Fund Code", text)
        Assert.DoesNotContain("{0}", text)
    End Sub
End Class
