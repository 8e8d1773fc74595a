' Part of the stand-in page engine (see Engine.vb). Visual Basic cannot declare an event whose
' delegate returns a value, and IWebBrowser has one (CreateNewWindow), so the engine's interfaces are
' served through remoting proxies: each call made through the interface goes to the member of the
' same name on a plain object, and event handlers are kept here.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

Namespace Mono.WebKit

    Friend Class Facade
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly Served As Type
        Private ReadOnly Target As Object
        Private ReadOnly Handlers As New Dictionary(Of String, [Delegate])

        Sub New(proxied As Type, served As Type, target As Object)
            MyBase.New(proxied)
            Me.Served = served
            Me.Target = target
        End Sub

        ''' <summary>The target seen through interface T.</summary>
        Shared Function Serve(Of T)(target As Object) As T
            Return DirectCast(New Facade(GetType(T), GetType(T), target).GetTransparentProxy(), T)
        End Function

        Sub Raise(name As String, e As EventArgs)
            Dim handler As [Delegate] = Nothing
            If Handlers.TryGetValue(name, handler) AndAlso handler IsNot Nothing Then handler.DynamicInvoke(GetTransparentProxy(), e)
        End Sub

        Public Overrides Function Invoke(message As IMessage) As IMessage
            If TypeOf message Is IConstructionCallMessage Then Return New Constructed()
            Dim c = DirectCast(message, IMethodCallMessage)
            Try
                Dim result As Object = Nothing
                Dim handler As [Delegate] = Nothing
                If c.MethodName.StartsWith("add_") Then
                    Handlers.TryGetValue(c.MethodName.Substring(4), handler)
                    Handlers(c.MethodName.Substring(4)) = [Delegate].Combine(handler, c.Args(0))
                ElseIf c.MethodName.StartsWith("remove_") Then
                    Handlers.TryGetValue(c.MethodName.Substring(7), handler)
                    Handlers(c.MethodName.Substring(7)) = [Delegate].Remove(handler, c.Args(0))
                Else
                    Dim types = c.MethodBase.GetParameters().Select(Function(p) p.ParameterType).ToArray()
                    Dim member = Target.GetType().GetMethod(c.MethodName, types)
                    If member Is Nothing Then Throw New NotSupportedException(Served.Name & "." & c.MethodName & " is not part of the stand-in page engine")
                    result = member.Invoke(Target, c.Args)
                End If
                Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
            Catch ex As TargetInvocationException
                Return New ReturnMessage(ex.InnerException, c)
            Catch ex As System.Exception
                Return New ReturnMessage(ex, c)
            End Try
        End Function

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.IsAssignableFrom(Served)
        End Function

        ''' <summary>The answer to the constructor call of a proxied class: nothing to construct.</summary>
        Private Class Constructed
            Inherits ReturnMessage
            Implements IConstructionReturnMessage, IMethodReturnMessage

            Sub New()
                MyBase.New(Nothing, Nothing, 0, Nothing, Nothing)
            End Sub

            Private ReadOnly Property NoOutArgs As Object() Implements IMethodReturnMessage.OutArgs
                Get
                    Return {}
                End Get
            End Property
        End Class
    End Class
End Namespace
