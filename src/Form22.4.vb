Partial Class Form22
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets SDCP_chech_sum to the low byte of the sum of msg's hex bytes, as two hex digits:
    ''' "00 0B 01 01 00 02 00 62" gives "71".
    ''' </summary>
    Public Sub SDCP_Check_Sum_simplicity_variable(ByVal msg As String)
        Dim sum As Integer = 0
        For Each b As String In msg.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            sum = sum + Convert.ToInt32(b, 16)
        Next
        SDCP_chech_sum = (sum And &HFF).ToString("X2")
    End Sub

    ''' <summary>
    ''' Sets realTimeFlag and the Real_Time check box of every colour tab.
    ''' </summary>
    Private Sub Real_Time_check_Flag(ByVal flag As Boolean)
        realTimeFlag = flag
        CheckBox1.Checked = flag
        CheckBox2.Checked = flag
        CheckBox3.Checked = flag
        CheckBox4.Checked = flag
    End Sub

    Private Sub ONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ONToolStripMenuItem.Click
        ONToolStripMenuItem.Checked = True
        OFFToolStripMenuItem.Checked = False
    End Sub

End Class
