''' <summary>
''' Start Advanced Calibration: the same step marks as Form14.
''' </summary>
Public Class Form19
    Inherits Form14

    Public Sub New()
        Me.Name = "Form19"
        Me.Text = "Start Advanced Calibration"
    End Sub
End Class
