' Reads the projector's current input, picture, motion, 3D and installation settings one item at a
' time and copies each reply into the matching combo box, track bar, text box or radio pair on the
' form. Every read is the same pair of calls: SDCPsendPJ sends a fixed hex request whose
' second-to-last byte selects the item, and getDataLength2 returns the reply data as a hex string.
' A Select Case then turns that string into display text, or a CLng parse turns it into a number.
' Model-family checks (ValType, GTLType, PhoenixType, the *_flag fields and ModelLabelBox) choose
' which code table applies, and sometimes which item is read, so they must already describe the
' connected projector before this runs. A progress counter is advanced before most stages, and any
' exception ends the whole pass with a single error message.
Imports System.ComponentModel
Imports System.IO.Ports


Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Reads run strictly in sequence and share the single RecData variable, which each
    ''' getDataLength2 call overwrites. Each Select Case or parse must therefore come directly after
    ''' its own read, and inserting an extra read between a request and its decoding would show the
    ''' wrong item's value.
    ''' </summary>
    Public Sub getAllStatus()
        Dim RecData As String
        Dim ProgressVal As Integer = 0
        ' ProgressVal is incremented 36 times below, so with a divisor of 40 the bar climbs to 90
        ' at most before it is reset to 0. Adding or removing a stage changes where it tops out.
        Dim ProgressMax As Integer = 40
        ' connectCk gates the whole pass. When it returns False the method leaves before any
        ' control is cleared or written, so the values already on screen stay as they were.
        If connectCk() = False Then
            Exit Sub
        End If
        ' One Try covers every item. A failure at any stage skips all later stages, and there is
        ' no per-item recovery.
        Try
            ProgressVal = ProgressVal + 1
            ' The quotient is a Double assigned to an Integer, so it is rounded to nearest with
            ' ties to even. The first step gives 100*1/40 = 2.5, shown as 2, and the third gives
            ' 7.5, shown as 8.
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax

            ' Clearing first means a reply that matches no Case below leaves its box blank rather
            ' than showing a value from an earlier read.
            ComboBox1.Text = ""
            ComboBox9.Text = ""
            clearAllStatus()

            '**** Get Input Type ************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            ' All request strings are identical except the byte before the trailing 00, which the
            ' section headings tie to a setting; here it is 01.
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 01 00")
            RecData = getDataLength2() 'No
            ' Branches are tested in order and the first true one wins. A model for which ValType
            ' is true gets this table even if GTLType would also be true, and the final Else table
            ' covers every model not caught earlier.
            If ValType() = True Then
                Select Case RecData
                    Case "02" : ComboBox9.Text = "InputA"
                    Case "03" : ComboBox9.Text = "Component"
                    Case "04" : ComboBox9.Text = "HDMI1"
                    Case "05" : ComboBox9.Text = "HDMI2"
                End Select
            ElseIf ModelLabelBox.Text = "VPL-GT100" Then
                Select Case RecData
                    Case "02" : ComboBox9.Text = "HDMI"
                    Case "03" : ComboBox9.Text = "Display Port1"
                    Case "04" : ComboBox9.Text = "Display Port2"
                End Select
            ElseIf GTLType() = True Then
                ' Inside the GTLType family, one model label gets a four-port table with combined
                ' codes 06 and 07. The other members use the next table, where 07 has no entry and
                ' leaves ComboBox9 blank.
                If ModelLabelBox.Text = "VPL-GTZ280" Then
                    Select Case RecData
                        Case "02" : ComboBox9.Text = "Display Port1"
                        Case "03" : ComboBox9.Text = "Display Port2"
                        Case "04" : ComboBox9.Text = "Display Port3"
                        Case "05" : ComboBox9.Text = "Display Port4"
                        Case "06" : ComboBox9.Text = "Display Port1/2"
                        Case "07" : ComboBox9.Text = "Display Port1/2/3/4"
                    End Select
                Else
                    Select Case RecData
                        Case "02" : ComboBox9.Text = "HDMI1"
                        Case "03" : ComboBox9.Text = "HDMI2"
                        Case "04" : ComboBox9.Text = "Display Port1"
                        Case "05" : ComboBox9.Text = "Display Port2"
                        Case "06" : ComboBox9.Text = "Display Port1/2"
                    End Select
                End If
            Else
                ' Fallback table: codes 02 to 05 map to four HDMI inputs. Any other code,
                ' including 00 and 01, leaves the box empty.
                Select Case RecData
                    Case "02" : ComboBox9.Text = "HDMI1"
                    Case "03" : ComboBox9.Text = "HDMI2"
                    Case "04" : ComboBox9.Text = "HDMI3"
                    Case "05" : ComboBox9.Text = "HDMI4"
                End Select
            End If

            '************ Color Mode ***************************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 02 00")
            RecData = getDataLength2()
            ' The color-mode tables agree on 00 and 01 and then split. PhoenixType places Cinema
            ' Digital at 02 and shifts the rest up by one. The gtz270/vw5000 table puts it last at
            ' 0B after three user slots, and the fallback ends with a single User at 08.
            If PhoenixType() = True Then
                Select Case RecData
                    Case "00" : ComboBox1.Text = "Cinema Film 1"
                    Case "01" : ComboBox1.Text = "Cinema Film 2"
                    Case "02" : ComboBox1.Text = "Cinema Digital"
                    Case "03" : ComboBox1.Text = "Reference"
                    Case "04" : ComboBox1.Text = "TV"
                    Case "05" : ComboBox1.Text = "Photo"
                    Case "06" : ComboBox1.Text = "Game"
                    Case "07" : ComboBox1.Text = "Bright Cinema"
                    Case "08" : ComboBox1.Text = "Bright TV"
                End Select
            ElseIf gtz270_flag = True Or vw5000_flag = True Then
                Select Case RecData
                    Case "00" : ComboBox1.Text = "Cinema Film 1"
                    Case "01" : ComboBox1.Text = "Cinema Film 2"
                    Case "02" : ComboBox1.Text = "Reference"
                    Case "03" : ComboBox1.Text = "TV"
                    Case "04" : ComboBox1.Text = "Photo"
                    Case "05" : ComboBox1.Text = "Game"
                    Case "06" : ComboBox1.Text = "Bright Cinema"
                    Case "07" : ComboBox1.Text = "Bright TV"
                    Case "08" : ComboBox1.Text = "User1"
                    Case "09" : ComboBox1.Text = "User2"
                    Case "0A" : ComboBox1.Text = "User3"
                    Case "0B" : ComboBox1.Text = "Cinema Digital"
                End Select
            ElseIf gtz280_flag = True Then
                ' Same as the gtz270/vw5000 table except that 0B has no entry, so that code leaves
                ' ComboBox1 blank for gtz280.
                Select Case RecData
                    Case "00" : ComboBox1.Text = "Cinema Film 1"
                    Case "01" : ComboBox1.Text = "Cinema Film 2"
                    Case "02" : ComboBox1.Text = "Reference"
                    Case "03" : ComboBox1.Text = "TV"
                    Case "04" : ComboBox1.Text = "Photo"
                    Case "05" : ComboBox1.Text = "Game"
                    Case "06" : ComboBox1.Text = "Bright Cinema"
                    Case "07" : ComboBox1.Text = "Bright TV"
                    Case "08" : ComboBox1.Text = "User1"
                    Case "09" : ComboBox1.Text = "User2"
                    Case "0A" : ComboBox1.Text = "User3"
                End Select
            Else
                Select Case RecData
                    Case "00" : ComboBox1.Text = "Cinema Film 1"
                    Case "01" : ComboBox1.Text = "Cinema Film 2"
                    Case "02" : ComboBox1.Text = "Reference"
                    Case "03" : ComboBox1.Text = "TV"
                    Case "04" : ComboBox1.Text = "Photo"
                    Case "05" : ComboBox1.Text = "Game"
                    Case "06" : ComboBox1.Text = "Bright Cinema"
                    Case "07" : ComboBox1.Text = "Bright TV"
                    Case "08" : ComboBox1.Text = "User"
                End Select
            End If

            '*** contrast ***
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 10 00")
            RecData = getDataLength2()
            ' The reply is read as hexadecimal by prefixing &H, so "32" becomes 50. Only 0 to 100
            ' reaches the slider and text box, and anything larger is skipped. A reply that is not
            ' valid hex makes CLng throw, which ends the pass in the Catch.
            If CLng("&H" & RecData) >= 0 And CLng("&H" & RecData) <= 100 Then
                TrackBar3.Value = CLng("&H" & RecData)
                TextBox4.Text = CLng("&H" & RecData)
            End If

            '************* Brightness  ******************************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 11 00")
            RecData = getDataLength2()
            ' Brightness uses the same hex parse and 0 to 100 guard as contrast. TrackBar5 and
            ' TextBox6 always receive the same number.
            If CLng("&H" & RecData) >= 0 And CLng("&H" & RecData) <= 100 Then
                TrackBar5.Value = CLng("&H" & RecData)
                TextBox6.Text = CLng("&H" & RecData)
            End If

            '************* Color ******************************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 12 00")
            RecData = getDataLength2()
            ' Color uses the same parse and guard as the sliders above. A reply of "64" is 100 and
            ' passes, while "65" (101) is skipped.
            If CLng("&H" & RecData) >= 0 And CLng("&H" & RecData) <= 100 Then
                TrackBar6.Value = CLng("&H" & RecData)
                TextBox7.Text = CLng("&H" & RecData)
            End If

            '************* Hue ******************************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 13 00")
            RecData = getDataLength2()
            ' Hue uses the same 0 to 100 hex guard, so it has no signed handling. Unlike the H
            ' position below, a byte such as F0 is simply ignored here.
            If CLng("&H" & RecData) >= 0 And CLng("&H" & RecData) <= 100 Then
                TrackBar7.Value = CLng("&H" & RecData)
                TextBox8.Text = CLng("&H" & RecData)
            End If

            '************* Color Temp  ******************************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 14 00")
            RecData = getDataLength2()
            ' Color temperature is treated as a 0 to 100 slider value. The named white-balance
            ' preset is read separately as the next item.
            If CLng("&H" & RecData) >= 0 And CLng("&H" & RecData) <= 100 Then
                TrackBar8.Value = CLng("&H" & RecData)
                TextBox9.Text = CLng("&H" & RecData)
            End If

            '************* White Balance  ******************************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 17 00")
            RecData = getDataLength2()
            ' Codes follow the projector's numbering, not any grouping. 07 is DCI, while the later
            ' additions Custom5 and D55 take 08 and 09.
            Select Case RecData
                Case "00" : ComboBox7.Text = "D93"
                Case "01" : ComboBox7.Text = "D75"
                Case "02" : ComboBox7.Text = "D65"
                Case "03" : ComboBox7.Text = "Custom1"
                Case "04" : ComboBox7.Text = "Custom2"
                Case "05" : ComboBox7.Text = "Custom3"
                Case "06" : ComboBox7.Text = "Custom4"
                Case "07" : ComboBox7.Text = "DCI"
                Case "08" : ComboBox7.Text = "Custom5"
                Case "09" : ComboBox7.Text = "D55"
            End Select

            '**** high altitude  *************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 1a 00")
            RecData = getDataLength2() 'No
            ' Only 00 and 01 are mapped, to Low and High. Any other reply leaves ComboBox5 as
            ' cleared.
            Select Case RecData
                Case "00" : ComboBox5.Text = "Low"
                Case "01" : ComboBox5.Text = "High"
            End Select

            '*** Lamp control
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 1c 00")
            RecData = getDataLength2() 'No
            ' Codes 01 and 02 both display Low, and 03 displays Middle. ComboBox17 and ComboBox4
            ' receive identical text in every case, so they always stay in step after this read.
            Select Case RecData
                Case "00"
                    ComboBox17.Text = "Off"
                    ComboBox4.Text = "Off"
                Case "01"
                    ComboBox17.Text = "Low"
                    ComboBox4.Text = "Low"
                Case "02"
                    ComboBox17.Text = "Low"
                    ComboBox4.Text = "Low"
                Case "03"
                    ComboBox17.Text = "Middle"
                    ComboBox4.Text = "Middle"
            End Select

            '*** contrast Enhancer **************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 1d 00")
            RecData = getDataLength2()
            ' Three tables apply. PhoenixType has four modes, gtz270 only Off and On, and the
            ' fallback writes an empty string for 01, so that code looks the same as an unmatched
            ' reply.
            If PhoenixType() = True Then
                Select Case RecData
                    Case "00" : ComboBox3.Text = "Off"
                    Case "01" : ComboBox3.Text = "Manual"
                    Case "02" : ComboBox3.Text = "Auto Full"
                    Case "03" : ComboBox3.Text = "Auto Limited"
                End Select
            ElseIf gtz270_flag = True Then
                Select Case RecData
                    Case "00" : ComboBox3.Text = "Off"
                    Case "01" : ComboBox3.Text = "On"
                End Select
            Else
                Select Case RecData
                    Case "00" : ComboBox3.Text = "Off"
                    Case "01" : ComboBox3.Text = ""
                    Case "02" : ComboBox3.Text = "Full"
                    Case "03" : ComboBox3.Text = "Limited"
                End Select
            End If

            '*** dynamic Contrast *****************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 1f 00")
            RecData = getDataLength2()
            ' PhoenixType models distinguish two automatic levels. Other models have a single Auto
            ' at 01, and their 02 is left unmapped.
            If PhoenixType() = True Then
                Select Case RecData
                    Case "00" : ComboBox16.Text = "Off"
                    Case "01" : ComboBox16.Text = "Auto 1"
                    Case "02" : ComboBox16.Text = "Auto 2"
                End Select
            Else
                Select Case RecData
                    Case "00" : ComboBox16.Text = "Off"
                    Case "01" : ComboBox16.Text = "Auto"
                End Select
            End If

            '*** Gamma ***************************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 22 00")
            RecData = getDataLength2() 'No
            ' Codes 01 to 06 are shown as gamma values and 07 to 0A as numbered presets. Code "0A"
            ' is matched in upper case exactly as written.
            Select Case RecData
                Case "00" : ComboBox18.Text = "Off"
                Case "01" : ComboBox18.Text = "1.8"
                Case "02" : ComboBox18.Text = "2.0"
                Case "03" : ComboBox18.Text = "2.1"
                Case "04" : ComboBox18.Text = "2.2"
                Case "05" : ComboBox18.Text = "2.4"
                Case "06" : ComboBox18.Text = "2.6"
                Case "07" : ComboBox18.Text = "Gamma 7"
                Case "08" : ComboBox18.Text = "Gamma 8"
                Case "09" : ComboBox18.Text = "Gamma 9"
                Case "0A" : ComboBox18.Text = "Gamma 10"
            End Select

            '*** motionEnhancer ***************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 25 00")
            RecData = getDataLength2()
            ' Five levels from 00 Off to 04 Auto. These are decoded the same way for every model.
            Select Case RecData
                Case "00" : ComboBox8.Text = "Off"
                Case "01" : ComboBox8.Text = "Low"
                Case "02" : ComboBox8.Text = "Middle"
                Case "03" : ComboBox8.Text = "High"
                Case "04" : ComboBox8.Text = "Auto"
            End Select

            '*** Color Space ********************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 3b 00")

            RecData = getDataLength2()
            ' Codes 00 to 06 cover three named spaces, three numbered ones and Custom.
            Select Case RecData
                Case "00" : ComboBox13.Text = "Bt.709"
                Case "01" : ComboBox13.Text = "DCI"
                Case "02" : ComboBox13.Text = "Adobe RGB"
                Case "03" : ComboBox13.Text = "Color Space 1"
                Case "04" : ComboBox13.Text = "Color Space 2"
                Case "05" : ComboBox13.Text = "Color Space 3"
                Case "06" : ComboBox13.Text = "Custom"
            End Select
            ' getColorSpace is handed the item code 76 as a string. ComboBox11 is then set to Red
            ' after every pass, whatever the reply was, so the detail selector always starts on
            ' the red entry.
            getColorSpace("76")
            ComboBox11.Text = "Red"

            '*** Gain Bias ***
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            ' getUserGainBias performs its own reads. This stage only gives it one progress step.
            getUserGainBias()

            '*** Bright *******************************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            ' For gtz270 and gtz280, item C9 is read first: a reply of 01 selects item 5F for
            ' Bright, and anything else selects 57. Every other model reads 57 directly.
            If gtz270_flag = True Or gtz280_flag = True Then
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 C9 00")
                RecData = getDataLength2() 'user gamma on/off
                If RecData = "01" Then
                    SDCPsendPJ("02 0a 53 4f 4e 59 01 00 5F 00") 'Bright
                Else
                    SDCPsendPJ("02 0a 53 4f 4e 59 01 00 57 00") 'Bright for non-User Gamma
                End If
            Else
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 57 00") 'Bright for non-User Gamma
            End If

            ' Only one reply read follows whichever Bright request was sent. RecData here
            ' therefore holds the Bright value, not the C9 reply consumed above.
            RecData = getDataLength2()
            ' Same 0 to 100 hex guard as the other sliders, feeding TrackBar4 and TextBox5.
            If CLng("&H" & RecData) >= 0 And CLng("&H" & RecData) <= 100 Then
                TrackBar4.Value = CLng("&H" & RecData)
                TextBox5.Text = CLng("&H" & RecData) 'Bright
            End If

            '*** Primary Color Tuning ******************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 58 00")

            RecData = getDataLength2()
            ' Only ValType models and VPL-GT100 have a mapping here. Other models read the reply
            ' and discard it.
            ' The reply is shown in the Motionflow box without being sent back as a Motionflow set;
            ' item 59 below then shows the projector's Motionflow there.
            RemoveHandler ComboBox6.SelectedIndexChanged, AddressOf ComboBox6_SelectedIndexChanged
            ' ValType models show Off and On, and the matching model label shows Off plus three
            ' numbered modes. For any other model the Select Case is skipped and ComboBox6 is not
            ' written.
            If ValType() = True Then
                Select Case RecData
                    Case "00" : ComboBox6.Text = "Off"
                    Case "01" : ComboBox6.Text = "On"
                End Select
            ElseIf ModelLabelBox.Text = "VPL-GT100" Then
                Select Case RecData
                    Case "00" : ComboBox6.Text = "Off"
                    Case "01" : ComboBox6.Text = "Mode 1"
                    Case "02" : ComboBox6.Text = "Mode 2"
                    Case "03" : ComboBox6.Text = "Mode 3"
                End Select
            End If
            ' Reattaching straight after the writes keeps later user selections in ComboBox6 going
            ' through ComboBox6_SelectedIndexChanged as before.
            AddHandler ComboBox6.SelectedIndexChanged, AddressOf ComboBox6_SelectedIndexChanged

            '*** Motionflow / Motion Enhancer ***************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 59 00")

            RecData = getDataLength2()
            ' PhoenixType models show this item in ComboBox10 with three levels, and ComboBox6
            ' keeps whatever the previous stage wrote. Every other model decodes it with the
            ' six-entry table into ComboBox6.
            If PhoenixType() = True Then
                Select Case RecData
                    Case "00" : ComboBox10.Text = "Off"
                    Case "01" : ComboBox10.Text = "Low"
                    Case "02" : ComboBox10.Text = "High"
                End Select
            Else
                Select Case RecData
                    Case "00" : ComboBox6.Text = "Off"
                    Case "01" : ComboBox6.Text = "Smooth High"
                    Case "02" : ComboBox6.Text = "Smooth Low"
                    Case "03" : ComboBox6.Text = "Impulse"
                    Case "04" : ComboBox6.Text = "Combination"
                    Case "05" : ComboBox6.Text = "True Cinema"
                End Select
            End If

            '*** Live Frame Creation *************** 20
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 5a 00")
            RecData = getDataLength2()
            ' Live Frame Creation is a plain Off/On item for every model.
            Select Case RecData
                Case "00" : ComboBox20.Text = "Off"
                Case "01" : ComboBox20.Text = "On"
            End Select


            '*** Dynamic Iris *************** 
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 67 00")
            RecData = getDataLength2()
            ' The two radio buttons are set explicitly in both directions rather than relying on
            ' their grouping. 00 checks RadioButton5, 01 checks RadioButton6, and any other reply
            ' leaves both untouched.
            Select Case RecData
                Case "00"
                    RadioButton6.Checked = False
                    RadioButton5.Checked = True
                Case "01"
                    RadioButton6.Checked = True
                    RadioButton5.Checked = False
            End Select

            '**** Reality Creation ***************
            getRealityCreation()


            '*** collor management ***************
            ProgressVal = ProgressVal + 1
            ' getRealityCreation, called just above, has no progress step of its own, so its reads
            ' happen while the bar still shows the Dynamic Iris step.
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            ' PhoenixType models read item 6a and others read item 86. Both replies are decoded
            ' with the same 00/01 mapping onto RadioButton7 and RadioButton8.
            If PhoenixType() = True Then
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 6a 00")
            Else
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 86 00")
            End If
            RecData = getDataLength2()
            Select Case RecData
                Case "00"
                    RadioButton8.Checked = False
                    RadioButton7.Checked = True
                Case "01"
                    RadioButton8.Checked = True
                    RadioButton7.Checked = False
            End Select
            ' Mirrors the color-space stage: getColorCor is passed item code 87, and ComboBox12 is
            ' then always set to Red.
            getColorCor("87")
            ComboBox12.Text = "Red"

            '**** Lamp Mode **********************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 6b 00")

            RecData = getDataLength2()
            ' Lamp mode uses three levels from 00 Off to 02 High. Unlike the lamp control item
            ' above, it has no Middle.
            Select Case RecData
                Case "00" : ComboBox19.Text = "Off"
                Case "01" : ComboBox19.Text = "Low"
                Case "02" : ComboBox19.Text = "High"
            End Select

            '*** Bright Level mode **************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 6c 00")

            RecData = getDataLength2()
            ' Five levels, with Auto at 04, following the same Off/Low/Middle/High order as the
            ' motion item.
            Select Case RecData
                Case "00" : ComboBox14.Text = "Off"
                Case "01" : ComboBox14.Text = "Low"
                Case "02" : ComboBox14.Text = "Middle"
                Case "03" : ComboBox14.Text = "High"
                Case "04" : ComboBox14.Text = "Auto"
            End Select
            '*** Laser Mode ********************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 6d 00")


            RecData = getDataLength2()
            ' Laser mode has four levels ending at High. Code 04 is not mapped here.
            Select Case RecData
                Case "00" : ComboBox15.Text = "Off"
                Case "01" : ComboBox15.Text = "Low"
                Case "02" : ComboBox15.Text = "Middle"
                Case "03" : ComboBox15.Text = "High"
            End Select

            '*** Aspect Ratio *************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 20 00")

            RecData = getDataLength2()
            ' Codes are sparse: 01 is Normal and the rest run 0B to 0F. Codes 00 and 02 to 0A have
            ' no entry and leave ComboBox21 blank.
            Select Case RecData
                Case "01" : ComboBox21.Text = "Normal"
                Case "0B" : ComboBox21.Text = "V Stretch"
                Case "0C" : ComboBox21.Text = "1.85:1 Zoom"
                Case "0D" : ComboBox21.Text = "2.35:1 Zoom"
                Case "0E" : ComboBox21.Text = "Stretch"
                Case "0F" : ComboBox21.Text = "Squeeze"
            End Select

            '*** Edge Masking ***************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 23 00")
            RecData = getDataLength2()
            ' Edge masking is a plain Off/On item.
            Select Case RecData
                Case "00" : ComboBox22.Text = "Off"
                Case "01" : ComboBox22.Text = "On"
            End Select

            '*** H position *************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 74 00")
            RecData = getDataLength2()
            ' The reply is a signed byte. 00 to 10 hex (0 to 16) is used as is, and F0 to FF is
            ' wrapped by subtracting 256, so F3 becomes 243 - 256 = -13. Bytes 11 to EF are
            ' ignored. A value outside TrackBar18's Minimum to Maximum would throw and end the
            ' pass.
            If CLng("&H" & RecData) <= 16 Then
                TrackBar18.Value = CLng("&H" & RecData)
                TextBox19.Text = CLng("&H" & RecData)
            ElseIf CLng("&H" & RecData) >= &HF0 Then
                TrackBar18.Value = CDbl("&H" & RecData) - 256
                TextBox19.Text = CDbl("&H" & RecData) - 256
            End If

            '***** cinemaAF *******************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 30 00")
            RecData = getDataLength2()
            ' CinemaAF is a plain Off/On item.
            Select Case RecData
                Case "00" : ComboBox23.Text = "Off"
                Case "01" : ComboBox23.Text = "On"
            End Select

            '*** Input Level Range ******************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 6e 00")
            ' This stage sends four requests, items 6e to 71, one per HDMI input, and decodes each
            ' with the same Auto/Limited/Full table. It advances the progress bar only once for
            ' all four.
            RecData = getDataLength2() 'HDMI1
            Select Case RecData
                Case "00" : ComboBox34.Text = "Auto"
                Case "01" : ComboBox34.Text = "Limited"
                Case "02" : ComboBox34.Text = "Full"
            End Select

            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 6f 00") 'HDMI2
            RecData = getDataLength2()
            Select Case RecData
                Case "00" : ComboBox35.Text = "Auto"
                Case "01" : ComboBox35.Text = "Limited"
                Case "02" : ComboBox35.Text = "Full"
            End Select

            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 70 00") 'HDMI3
            RecData = getDataLength2()
            Select Case RecData
                Case "00" : ComboBox36.Text = "Auto"
                Case "01" : ComboBox36.Text = "Limited"
                Case "02" : ComboBox36.Text = "Full"
            End Select

            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 71 00") 'HDMI4
            RecData = getDataLength2()
            Select Case RecData
                Case "00" : ComboBox37.Text = "Auto"
                Case "01" : ComboBox37.Text = "Limited"
                Case "02" : ComboBox37.Text = "Full"
            End Select

            '*** 3D Format ***************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 60 00")
            RecData = getDataLength2()
            ' 3D format reads Auto, 3D or 2D into ComboBox30.
            Select Case RecData
                Case "00" : ComboBox30.Text = "Auto"
                Case "01" : ComboBox30.Text = "3D"
                Case "02" : ComboBox30.Text = "2D"
            End Select


            ' Item 61 has its own progress step and maps its three codes to the 3D layouts in
            ' ComboBox31.
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 61 00")
            RecData = getDataLength2()
            Select Case RecData
                Case "00" : ComboBox31.Text = "Simulated 3D"
                Case "01" : ComboBox31.Text = "Side-by-Side"
                Case "02" : ComboBox31.Text = "Over-Under"
            End Select

            '*** 3D Format Skip ***************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 62 00")
            RecData = getDataLength2()
            ' Same signed-byte scheme as H position, with a narrower range. 00 to 02 stay 0 to 2,
            ' FE and FF become -2 and -1 (254 - 256 = -2), and 03 to FD are ignored.
            If CLng("&H" & RecData) <= 2 Then
                TrackBar21.Value = CLng("&H" & RecData)
                TextBox22.Text = CLng("&H" & RecData)
            ElseIf CLng("&H" & RecData) >= &HFE Then
                TrackBar21.Value = CDbl("&H" & RecData) - 256
                TextBox22.Text = CDbl("&H" & RecData) - 256
            End If

            '*** transmission quality ***************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 63 00")

            RecData = getDataLength2()
            ' Codes run from High at 00 down to Low at 02, the reverse of most level items above.
            Select Case RecData
                Case "00" : ComboBox33.Text = "High"
                Case "01" : ComboBox33.Text = "Middle"
                Case "02" : ComboBox33.Text = "Low"
            End Select

            '*** Wireless Video Mode ***************
            ProgressVal = ProgressVal + 1
            ProgressBar1.Value = 100 * ProgressVal / ProgressMax
            ' The hw65, hw68 and hw60 flags select item 64 with three levels. Every other model
            ' reads item 72, which has only High and Standard; both results go into ComboBox32.
            If hw65_flag = True Or hw68_flag = True Or hw60_flag = True Then
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 64 00")

                RecData = getDataLength2()
                Select Case RecData
                    Case "00" : ComboBox32.Text = "High"
                    Case "01" : ComboBox32.Text = "Medium"
                    Case "02" : ComboBox32.Text = "Low"
                End Select
            Else
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 72 00") 'super wl mode
                RecData = getDataLength2()
                Select Case RecData
                    Case "00" : ComboBox32.Text = "High"
                    Case "01" : ComboBox32.Text = "Standard"
                End Select
            End If

            ' From here to the end no stage advances ProgressVal, so the bar stays at its last
            ' value during these reads. For gtz270, item C9, already read for the Bright choice,
            ' is read again and shown in ComboBox25 as Off or On.
            If gtz270_flag = True Then
                '*** Film Mode ****************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 C9 00")
                RecData = getDataLength2() 'user gamma
                Select Case RecData
                    Case "00" : ComboBox25.Text = "Off"
                    Case "01" : ComboBox25.Text = "On"
                End Select
            End If

            ' Each GTLType block below calls GTLType again and stands alone. A model outside that
            ' family skips all of them but still reads the unconditional items A4, A6 and AA.
            If GTLType() = True Then
                '** operation mode for left *****
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 A7 00")

                RecData = getDataLength2()
                Select Case RecData
                    Case "00" : ComboBox43.Text = "Off"
                    Case "01" : ComboBox43.Text = "On"
                End Select
            End If

            ' ''****** Backlight Control ***************
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 A4 00")

            ' Backlight control is read for every model, and code 02 displays All Off.
            RecData = getDataLength2()
            Select Case RecData
                Case "00" : ComboBox26.Text = "Off"
                Case "01" : ComboBox26.Text = "On"
                Case "02" : ComboBox26.Text = "All Off"
            End Select

            ''*** Invert Screen Centor ***************
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 A6 00")
            ' Only two positions are decoded: 00 is Bottom Left and 01 is Center.
            RecData = getDataLength2()
            Select Case RecData
                Case "00" : ComboBox42.Text = "Bottom Left"
                Case "01" : ComboBox42.Text = "Center"
            End Select

            ''*** Power Saving Mode ***************
            SDCPsendPJ("02 0a 53 4f 4e 59 01 00 AA 00")
            RecData = getDataLength2()
            ' Only 00 and 02 have entries, so a reply of 01 or anything else leaves ComboBox41
            ' blank.
            Select Case RecData
                Case "00" : ComboBox41.Text = "Off"
                Case "02" : ComboBox41.Text = "Standby"
            End Select

            ' This item is read only when the gtz270 or vw5000 flag is set. Either flag is enough,
            ' because the condition uses Or.
            If gtz270_flag = True Or vw5000_flag = True Then
                ''*** Menu Position ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 CF 00")
                RecData = getDataLength2()
                Select Case RecData
                    Case "00" : ComboBox27.Text = "Off"
                    Case "01" : ComboBox27.Text = "On"
                End Select
            End If

            If GTLType() = True Then
                ''*** 3D Sync Invert ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 99 00")
                ' A GTLType-only Off/On item read into ComboBox24.
                RecData = getDataLength2()
                Select Case RecData
                    Case "00" : ComboBox24.Text = "Off"
                    Case "01" : ComboBox24.Text = "On"
                End Select
            End If

            If GTLType() = True Then
                ''*** Reflection Mode ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 7c 00")
                RecData = getDataLength2()
                ' Three states, with Auto at 02, for GTLType models.
                Select Case RecData
                    Case "00" : ComboBox39.Text = "Off"
                    Case "01" : ComboBox39.Text = "On"
                    Case "02" : ComboBox39.Text = "Auto"
                End Select

            End If

            If GTLType() = True Then
                ''*** Aspect Mode ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 AD 00")
                RecData = getDataLength2()
                ' 00 is Off, and 01 to 03 select HV, H or V.
                Select Case RecData
                    Case "00" : ComboBox38.Text = "Off"
                    Case "01" : ComboBox38.Text = "HV"
                    Case "02" : ComboBox38.Text = "H"
                    Case "03" : ComboBox38.Text = "V"
                End Select
            End If

            If GTLType() = True Then
                ''*** 3D Test Pattern ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 3F 00")
                RecData = getDataLength2()
                ' 00 means all, and 01 to 04 pick one numbered entry.
                Select Case RecData
                    Case "00" : ComboBox40.Text = "All"
                    Case "01" : ComboBox40.Text = "1"
                    Case "02" : ComboBox40.Text = "2"
                    Case "03" : ComboBox40.Text = "3"
                    Case "04" : ComboBox40.Text = "4"
                End Select
            End If

            If GTLType() = True Then
                ''*** Air Filter Small Sensor ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 AE 00")
                RecData = getDataLength2()
                ' The Case order does not matter here, because each reply string matches at most
                ' one Case.
                Select Case RecData
                    Case "01" : ComboBox45.Text = "On"
                    Case "00" : ComboBox45.Text = "Off"
                End Select

            End If

            If GTLType() = True Then
                ''*** Notice Filter Arrange ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 AF 00")
                RecData = getDataLength2()
                ' Codes 00 to 02 choose both sides, front only or rear only.
                Select Case RecData
                    Case "00" : ComboBox44.Text = "Front ＆ Rear"
                    Case "01" : ComboBox44.Text = "Front"
                    Case "02" : ComboBox44.Text = "Rear"
                End Select
            End If

            ' Three gtz280-only items are read back to back. Aspect Lock and Aspect Graphics are
            ' Off/On, and 3D depth is a slider value.
            If gtz280_flag = True Then
                ''*** Aspect Lock ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 0B 00")
                RecData = getDataLength2()
                Select Case RecData
                    Case "00" : ComboBox46.Text = "Off"
                    Case "01" : ComboBox46.Text = "On"
                End Select

                ''*** Aspect Graphics ***************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 0D 00")
                RecData = getDataLength2()
                Select Case RecData
                    Case "00" : ComboBox48.Text = "Off"
                    Case "01" : ComboBox48.Text = "On"
                End Select

                '**** 3d Depth **********************
                SDCPsendPJ("02 0a 53 4f 4e 59 01 00 0C 00")
                RecData = getDataLength2()
                ' 3D depth uses the same hex parse and 0 to 100 guard as the picture sliders,
                ' feeding TrackBar22 and TextBox23.
                If CLng("&H" & RecData) >= 0 And CLng("&H" & RecData) <= 100 Then
                    TrackBar22.Value = CLng("&H" & RecData)
                    TextBox23.Text = CLng("&H" & RecData)
                End If
            End If

        Catch ex As Exception
            ' Any exception from a request, a reply read, a CLng parse or a track bar assignment
            ' lands here. Later items are not read; controls filled before the failure keep their
            ' new values, and the rest keep the cleared or earlier contents.
            ProgressBar1.Value = 0
            MsgBox("Status receiving error")
        End Try
        ' This line runs after both success and failure, so the bar always ends at 0. In the error
        ' case it was already zeroed inside the Catch.
        ProgressBar1.Value = 0

    End Sub


End Class
