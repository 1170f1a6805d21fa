' A stand-in browser engine for Mono's WebBrowser: it fetches pages but draws nothing.
Namespace Mono.WebKit

    ' Mono's Manager creates this by name and casts it to IWebBrowser. VB can't implement that interface
    ' (its CreateNewWindow event has handlers that return a value, which VB can't declare), so creating
    ' a WebBrowser yields an Engine proxy, which answers the interface's calls.
    <EngineProxy>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return CType(New Engine(serverType).GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    ' One object serves as the engine, its navigation, the loaded document and that document's root
    ' element, whose OuterHTML is the page's whole text. Go raises LoadStarted at once; a timer tick on
    ' the UI thread then fetches the page and raises LoadCommited and LoadFinished. Members that Mono's
    ' WebBrowser and HtmlDocument never call throw NotImplementedException.
    Public Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private WithEvents Clock As New System.Windows.Forms.Timer With {.Interval = 1}
        Private ReadOnly handlers As New Dictionary(Of String, [Delegate])
        Private pending As String
        Private url As String
        Private html As String = ""

        Public Sub New(serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return Services.EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim m = CType(msg, IMethodCallMessage)
            Dim signature = m.MethodName & "(" & String.Join(",", m.MethodBase.GetParameters().Select(Function(p) p.ParameterType.Name)) & ")"
            Dim result As Object = Nothing
            If m.MethodName.StartsWith("add_") Then
                handlers(m.MethodName.Substring(4)) = [Delegate].Combine(Handler(m.MethodName.Substring(4)), CType(m.Args(0), [Delegate]))
            ElseIf m.MethodName.StartsWith("remove_") Then
                handlers(m.MethodName.Substring(7)) = [Delegate].Remove(Handler(m.MethodName.Substring(7)), CType(m.Args(0), [Delegate]))
            Else
                Select Case signature
                    Case "FocusIn(FocusOption)", "FocusOut()", "Activate()", "Deactivate()", "Resize(Int32,Int32)", "Render(Byte[])", "Stop()", "Home()", "Reload(ReloadOption)"
                    Case "Load(IntPtr,Int32,Int32)" : result = True
                    Case "Back()", "Forward()", "get_CanGoBack()", "get_CanGoForward()", "get_Offline()" : result = False
                    Case "Shutdown()" : Clock.Stop()
                    Case "get_Navigation()", "get_Document()", "get_DocumentElement()" : result = GetTransparentProxy()
                    Case "Go(String)", "Go(String,LoadFlags)" : Go(CStr(m.Args(0)))
                    Case "get_Url()" : result = url
                    Case "get_OuterHTML()" : result = html
                    Case "set_OuterHTML(String)" : html = CStr(m.Args(0))
                    Case "Equals(Object)" : result = m.Args(0) Is GetTransparentProxy()
                    Case "GetHashCode()" : result = GetHashCode()
                    Case Else : Return New ReturnMessage(New NotImplementedException(signature), m)
                End Select
            End If
            Return New ReturnMessage(result, Nothing, 0, Nothing, m)
        End Function

        Private Function Handler(name As String) As [Delegate]
            Dim d As [Delegate] = Nothing
            handlers.TryGetValue(name, d)
            Return d
        End Function

        Private Sub Go(address As String)
            CType(Handler("LoadStarted"), LoadStartedEventHandler)?.Invoke(GetTransparentProxy(), New LoadStartedEventArgs(address, ""))
            pending = address
            Clock.Start()
        End Sub

        Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
            Clock.Stop()
            Try
                Using r = Net.WebRequest.Create(pending).GetResponse(), s As New IO.StreamReader(r.GetResponseStream())
                    html = s.ReadToEnd()
                    url = r.ResponseUri.ToString()
                End Using
            Catch ex As System.Exception
                html = "<html><body>" & Net.WebUtility.HtmlEncode(ex.Message) & "</body></html>"
                url = pending
            End Try
            CType(Handler("LoadCommited"), LoadCommitedEventHandler)?.Invoke(GetTransparentProxy(), New LoadCommitedEventArgs(url))
            CType(Handler("LoadFinished"), LoadFinishedEventHandler)?.Invoke(GetTransparentProxy(), New LoadFinishedEventArgs(url))
        End Sub

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return {GetType(IWebBrowser), GetType(INavigation), GetType(IDocument), GetType(IElement)}.Any(Function(t) fromType.IsAssignableFrom(t))
        End Function

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName
    End Class

End Namespace
