''' <summary>
''' Keyboard Control window.
''' </summary>
Public Class Form11
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Keyboard Control"
    End Sub
End Class
