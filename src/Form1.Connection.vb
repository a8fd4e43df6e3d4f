Imports System.Net.Sockets

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The settings file beside the program: one ListBox1 item a line, labels at the even indices
    ''' and their values at the odd ones (1 IP address, 13 test pattern resolution, 15 Use PC Test
    ''' Pattern, 17 Private IP Address Lock, 19 Multi Activate).
    ''' </summary>
    Public Shared SettingFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Setting.txt")

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        stCurrentDir = IO.Directory.GetCurrentDirectory()
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(IO.File.ReadAllLines(SettingFile))
        IpAdrLabel.Text = ListBox1.Items(1)
        OnToolStripMenuItem1.Checked = (ListBox1.Items(15) = "On")
        OffToolStripMenuItem1.Checked = Not OnToolStripMenuItem1.Checked
    End Sub

    ''' <summary>
    ''' Puts value at index of ListBox1 and writes the whole list back to the settings file.
    ''' </summary>
    Public Sub WriteInit(ByVal value As String, ByVal index As Integer)
        ListBox1.Items(index) = value
        IO.File.WriteAllLines(SettingFile, ListBox1.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
    End Sub

    ''' <summary>
    ''' Waits ms milliseconds while the window keeps handling its events.
    ''' </summary>
    Public Sub WaitNoProg(ByVal ms As Integer)
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Opens a new connection to the projector at IpAdrLabel.Text, SDCP port 53484. False when it
    ''' cannot be made within the timeout.
    ''' </summary>
    Public Function connectCk() As Boolean
        If objTcpClient IsNot Nothing Then objTcpClient.Close()
        objTcpClient = New TcpClient()
        objNetStream = Nothing
        Try
            If objTcpClient.ConnectAsync(IpAdrLabel.Text, 53484).Wait(2000) = False Then
                objTcpClient.Close()
                Return False
            End If
            objNetStream = objTcpClient.GetStream()
            objNetStream.ReadTimeout = 3000
            objNetStream.WriteTimeout = 3000
            Return True
        Catch ex As Exception
            objTcpClient.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends one request (hex bytes separated by spaces) and waits for its reply, which is left in
    ''' sdcpGetData as upper-case hex bytes separated by single spaces; "" when nothing came back.
    ''' A failed exchange closes the connection, so later replies cannot be read against the wrong
    ''' request.
    ''' </summary>
    Public Sub SDCPsendPJ(ByVal cmd As String)
        sdcpGetData = ""
        If demoMode = True Or objNetStream Is Nothing Then Exit Sub
        Try
            Dim req As Byte() = cmd.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(h) Convert.ToByte(h, 16)).ToArray()
            objNetStream.Write(req, 0, req.Length)
            Dim head As Byte() = readReply(10)
            Dim reply As Byte() = head.Concat(readReply(head(9))).ToArray()
            sdcpGetData = BitConverter.ToString(reply).Replace("-", " ")
        Catch ex As Exception
            objTcpClient.Close()
            objNetStream = Nothing
        End Try
    End Sub

    Private Function readReply(ByVal count As Integer) As Byte()
        Dim buf(count - 1) As Byte
        Dim got As Integer = 0
        Do While got < count
            Dim n As Integer = objNetStream.Read(buf, got, count - got)
            If n = 0 Then Throw New IO.EndOfStreamException()
            got = got + n
        Loop
        Return buf
    End Function

    ''' <summary>
    ''' The two-byte value of a setting: "HH LL", 16-bit two's complement for negatives (-30 gives
    ''' "FF E2").
    ''' </summary>
    Public Function cHex(ByVal value As Integer) As String
        Dim h As String = (value And &HFFFF).ToString("X4")
        Return h.Substring(0, 2) & " " & h.Substring(2, 2)
    End Function

    ''' <summary>
    ''' Connects, shows the model and reads every setting; TextBox1 tells the outcome.
    ''' </summary>
    Public Sub getDeviceStatus()
        If connectCk() = False Then
            TextBox1.Text = "Cannot connect to the projector at " & IpAdrLabel.Text
            TextBox1.BackColor = Color.DarkRed
            Exit Sub
        End If
        ModelLabelBox.Text = getModelName()
        getAllStatus()
        TextBox1.Text = "Connected to " & ModelLabelBox.Text & " at " & IpAdrLabel.Text
        TextBox1.BackColor = Color.DarkGreen
    End Sub

    ''' <summary>
    ''' The GTZ280 family: VPL-GTZ280 and VPL-VW695ES.
    ''' </summary>
    Public Function GTLType() As Boolean
        Return gtz280_flag = True Or ModelLabelBox.Text = "VPL-VW695ES"
    End Function

    ''' <summary>
    ''' The VPL-GT100 table.
    ''' </summary>
    Public Function PhoenixType() As Boolean
        Return gt100_flag
    End Function

    ''' <summary>
    ''' The models with InputA and Component: all but GT100, the GTL family and the HDMI1-4 models.
    ''' </summary>
    Public Function ValType() As Boolean
        Return Not (PhoenixType() Or GTLType() Or vw1100_flag Or vw5000_flag Or vw350_flag Or vw600_flag Or ModelLabelBox.Text = "VPL-VW885ES")
    End Function

    Public Function LaserFS1Type() As Boolean
        Return fs1_flag
    End Function

    ''' <summary>
    ''' Reads the Color Space C-R at adr and G-M at adr + 1 (hex), each a signed byte in -50..50.
    ''' </summary>
    Sub getColorSpace(ByVal adr As String)
        'Color Space C-R
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 " & adr & " 00")
        Dim temp_data As String = getDataLength2()
        If CLng("&H" & temp_data) <= 50 Then
            CscRC = CLng("&H" & temp_data)
        ElseIf CLng("&H" & temp_data) >= 206 Then
            CscRC = CDbl("&H" & temp_data) - 256
        End If
        TrackBar19.Value = CscRC
        TextBox20.Text = CscRC
        adr = Hex(CDbl("&H" & adr) + 1)

        'Color Space G-M
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 " & adr & " 00")
        temp_data = getDataLength2()
        If CLng("&H" & temp_data) <= 50 Then
            CscGM = CLng("&H" & temp_data)
        ElseIf CLng("&H" & temp_data) >= 206 Then
            CscGM = CDbl("&H" & temp_data) - 256
        End If
        TrackBar20.Value = CscGM
        TextBox21.Text = CscGM
    End Sub

    ''' <summary>
    ''' Gives the list boxes that getAllStatus fills by name the names of the connected model's
    ''' tables. A list that already holds them is left as it is, so nothing is sent by a selection
    ''' change.
    ''' </summary>
    Sub clearAllStatus()
        If PhoenixType() = True Then
            setItems(ComboBox1, "Cinema Film 1", "Cinema Film 2", "Cinema Digital", "Reference", "TV", "Photo", "Game", "Bright Cinema", "Bright TV")
            setItems(ComboBox16, "Off", "Auto 1", "Auto 2")
        ElseIf gtz270_flag = True Or vw5000_flag = True Then
            setItems(ComboBox1, "Cinema Film 1", "Cinema Film 2", "Reference", "TV", "Photo", "Game", "Bright Cinema", "Bright TV", "User1", "User2", "User3", "Cinema Digital")
        ElseIf gtz280_flag = True Then
            setItems(ComboBox1, "Cinema Film 1", "Cinema Film 2", "Reference", "TV", "Photo", "Game", "Bright Cinema", "Bright TV", "User1", "User2", "User3")
        Else
            setItems(ComboBox1, "Cinema Film 1", "Cinema Film 2", "Reference", "TV", "Photo", "Game", "Bright Cinema", "Bright TV", "User")
        End If
        If PhoenixType() = False Then setItems(ComboBox16, "Off", "Auto")

        If ValType() = True Then
            setItems(ComboBox9, "InputA", "Component", "HDMI1", "HDMI2")
        ElseIf ModelLabelBox.Text = "VPL-GT100" Then
            setItems(ComboBox9, "HDMI", "Display Port1", "Display Port2")
        ElseIf ModelLabelBox.Text = "VPL-GTZ280" Then
            setItems(ComboBox9, "Display Port1", "Display Port2", "Display Port3", "Display Port4", "Display Port1/2", "Display Port1/2/3/4")
        ElseIf GTLType() = True Then
            setItems(ComboBox9, "HDMI1", "HDMI2", "Display Port1", "Display Port2", "Display Port1/2")
        Else
            setItems(ComboBox9, "HDMI1", "HDMI2", "HDMI3", "HDMI4")
        End If

        setItems(ComboBox8, "Off", "Low", "Middle", "High", "Auto")
        setItems(ComboBox14, "Off", "Low", "Middle", "High", "Auto")
        setItems(ComboBox13, "Bt.709", "DCI", "Adobe RGB", "Color Space 1", "Color Space 2", "Color Space 3", "Custom")
    End Sub

    Private Sub setItems(ByVal box As ComboBox, ByVal ParamArray names() As String)
        If box.Items.Cast(Of Object).SequenceEqual(names) Then Exit Sub
        box.Items.Clear()
        box.Items.AddRange(names)
    End Sub

    ''' <summary>
    ''' Shows pattern typ in the pattern window: its Load draws it, or, when it is open already, the
    ''' sample photo or pattern is drawn again.
    ''' </summary>
    Public Sub TpDrow(ByVal typ As String)
        TpTyp = typ
        If TpFlag = False Then
            Form4.Show()
        ElseIf typ.StartsWith("sp") Then
            setPhoto(typ)
        Else
            Form4.DrowDLL()
        End If
        TpFlag = True
    End Sub

    ''' <summary>
    ''' Shows a flat level typ of colour (r, g, b) in the pattern window.
    ''' </summary>
    Public Sub TpLev(ByVal typ As String, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal flag As Boolean)
        TpTyp = typ
        If TpFlag = True Then
            Using gr As Graphics = Graphics.FromImage(Form4.PictureBox1.Image)
                gr.Clear(Color.Transparent)
            End Using
        Else
            Form4.Show()
        End If
        Form4.PictureBox1.BackColor = Color.FromArgb(r, g, b)
        Form4.PictureBox1.Invalidate()
        TpFlag = True
    End Sub

    ''' <summary>
    ''' Draws sample photo "sp1".."sp4" (Photos\sp1.png ..) over the pattern window's bitmap.
    ''' </summary>
    Public Sub setPhoto(ByVal typ As String)
        Using photo As New Bitmap(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Photos", typ & ".png")), g As Graphics = Graphics.FromImage(Form4.PictureBox1.Image)
            g.DrawImage(photo, 0, 0, Form4.PictureBox1.Image.Width, Form4.PictureBox1.Image.Height)
        End Using
        Form4.PictureBox1.Invalidate()
    End Sub

End Class
