<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FinishB = New System.Windows.Forms.Button()
        Me.NoB = New System.Windows.Forms.Button()
        Me.YesB = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.NextB = New System.Windows.Forms.Button()
        Me.BackB = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.LightGray
        Me.CheckBox1.Location = New System.Drawing.Point(522, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(131, 16)
        Me.CheckBox1.TabIndex = 58
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "Use PC Test Pattern"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FinishB
        '
        Me.FinishB.BackColor = System.Drawing.Color.DimGray
        Me.FinishB.ForeColor = System.Drawing.Color.White
        Me.FinishB.Location = New System.Drawing.Point(596, 528)
        Me.FinishB.Name = "FinishB"
        Me.FinishB.Size = New System.Drawing.Size(85, 22)
        Me.FinishB.TabIndex = 57
        Me.FinishB.Text = "Finish"
        Me.FinishB.UseVisualStyleBackColor = False
        '
        'NoB
        '
        Me.NoB.BackColor = System.Drawing.Color.DimGray
        Me.NoB.ForeColor = System.Drawing.Color.White
        Me.NoB.Location = New System.Drawing.Point(505, 528)
        Me.NoB.Name = "NoB"
        Me.NoB.Size = New System.Drawing.Size(85, 22)
        Me.NoB.TabIndex = 55
        Me.NoB.Text = "No"
        Me.NoB.UseVisualStyleBackColor = False
        '
        'YesB
        '
        Me.YesB.BackColor = System.Drawing.Color.DimGray
        Me.YesB.ForeColor = System.Drawing.Color.White
        Me.YesB.Location = New System.Drawing.Point(414, 528)
        Me.YesB.Name = "YesB"
        Me.YesB.Size = New System.Drawing.Size(85, 22)
        Me.YesB.TabIndex = 54
        Me.YesB.Text = "Yes"
        Me.YesB.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DimGray
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(687, 528)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(85, 22)
        Me.Button6.TabIndex = 53
        Me.Button6.Text = "Cancel"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'NextB
        '
        Me.NextB.BackColor = System.Drawing.Color.DimGray
        Me.NextB.ForeColor = System.Drawing.Color.White
        Me.NextB.Location = New System.Drawing.Point(323, 528)
        Me.NextB.Name = "NextB"
        Me.NextB.Size = New System.Drawing.Size(85, 22)
        Me.NextB.TabIndex = 52
        Me.NextB.Text = "Next"
        Me.NextB.UseVisualStyleBackColor = False
        '
        'BackB
        '
        Me.BackB.BackColor = System.Drawing.Color.DimGray
        Me.BackB.ForeColor = System.Drawing.Color.White
        Me.BackB.Location = New System.Drawing.Point(232, 528)
        Me.BackB.Name = "BackB"
        Me.BackB.Size = New System.Drawing.Size(85, 22)
        Me.BackB.TabIndex = 51
        Me.BackB.Text = "Back"
        Me.BackB.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Gray
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(522, 210)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(250, 141)
        Me.PictureBox2.TabIndex = 50
        Me.PictureBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.LightGray
        Me.Label4.Location = New System.Drawing.Point(15, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 12)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "test"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightGray
        Me.Label3.Location = New System.Drawing.Point(14, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 16)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Instruction"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DimGray
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(522, 360)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 22)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = "Dynamic Range Checker 2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DimGray
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(522, 181)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 22)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "Dynamic Range Checker 1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.TextBox4)
        Me.GroupBox36.Controls.Add(Me.TextBox3)
        Me.GroupBox36.Controls.Add(Me.TextBox2)
        Me.GroupBox36.Controls.Add(Me.TextBox1)
        Me.GroupBox36.Controls.Add(Me.Label37)
        Me.GroupBox36.Controls.Add(Me.Label34)
        Me.GroupBox36.Controls.Add(Me.Label36)
        Me.GroupBox36.Controls.Add(Me.Label35)
        Me.GroupBox36.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox36.Location = New System.Drawing.Point(17, 210)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(313, 125)
        Me.GroupBox36.TabIndex = 45
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Dynamic Range"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Gray
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(181, 96)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(120, 19)
        Me.TextBox4.TabIndex = 62
        Me.TextBox4.TabStop = False
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Gray
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(181, 70)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(120, 19)
        Me.TextBox3.TabIndex = 61
        Me.TextBox3.TabStop = False
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Gray
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(181, 44)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(120, 19)
        Me.TextBox2.TabIndex = 60
        Me.TextBox2.TabStop = False
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Gray
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(181, 18)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(120, 19)
        Me.TextBox1.TabIndex = 59
        Me.TextBox1.TabStop = False
        Me.TextBox1.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.LightGray
        Me.Label37.Location = New System.Drawing.Point(12, 99)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 12)
        Me.Label37.TabIndex = 26
        Me.Label37.Text = "HDMI 4"
        Me.Label37.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.LightGray
        Me.Label34.Location = New System.Drawing.Point(12, 21)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 12)
        Me.Label34.TabIndex = 20
        Me.Label34.Text = "HDMI 1"
        Me.Label34.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.LightGray
        Me.Label36.Location = New System.Drawing.Point(12, 73)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 12)
        Me.Label36.TabIndex = 24
        Me.Label36.Text = "HDMI 3"
        Me.Label36.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.LightGray
        Me.Label35.Location = New System.Drawing.Point(12, 47)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(43, 12)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "HDMI 2"
        Me.Label35.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 27)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "PC Dynamic Range Check"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gray
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(522, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(250, 141)
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Gray
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Auto", "Limited", "Full"})
        Me.ComboBox1.Location = New System.Drawing.Point(198, 360)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox1.TabIndex = 59
        Me.ComboBox1.Visible = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.FinishB)
        Me.Controls.Add(Me.NoB)
        Me.Controls.Add(Me.YesB)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.NextB)
        Me.Controls.Add(Me.BackB)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox36)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form5"
        Me.Text = "PC Dynamic Range Check"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FinishB As System.Windows.Forms.Button
    Friend WithEvents NoB As System.Windows.Forms.Button
    Friend WithEvents YesB As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents NextB As System.Windows.Forms.Button
    Friend WithEvents BackB As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
