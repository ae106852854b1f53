''' <summary>
''' Holds a private TabControl and exposes it read-only, typed as Object.
''' </summary>
Public Class tabpagecontrol

    Private tab As TabControl


    Public ReadOnly Property tabcontrol() As Object
        Get
            Return Me.tab
        End Get
    End Property

End Class
