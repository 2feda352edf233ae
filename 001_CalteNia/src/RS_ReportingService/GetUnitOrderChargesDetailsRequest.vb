Option Strict On
Option Explicit On


Namespace RS_ReportingService
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUnitOrderChargesDetails", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetUnitOrderChargesDetailsRequest
        
        ''' <summary>
        ''' IsNullable:=true asks the XML serializer to write a Nothing string as an element marked
        ''' nil rather than leave it out; the other string fields carry the same marking.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sFund As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sAgent As String
        
        ''' <summary>
        ''' A Double cannot be Nothing and has no IsNullable marking, so an unset value goes out as
        ''' 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public v_dGrossProceed As Double
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sPlanCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sCampaign As String
        
        ''' <summary>
        ''' Leaves every string Nothing and the amount 0, for code that sets the fields one at a
        ''' time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name; Me. is needed because the
        ''' parameters hide the fields.
        ''' </summary>
        Public Sub New(ByVal v_sFund As String, ByVal v_sAgent As String, ByVal v_dGrossProceed As Double, ByVal v_sPlanCode As String, ByVal v_sCampaign As String)
            MyBase.New
            Me.v_sFund = v_sFund
            Me.v_sAgent = v_sAgent
            Me.v_dGrossProceed = v_dGrossProceed
            Me.v_sPlanCode = v_sPlanCode
            Me.v_sCampaign = v_sCampaign
        End Sub
    End Class
    
End Namespace
