' mono-webkit: stand-in for the browser engine that Mono's WebBrowser control loads when
' MONO_BROWSER_ENGINE=webkit. It draws nothing. It loads pages for real: about:blank (and an empty
' address) is an empty page, http:// and https:// addresses are fetched with a GET through
' WebRequest, and the page's title is its <title>. Loads run to their end before Go returns, so
' Stop never has a load to stop. Members that nothing calls do nothing and answer Nothing.

''' <summary>
''' The class Mono creates. Visual Basic cannot declare IWebBrowser's CreateNewWindow event, whose
''' delegate returns a value, so no class here implements IWebBrowser: creating this one yields an
''' EngineProxy that answers for the interface with an Engine.
''' </summary>
<EngineProxy()> Public Class WebBrowser
    Inherits ContextBoundObject
End Class

<AttributeUsage(AttributeTargets.Class)> Public Class EngineProxyAttribute
    Inherits ProxyAttribute

    Public Overrides Function CreateInstance(ByVal serverType As Type) As MarshalByRefObject
        Return New EngineProxy(serverType, GetType(IWebBrowser), New Engine).GetTransparentProxy()
    End Function
End Class

''' <summary>
''' Answers for an interface by calling the target's public member of the same name and
''' signature; a member the target lacks does nothing and answers Nothing.
''' </summary>
Public Class EngineProxy
    Inherits RealProxy
    Implements IRemotingTypeInfo

    Private ReadOnly face As Type
    Private ReadOnly target As Object

    Public Sub New(ByVal proxyType As Type, ByVal face As Type, ByVal target As Object)
        MyBase.New(proxyType)
        Me.face = face
        Me.target = target
    End Sub

    Public Shared Function Make(ByVal face As Type, ByVal target As Object) As Object
        Return New EngineProxy(face, face, target).GetTransparentProxy()
    End Function

    Public Function CanCastTo(ByVal fromType As Type, ByVal o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
        Return fromType.IsAssignableFrom(face)
    End Function

    Public Property TypeName() As String Implements IRemotingTypeInfo.TypeName

    Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
        If TypeOf msg Is IConstructionCallMessage Then
            Return EnterpriseServicesHelper.CreateConstructionReturnMessage(msg, GetTransparentProxy())
        End If
        Dim [call] As IMethodCallMessage = msg
        Dim member As MethodInfo = target.GetType().GetMethod([call].MethodName, [call].MethodSignature)
        Dim result As Object = Nothing
        Try
            If member IsNot Nothing Then result = member.Invoke(target, [call].Args)
        Catch ex As TargetInvocationException
            Return New ReturnMessage(ex.InnerException, [call])
        End Try
        Return New ReturnMessage(result, Nothing, 0, [call].LogicalCallContext, [call])
    End Function
End Class

''' <summary>
''' What the engine does: IWebBrowser's and INavigation's members, by name.
''' </summary>
Public Class Engine

    Private ReadOnly history As New List(Of String)
    Private place As Integer = -1
    Private page As IDocument
    Private ReadOnly pageWindow As IWindow = EngineProxy.Make(GetType(IWindow), New Window)
    Private ReadOnly navigator As INavigation = EngineProxy.Make(GetType(INavigation), Me)

    Public Event StatusChanged As StatusChangedEventHandler
    Public Event LoadStarted As LoadStartedEventHandler
    Public Event LoadCommited As LoadCommitedEventHandler
    Public Event ProgressChanged As ProgressChangedEventHandler
    Public Event LoadFinished As LoadFinishedEventHandler

    Public Function Load(ByVal handle As IntPtr, ByVal width As Integer, ByVal height As Integer) As Boolean
        Return True
    End Function

    Public ReadOnly Property Navigation() As INavigation
        Get
            Return navigator
        End Get
    End Property

    Public ReadOnly Property Document() As IDocument
        Get
            Return page
        End Get
    End Property

    Public ReadOnly Property Window() As IWindow
        Get
            Return pageWindow
        End Get
    End Property

    Public Sub Go(ByVal url As String)
        history.RemoveRange(place + 1, history.Count - place - 1)
        history.Add(url)
        place += 1
        Show(url)
    End Sub

    Public Sub Home()
        Go("about:blank")
    End Sub

    Public Function Back() As Boolean
        Return Move(-1)
    End Function

    Public Function Forward() As Boolean
        Return Move(1)
    End Function

    Public Sub Reload(ByVal options As ReloadOption)
        Move(0)
    End Sub

    Public ReadOnly Property CanGoBack() As Boolean
        Get
            Return place > 0
        End Get
    End Property

    Public ReadOnly Property CanGoForward() As Boolean
        Get
            Return place < history.Count - 1
        End Get
    End Property

    ''' <summary>
    ''' Shows the page that many steps away in the history. Mono's WebBrowser drops its document
    ''' before it asks, so where there is no such page the current one is shown again.
    ''' </summary>
    Private Function Move(ByVal steps As Integer) As Boolean
        Dim moved As Boolean = place + steps >= 0 AndAlso place + steps < history.Count
        If moved Then place += steps
        If place >= 0 Then Show(history(place))
        Return moved
    End Function

    Private Sub Show(ByVal url As String)
        Dim address As Uri = Nothing
        If String.IsNullOrEmpty(url) Then url = "about:blank"
        If Not Uri.TryCreate(url, UriKind.Absolute, address) AndAlso Not Uri.TryCreate("http://" & url, UriKind.Absolute, address) Then address = New Uri("about:blank")
        url = address.ToString
        RaiseEvent StatusChanged(Me, New StatusChangedEventArgs(url, 0))
        RaiseEvent LoadStarted(Me, New LoadStartedEventArgs(url, Nothing))
        RaiseEvent LoadCommited(Me, New LoadCommitedEventArgs(url))
        Dim shown As New Document With {.Url = url, .Title = ""}
        If address.Scheme = Uri.UriSchemeHttp OrElse address.Scheme = Uri.UriSchemeHttps Then Fetch(shown)
        RaiseEvent ProgressChanged(Me, New ProgressChangedEventArgs(1, 1))
        page = EngineProxy.Make(GetType(IDocument), shown)
        ' As IE does, the load finishes once for its frame and then once for the page. Mono's
        ' WebBrowser shows the title only once its document has been read after a finish.
        RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(shown.Url))
        RaiseEvent LoadFinished(Me, New LoadFinishedEventArgs(shown.Url))
    End Sub

    ''' <summary>
    ''' Fetches the page into the document. A request that fails leaves the title empty, as a
    ''' browser's error page.
    ''' </summary>
    Private Shared Sub Fetch(ByVal shown As Document)
        Try
            Using response As WebResponse = WebRequest.Create(shown.Url).GetResponse()
                shown.Url = response.ResponseUri.ToString
                Using reader As New IO.StreamReader(response.GetResponseStream())
                    Dim title As Match = Regex.Match(reader.ReadToEnd(), "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    shown.Title = WebUtility.HtmlDecode(title.Groups(1).Value).Trim()
                End Using
            End Using
        Catch ex As WebException
        End Try
    End Sub
End Class

''' <summary>
''' The loaded page as IDocument answers for it.
''' </summary>
Public Class Document
    Public Property Url() As String
    Public Property Title() As String
End Class

''' <summary>
''' The browser's window as IWindow answers for it. It keeps Unload handlers but never raises the
''' event: it runs no script, so no page closes it.
''' </summary>
Public Class Window
    Public Event Unload As EventHandler
End Class
