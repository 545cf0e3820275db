' Stand-in for the browser engine of Mono's WebBrowser control (libgluezilla is not packaged here).
' Mono loads this assembly, mono-webkit, when MONO_BROWSER_ENGINE=webkit, and creates
' Mono.WebKit.WebBrowser. It renders nothing: it fetches the page, keeps its final address and
' text, and raises the load events. Visual Basic cannot declare IWebBrowser's CreateNewWindow event
' (its delegate returns a value), so the engine and its page answer the interfaces through
' remoting proxies; calls the program never makes throw NotSupportedException. When the process
' ends, the control that subscribed to the engine's events is kept from being finalized, as its
' finalizer's Shutdown call can then no longer pass through the proxy.
Imports System.IO
Imports System.Net
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports Mono.WebBrowser
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    ' Creating this class yields the Engine's proxy in its place.
    <EngineProxy()>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return CType(New Engine(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    ' Answers as IWebBrowser and as its INavigation.
    Public Class Engine
        Inherits InterfaceProxy

        Private ReadOnly handlers As New Dictionary(Of String, [Delegate])
        Private page As Object = New Page("about:blank", "").GetTransparentProxy()
        Private owner As Object

        Public Sub New(serverType As Type)
            MyBase.New(serverType, GetType(IWebBrowser), GetType(INavigation))
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If owner IsNot Nothing Then GC.SuppressFinalize(owner)
        End Sub

        Protected Overrides Function Answer(name As String, args As Object()) As Object
            Select Case name
                Case "Load"
                    Return True
                Case "get_Navigation"
                    Return GetTransparentProxy()
                Case "get_Document"
                    Return page
                Case "Go"
                    If args.Length = 1 AndAlso TypeOf args(0) Is String Then
                        Go(CStr(args(0)))
                        Return Nothing
                    End If
                Case "Resize", "Activate", "Deactivate", "FocusOut", "Shutdown"
                    Return Nothing
            End Select
            If name.StartsWith("add_") Then
                Dim key = name.Substring(4)
                owner = CType(args(0), [Delegate]).Target
                handlers(key) = [Delegate].Combine(If(handlers.ContainsKey(key), handlers(key), Nothing), CType(args(0), [Delegate]))
                Return Nothing
            ElseIf name.StartsWith("remove_") Then
                Dim key = name.Substring(7)
                If handlers.ContainsKey(key) Then handlers(key) = [Delegate].Remove(handlers(key), CType(args(0), [Delegate]))
                Return Nothing
            End If
            Throw New NotSupportedException(name)
        End Function

        ' Fetches the page (redirects followed, http_proxy honoured) and raises LoadStarted and
        ' LoadFinished on the caller's thread, also when the request fails, so ReadyState ends Complete.
        Private Sub Go(url As String)
            Raise("LoadStarted", New LoadStartedEventArgs(url, ""))
            Dim address As String = url
            Dim text As String = ""
            Try
                Using response = WebRequest.Create(url).GetResponse()
                    address = response.ResponseUri.AbsoluteUri
                    text = New StreamReader(response.GetResponseStream()).ReadToEnd()
                End Using
            Catch ex As WebException
                If ex.Response IsNot Nothing Then
                    address = ex.Response.ResponseUri.AbsoluteUri
                    text = New StreamReader(ex.Response.GetResponseStream()).ReadToEnd()
                End If
            End Try
            page = New Page(address, text).GetTransparentProxy()
            Raise("LoadFinished", New LoadFinishedEventArgs(address))
        End Sub

        Private Sub Raise(name As String, e As EventArgs)
            If handlers.ContainsKey(name) AndAlso handlers(name) IsNot Nothing Then
                handlers(name).DynamicInvoke(GetTransparentProxy(), e)
            End If
        End Sub
    End Class

    ' The loaded page as IDocument, and as its one element, which holds the text as served.
    Public Class Page
        Inherits InterfaceProxy

        Private ReadOnly address As String
        Private ReadOnly text As String

        Public Sub New(address As String, text As String)
            MyBase.New(GetType(MarshalByRefObject), GetType(IDocument), GetType(IElement))
            Me.address = address
            Me.text = text
        End Sub

        Protected Overrides Function Answer(name As String, args As Object()) As Object
            Select Case name
                Case "get_Url"
                    Return address
                Case "get_DocumentElement"
                    Return GetTransparentProxy()
                Case "get_OuterHTML"
                    Return text
            End Select
            Throw New NotSupportedException(name)
        End Function
    End Class

    ' A proxy that can be cast to the given interfaces and hands each call to Answer.
    Public MustInherit Class InterfaceProxy
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly interfaces As Type()

        Protected Sub New(serverType As Type, ParamArray interfaces As Type())
            MyBase.New(serverType)
            Me.interfaces = interfaces
        End Sub

        Protected MustOverride Function Answer(name As String, args As Object()) As Object

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            ' The constructor call of the class that asked for this proxy.
            If TypeOf msg Is Activation.IConstructionCallMessage Then
                Return Services.EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, Activation.IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim calling = CType(msg, IMethodCallMessage)
            Try
                Return New ReturnMessage(Answer(calling.MethodName, calling.Args), Nothing, 0, calling.LogicalCallContext, calling)
            Catch ex As Exception
                Return New ReturnMessage(ex, calling)
            End Try
        End Function

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return interfaces.Any(Function(i) fromType.IsAssignableFrom(i))
        End Function

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName
    End Class
End Namespace
