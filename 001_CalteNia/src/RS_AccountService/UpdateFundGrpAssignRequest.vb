' Carries the arguments of the UpdateFundGrpAssign service operation, a typed table of fund group
' assignment rows plus a fund group code, as one wrapped message whose body members are serialized
' in declared order.
Option Strict On
Option Explicit On


Namespace RS_AccountService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateFundGrpAssign", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class UpdateFundGrpAssignRequest
        
        ''' <summary>
        ''' Order 0 puts the table first in the body, and IsNullable writes Nothing as a nil element
        ''' rather than dropping it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_DT As dsAccount.FundGrpAssignCalsavoDataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_qFundGrpCode As String
        
        ''' <summary>
        ''' Leaves both fields Nothing, for serializers that construct before filling members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments unchanged, with no validation.
        ''' </summary>
        Public Sub New(ByVal v_DT As dsAccount.FundGrpAssignCalsavoDataTable, ByVal v_qFundGrpCode As String)
            MyBase.New
            Me.v_DT = v_DT
            Me.v_qFundGrpCode = v_qFundGrpCode
        End Sub
    End Class
    
End Namespace
