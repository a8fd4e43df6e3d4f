<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BackB As System.Windows.Forms.Button
    Friend WithEvents NextB As System.Windows.Forms.Button
    Friend WithEvents FinishB As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.BackB = New System.Windows.Forms.Button()
        Me.NextB = New System.Windows.Forms.Button()
        Me.FinishB = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label3, Label4: the step's title and instruction
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(Me.Font.FontFamily, 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(14, 48)
        Me.Label3.Text = "Instruction"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 72)
        '
        'CheckBox1, Button1: the checker pattern on the PC output
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.Location = New System.Drawing.Point(522, 12)
        Me.CheckBox1.Text = "Use PC Test Pattern"
        Me.Button1.BackColor = System.Drawing.Color.DimGray
        Me.Button1.Location = New System.Drawing.Point(522, 40)
        Me.Button1.Size = New System.Drawing.Size(150, 22)
        '
        'Contrast
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 180)
        Me.Label1.Text = "Contrast"
        Me.TrackBar1.Location = New System.Drawing.Point(100, 176)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Size = New System.Drawing.Size(400, 45)
        Me.TrackBar1.TickFrequency = 10
        Me.TextBox1.Location = New System.Drawing.Point(510, 178)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(40, 19)
        '
        'Brightness
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 240)
        Me.Label2.Text = "Brightness"
        Me.TrackBar2.Location = New System.Drawing.Point(100, 236)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Size = New System.Drawing.Size(400, 45)
        Me.TrackBar2.TickFrequency = 10
        Me.TextBox2.Location = New System.Drawing.Point(510, 238)
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(40, 19)
        '
        'Back, Next, Finish, Cancel
        '
        Me.BackB.BackColor = System.Drawing.Color.DimGray
        Me.BackB.Location = New System.Drawing.Point(323, 328)
        Me.BackB.Size = New System.Drawing.Size(85, 22)
        Me.BackB.Text = "Back"
        Me.NextB.BackColor = System.Drawing.Color.DimGray
        Me.NextB.Location = New System.Drawing.Point(414, 328)
        Me.NextB.Size = New System.Drawing.Size(85, 22)
        Me.NextB.Text = "Next"
        Me.FinishB.BackColor = System.Drawing.Color.DimGray
        Me.FinishB.Location = New System.Drawing.Point(505, 328)
        Me.FinishB.Size = New System.Drawing.Size(85, 22)
        Me.FinishB.Text = "Finish"
        Me.Button6.BackColor = System.Drawing.Color.DimGray
        Me.Button6.Location = New System.Drawing.Point(596, 328)
        Me.Button6.Size = New System.Drawing.Size(85, 22)
        Me.Button6.Text = "Cancel"
        '
        'Form8
        '
        Me.BackColor = System.Drawing.Color.Black
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(694, 362)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.Label4, Me.CheckBox1, Me.Button1, Me.Label1, Me.TrackBar1, Me.TextBox1, Me.Label2, Me.TrackBar2, Me.TextBox2, Me.BackB, Me.NextB, Me.FinishB, Me.Button6})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form8"
        Me.Text = "Contrast and Brightness"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
