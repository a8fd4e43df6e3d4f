''' <summary>
''' The controls of the Advanced Gamma editor (Form6), placed beside it: the gamma table, the
''' colour edited, the point mode, sending on release and the transfer progress.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form16
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"1.8", "2.0", "2.1", "2.2", "2.4", "2.6", "Gamma 7", "Gamma 8", "Gamma 9", "Gamma 10", "Off"})
        Me.ComboBox1.Location = New System.Drawing.Point(12, 12)
        Me.ComboBox1.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"Red", "Green", "Blue", "ALL"})
        Me.ComboBox2.SelectedIndex = 0
        Me.ComboBox2.Location = New System.Drawing.Point(12, 40)
        Me.ComboBox2.Size = New System.Drawing.Size(121, 20)
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(12, 68)
        Me.RadioButton2.Text = "10 Points"
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(12, 92)
        Me.RadioButton3.Text = "64 Points"
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(12, 116)
        Me.CheckBox2.Text = "Send on release"
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 144)
        Me.ProgressBar1.Size = New System.Drawing.Size(121, 16)
        Me.ClientSize = New System.Drawing.Size(150, 176)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Name = "Form16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Gamma"
        Me.ResumeLayout(False)
    End Sub
End Class
