' Stand-in for Microsoft.WindowsCE.Forms.InputPanel, the soft keyboard of a Windows Mobile
' device, which no desktop machine has. It keeps the members that the form uses: Enabled, and
' EnabledChanged raised when Enabled changes. It shows no keyboard.
Namespace Global.Microsoft.WindowsCE.Forms

    Public Class InputPanel

        Private isEnabled As Boolean

        Public Event EnabledChanged As EventHandler

        Public Property Enabled() As Boolean
            Get
                Return isEnabled
            End Get
            Set(ByVal value As Boolean)
                If value = isEnabled Then Exit Property
                isEnabled = value
                RaiseEvent EnabledChanged(Me, EventArgs.Empty)
            End Set
        End Property

    End Class

End Namespace
