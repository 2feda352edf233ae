' Part of the stand-in for the application server (URServer): one call of an operation, with the
' request's values by name (message-contract members or plain parameters) and the reply built in
' the shape of the client's response class.
Imports System.Reflection
Imports System.ServiceModel

Public Class RuleException
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class

Public Class OpCall
    Public ReadOnly Service As String
    Public ReadOnly Op As String
    Private ReadOnly _method As MethodInfo
    Private ReadOnly _args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _outs As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _argOrder As New List(Of String)

    Public Sub New(ByVal service As String, ByVal method As MethodInfo, ByVal inputs() As Object)
        Me.Service = service
        Op = method.Name
        _method = method
        Dim params As ParameterInfo() = method.GetParameters().Where(Function(p) Not p.IsOut).ToArray()
        If params.Length = 1 AndAlso IsMessageContract(params(0).ParameterType) Then
            If inputs(0) IsNot Nothing Then
                For Each m As MemberInfo In BodyMembers(params(0).ParameterType)
                    _argOrder.Add(m.Name)
                    _args(m.Name) = GetValue(m, inputs(0))
                Next
            End If
        Else
            For i As Integer = 0 To params.Length - 1
                _argOrder.Add(params(i).Name)
                _args(params(i).Name) = inputs(i)
            Next
        End If
    End Sub

    Private Shared Function IsMessageContract(ByVal t As Type) As Boolean
        Return t.GetCustomAttributes(GetType(MessageContractAttribute), False).Length > 0
    End Function

    Private Shared Function BodyMembers(ByVal t As Type) As List(Of MemberInfo)
        Return t.GetMembers(BindingFlags.Public Or BindingFlags.Instance).
            Where(Function(m) m.GetCustomAttributes(GetType(MessageBodyMemberAttribute), False).Length > 0).
            OrderBy(Function(m) CType(m.GetCustomAttributes(GetType(MessageBodyMemberAttribute), False)(0), MessageBodyMemberAttribute).Order).ToList()
    End Function

    Private Shared Function GetValue(ByVal m As MemberInfo, ByVal target As Object) As Object
        If TypeOf m Is FieldInfo Then Return CType(m, FieldInfo).GetValue(target)
        Return CType(m, PropertyInfo).GetValue(target, Nothing)
    End Function

    Private Shared Function MemberType(ByVal m As MemberInfo) As Type
        If TypeOf m Is FieldInfo Then Return CType(m, FieldInfo).FieldType
        Return CType(m, PropertyInfo).PropertyType
    End Function

    Private Shared Sub SetValue(ByVal m As MemberInfo, ByVal target As Object, ByVal value As Object)
        Dim t As Type = MemberType(m)
        If value IsNot Nothing AndAlso Not t.IsInstanceOfType(value) Then value = CTypeDynamic(value, t)
        If TypeOf m Is FieldInfo Then
            CType(m, FieldInfo).SetValue(target, value)
        Else
            CType(m, PropertyInfo).SetValue(target, value, Nothing)
        End If
    End Sub

    ''' <summary>Names of the request's values, in the order the client sends them.</summary>
    Public ReadOnly Property ArgNames As List(Of String)
        Get
            Return _argOrder
        End Get
    End Property

    Public Function Arg(ByVal name As String) As Object
        Dim v As Object = Nothing
        _args.TryGetValue(name, v)
        Return v
    End Function

    Public Function Str(ByVal name As String) As String
        Dim v As Object = Arg(name)
        Return If(v Is Nothing, "", CStr(v))
    End Function

    ''' <summary>The first DataTable the request carries (v_DT and the like), or Nothing.</summary>
    Public Function Table() As DataTable
        For Each n As String In _argOrder
            Dim dt As DataTable = TryCast(_args(n), DataTable)
            If dt IsNot Nothing Then Return dt
        Next
        Return Nothing
    End Function

    ''' <summary>Sets a ByRef value (e.g. r_sErrMesg) that goes back in the reply.</summary>
    Public Sub SetOut(ByVal name As String, ByVal value As Object)
        _outs(name) = value
    End Sub

    Private ReadOnly Property ReplyIsMessageContract As Boolean
        Get
            Return IsMessageContract(_method.ReturnType)
        End Get
    End Property

    Private Function ResultMember() As MemberInfo
        Dim members As List(Of MemberInfo) = BodyMembers(_method.ReturnType)
        Return If(members.FirstOrDefault(Function(m) String.Equals(m.Name, Op & "Result", StringComparison.OrdinalIgnoreCase)),
                  members.FirstOrDefault(Function(m) m.Name.EndsWith("Result", StringComparison.Ordinal)))
    End Function

    ''' <summary>The type of the operation's result (Nothing when it returns none).</summary>
    Public Function ResultType() As Type
        If Not ReplyIsMessageContract Then Return If(_method.ReturnType Is GetType(Void), Nothing, _method.ReturnType)
        Dim m As MemberInfo = ResultMember()
        Return If(m Is Nothing, Nothing, MemberType(m))
    End Function

    ''' <summary>A new instance of the result's typed DataTable (or DataSet).</summary>
    Public Function NewResult() As Object
        Return Activator.CreateInstance(ResultType())
    End Function

    ''' <summary>The reply: the client's response class with the result and the ByRef values.</summary>
    Public Function Reply(ByVal result As Object) As Object
        If Not ReplyIsMessageContract Then
            Dim t As Type = ResultType()
            If t Is Nothing Then Return Nothing
            If result Is Nothing Then Return If(t.IsValueType, Activator.CreateInstance(t), Nothing)
            Return If(t.IsInstanceOfType(result), result, CTypeDynamic(result, t))
        End If
        Dim response As Object = Activator.CreateInstance(_method.ReturnType)
        Dim resMember As MemberInfo = ResultMember()
        For Each m As MemberInfo In BodyMembers(_method.ReturnType)
            If m Is resMember Then
                If result IsNot Nothing Then SetValue(m, response, result)
            ElseIf _outs.ContainsKey(m.Name) Then
                SetValue(m, response, _outs(m.Name))
            ElseIf _args.ContainsKey(m.Name) Then
                SetValue(m, response, _args(m.Name))
            End If
        Next
        Return response
    End Function

    ''' <summary>ByRef parameters of an operation without message classes.</summary>
    Public Function Outputs() As Object()
        If _method.GetParameters().Length = 1 AndAlso IsMessageContract(_method.GetParameters()(0).ParameterType) Then Return New Object() {}
        Return _method.GetParameters().Where(Function(p) p.ParameterType.IsByRef).
            Select(Function(p) If(_outs.ContainsKey(p.Name), _outs(p.Name), Arg(p.Name))).ToArray()
    End Function
End Class
