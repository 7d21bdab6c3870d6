' Stand-in for a browser engine, not the real one: Mono's WebBrowser control loads this class
' when MONO_BROWSER_ENGINE=webkit and this assembly lies in the program's folder or on MONO_PATH.
' It fetches the page over HTTP (WebClient, which honours http_proxy), gives the page's text as
' the document's OuterHTML, and draws nothing; every other member does nothing.
' Visual Basic cannot declare IWebBrowser's CreateNewWindow event (its delegate returns a value),
' so the class is made through a proxy that answers IWebBrowser and the DOM interfaces by name.
Imports System.Net
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Threading
Imports Mono.WebBrowser

Namespace Mono.WebKit

    <Engine>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Friend Class EngineAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return DirectCast(New Engine(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    ' The browser, its navigation, its document and the document's element are one object here.
    Friend Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private context As SynchronizationContext
        Private url As String
        Private html As String = ""
        Private pending As Boolean
        Private closed As Boolean
        Private loadFinished As LoadFinishedEventHandler

        Public Sub New(type As Type)
            MyBase.New(type)
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.Assembly Is GetType(IWebBrowser).Assembly
        End Function

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(DirectCast(msg, IConstructionCallMessage), DirectCast(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim message = DirectCast(msg, IMethodCallMessage)
            Dim result = Answer(message.MethodName, message.Args)
            Dim type = DirectCast(message.MethodBase, MethodInfo).ReturnType
            If result Is Nothing AndAlso type.IsValueType AndAlso type IsNot GetType(Void) Then result = Activator.CreateInstance(type)
            Return New ReturnMessage(result, Nothing, 0, message.LogicalCallContext, message)
        End Function

        ' Answers the calls that the control makes; the rest return their type's default.
        Private Function Answer(name As String, args As Object()) As Object
            Select Case name
                Case "Load"
                    context = SynchronizationContext.Current
                    Return True
                Case "get_Initialized"
                    Return True
                Case "Shutdown"
                    closed = True
                Case "add_LoadFinished"
                    loadFinished = DirectCast([Delegate].Combine(loadFinished, DirectCast(args(0), [Delegate])), LoadFinishedEventHandler)
                Case "remove_LoadFinished"
                    loadFinished = DirectCast([Delegate].Remove(loadFinished, DirectCast(args(0), [Delegate])), LoadFinishedEventHandler)
                Case "get_Navigation", "get_Document", "get_DocumentElement"
                    Return GetTransparentProxy()
                Case "Go"
                    If TypeOf args(0) Is String Then
                        url = CStr(args(0))
                        StartLoad()
                    End If
                Case "Reload"
                    StartLoad()
                Case "get_OuterHTML"
                    Return html
            End Select
            Return Nothing
        End Function

        ' A load ends on the UI thread after the caller has returned; a load asked for while one
        ' is pending joins it, as a browser restarts the page that it is loading.
        Private Sub StartLoad()
            If pending OrElse url Is Nothing Then Return
            pending = True
            context.Post(AddressOf FinishLoad, Nothing)
        End Sub

        Private Sub FinishLoad(state As Object)
            pending = False
            If closed Then Return
            Try
                html = New WebClient().DownloadString(url)
            Catch ex As WebException
                html = ""
            End Try
            If loadFinished IsNot Nothing Then loadFinished(GetTransparentProxy(), New LoadFinishedEventArgs(url))
        End Sub

    End Class

End Namespace
