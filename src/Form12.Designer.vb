<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
        Me.TrackBar11 = New System.Windows.Forms.TrackBar()
        Me.TrackBar10 = New System.Windows.Forms.TrackBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TrackBar9 = New System.Windows.Forms.TrackBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TrackBar14 = New System.Windows.Forms.TrackBar()
        Me.TrackBar13 = New System.Windows.Forms.TrackBar()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TrackBar12 = New System.Windows.Forms.TrackBar()
        Me.NextB = New System.Windows.Forms.Button()
        Me.BackB = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.FinishB = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TrackBar11
        '
        Me.TrackBar11.BackColor = System.Drawing.Color.Black
        Me.TrackBar11.CausesValidation = False
        Me.TrackBar11.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar11.LargeChange = 1
        Me.TrackBar11.Location = New System.Drawing.Point(79, 273)
        Me.TrackBar11.Maximum = 30
        Me.TrackBar11.Minimum = -30
        Me.TrackBar11.Name = "TrackBar11"
        Me.TrackBar11.Size = New System.Drawing.Size(663, 45)
        Me.TrackBar11.TabIndex = 170
        Me.TrackBar11.TabStop = False
        Me.TrackBar11.TickFrequency = 5
        Me.TrackBar11.Visible = False
        '
        'TrackBar10
        '
        Me.TrackBar10.BackColor = System.Drawing.Color.Black
        Me.TrackBar10.CausesValidation = False
        Me.TrackBar10.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar10.LargeChange = 1
        Me.TrackBar10.Location = New System.Drawing.Point(79, 228)
        Me.TrackBar10.Maximum = 30
        Me.TrackBar10.Minimum = -30
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(663, 45)
        Me.TrackBar10.TabIndex = 169
        Me.TrackBar10.TabStop = False
        Me.TrackBar10.TickFrequency = 5
        Me.TrackBar10.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 12)
        Me.Label7.TabIndex = 174
        Me.Label7.Text = "Color Temp."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(58, 275)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 12)
        Me.Label15.TabIndex = 172
        Me.Label15.Text = "B:"
        Me.Label15.Visible = False
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.Blue
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(744, 271)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(28, 19)
        Me.TextBox12.TabIndex = 171
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "0"
        Me.TextBox12.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(58, 237)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 12)
        Me.Label14.TabIndex = 168
        Me.Label14.Text = "G:"
        Me.Label14.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Green
        Me.TextBox11.ForeColor = System.Drawing.Color.White
        Me.TextBox11.Location = New System.Drawing.Point(744, 225)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(28, 19)
        Me.TextBox11.TabIndex = 167
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "0"
        Me.TextBox11.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(58, 199)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 12)
        Me.Label13.TabIndex = 166
        Me.Label13.Text = "R:"
        Me.Label13.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 196)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 12)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "Gain"
        Me.Label6.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.Red
        Me.TextBox10.ForeColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(744, 185)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(28, 19)
        Me.TextBox10.TabIndex = 164
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "0"
        Me.TextBox10.Visible = False
        '
        'TrackBar9
        '
        Me.TrackBar9.BackColor = System.Drawing.Color.Black
        Me.TrackBar9.CausesValidation = False
        Me.TrackBar9.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar9.LargeChange = 1
        Me.TrackBar9.Location = New System.Drawing.Point(79, 185)
        Me.TrackBar9.Maximum = 30
        Me.TrackBar9.Minimum = -30
        Me.TrackBar9.Name = "TrackBar9"
        Me.TrackBar9.Size = New System.Drawing.Size(663, 45)
        Me.TrackBar9.TabIndex = 163
        Me.TrackBar9.TabStop = False
        Me.TrackBar9.TickFrequency = 5
        Me.TrackBar9.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(58, 485)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 12)
        Me.Label16.TabIndex = 162
        Me.Label16.Text = "B:"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Blue
        Me.TextBox15.ForeColor = System.Drawing.Color.White
        Me.TextBox15.Location = New System.Drawing.Point(744, 478)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(28, 19)
        Me.TextBox15.TabIndex = 161
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "0"
        '
        'TrackBar14
        '
        Me.TrackBar14.BackColor = System.Drawing.Color.Black
        Me.TrackBar14.CausesValidation = False
        Me.TrackBar14.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar14.LargeChange = 1
        Me.TrackBar14.Location = New System.Drawing.Point(75, 478)
        Me.TrackBar14.Maximum = 30
        Me.TrackBar14.Minimum = -30
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.Size = New System.Drawing.Size(663, 45)
        Me.TrackBar14.TabIndex = 160
        Me.TrackBar14.TabStop = False
        Me.TrackBar14.TickFrequency = 5
        '
        'TrackBar13
        '
        Me.TrackBar13.BackColor = System.Drawing.Color.Black
        Me.TrackBar13.CausesValidation = False
        Me.TrackBar13.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar13.LargeChange = 1
        Me.TrackBar13.Location = New System.Drawing.Point(75, 440)
        Me.TrackBar13.Maximum = 30
        Me.TrackBar13.Minimum = -30
        Me.TrackBar13.Name = "TrackBar13"
        Me.TrackBar13.Size = New System.Drawing.Size(663, 45)
        Me.TrackBar13.TabIndex = 159
        Me.TrackBar13.TabStop = False
        Me.TrackBar13.TickFrequency = 5
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(58, 447)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 12)
        Me.Label17.TabIndex = 158
        Me.Label17.Text = "G:"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.Green
        Me.TextBox14.ForeColor = System.Drawing.Color.White
        Me.TextBox14.Location = New System.Drawing.Point(744, 440)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(28, 19)
        Me.TextBox14.TabIndex = 157
        Me.TextBox14.TabStop = False
        Me.TextBox14.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(58, 409)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 12)
        Me.Label18.TabIndex = 156
        Me.Label18.Text = "R:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 409)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 12)
        Me.Label19.TabIndex = 155
        Me.Label19.Text = "Bias"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.Red
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(744, 402)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(28, 19)
        Me.TextBox13.TabIndex = 154
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = "0"
        '
        'TrackBar12
        '
        Me.TrackBar12.BackColor = System.Drawing.Color.Black
        Me.TrackBar12.CausesValidation = False
        Me.TrackBar12.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrackBar12.LargeChange = 1
        Me.TrackBar12.Location = New System.Drawing.Point(75, 402)
        Me.TrackBar12.Maximum = 30
        Me.TrackBar12.Minimum = -30
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(663, 45)
        Me.TrackBar12.TabIndex = 153
        Me.TrackBar12.TabStop = False
        Me.TrackBar12.TickFrequency = 5
        '
        'NextB
        '
        Me.NextB.BackColor = System.Drawing.Color.DimGray
        Me.NextB.ForeColor = System.Drawing.Color.White
        Me.NextB.Location = New System.Drawing.Point(505, 528)
        Me.NextB.Name = "NextB"
        Me.NextB.Size = New System.Drawing.Size(85, 22)
        Me.NextB.TabIndex = 4
        Me.NextB.Text = "Next"
        Me.NextB.UseVisualStyleBackColor = False
        '
        'BackB
        '
        Me.BackB.BackColor = System.Drawing.Color.DimGray
        Me.BackB.ForeColor = System.Drawing.Color.White
        Me.BackB.Location = New System.Drawing.Point(414, 528)
        Me.BackB.Name = "BackB"
        Me.BackB.Size = New System.Drawing.Size(85, 22)
        Me.BackB.TabIndex = 3
        Me.BackB.Text = "Back"
        Me.BackB.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.ForeColor = System.Drawing.Color.LightGray
        Me.CheckBox1.Location = New System.Drawing.Point(582, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(131, 16)
        Me.CheckBox1.TabIndex = 145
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
        Me.FinishB.TabIndex = 5
        Me.FinishB.Text = "Finish"
        Me.FinishB.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DimGray
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(687, 528)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(85, 22)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Cancel"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.LightGray
        Me.Label4.Location = New System.Drawing.Point(15, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(220, 12)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "Start the Advanced White Balance Adjust." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightGray
        Me.Label3.Location = New System.Drawing.Point(14, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 16)
        Me.Label3.TabIndex = 140
        Me.Label3.Text = "Instruction"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DimGray
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(582, 141)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 22)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "20%"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(12, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(462, 27)
        Me.Label1.TabIndex = 138
        Me.Label1.Text = "Advanced White Balance Adjustment"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gray
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(582, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(180, 101)
        Me.PictureBox1.TabIndex = 137
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DimGray
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(17, 529)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(169, 22)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Set Camera Position"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Gray
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(132, 129)
        Me.ComboBox1.MaxDropDownItems = 9
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 20)
        Me.ComboBox1.TabIndex = 177
        Me.ComboBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 12)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = "Target Color Temp."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Location = New System.Drawing.Point(260, 116)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 63)
        Me.GroupBox1.TabIndex = 179
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CIE1931"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(37, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 12)
        Me.Label11.TabIndex = 184
        Me.Label11.Text = "0.000"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(37, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 12)
        Me.Label12.TabIndex = 183
        Me.Label12.Text = "0.000"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 12)
        Me.Label8.TabIndex = 182
        Me.Label8.Text = "y = "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 12)
        Me.Label5.TabIndex = 181
        Me.Label5.Text = "x = "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Location = New System.Drawing.Point(395, 116)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(129, 63)
        Me.GroupBox2.TabIndex = 180
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "CIE1976 USC"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(39, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 12)
        Me.Label20.TabIndex = 186
        Me.Label20.Text = "0.000"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 12)
        Me.Label9.TabIndex = 184
        Me.Label9.Text = "v' = "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(39, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 12)
        Me.Label21.TabIndex = 185
        Me.Label21.Text = "0.000"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 12)
        Me.Label10.TabIndex = 183
        Me.Label10.Text = "u' = "
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Gray
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(132, 160)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(120, 19)
        Me.TextBox1.TabIndex = 181
        Me.TextBox1.TabStop = False
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TrackBar11)
        Me.Controls.Add(Me.TrackBar10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TrackBar9)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TrackBar14)
        Me.Controls.Add(Me.TrackBar13)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TrackBar12)
        Me.Controls.Add(Me.NextB)
        Me.Controls.Add(Me.BackB)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.FinishB)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form12"
        Me.Text = "Advanced White Balance Adjustment"
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TrackBar11 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar10 As System.Windows.Forms.TrackBar
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar9 As System.Windows.Forms.TrackBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar14 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar13 As System.Windows.Forms.TrackBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar12 As System.Windows.Forms.TrackBar
    Friend WithEvents NextB As System.Windows.Forms.Button
    Friend WithEvents BackB As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FinishB As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
