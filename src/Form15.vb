''' <summary>
''' Advanced Color Space window.
''' </summary>
Public Class Form15
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Advanced Color Space"
    End Sub
End Class
