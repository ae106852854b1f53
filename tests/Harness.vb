<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Serves every page the tests open, whatever its host, as the proxy that http_proxy names: a
''' page's title is the last segment of its path (none for a path ending in "/"), and every host
''' but those named noicon... serves /favicon.ico, those named nolength... without its length.
''' </summary>
Public Class PageServer
    Private ReadOnly listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
    Private ReadOnly served As New List(Of String)
    Private Shared ReadOnly icon As Byte() = Convert.FromBase64String("iVBORw0KGgoAAAANSUhEUgAAABAAAAAQCAIAAACQkWg2AAAAF0lEQVR4nGP4z8BAEiJN9aiGUQ1DSgMAkPn/Afnh+ngAAAAASUVORK5CYII=")

    Public Function Start() As String
        listener.Start()
        Dim worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
        Return "http://127.0.0.1:" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port
    End Function

    ''' <summary>
    ''' The addresses requested so far, oldest first.
    ''' </summary>
    Public Function Requests() As List(Of String)
        SyncLock served
            Return New List(Of String)(served)
        End SyncLock
    End Function

    Public Function Count(ByVal address As String) As Integer
        Return Requests().FindAll(Function(r) r = address).Count
    End Function

    Private Sub Serve()
        Do
            Using client As Net.Sockets.TcpClient = listener.AcceptTcpClient(), stream As Net.Sockets.NetworkStream = client.GetStream()
                Try
                    Answer(stream)
                Catch ex As Exception
                    ' A connection the browser dropped, or a tunnel for https: no page.
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal stream As Net.Sockets.NetworkStream)
        Dim reader As New StreamReader(stream)
        Dim request As String() = reader.ReadLine().Split(" "c)
        Do While reader.ReadLine() <> ""
        Loop
        If request(0) <> "GET" Then Return
        SyncLock served
            served.Add(request(1))
        End SyncLock
        Dim address As New Uri(request(1))
        Dim status As String = "200 OK", body As Byte() = icon
        If address.AbsolutePath <> "/favicon.ico" Then
            Dim title As String = Uri.UnescapeDataString(address.Segments.Last())
            body = Text.Encoding.UTF8.GetBytes(If(title = "/", "<p>", "<title>" & title & "</title>"))
        ElseIf address.Host.StartsWith("noicon") Then
            status = "404 Not Found"
            body = New Byte() {}
        End If
        Dim head As String = "HTTP/1.1 " & status & vbCrLf & If(address.Host.StartsWith("nolength"), "", "Content-Length: " & body.Length & vbCrLf) & "Connection: close" & vbCrLf & vbCrLf
        stream.Write(Text.Encoding.ASCII.GetBytes(head), 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Class

<SetUpFixture>
Public Class Machine
    Public Shared Server As New PageServer

    ''' <summary>
    ''' As the README's start command: the engine stand-in, the rundll32 stand-in on PATH, every
    ''' http request to the page server, and a working folder of the tests' own.
    ''' </summary>
    <OneTimeSetUp>
    Public Sub Prepare()
        Environment.SetEnvironmentVariable("http_proxy", Server.Start())
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Dim root As String = Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..")
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(root, "stubs", "rundll32", "bin")) & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim work As String = Path.Combine(Path.GetTempPath(), "norvaren-tests")
        If Directory.Exists(work) Then Directory.Delete(work, True)
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(work, "work")).FullName
    End Sub
End Class

''' <summary>
''' Each test gets a new main window, shown as the program shows it.
''' </summary>
Public MustInherit Class WindowTest
    Protected form As Form1
    Protected ReadOnly server As PageServer = Machine.Server

    <SetUp>
    Public Sub Open()
        form = New Form1
        form.Show()
    End Sub

    <TearDown>
    Public Sub Dispose()
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Calls the protected On... method that raises one of a control's events, as Windows Forms
    ''' does for a user's key or mouse.
    ''' </summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' Types the address into the address bar and presses Enter.
    ''' </summary>
    Protected Sub Enter(ByVal address As String)
        form.ComboBox1.Text = address
        Raise(form.ComboBox1, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    Protected Shared Function Click(ByVal button As MouseButtons, ByVal at As Drawing.Point, Optional ByVal clicks As Integer = 1) As MouseEventArgs
        Return New MouseEventArgs(button, clicks, at.X, at.Y, 0)
    End Function

    ''' <summary>
    ''' Runs show, which opens a modal dialog, lets answer close the dialog once it shows, and
    ''' returns the dialog.
    ''' </summary>
    Protected Shared Function WithDialog(ByVal show As Action, ByVal answer As Action(Of Form)) As Form
        Dim dialog As Form = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           If open.Modal AndAlso open.Visible AndAlso dialog Is Nothing Then
                                               dialog = open
                                               timer.Stop()
                                               answer(open)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            show()
        End Using
        Return dialog
    End Function
End Class
