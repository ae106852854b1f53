Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.ComponentModel


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skip on finalizer calls and when no components were created.
            If disposing AndAlso Not (components Is Nothing) Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the form's own resources are still released even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer


#End Region

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        hookbrowser(WebBrowser1)
        Try
            refreshfav()
        Catch ex As ArgumentException
            ' Mono on Linux has no Favorites folder (an empty path); the menu keeps its fixed
            ' items.
        End Try
    End Sub

    ''' <summary>
    ''' Opens a blank tab, selects it and returns its browser, which WebBrowser1 then points at.
    ''' </summary>
    Private Function newpage() As WebBrowser
        Dim page As New TabPage
        TabControl1.TabPages.Add(page)
        createwebbrowser(page)
        TabControl1.SelectedTab = page
        Return WebBrowser1
    End Function

    ''' <summary>
    ''' Puts a new browser showing about:blank into the page, by default the current tab after its
    ''' browser was disposed, and points WebBrowser1 at it.
    ''' </summary>
    Private Sub createwebbrowser(Optional ByVal page As TabPage = Nothing)
        If page Is Nothing Then page = TabControl1.SelectedTab
        Dim browser As New WebBrowser
        browser.Dock = DockStyle.Fill
        page.Controls.Add(browser)
        WebBrowser1 = browser
        browser.Navigate("about:blank")
        hookbrowser(browser)
    End Sub

    ''' <summary>
    ''' Joins IE's pop-up and status events of the browser's ActiveX control to newwindow2 and
    ''' statuestextchange.
    ''' </summary>
    Private Sub hookbrowser(ByVal browser As WebBrowser)
        Try
            Dim ie As SHDocVw.WebBrowser = browser.ActiveXInstance
            AddHandler ie.NewWindow2, AddressOf newwindow2
            AddHandler ie.StatusTextChange, AddressOf statuestextchange
        Catch ex As NotSupportedException
            ' Mono's WebBrowser has no ActiveX control behind it and always throws here; the tab
            ' then works without those two events.
        End Try
    End Sub


End Class
