' The free edition's keystroke display: Form1 without the key log.
Public Class Form2
    Inherits Form1

    Protected Overrides ReadOnly Property Protokollieren As Boolean
        Get
            Return False
        End Get
    End Property
End Class
