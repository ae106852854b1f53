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


End Class
