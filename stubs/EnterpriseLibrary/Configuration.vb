' Stand-in for the configuration classes of Enterprise Library
' (Microsoft.Practices.EnterpriseLibrary.Common.Configuration and
' Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.Configuration). Written from the
' program's callers; the App.config section read here is this stand-in's own, plain layout:
'   <section name="exceptionHandling"
'     type="Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.Configuration.ExceptionHandlingSettings, EnterpriseLibrary" />
'   <exceptionHandling>
'     <exceptionPolicies>
'       <add name="PresentationPolicy" postHandlingAction="None">
'         <exceptionHandlers>
'           <add name="..." type="Namespace.Handler, Assembly" anyOtherAttribute="value" />
' The attributes other than name and type reach the handler's NameValueCollection constructor.
Imports System.Collections.Specialized
Imports System.Configuration

Namespace Microsoft.Practices.EnterpriseLibrary.Common.Configuration

    ''' <summary>Names the configuration element class that describes a handler class.</summary>
    <AttributeUsage(AttributeTargets.Class, AllowMultiple:=False)>
    Public NotInheritable Class ConfigurationElementTypeAttribute
        Inherits Attribute

        Public Sub New(ByVal configurationType As Type)
            Me.ConfigurationType = configurationType
        End Sub

        Public ReadOnly Property ConfigurationType As Type
    End Class

End Namespace

Namespace Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.Configuration

    ''' <summary>The &lt;exceptionHandling&gt; section: the configured exception policies.</summary>
    Public Class ExceptionHandlingSettings
        Inherits ConfigurationSection

        Public Const SectionName As String = "exceptionHandling"

        Public Shared Function GetSettings() As ExceptionHandlingSettings
            Return TryCast(ConfigurationManager.GetSection(SectionName), ExceptionHandlingSettings)
        End Function

        <ConfigurationProperty("exceptionPolicies", IsRequired:=True)>
        <ConfigurationCollection(GetType(ExceptionPolicyData))>
        Public ReadOnly Property Policies As NamedElementCollection(Of ExceptionPolicyData)
            Get
                Return DirectCast(Me("exceptionPolicies"), NamedElementCollection(Of ExceptionPolicyData))
            End Get
        End Property
    End Class

    ''' <summary>An element keyed by its name attribute.</summary>
    Public MustInherit Class NamedConfigurationElement
        Inherits ConfigurationElement

        <ConfigurationProperty("name", IsRequired:=True, IsKey:=True)>
        Public ReadOnly Property Name As String
            Get
                Return CStr(Me("name"))
            End Get
        End Property
    End Class

    ''' <summary>A list of &lt;add name="..."&gt; elements.</summary>
    Public Class NamedElementCollection(Of T As {NamedConfigurationElement, New})
        Inherits ConfigurationElementCollection

        Protected Overrides Function CreateNewElement() As ConfigurationElement
            Return New T()
        End Function

        Protected Overrides Function GetElementKey(ByVal element As ConfigurationElement) As Object
            Return DirectCast(element, T).Name
        End Function

        Public Overloads Function [Get](ByVal name As String) As T
            Return DirectCast(BaseGet(name), T)
        End Function
    End Class

    ''' <summary>One policy: its handlers, run in order, and what happens after them.</summary>
    Public Class ExceptionPolicyData
        Inherits NamedConfigurationElement

        <ConfigurationProperty("name", IsRequired:=True, IsKey:=True)>
        Public ReadOnly Property Name As String
            Get
                Return CStr(Me("name"))
            End Get
        End Property

        <ConfigurationProperty("postHandlingAction", DefaultValue:=PostHandlingAction.NotifyRethrow)>
        Public ReadOnly Property PostHandlingAction As PostHandlingAction
            Get
                Return DirectCast(Me("postHandlingAction"), PostHandlingAction)
            End Get
        End Property

        <ConfigurationProperty("exceptionHandlers", IsRequired:=True)>
        <ConfigurationCollection(GetType(CustomHandlerData))>
        Public ReadOnly Property Handlers As NamedElementCollection(Of CustomHandlerData)
            Get
                Return DirectCast(Me("exceptionHandlers"), NamedElementCollection(Of CustomHandlerData))
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A handler element: the handler's type, plus any other attributes, which are handed to the
    ''' handler's NameValueCollection constructor.
    ''' </summary>
    Public Class CustomHandlerData
        Inherits NamedConfigurationElement

        Private ReadOnly _attributes As New NameValueCollection()

        <ConfigurationProperty("type", IsRequired:=True)>
        Public ReadOnly Property TypeName As String
            Get
                Return CStr(Me("type"))
            End Get
        End Property

        Protected Overrides Function OnDeserializeUnrecognizedAttribute(ByVal name As String, ByVal value As String) As Boolean
            _attributes(name) = value
            Return True
        End Function

        ''' <summary>Finds the handler type (assembly-qualified, or by full name among the loaded assemblies) and builds it.</summary>
        Public Function CreateHandler() As IExceptionHandler
            Dim handlerType As Type = Type.GetType(TypeName, False)
            If handlerType Is Nothing Then
                Dim fullName As String = TypeName.Split(","c)(0).Trim()
                For Each asm As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                    handlerType = asm.GetType(fullName, False)
                    If handlerType IsNot Nothing Then Exit For
                Next
            End If
            If handlerType Is Nothing Then
                Throw New ConfigurationErrorsException("The exception handler type '" & TypeName & "' could not be found.")
            End If
            Return DirectCast(Activator.CreateInstance(handlerType, New Object() {_attributes}), IExceptionHandler)
        End Function
    End Class

End Namespace
