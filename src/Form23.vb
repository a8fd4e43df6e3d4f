''' <summary>
''' Builds framed command packets as space-separated hex text and sends them through
''' Form1.SDCPsendPJ, either to write the name typed in TextBox1 (Button1), to write an empty name
''' (Button3), or to read the name back into TextBox1 (Button2). Each write packet wraps a body
''' (sg2) whose two length fields are derived from the name length, and each body is passed to
''' Form22.SDCP_Check_Sum_simplicity_variable before Form22.SDCP_chech_sum is read and placed before
''' the closing "BA". Button4 closes the form.
''' </summary>
Public Class Form23

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sg1, sg2, s_len1 As String

        sg1 = "02 0a 53 4f 4e 59"
        s_len1 = "70 00"
        ' In Visual Basic an empty string compares equal to Nothing, so a blank box also stops
        ' here.
        If TextBox1.Text = Nothing Then
            MessageBox.Show("Please type to textbox calibrated name")
            Exit Sub
        Else

            Dim calibratorName As String = TextBox1.Text
            Dim nameLength As Integer = calibratorName.Length


            ' Both lengths grow with the name: for "AB" (2 characters), C_len = DecToHex(5) = "05"
            ' and Pg_len = DecToHex(14) = "0E".
            Dim C_len As String = DecToHex(nameLength + 3)
            Dim Pg_len As String = DecToHex(nameLength + 3 + 9)

            Dim Chars1(nameLength - 1), charsHex(nameLength - 1) As String

            For intCounter = 0 To nameLength - 1
                Chars1(intCounter) = calibratorName.Substring(intCounter, 1)
                ' Asc gives the character code, rendered as two uppercase hex digits, e.g. "A"
                ' becomes 65, then "41".
                charsHex(intCounter) = DecToHex_str(Asc(Chars1(intCounter)))
            Next

            Dim nameHex As String = ""
            For i As Integer = 0 To nameLength - 1
                nameHex = nameHex + charsHex(i) & " "
            Next

            sg2 = "00 " + Pg_len + " 01 00 00 " & C_len & " 00 62 " & nameHex & "00"
            ' The checksum must be computed on this exact sg2 before SDCP_chech_sum is read on the
            ' next line.
            Form22.SDCP_Check_Sum_simplicity_variable(sg2)

            Form1.SDCPsendPJ(sg1 & " 00 " & s_len1 & " " & Pg_len & " AB " & sg2 & " " & Form22.SDCP_chech_sum & " BA")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim sg1, sg2, s_len1 As String

        sg1 = "02 0a 53 4f 4e 59"
        s_len1 = "70 00"

        Dim calibratorName As String = ""
        ' With an empty name the arrays below are declared with upper bound -1 and so are empty,
        ' the loops are skipped, C_len is "03" and Pg_len is "0C".
        Dim nameLength As Integer = calibratorName.Length


        Dim C_len As String = DecToHex(nameLength + 3)
        Dim Pg_len As String = DecToHex(nameLength + 3 + 9)

        Dim Chars1(nameLength - 1), charsHex(nameLength - 1) As String

        For intCounter = 0 To nameLength - 1
            Chars1(intCounter) = calibratorName.Substring(intCounter, 1)
            charsHex(intCounter) = DecToHex_str(Asc(Chars1(intCounter)))
        Next

        Dim nameHex As String = ""
        For i As Integer = 0 To nameLength - 1
            nameHex = nameHex + charsHex(i) & " "
        Next

        sg2 = "00 " + Pg_len + " 01 00 00 " & C_len & " 00 62 " & nameHex & "00"
        Form22.SDCP_Check_Sum_simplicity_variable(sg2)

        Form1.SDCPsendPJ(sg1 & " 00 " & s_len1 & " " & Pg_len & " AB " & sg2 & " " & Form22.SDCP_chech_sum & " BA")
    End Sub

    ''' <summary>
    ''' Pads to two hex digits; three digits become two bytes, e.g. 300 becomes "12C", then "01 2C".
    ''' Values wider than four digits keep only their first four.
    ''' </summary>
    Function DecToHex(ByVal DecV As Integer)
        Dim HexV As String = Hex(DecV)
        Dim ReturnV As String
        Dim L As Integer = HexV.Length
        If L = 1 Then
            ReturnV = "0" + HexV
        ElseIf L = 2 Then
            ReturnV = HexV
        ElseIf L = 3 Then
            ReturnV = "0" + (HexV.Substring(0, 1)) + " " + (HexV.Substring(1, 2))

        Else
            ReturnV = (HexV.Substring(0, 2)) + " " + (HexV.Substring(2, 2))
        End If
        Return ReturnV
    End Function


    ''' <summary>
    ''' The String argument is converted to a number by Hex, so it behaves like DecToHex.
    ''' </summary>
    Function DecToHex_str(ByVal DecV As String)
        Dim HexV As String = Hex(DecV)
        Dim ReturnV As String
        Dim L As Integer = HexV.Length
        If L = 1 Then
            ReturnV = "0" + HexV
        ElseIf L = 2 Then
            ReturnV = HexV
        ElseIf L = 3 Then
            ReturnV = "0" + (HexV.Substring(0, 1)) + " " + (HexV.Substring(1, 2))

        Else
            ReturnV = (HexV.Substring(0, 2)) + " " + (HexV.Substring(2, 2))
        End If
        Return ReturnV
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sg1, s_len1 As String
        sg1 = "02 0a 53 4f 4e 59"
        s_len1 = "70 00"
        Form1.SDCPsendPJ(sg1 & " 00 " & s_len1 & " 0B AB 00 0B 01 01 00 02 00 62 71 BA")
        If Form1.sdcpGetData = Nothing Then
            Exit Sub
        End If

        Dim GetData As String = Form1.sdcpGetData
        TextBox1.Text = ""
        Dim charCode As Integer
        Dim replyLength As Integer = GetData.Length
        ' Each byte takes three characters ("XX "), but the last has no trailing space, hence the
        ' +1.
        Dim byteCount As Integer = (replyLength + 1) / 3

        Dim byteValues(byteCount) As Double

        If replyLength > 65 Then
            ' Reads from byte 19 up to byteCount - 4, leaving the last three bytes unread. For a
            ' 25-byte reply, bytes 19 to 21 are read.
            For i As Integer = 0 To (byteCount - 1 - 33 - 3 + 14)
                ' The "&H" text is converted to a hex number, and Int32.Parse then reads its
                ' decimal text.
                byteValues(i) = "&H" + (GetData.Substring((i + 19) * 3, 2))
                charCode = Int32.Parse(byteValues(i))
                TextBox1.Text = TextBox1.Text + Chr(charCode)
            Next
        Else
            MessageBox.Show("You don't type calibrated name")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub


End Class
