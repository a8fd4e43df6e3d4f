' Sends queries through SDCPsendPJ and turns each reply into form state. The reply is left in the
' shared sdcpGetData as space-separated two-digit hex bytes. getModelName decodes the name bytes,
' adds a label to ModelLabelBox and sets csc_wb_flag, plus a per-model flag for some models.
' getUserGainBias, getRealityCreation and getColorCor send one query per setting and read each
' value through getDataLength2, which yields the reply's last byte. Signed settings arrive as one
' byte and are mapped back to negative numbers before they reach the trackbars and text boxes.
' Every read must directly follow its own send, because the parse uses whatever sdcpGetData holds
' at that moment.
Imports System.Net.Sockets
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the last two characters of sdcpGetData, which is the final data byte of a reply of
    ''' space-separated hex pairs. For example, a reply ending "... 00 1E" gives "1E". Callers turn
    ''' it into a number with CLng("&amp;H" &amp; ...).
    ''' </summary>
    Function getDataLength2() As String
        If sdcpGetData.Length > 4 Then
            Return sdcpGetData.Substring(sdcpGetData.Length - 2, 2)
        Else
            ' A reply of four characters or fewer yields "00", so callers read it as zero.
            ' getRealityCreation then takes it as the first mode text, and the gain, bias and
            ' colour reads show 0.
            Return "00"
        End If
    End Function

    ''' <summary>
    ''' Queries the model name, adds a matching label to ModelLabelBox and sets csc_wb_flag, then
    ''' returns the name bytes decoded as characters. Any exception is swallowed, such as a reply
    ''' too short for the substrings below. The text built so far is then returned, which is empty
    ''' if the failure came before the loop.
    ''' </summary>
    Function getModelName() As String
        Dim sdcpGetData2 As String
        Dim s As String = ""
        Dim VPLName As String
        Dim SNEName As String

        Try
            ' sdcpGetData is read right after this call, so the reply must already be in it when
            ' SDCPsendPJ returns.
            SDCPsendPJ("02 0a 53 4f 4e 59 01 80 01 00")

            ' Each byte takes three characters ("XX "), so skipping 30 characters drops the first
            ' ten bytes of the reply and keeps the name bytes.
            sdcpGetData2 = sdcpGetData.Substring(30, sdcpGetData.Length - 30)
            ' 26 characters are nine bytes with their eight separating spaces.
            VPLName = sdcpGetData2.Substring(0, 26)
            ' 29 characters are ten bytes. The name part must hold at least 29 characters or
            ' Substring throws here, so even a nine-byte name adds no label and nothing is
            ' decoded.
            SNEName = sdcpGetData2.Substring(0, 29)
            ' One pass for each name byte of the reply.
            modelNum = (sdcpGetData2.Length + 1) \ 3 - 1

            ' Only the first matching branch runs. Ten-byte patterns are tested on SNEName and all
            ' others on the nine-byte VPLName, so only the leading bytes of a name decide the
            ' match and later bytes are ignored. When nothing matches, no label is added and
            ' csc_wb_flag keeps its earlier value.
            If VPLName = "56 50 4C 2D 54 4D 58 30 31" And tmx_flag = False Then
                'VPL-TMX01
                ModelLabelBox.Items.Add("VPL-TMX01")
                ' Setting the model flag makes this branch be skipped on later calls, so a
                ' repeated reply with the same name does not add this label a second time.
                tmx_flag = True
                ' csc_wb_flag is cleared for this model and for the eight guarded models that
                ' follow.
                csc_wb_flag = False
            ElseIf VPLName = "4C 53 50 58 2D 57 31 00 00" And fs1_flag = False Then
                'LSPX-W1
                ModelLabelBox.Items.Add("LSPX-W1")
                fs1_flag = True
                csc_wb_flag = False
            ElseIf VPLName = "56 50 4C 2D 56 57 31 31 30" And vw1100_flag = False Then
                '56 50 4C 2D 56 57 31 31 30
                'VPL-VW1100ES
                ModelLabelBox.Items.Add("VPL-VW1100ES")
                vw1100_flag = True
                csc_wb_flag = False
            ElseIf SNEName = "56 50 4C 2D 56 57 35 30 30 45" And vw500_flag = False Then
                '56 50 4C 2D 56 57 35 30 30 45
                'VPL-VW500ES
                ModelLabelBox.Items.Add("VPL-VW500ES")
                vw500_flag = True
                csc_wb_flag = False
            ElseIf VPLName = "56 50 4C 2D 56 57 36 30 30" And vw600_flag = False Then
                '56 50 4C 2D 56 57 36 30 30
                'VPL-VW600ES
                ModelLabelBox.Items.Add("VPL-VW600ES")
                vw600_flag = True
                csc_wb_flag = False
            ElseIf VPLName = "56 50 4C 2D 56 57 33 30 30" And vw300_flag = False Then
                '56 50 4C 2D 56 57 33 30 30
                'VPL-VW300ES
                ModelLabelBox.Items.Add("VPL-VW300ES")
                vw300_flag = True
                csc_wb_flag = False
            ElseIf VPLName = "56 50 4C 2D 56 57 33 35 30" And vw350_flag = False Then
                '56 50 4C 2D 56 57 33 35 30
                'VPL-VW350ES
                ModelLabelBox.Items.Add("VPL-VW350ES")
                vw350_flag = True
                csc_wb_flag = False
            ElseIf VPLName = "56 50 4C 2D 47 54 5A 31 00" And gtz1_flag = False Then
                '56 50 4C 2D 47 54 5a 31 00
                'VPL-GTZ1
                ModelLabelBox.Items.Add("VPL-GTZ1")
                gtz1_flag = True
                csc_wb_flag = False
            ElseIf VPLName = "56 50 4C 2D 47 54 31 30 30" And gt100_flag = False Then
                '56 50 4C 2D 47 54 31 30 30
                'VPL-GT100
                ModelLabelBox.Items.Add("VPL-GT100")
                gt100_flag = True
                csc_wb_flag = False
            ElseIf VPLName = "56 50 4C 2D 56 57 36 36 35" And vw665_flag = False Then
                '56 50 4C 2D 56 57 36 36 35
                'VPL-VW665ES
                ModelLabelBox.Items.Add("VPL-VW665ES")
                vw665_flag = True
                ' From this branch on, every matched model sets csc_wb_flag True, whether or not
                ' its branch is guarded by a model flag.
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 32 30" And vw520_flag = False Then
                '56 50 4C 2D 56 57 35 32 30
                'VPL-VW520ES
                ModelLabelBox.Items.Add("VPL-VW520ES")
                vw520_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 32 38" And vw528_flag = False Then
                '56 50 4C 2D 56 57 35 32 38
                'VPL-VW528
                ModelLabelBox.Items.Add("VPL-VW528")
                vw528_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 31 35" And vw515_flag = False Then
                '56 50 4C 2D 56 57 35 31 35
                'VPL-VW515ES
                ModelLabelBox.Items.Add("VPL-VW515ES")
                vw515_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 33 36 35" And vw365_flag = False Then
                '56 50 4C 2D 56 57 33 36 35
                'VPL-VW365ES
                ModelLabelBox.Items.Add("VPL-VW365ES")
                vw365_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 33 32 30" And vw320_flag = False Then
                '56 50 4C 2D 56 57 33 32 30
                'VPL-VW320ES
                ModelLabelBox.Items.Add("VPL-VW320ES")
                vw320_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 33 32 38" And vw328_flag = False Then
                '56 50 4C 2D 56 57 33 32 38
                'VPL-VW328
                ModelLabelBox.Items.Add("VPL-VW328")
                vw328_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 33 31 35" And vw315_flag = False Then
                '56 50 4C 2D 56 57 33 31 35
                'VPL-VW315ES
                ModelLabelBox.Items.Add("VPL-VW315ES")
                vw315_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 48 57 36 35 45" And hw65_flag = False Then
                '56 50 4C 2D 48 57 36 35 45
                'VPL-HW65ES
                ModelLabelBox.Items.Add("VPL-HW65ES")
                hw65_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 48 57 36 38 00" And hw68_flag = False Then
                '56 50 4C 2D 48 57 36 38 00
                'VPL-HW68
                ModelLabelBox.Items.Add("VPL-HW68")
                hw68_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 48 57 36 30 45" And hw60_flag = False Then
                '56 50 4C 2D 48 57 36 30 45
                'VPL-HW60ES
                ModelLabelBox.Items.Add("VPL-HW60ES")
                hw60_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 47 54 5A 32 38" And gtz280_flag = False Then
                '56 50 4C 2D 47 54 5A 32 38
                'VPL-GTZ280
                ModelLabelBox.Items.Add("VPL-GTZ280")
                gtz280_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 47 54 5A 32 37" And gtz270_flag = False Then
                '56 50 4C 2D 47 54 5A 32 37
                'VPL-GTZ270
                ModelLabelBox.Items.Add("VPL-GTZ270")
                gtz270_flag = True
                csc_wb_flag = True
            ElseIf SNEName = "56 50 4C 2D 56 57 35 30 30 30" And vw5000_flag = False Then
                '56 50 4C 2D 56 57 35 30 30 30
                'VPL-VW5000
                ModelLabelBox.Items.Add("VPL-VW5000")
                vw5000_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 48 57 34 35 45" And hw45_flag = False Then
                '56 50 4C 2D 48 57 34 35 45
                'VPL-HW45ES
                ModelLabelBox.Items.Add("VPL-HW45ES")
                hw45_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 48 57 34 38 00" And hw48_flag = False Then
                '56 50 4C 2D 48 57 34 38 00
                'VPL-HW48
                ModelLabelBox.Items.Add("VPL-HW48")
                hw48_flag = True
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 35 30" Then
                '56 50 4C 2D 56 57 35 35 30
                'VPL-VW550ES
                ModelLabelBox.Items.Add("VPL-VW550ES")
                ' This branch and all after it have no model flag guarding them, so each call with
                ' a matching reply adds the label to ModelLabelBox again.
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 36 37 35" Then
                '56 50 4C 2D 56 57 36 37 35
                'VPL-VW675ES
                ModelLabelBox.Items.Add("VPL-VW675ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 33 35" Then
                '56 50 4C 2D 56 57 35 33 35
                'VPL-VW535
                ModelLabelBox.Items.Add("VPL-VW535")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 35 38" Then
                '56 50 4C 2D 56 57 35 35 38
                'VPL-VW558
                ModelLabelBox.Items.Add("VPL-VW558")
                csc_wb_flag = True
            ElseIf SNEName = "56 50 4C 2D 56 5A 31 30 30 30" Then
                '56 50 4C 2D 56 5A 31 30 30 30
                'VPL-VZ1000
                ModelLabelBox.Items.Add("VPL-VZ1000")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 33 36 30" Then
                'VPL-VW360ES
                ModelLabelBox.Items.Add("VPL-VW360ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 33 38 35" Then
                'VPL-VW385ES
                ModelLabelBox.Items.Add("VPL-VW385ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 33 36 38" Then
                'VPL-VW368
                ModelLabelBox.Items.Add("VPL-VW368")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 32 36 30" Then
                'VPL-VW260ES
                ModelLabelBox.Items.Add("VPL-VW260ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 32 38 35" Then
                'VPL-VW285ES
                ModelLabelBox.Items.Add("VPL-VW285ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 32 34 35" Then
                'VPL-VW245
                ModelLabelBox.Items.Add("VPL-VW245")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 32 36 38" Then
                'VPL-VW268
                ModelLabelBox.Items.Add("VPL-VW268")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 37 36 30" Then
                'VPL-VW760ES
                ModelLabelBox.Items.Add("VPL-VW760ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 38 38 35" Then
                'VPL-VW885ES
                ModelLabelBox.Items.Add("VPL-VW885ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 37 34 35" Then
                'VPL-VW745
                ModelLabelBox.Items.Add("VPL-VW745")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 37 36 38" Then
                'VPL-VW768
                ModelLabelBox.Items.Add("VPL-VW768")
                csc_wb_flag = True
            ElseIf VPLName = "4C 53 50 58 2D 41 31 00 00" Then
                'LSPX-A1
                ModelLabelBox.Items.Add("LSPX-A1")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 36 39 35" Then
                'VPL-VW695ES
                ModelLabelBox.Items.Add("VPL-VW695ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 37 30" Then
                'VPL-VW570ES
                ModelLabelBox.Items.Add("VPL-VW570ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 37 38" Then
                'VPL-VW578
                ModelLabelBox.Items.Add("VPL-VW578")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 35 35" Then
                'VPL-VW555
                ModelLabelBox.Items.Add("VPL-VW555")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 32 39 35" Then
                'VPL-VW295ES
                ModelLabelBox.Items.Add("VPL-VW295ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 32 37 30" Then
                'VPL-VW270ES
                ModelLabelBox.Items.Add("VPL-VW270ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 32 37 38" Then
                'VPL-VW278
                ModelLabelBox.Items.Add("VPL-VW278")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 32 35 35" Then
                'VPL-VW255
                ModelLabelBox.Items.Add("VPL-VW255")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 39 39 35" Then
                'VPL-VW995ES
                ModelLabelBox.Items.Add("VPL-VW995ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 38 37 30" Then
                'VPL-VW870ES
                ModelLabelBox.Items.Add("VPL-VW870ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 38 37 38" Then
                'VPL-VW878
                ModelLabelBox.Items.Add("VPL-VW878")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 38 35 35" Then
                'VPL-VW855
                ModelLabelBox.Items.Add("VPL-VW855")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 48 57 36 39 00" Then
                'VPL-HW69
                ModelLabelBox.Items.Add("VPL-HW69")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 48 57 37 39 00" Then
                'VPL-HW79
                ModelLabelBox.Items.Add("VPL-HW79")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 48 57 34 39 00" Then
                'VPL-HW49
                ModelLabelBox.Items.Add("VPL-HW49")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 37 39 30" Then
                'VPL-VW790ES
                ModelLabelBox.Items.Add("VPL-VW790ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 39 31 35" Then
                'VPL-VW915ES
                ModelLabelBox.Items.Add("VPL-VW915ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 37 39 38" Then
                'VPL-VW798
                ModelLabelBox.Items.Add("VPL-VW798")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 37 37 35" Then
                'VPL-VW775
                ModelLabelBox.Items.Add("VPL-VW775")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 37 31 35" Then
                'VPL-VW715ES
                ModelLabelBox.Items.Add("VPL-VW715ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 39 30" Then
                'VPL-VW590ES
                ModelLabelBox.Items.Add("VPL-VW590ES")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 39 38" Then
                'VPL-VW598
                ModelLabelBox.Items.Add("VPL-VW598")
                csc_wb_flag = True
            ElseIf VPLName = "56 50 4C 2D 56 57 35 37 35" Then
                'VPL-VW575
                ModelLabelBox.Items.Add("VPL-VW575")
                csc_wb_flag = True
            End If

            ' modelNum is the index of the last name byte. n bytes written as "XX XX ... XX" take
            ' 3n - 1 characters, so (3n - 1 + 1) \ 3 - 1 = n - 1. For example, twelve bytes give
            ' 35 characters and modelNum 11, so the loop makes twelve passes.
            For i As Integer = 0 To modelNum
                ' Each pass reads the byte at the front of sdcpGetData2 and appends it as a
                ' character. "00" bytes are skipped, so zero padding never reaches the result.
                If sdcpGetData2.Substring(0, 2) <> "00" Then
                    s = s & Chr(CInt("&H" & sdcpGetData2.Substring(0, 2)))
                End If
                ' The front byte and its space are cut off after every pass but the last. The last
                ' byte has no trailing space, and cutting three characters when only two remain
                ' would throw.
                If i < modelNum Then
                    sdcpGetData2 = sdcpGetData2.Substring(3, sdcpGetData2.Length - 3)
                End If
            Next
        Catch ex As Exception

        End Try
        ' Returns the decoded name, or whatever was decoded before an exception.
        Return s
    End Function

    ''' <summary>
    ''' Reads red, green and blue gain, then red, green and blue bias, from six consecutive item
    ''' codes, each into its own trackbar and text box. No Try wraps these reads, so a parse or
    ''' control error passes to the caller and the remaining reads are skipped.
    ''' </summary>
    Sub getUserGainBias()

        'User Gain Setting 

        'Gain Red
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 50 00")
        ' Holds the last reply byte as two hex digits and is reused for each of the six reads.
        Dim temp_data As String = getDataLength2()

        ' The byte is a signed value. 0 to 30 is shown as is, and 226 to 255 is taken as negative
        ' by subtracting 256, so "E2" (226) becomes -30 and "FF" becomes -1. A byte from 31 to 225
        ' leaves the trackbar and text box as they were.
        If CLng("&H" & temp_data) <= 30 Then
            TrackBar9.Value = CInt(CLng("&H" & temp_data))
            TextBox10.Text = CLng("&H" & temp_data)

        ElseIf CLng("&H" & temp_data) >= 226 Then
            ' The subtraction yields -30 to -1, which CInt narrows for the trackbar; the text box
            ' gets the same number as text.
            TrackBar9.Value = CInt(CDbl("&H" & temp_data) - 256)
            TextBox10.Text = CDbl("&H" & temp_data) - 256

        End If

        'Gain Green
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 51 00")
        temp_data = getDataLength2()

        If CLng("&H" & temp_data) <= 30 Then
            TrackBar10.Value = CInt(CLng("&H" & temp_data))
            TextBox11.Text = CLng("&H" & temp_data)

        ElseIf CLng("&H" & temp_data) >= 226 Then
            TrackBar10.Value = CInt(CDbl("&H" & temp_data) - 256)
            TextBox11.Text = CDbl("&H" & temp_data) - 256

        End If

        'Gain Blue
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 52 00")
        temp_data = getDataLength2()
        If CLng("&H" & temp_data) <= 30 Then
            TrackBar11.Value = CInt(CLng("&H" & temp_data))
            TextBox12.Text = CLng("&H" & temp_data)

        ElseIf CLng("&H" & temp_data) >= 226 Then
            TrackBar11.Value = CInt(CDbl("&H" & temp_data) - 256)
            TextBox12.Text = CDbl("&H" & temp_data) - 256

        End If

        'Bias Red
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 53 00")
        temp_data = getDataLength2()

        If CLng("&H" & temp_data) <= 30 Then
            TrackBar12.Value = CInt(CLng("&H" & temp_data))
            TextBox13.Text = CLng("&H" & temp_data)

        ElseIf CLng("&H" & temp_data) >= 226 Then
            TrackBar12.Value = CInt(CDbl("&H" & temp_data) - 256)
            TextBox13.Text = CDbl("&H" & temp_data) - 256

        End If

        'Bias Green
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 54 00")
        temp_data = getDataLength2()

        If CLng("&H" & temp_data) <= 30 Then
            TrackBar13.Value = CInt(CLng("&H" & temp_data))
            TextBox14.Text = CLng("&H" & temp_data)

        ElseIf CLng("&H" & temp_data) >= 226 Then
            TrackBar13.Value = CInt(CDbl("&H" & temp_data) - 256)
            TextBox14.Text = CDbl("&H" & temp_data) - 256

        End If

        'Bias Blue
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 55 00")
        temp_data = getDataLength2()

        If CLng("&H" & temp_data) <= 30 Then
            TrackBar14.Value = CInt(CLng("&H" & temp_data))
            TextBox15.Text = CLng("&H" & temp_data)

        ElseIf CLng("&H" & temp_data) >= 226 Then
            TrackBar14.Value = CInt(CDbl("&H" & temp_data) - 256)
            TextBox15.Text = CDbl("&H" & temp_data) - 256

        End If

    End Sub

    ''' <summary>
    ''' Reads detail and noise into their trackbars and text boxes, then reads the mode item into
    ''' ComboBox2, each with its own query.
    ''' </summary>
    Sub getRealityCreation()
        Dim temp_data As String
        'detail
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 68 00")
        temp_data = getDataLength2()
        ' Only 1 to 100 is accepted. A byte of 0, including the "00" from a short reply, or one
        ' above 100 (hex 64) leaves both controls unchanged.
        If CLng("&H" & temp_data) >= 1 And CLng("&H" & temp_data) <= 100 Then
            TrackBar1.Value = CInt(CLng("&H" & temp_data))
            TextBox2.Text = CLng("&H" & temp_data)
        End If

        'noise
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 69 00")
        temp_data = getDataLength2()
        If CLng("&H" & temp_data) >= 1 And CLng("&H" & temp_data) <= 100 Then
            TrackBar2.Value = CInt(CLng("&H" & temp_data))
            TextBox3.Text = CLng("&H" & temp_data)
        End If

        'mode
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 75 00")
        temp_data = getDataLength2()
        ' The mode is matched on the raw hex text, not its numeric value. Any byte other than "00"
        ' or "01" leaves ComboBox2 unchanged.
        Select Case temp_data
            Case "00"
                ComboBox2.Text = "Mastered in 4K"
            Case "01"
                ComboBox2.Text = "Normal"
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Reads hue, saturation and brightness from three consecutive item codes, starting at adr, a
    ''' hex code. Each value is kept in a form field (ColCorHue, ColCorSat, ColCorBrt), so it
    ''' persists between calls, and is shown in its trackbar and text box.
    ''' </summary>
    Sub getColorCor(ByVal adr As String)
        'ColorCorrection Hue
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 " & adr & " 00")
        Dim temp_data As String = getDataLength2()
        ' Hue spans -50 to 50. 0 to 50 is taken as is and 206 to 255 as the byte minus 256, so
        ' "CE" gives -50. A byte from 51 to 205 leaves ColCorHue at its previous value, which is
        ' still written to the controls below.
        If CLng("&H" & temp_data) <= 50 Then
            ColCorHue = CLng("&H" & temp_data)
        ElseIf CLng("&H" & temp_data) >= 206 Then
            ColCorHue = CDbl("&H" & temp_data) - 256
        End If
        TrackBar15.Value = ColCorHue
        TextBox16.Text = ColCorHue
        ' Steps to the next item code. Hex returns upper-case digits without leading zeros, so
        ' "A0" becomes "A1" before it is placed in the next command.
        adr = Hex(CDbl("&H" & adr) + 1)

        'ColorCorrection Saturation
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 " & adr & " 00")
        temp_data = getDataLength2()
        ' Saturation uses the same -50 to 50 mapping as hue, and ColCorSat likewise keeps its old
        ' value for a byte from 51 to 205.
        If CLng("&H" & temp_data) <= 50 Then
            ColCorSat = CLng("&H" & temp_data)
        ElseIf CLng("&H" & temp_data) >= 206 Then
            ColCorSat = CDbl("&H" & temp_data) - 256
        End If
        TrackBar16.Value = ColCorSat
        TextBox17.Text = ColCorSat
        adr = Hex(CDbl("&H" & adr) + 1)

        'ColorCorrection Brightness
        SDCPsendPJ("02 0a 53 4f 4e 59 01 00 " & adr & " 00")
        temp_data = getDataLength2()
        ' Brightness uses the narrower -30 to 30 range: 226 to 255 maps to -30 to -1, and a byte
        ' from 31 to 225 keeps the previous ColCorBrt.
        If CLng("&H" & temp_data) <= 30 Then
            ColCorBrt = CLng("&H" & temp_data)
        ElseIf CLng("&H" & temp_data) >= 226 Then
            ColCorBrt = CDbl("&H" & temp_data) - 256
        End If
        TrackBar17.Value = ColCorBrt
        TextBox18.Text = ColCorBrt
    End Sub

End Class
