Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

' Wrapped request/response messages of the RS_ProcessingService operations, filled and read by the
' client wrappers beside them.
Namespace RS_ProcessingService

    ''' <summary>
    ''' Wrapped response for ImportUnitPrices: the body is one wrapper element of this name in the
    ''' tempuri namespace, holding the members in Order sequence.
    ''' </summary>
    <MessageContract(WrapperName:="ImportUnitPricesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class ImportUnitPricesResponse
        ''' <summary>
        ''' IsNullable true makes a Nothing message travel as an element marked nil instead of being
        ''' left out, so the reader can tell "no message" from "field absent".
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sMsg As String
    End Class

    <MessageContract(WrapperName:="GenerateIncomeDistributionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GenerateIncomeDistributionResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sMsg As String
    End Class

    ''' <summary>
    ''' No body members, so the wrapper element arrives empty and the reply only signals that the
    ''' call finished.
    ''' </summary>
    <MessageContract(WrapperName:="ReverseUnitTrnResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class ReverseUnitTrnResponse
    End Class

    <MessageContract(WrapperName:="AccountByFundProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AccountByFundProcessResponse
    End Class

    <MessageContract(WrapperName:="AgentAccountProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class AgentAccountProcessResponse
    End Class

    <MessageContract(WrapperName:="UnitOrderProcessingResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UnitOrderProcessingResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sWarningMsg As String
    End Class

    <MessageContract(WrapperName:="MonthEndRecalcResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class MonthEndRecalcResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sMsg As String
    End Class

    <MessageContract(WrapperName:="SODEODProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class SODEODProcessResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sWarningMsg As String
    End Class

    ''' <summary>
    ''' The wrapper name has no "Response" suffix, so this is the request message: v_sErrMsg is sent
    ''' to the service, not read back from it.
    ''' </summary>
    <MessageContract(WrapperName:="FundSwitchProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class FundSwitchProcessRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public v_sErrMsg As String
    End Class

    ''' <summary>
    ''' Request message as well; its one body member uses the r_ prefix that the response messages
    ''' use.
    ''' </summary>
    <MessageContract(WrapperName:="UnitTransferProcess", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class UnitTransferProcessRequest
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sErrMsg As String
    End Class

    <MessageContract(WrapperName:="GetAccountByFundProcessResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class GetAccountByFundProcessResponse
        ''' <summary>
        ''' Carries a whole typed table from dsAccount, serialized through XmlSerializer with the
        ''' rest of the body, so the schema of sp_AccountbyFundProcessDataTable is part of this
        ''' message contract.
        ''' </summary>
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public GetAccountByFundProcessResult As dsAccount.sp_AccountbyFundProcessDataTable
    End Class

    <MessageContract(WrapperName:="MonthEndExecutionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class MonthEndExecutionResponse
        <MessageBodyMember([Namespace]:="http://tempuri.org/", Order:=0), XmlElement(IsNullable:=true)> Public r_sWarningMsg As String
    End Class

    <MessageContract(WrapperName:="RollTransactionCostResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>
    Public Class RollTransactionCostResponse
    End Class

End Namespace
