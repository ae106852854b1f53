' Stand-in for SHDocVw, the interop assembly of Internet Explorer's shdocvw.dll, which is only
' on Windows. It holds just the members NorvaRen names. The IE control behind WebBrowser is not
' rebuilt: on Mono, WebBrowser.ActiveXInstance never hands one out.

Public Enum OLECMDID
    OLECMDID_ZOOM = 19
End Enum

Public Enum OLECMDEXECOPT
    OLECMDEXECOPT_DONTPROMPTUSER = 2
End Enum

Public Interface IWebBrowser2
    Property RegisterAsBrowser() As Boolean
    ReadOnly Property Application() As Object
End Interface

''' <summary>
''' The IE control as WebBrowser.ActiveXInstance hands it out on Windows.
''' </summary>
Public Interface WebBrowser
    Inherits IWebBrowser2
    Sub ExecWB(ByVal cmdID As OLECMDID, ByVal cmdexecopt As OLECMDEXECOPT, ByRef pvaIn As Object, ByRef pvaOut As Object)
    Event NewWindow2(ByRef ppDisp As Object, ByRef Cancel As Boolean)
    Event StatusTextChange(ByVal Text As String)
End Interface

Public Class ShellUIHelper

    ''' <summary>
    ''' Does what IE does once the user accepts its Add Favorite dialog: writes the Internet
    ''' shortcut "title.url" into the Favorites folder.
    ''' </summary>
    Public Sub AddFavorite(ByVal URL As String, Optional ByRef Title As Object = Nothing)
        Dim folder As String = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        IO.File.WriteAllText(IO.Path.Combine(folder, Title & ".url"), "[InternetShortcut]" & vbCrLf & "URL=" & URL & vbCrLf)
    End Sub

End Class
