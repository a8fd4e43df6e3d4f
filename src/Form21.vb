''' <summary>
''' Set Initial Setting of Calibration window.
''' </summary>
Public Class Form21
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Set Initial Setting of Calibration"
    End Sub
End Class
