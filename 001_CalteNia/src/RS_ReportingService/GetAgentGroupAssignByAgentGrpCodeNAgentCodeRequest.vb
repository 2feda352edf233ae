' Carries an agent group code and an agent code as the wrapped request body for the
' GetAgentGroupAssignByAgentGrpCodeNAgentCode service operation, with both values in the
' tempuri.org namespace.
Imports System.CodeDom.Compiler

Namespace RS_ReportingService

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetAgentGroupAssignByAgentGrpCodeNAgentCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Public Class GetAgentGroupAssignByAgentGrpCodeNAgentCodeRequest

    ''' <summary>
    ''' Order 0 puts the group code ahead of the agent code in the wrapped body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public v_sAgentGroupCode As String

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public v_sAgentCode As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Sets both fields in one step and checks neither argument, so Nothing passes straight into
    ''' the message.
    ''' </summary>
    Public Sub New(v_sAgentGroupCode As String, v_sAgentCode As String)
        MyBase.New()
        Me.v_sAgentGroupCode = v_sAgentGroupCode
        Me.v_sAgentCode = v_sAgentCode
    End Sub

End Class

End Namespace
