' Defines the wrapped request message for a SaveUnitOrder service call, whose body is serialized
' inside a SaveUnitOrder element and carries a DataTable followed by an error-message string.
Namespace RS_TransactionService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveUnitOrder", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SaveUnitOrderRequest
        
        ''' <summary>
        ''' Order 0 makes the table the first body element, and IsNullable writes a Nothing table as
        ''' an explicit nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public r_sErrMsg As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, so the message refers to the caller's own table.
        ''' </summary>
        Public Sub New(ByVal v_DT As System.Data.DataTable, ByVal r_sErrMsg As String)
            MyBase.New
            Me.v_DT = v_DT
            Me.r_sErrMsg = r_sErrMsg
        End Sub
    End Class
End Namespace
