' Turns a setting name and the value chosen for it into a command string made of space-separated
' hexadecimal byte pairs. The single function switches on the setting name. It then either maps
' the value text to a fixed two-pair code or appends the caller's value text unchanged, and
' finally prepends a constant seven-pair header. Several tables depend on form state read at call
' time: the model flags, the Boolean checks PhoenixType, GTLType and ValType, the model label text
' and one combo box. That state must already be in place before a call, or the wrong table is
' used. The function only builds and returns text; it neither sends nor stores it.
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the full command text for one setting. It never writes to form state, so calling it
    ''' twice with the same inputs and unchanged form state gives the same string. The body has five
    ''' pairs in the shape "00 XX 02 " plus two value pairs, where XX picks the setting. Enumerated
    ''' settings look their value up in a table. Numeric settings take data verbatim as the last
    ''' part. Unknown values fall to each table's Case Else, and unknown setting names fall to the
    ''' outer Case Else.
    ''' </summary>
    Public Function getSDCPcmd(ByVal item As String, ByVal data As String) As String

        ' Receives the chosen body. The header is glued on only after the Select, so every branch
        ' needs to assign only the setting-specific pairs.
        Dim command As String = Nothing
        ' The item text has to match a Case label exactly, including spaces and punctuation such
        ' as the trailing dot in "Calib. Preset". A Nothing or misspelled item reaches the outer
        ' Case Else and yields the fallback body.
        Select Case item

            ' Four preset tables share the prefix 00 02 02 but number the presets differently. The
            ' If chain is tested top to bottom, so PhoenixType() being True wins even if a model
            ' flag is also set. The final pair of csc_wb_flag tests covers both False and True, so
            ' one of the tables is always chosen.
            Case "Calib. Preset" 'ProC5000L/UHD60/65/70/80 ProC2000

                ' In this table "Cinema Digital" sits at 02 and every later preset moves up by
                ' one. For example, "Reference" gives 00 03 here but 00 02 in every other table,
                ' and "Bright TV" gives 08 here against 07 elsewhere.
                If PhoenixType() = True Then
                    Select Case data
                        Case "Cinema Film 1"
                            command = "00 02 02 00 00"
                        Case "Cinema Film 2"
                            command = "00 02 02 00 01"
                        Case "Cinema Digital"
                            command = "00 02 02 00 02"
                        Case "Reference"
                            command = "00 02 02 00 03"
                        Case "TV"
                            command = "00 02 02 00 04"
                        Case "Photo"
                            command = "00 02 02 00 05"
                        Case "Game"
                            command = "00 02 02 00 06"
                        Case "Bright Cinema"
                            command = "00 02 02 00 07"
                        Case "Bright TV"
                            command = "00 02 02 00 08"
                        Case Else
                            command = "00 02 02 00 00"
                    End Select
                ElseIf gtz270_flag = True Or vw5000_flag = True Then
                    Select Case data
                        Case "Cinema Film 1"
                            command = "00 02 02 00 00"
                        Case "Cinema Film 2"
                            command = "00 02 02 00 01"
                        Case "Reference"
                            command = "00 02 02 00 02"
                        Case "TV"
                            command = "00 02 02 00 03"
                        Case "Photo"
                            command = "00 02 02 00 04"
                        Case "Game"
                            command = "00 02 02 00 05"
                        Case "Bright Cinema"
                            command = "00 02 02 00 06"
                        Case "Bright TV"
                            command = "00 02 02 00 07"
                        Case "User1"
                            command = "00 02 02 00 08"
                        Case "User2"
                            command = "00 02 02 00 09"
                        Case "User3"
                            command = "00 02 02 00 0A"
                        Case "Cinema Digital"
                            command = "00 02 02 00 0B"
                        Case Else
                            command = "00 02 02 00 00"
                    End Select
                ElseIf gtz280_flag = True Then
                    Select Case data
                        Case "Cinema Film 1"
                            command = "00 02 02 00 00"
                        Case "Cinema Film 2"
                            command = "00 02 02 00 01"
                        Case "Reference"
                            command = "00 02 02 00 02"
                        Case "TV"
                            command = "00 02 02 00 03"
                        Case "Photo"
                            command = "00 02 02 00 04"
                        Case "Game"
                            command = "00 02 02 00 05"
                        Case "Bright Cinema"
                            command = "00 02 02 00 06"
                        Case "Bright TV"
                            command = "00 02 02 00 07"
                        Case "User1"
                            command = "00 02 02 00 08"
                        Case "User2"
                            command = "00 02 02 00 09"
                        Case "User3"
                            command = "00 02 02 00 0A"
                        Case Else
                            command = "00 02 02 00 00"
                    End Select
                ElseIf csc_wb_flag = False Then
                    Select Case data
                        Case "Cinema Film 1"
                            command = "00 02 02 00 00"
                        Case "Cinema Film 2"
                            command = "00 02 02 00 01"
                        Case "Reference"
                            command = "00 02 02 00 02"
                        Case "TV"
                            command = "00 02 02 00 03"
                        Case "Photo"
                            command = "00 02 02 00 04"
                        Case "Game"
                            command = "00 02 02 00 05"
                        Case "Bright Cinema"
                            command = "00 02 02 00 06"
                        Case "Bright TV"
                            command = "00 02 02 00 07"
                        Case "User"
                            command = "00 02 02 00 08"
                        Case Else
                            command = "00 02 02 00 00"
                    End Select
                ElseIf csc_wb_flag = True Then
                    ' Same label-to-code table as the csc_wb_flag False branch just above, so both
                    ' values of the flag give identical bytes for every preset name.
                    Select Case data
                        Case "Cinema Film 1"
                            command = "00 02 02 00 00"
                        Case "Cinema Film 2"
                            command = "00 02 02 00 01"
                        Case "Reference"
                            command = "00 02 02 00 02"
                        Case "TV"
                            command = "00 02 02 00 03"
                        Case "Photo"
                            command = "00 02 02 00 04"
                        Case "Game"
                            command = "00 02 02 00 05"
                        Case "Bright Cinema"
                            command = "00 02 02 00 06"
                        Case "Bright TV"
                            command = "00 02 02 00 07"
                        Case "User"
                            command = "00 02 02 00 08"
                        Case Else
                            command = "00 02 02 00 00"
                    End Select
                End If

            ' Numeric settings concatenate data as given, with no range check or formatting. For
            ' example, item "Contrast" with data "00 32" produces the body "00 10 02 00 32". A
            ' Nothing data concatenates as empty, leaving the body "00 10 02 " with its trailing
            ' space.
            Case "Contrast"
                command = "00 10 02 " & data

            ' Brightness uses setting byte 11, one past Contrast. Like the other numeric settings,
            ' it relies on the caller to supply the value pairs already in spaced hex form.
            Case "Brightness"
                command = "00 11 02 " & data

            Case "Color"
                command = "00 12 02 " & data

            Case "Hue"
                command = "00 13 02 " & data

            Case "Sharpness"
                command = "00 14 02 " & data

            ' The codes run 00 to 09 in the order listed, so "D55" is 09 after "Custom5" at 08. An
            ' unlisted temperature name, or empty text, maps to 00, the same as "D93".
            Case "Color Temp."

                Select Case data
                    Case "D93"
                        command = "00 17 02 00 00"
                    Case "D75"
                        command = "00 17 02 00 01"
                    Case "D65"
                        command = "00 17 02 00 02"
                    Case "Custom1"
                        command = "00 17 02 00 03"
                    Case "Custom2"
                        command = "00 17 02 00 04"
                    Case "Custom3"
                        command = "00 17 02 00 05"
                    Case "Custom4"
                        command = "00 17 02 00 06"
                    Case "DCI"
                        command = "00 17 02 00 07"
                    Case "Custom5"
                        command = "00 17 02 00 08"
                    Case "D55"
                        command = "00 17 02 00 09"
                    Case Else
                        command = "00 17 02 00 00"
                End Select

            ' Only the exact text "Low" gives 00. Every other value, including empty text, Nothing
            ' or a misspelling, gives 01.
            Case "Lamp Control"
                Select Case data
                    Case "Low"
                        command = "00 1a 02 00 00"
                    Case Else
                        command = "00 1a 02 00 01"

                End Select

            ' "Middle" is 03, after "High" at 02, so the codes do not follow the Low, Middle, High
            ' order of the labels. Unmatched text falls back to 00, the same as "Off".
            Case "Contrast Enhancer"
                Select Case data
                    Case "Off"
                        command = "00 1c 02 00 00"
                    Case "Low"
                        command = "00 1c 02 00 01"
                    Case "High"
                        command = "00 1c 02 00 02"
                    Case "Middle"
                        command = "00 1c 02 00 03"
                    Case Else
                        command = "00 1c 02 00 00"
                End Select

            ' Uses the same setting byte 1c and the same value table as "Contrast Enhancer". For
            ' any data, both item names return identical strings.
            Case "Black Level Adj."
                Select Case data
                    Case "Off"
                        command = "00 1c 02 00 00"
                    Case "Low"
                        command = "00 1c 02 00 01"
                    Case "High"
                        command = "00 1c 02 00 02"
                    Case "Middle"
                        command = "00 1c 02 00 03"
                    Case Else
                        command = "00 1c 02 00 00"
                End Select

            ' Two spellings map to each automatic mode: "Auto Full" and "Full" both give 02, and
            ' "Auto Limited" and "Limited" both give 03. Either label set from the caller produces
            ' the same bytes.
            Case "Advanced Iris"
                Select Case data
                    Case "Off"
                        command = "00 1d 02 00 00"
                    Case "Manual"
                        command = "00 1d 02 00 01"
                    Case "Auto Full"
                        command = "00 1d 02 00 02"
                    Case "Auto Limited"
                        command = "00 1d 02 00 03"
                    Case "Full"
                        command = "00 1d 02 00 02"
                    Case "Limited"
                        command = "00 1d 02 00 03"
                    Case Else
                        command = "00 1d 02 00 00"
                End Select

            ' Shares setting byte 1d with "Advanced Iris". When gtz270_flag is True, only "Off"
            ' and "On" are recognised, as 00 and 01. Otherwise the full Advanced Iris table,
            ' aliases included, is reused.
            Case "Laser Light Setting"
                If gtz270_flag = True Then
                    Select Case data
                        Case "Off"
                            command = "00 1d 02 00 00"
                        Case "On"
                            command = "00 1d 02 00 01"
                    End Select
                Else
                    Select Case data
                        Case "Off"
                            command = "00 1d 02 00 00"
                        Case "Manual"
                            command = "00 1d 02 00 01"
                        Case "Auto Full"
                            command = "00 1d 02 00 02"
                        Case "Auto Limited"
                            command = "00 1d 02 00 03"
                        Case "Full"
                            command = "00 1d 02 00 02"
                        Case "Limited"
                            command = "00 1d 02 00 03"
                        Case Else
                            command = "00 1d 02 00 00"
                    End Select
                End If

            ' "Auto 2" and plain "Auto" both give 02, so a caller that offers a single automatic
            ' mode sends the same code as the second automatic mode.
            Case "Film Mode"
                Select Case data
                    Case "Off"
                        command = "00 1f 02 00 00"
                    Case "Auto 1"
                        command = "00 1f 02 00 01"
                    Case "Auto 2"
                        command = "00 1f 02 00 02"
                    Case "Auto"
                        command = "00 1f 02 00 02"
                    Case Else
                        command = "00 1f 02 00 00"

                End Select

            ' Gamma labels map by position. "Off" is 00, the six numeric curves take 01 to 06 in
            ' ascending order, and the named slots "Gamma 7" to "Gamma 10" take 07 to 0a. A curve
            ' text not in the list, for example "2.3", gives 00, the same as "Off".
            Case "Gamma Correction"
                Select Case data
                    Case "Off"
                        command = "00 22 02 00 00"
                    Case "1.8"
                        command = "00 22 02 00 01"
                    Case "2.0"
                        command = "00 22 02 00 02"
                    Case "2.1"
                        command = "00 22 02 00 03"
                    Case "2.2"
                        command = "00 22 02 00 04"
                    Case "2.4"
                        command = "00 22 02 00 05"
                    Case "2.6"
                        command = "00 22 02 00 06"
                    Case "Gamma 7"
                        command = "00 22 02 00 07"
                    Case "Gamma 8"
                        command = "00 22 02 00 08"
                    Case "Gamma 9"
                        command = "00 22 02 00 09"
                    Case "Gamma 10"
                        command = "00 22 02 00 0a"
                    Case Else
                        command = "00 22 02 00 00"
                End Select

            ' Levels run Off, Low, Middle, High, Auto as 00 to 04. This is the same ordering that
            ' "MPEG NR" uses under its own setting byte 6c.
            Case "NR"
                Select Case data
                    Case "Off"
                        command = "00 25 02 00 00"
                    Case "Low"
                        command = "00 25 02 00 01"
                    Case "Middle"
                        command = "00 25 02 00 02"
                    Case "High"
                        command = "00 25 02 00 03"
                    Case "Auto"
                        command = "00 25 02 00 04"
                    Case Else
                        command = "00 25 02 00 00"
                End Select

            ' GTLType() picks between two tables that agree from 00 to 05 and on "Bt2020" at 08.
            ' Only the GTLType table splits the custom slot into "Custom1" at 06 and "Custom2" at
            ' 07. The other table accepts just "Custom" at 06, and there "Custom1" falls to 00.
            Case "Color Space"
                If GTLType() = True Then
                    Select Case data
                        Case "Bt.709"
                            command = "00 3b 02 00 00"
                        Case "DCI"
                            command = "00 3b 02 00 01"
                        Case "Adobe RGB"
                            command = "00 3b 02 00 02"
                        Case "Color Space 1"
                            command = "00 3b 02 00 03"
                        Case "Color Space 2"
                            command = "00 3b 02 00 04"
                        Case "Color Space 3"
                            command = "00 3b 02 00 05"
                        Case "Custom1"
                            command = "00 3b 02 00 06"
                        Case "Custom2"
                            command = "00 3b 02 00 07"
                        Case "Bt2020"
                            command = "00 3b 02 00 08"
                        Case Else
                            command = "00 3b 02 00 00"
                    End Select
                Else
                    Select Case data
                        Case "Bt.709"
                            command = "00 3b 02 00 00"
                        Case "DCI"
                            command = "00 3b 02 00 01"
                        Case "Adobe RGB"
                            command = "00 3b 02 00 02"
                        Case "Color Space 1"
                            command = "00 3b 02 00 03"
                        Case "Color Space 2"
                            command = "00 3b 02 00 04"
                        Case "Color Space 3"
                            command = "00 3b 02 00 05"
                        Case "Custom"
                            command = "00 3b 02 00 06"
                        Case "Bt2020"
                            command = "00 3b 02 00 08"
                        Case Else
                            command = "00 3b 02 00 00"
                    End Select
                End If

            ' The six user gain and bias settings use consecutive setting bytes 50 to 55: gains
            ' for red, green and blue first, then biases in the same colour order.
            Case "User Gain Red"
                command = "00 50 02 " & data

            Case "User Gain Green"
                command = "00 51 02 " & data

            Case "User Gain Blue"
                command = "00 52 02 " & data

            Case "User Bias Red"
                command = "00 53 02 " & data

            Case "User Bias Green"
                command = "00 54 02 " & data

            Case "User Bias Blue"
                command = "00 55 02 " & data

            ' For the two model flags, the setting byte depends on the current text of ComboBox25:
            ' "Off" gives 57 and any other text gives 5F. That combo box therefore has to hold its
            ' new value before this call. All other models always use 57.
            Case "Iris Brightness"
                If gtz270_flag = True Or gtz280_flag = True Then
                    If ComboBox25.Text = "Off" Then
                        command = "00 57 02 " & data
                    Else
                        command = "00 5F 02 " & data
                    End If
                Else
                    command = "00 57 02 " & data
                End If

            ' "On" and "Mode 1" both give 01, so a caller with a simple toggle and one with
            ' numbered modes send the same bytes for the first mode.
            Case "Film Projection"
                Select Case data
                    Case "Off"
                        command = "00 58 02 00 00"
                    Case "On"
                        command = "00 58 02 00 01"
                    Case "Mode 1"
                        command = "00 58 02 00 01"
                    Case "Mode 2"
                        command = "00 58 02 00 02"
                    Case "Mode 3"
                        command = "00 58 02 00 03"
                    Case Else
                        command = "00 58 02 00 00"
                End Select

            ' Shares setting byte 59 with "Motion Enhancer" below, but the values differ. Here 01
            ' is "Smooth High", while there 01 is "Low". The caller's choice of item name decides
            ' which meaning is intended.
            Case "Motionflow"
                Select Case data
                    Case "Off"
                        command = "00 59 02 00 00"
                    Case "Smooth High"
                        command = "00 59 02 00 01"
                    Case "Smooth Low"
                        command = "00 59 02 00 02"
                    Case "Impulse"
                        command = "00 59 02 00 03"
                    Case "Combination"
                        command = "00 59 02 00 04"
                    Case "True Cinema"
                        command = "00 59 02 00 05"
                    Case Else
                        command = "00 59 02 00 00"
                End Select

            ' Only three levels exist under byte 59 in this table. An unlisted value becomes 00,
            ' the same as "Off".
            Case "Motion Enhancer"
                Select Case data
                    Case "Off"
                        command = "00 59 02 00 00"
                    Case "Low"
                        command = "00 59 02 00 01"
                    Case "High"
                        command = "00 59 02 00 02"
                    Case Else
                        command = "00 59 02 00 00"
                End Select

            ' Plain on/off switch under byte 5a. Any text other than "On" sends 00.
            Case "x.v.Color"
                Select Case data
                    Case "Off"
                        command = "00 5a 02 00 00"
                    Case "On"
                        command = "00 5a 02 00 01"
                    Case Else
                        command = "00 5a 02 00 00"
                End Select

            ' Any text other than "Off" turns the feature on with 01, including empty text.
            Case "Reality Creation"
                Select Case data
                    Case "Off"
                        command = "00 67 02 00 00"
                    Case Else
                        command = "00 67 02 00 01"
                End Select

            ' Resolution and Noise Filtering are numeric settings on bytes 68 and 69, with data
            ' appended verbatim like Contrast.
            Case "Resolution"
                command = "00 68 02 " & data

            Case "Noise Filtering"
                command = "00 69 02 " & data

            ' The setting byte depends on PhoenixType(): 6a when True, 86 otherwise. Within either
            ' byte, anything but "Off" sends 01.
            Case "Color Correction"

                If PhoenixType() = True Then
                    Select Case data
                        Case "Off"
                            command = "00 6a 02 00 00"
                        Case Else
                            command = "00 6a 02 00 01"
                    End Select
                Else
                    Select Case data
                        Case "Off"
                            command = "00 86 02 00 00"
                        Case Else
                            command = "00 86 02 00 01"
                    End Select
                End If

            ' Three levels, with 00 to 02 in label order. Unmatched text gives 00.
            Case "Clear White"
                Select Case data
                    Case "Off"
                        command = "00 6b 02 00 00"
                    Case "Low"
                        command = "00 6b 02 00 01"
                    Case "High"
                        command = "00 6b 02 00 02"
                    Case Else
                        command = "00 6b 02 00 00"
                End Select

            ' Same five-level layout as "NR", so "Auto" is 04 here too, but under byte 6c.
            Case "MPEG NR"
                Select Case data
                    Case "Off"
                        command = "00 6c 02 00 00"
                    Case "Low"
                        command = "00 6c 02 00 01"
                    Case "Middle"
                        command = "00 6c 02 00 02"
                    Case "High"
                        command = "00 6c 02 00 03"
                    Case "Auto"
                        command = "00 6c 02 00 04"
                    Case Else
                        command = "00 6c 02 00 00"
                End Select

            ' Levels 00 to 03 follow Off, Low, Middle, High. Unlike the two noise settings, there
            ' is no "Auto" value.
            Case "Smooth Gradation"
                Select Case data
                    Case "Off"
                        command = "00 6d 02 00 00"
                    Case "Low"
                        command = "00 6d 02 00 01"
                    Case "Middle"
                        command = "00 6d 02 00 02"
                    Case "High"
                        command = "00 6d 02 00 03"
                    Case Else
                        command = "00 6d 02 00 00"
                End Select

            ' "Normal" starts at 01 and the remaining aspects jump to 0b to 0f. An unknown aspect
            ' gets 01, so it is sent as "Normal" rather than as 00.
            Case "Aspect"
                Select Case data
                    Case "Normal"
                        command = "00 20 02 00 01"
                    Case "V Stretch"
                        command = "00 20 02 00 0b"
                    Case "1.85:1 Zoom"
                        command = "00 20 02 00 0c"
                    Case "2.35:1 Zoom"
                        command = "00 20 02 00 0d"
                    Case "Stretch"
                        command = "00 20 02 00 0e"
                    Case "Squeeze"
                        command = "00 20 02 00 0f"
                    Case Else
                        command = "00 20 02 00 01"
                End Select

            ' Simple on/off under byte 23. Any text except "On" sends 00.
            Case "Over Scan"
                Select Case data
                    Case "Off"
                        command = "00 23 02 00 00"
                    Case "On"
                        command = "00 23 02 00 01"
                    Case Else
                        command = "00 23 02 00 00"
                End Select

            ' Numeric setting under byte 74, with data appended unchanged.
            Case "Image Shift"
                command = "00 74 02 " & data

            ' Input names map to different codes per model, so the same text can yield different
            ' bytes. For example, "HDMI1" is 00 04 under ValType() but 00 02 in the final branch.
            ' The If chain is tested in order, so ValType() takes precedence over the model label
            ' and GTLType() checks.
            Case "Input"

                ' Codes here start at 02 with "InputA". Any other text, including "HDMI3", reaches
                ' Case Else.
                If ValType() = True Then
                    Select Case data
                        Case "InputA"
                            command = "00 01 02 00 02"
                        Case "Component"
                            command = "00 01 02 00 03"
                        Case "HDMI1"
                            command = "00 01 02 00 04"
                        Case "HDMI2"
                            command = "00 01 02 00 05"
                        Case Else
                            command = "00 23 02 00 02"
                    End Select
                ElseIf ModelLabelBox.Text = "VPL-GT100" Then
                    Select Case data
                        Case "HDMI"
                            command = "00 01 02 00 02"
                        Case "Display Port1"
                            command = "00 01 02 00 03"
                        Case "Display Port2"
                            command = "00 01 02 00 04"
                        Case Else
                            command = "00 23 02 00 02"
                    End Select
                ElseIf GTLType() = True Then '---GTZ280 GT1080SS GTZ380 VW695ES ---
                    ' Four single ports take 02 to 05, then the paired selections take 06 to 08,
                    ' so four labels share the one setting byte 01.
                    If ModelLabelBox.Text = "VPL-GTZ280" Then
                        Select Case data
                            Case "Display Port1"
                                command = "00 01 02 00 02" '----SDCP1-/-DP1----IP1-----
                            Case "Display Port2"
                                command = "00 01 02 00 03" '----SDCP2-/-DP2----IP2-----
                            Case "Display Port3"
                                command = "00 01 02 00 04" '----SDCP3-/-DP3----IP3-----
                            Case "Display Port4"
                                command = "00 01 02 00 05" '----SDCP4-/-DP4----IP4-----
                            Case "Display Port1/2"
                                command = "00 01 02 00 06" '----SDCP1/2-/-DP1/2---IP1--
                            Case "Display Port3/4"
                                command = "00 01 02 00 07" '----SDCP3/4-/-DP1/2---IP2--
                            Case "Display Port1/2/3/4"
                                command = "00 01 02 00 08" '----SDCP(auto)/-DP(auto)-IP--
                            Case Else
                                command = "00 23 02 00 02"
                        End Select
                    Else '---GT1080SS GTZ380 VW695ES---
                        Select Case data
                            Case "HDMI1"
                                command = "00 01 02 00 02" '----SDCP1-/-DP1---IP1-----
                            Case "HDMI2"
                                command = "00 01 02 00 03" '----SDCP2-/-DP2---IP2-----
                            Case "Display Port1"
                                command = "00 01 02 00 04" '----SDCP3-/-DP3---IP3-----
                            Case "Display Port2"
                                command = "00 01 02 00 05" '----SDCP4-/-DP4---IP4-----
                            Case "Display Port1/2"
                                command = "00 01 02 00 06" '----SDCP1/2-/-DP1/2--IP1---
                            Case Else
                                command = "00 23 02 00 02"
                        End Select
                    End If
                Else '---VW1100 VW5000 VW885 VW85 VW350 W600---
                    ' Default table used when none of the model checks above matched. The four
                    ' HDMI inputs take 02 to 05 in order.
                    Select Case data
                        Case "HDMI1" 'HDMI-1
                            command = "00 01 02 00 02"
                        Case "HDMI2"
                            command = "00 01 02 00 03"
                        Case "HDMI3"
                            command = "00 01 02 00 04"
                        Case "HDMI4"
                            command = "00 01 02 00 05"
                        Case Else
                            command = "00 23 02 00 02" 'Auto
                    End Select
                End If

            ' Muting toggles under byte 30. Any text other than "On" clears it with 00.
            Case "Picture Muting"
                Select Case data
                    Case "Off"
                        command = "00 30 02 00 00"
                    Case "On"
                        command = "00 30 02 00 01"
                    Case Else
                        command = "00 30 02 00 00"
                End Select

            ' Identical bytes to "HDMI1 Dynamic Range", since both use setting byte 6e with the
            ' same three values.
            Case "HDMI Dynamic Range" 'GTZ270/280/VW345/885/GT950SS/VW695ES/GTZ380/GT1080SS
                Select Case data
                    Case "Auto"
                        command = "00 6e 02 00 00"
                    Case "Limited"
                        command = "00 6e 02 00 01"
                    Case "Full"
                        command = "00 6e 02 00 02"
                    Case Else
                        command = "00 6e 02 00 00"
                End Select

            Case "HDMI1 Dynamic Range"
                Select Case data
                    Case "Auto"
                        command = "00 6e 02 00 00"
                    Case "Limited"
                        command = "00 6e 02 00 01"
                    Case "Full"
                        command = "00 6e 02 00 02"
                    Case Else
                        command = "00 6e 02 00 00"
                End Select

            ' Setting byte 6f is also produced by "Display Port1 Dynamic Range" below, so the two
            ' item names give identical strings for the same data.
            Case "HDMI2 Dynamic Range" 'VW5000
                Select Case data
                    Case "Auto"
                        command = "00 6f 02 00 00"
                    Case "Limited"
                        command = "00 6f 02 00 01"
                    Case "Full"
                        command = "00 6f 02 00 02"
                    Case Else
                        command = "00 6f 02 00 00"
                End Select

            ' Byte 70 is shared in the same way with "Display Port2 Dynamic Range".
            Case "HDMI3 Dynamic Range"
                Select Case data
                    Case "Auto"
                        command = "00 70 02 00 00"
                    Case "Limited"
                        command = "00 70 02 00 01"
                    Case "Full"
                        command = "00 70 02 00 02"
                    Case Else
                        command = "00 70 02 00 00"
                End Select

            ' Byte 71 has no display-port counterpart in this function. Auto, Limited and Full map
            ' to 00, 01 and 02, and any other text becomes 00.
            Case "HDMI4 Dynamic Range"
                Select Case data
                    Case "Auto"
                        command = "00 71 02 00 00"
                    Case "Limited"
                        command = "00 71 02 00 01"
                    Case "Full"
                        command = "00 71 02 00 02"
                    Case Else
                        command = "00 71 02 00 00"
                End Select

            Case "Display Port1 Dynamic Range" 'GT1080SS GTZ380
                Select Case data
                    Case "Auto"
                        command = "00 6f 02 00 00"
                    Case "Limited"
                        command = "00 6f 02 00 01"
                    Case "Full"
                        command = "00 6f 02 00 02"
                    Case Else
                        command = "00 6f 02 00 00"
                End Select

            Case "Display Port2 Dynamic Range" 'GT1080SS GTZ380
                Select Case data
                    Case "Auto"
                        command = "00 70 02 00 00"
                    Case "Limited"
                        command = "00 70 02 00 01"
                    Case "Full"
                        command = "00 70 02 00 02"
                    Case Else
                        command = "00 70 02 00 00"
                End Select

            ' Codes 00 to 02 follow Auto, 3D, 2D. Unmatched text selects 00, the same as "Auto".
            Case "2D-3D Display Sel"
                Select Case data
                    Case "Auto"
                        command = "00 60 02 00 00" 'No feature in Menu
                    Case "3D"
                        command = "00 60 02 00 01" 'No feature in Menu
                    Case "2D"
                        command = "00 60 02 00 02" 'No feature in Menu
                    Case Else
                        command = "00 60 02 00 00" 'No feature in Menu
                End Select

            ' "Simulated 3D" is 00 and also the fallback for unmatched text, so a misspelled
            ' format falls back to the simulated mode.
            Case "3D Format"
                Select Case data
                    Case "Simulated 3D"
                        command = "00 61 02 00 00"
                    Case "Side-by-Side"
                        command = "00 61 02 00 01"
                    Case "Over-Under"
                        command = "00 61 02 00 02"
                    Case Else
                        command = "00 61 02 00 00"
                End Select

            ' Numeric setting under byte 62, with data appended as given.
            Case "3D Depth Adjust"
                command = "00 62 02 " & data
            ' Codes descend with strength: "High" is 00 and "Low" is 02. Unmatched text gives 00
            ' and so means "High".
            Case "Simulated 3D Effect" 'GT550/GTZ270/280/VW345/885/VW695ES/VW6000/GT1080SS/GTZ380
                Select Case data
                    Case "High"
                        command = "00 63 02 00 00"
                    Case "Middle"
                        command = "00 63 02 00 01"
                    Case "Low"
                        command = "00 63 02 00 02"
                    Case Else
                        command = "00 63 02 00 00"
                End Select

            ' The hw flags select byte 64 with three levels, "High", "Medium" and "Low". All other
            ' models use byte 72 with only "High" and "Standard". Sending "Medium" to the second
            ' table falls back to 00.
            Case "3D Brightness" 'GT95/GTZ270/280/VW345/885/VW695ES/VW6000/GT1080SS/GTZ380
                If hw65_flag = True Or hw68_flag = True Or hw60_flag = True Then
                    Select Case data
                        Case "High"
                            command = "00 64 02 00 00"
                        Case "Medium"
                            command = "00 64 02 00 01"
                        Case "Low"
                            command = "00 64 02 00 02"
                        Case Else
                            command = "00 64 02 00 00"
                    End Select
                Else
                    Select Case data
                        Case "High"
                            command = "00 72 02 00 00"
                        Case "Standard"
                            command = "00 72 02 00 01"
                        Case Else
                            command = "00 72 02 00 00"
                    End Select
                End If

            ' "Mastered in 4K" is 00. Both "Normal" and any unmatched text give 01, so the
            ' fallback here is not 00.
            Case "Database" '---DCS-HDR node of database---
                'GTZ270/VW345/885/VW6000/GVZ380/VW695ES/GT1080SS/GT550/GT750/GT950SS
                Select Case data
                    Case "Mastered in 4K"
                        command = "00 75 02 00 00"
                    Case "Normal"
                        command = "00 75 02 00 01"
                    Case Else
                        command = "00 75 02 00 01"
                End Select

            ' The six colour-space settings interleave. C-R values use the even bytes 76, 78 and
            ' 7a for red, green and blue, and G-M values use the odd bytes 77, 79 and 7b, so each
            ' colour owns an adjacent pair.
            Case "CSC Red C-R"
                command = "00 76 02 " & data

            Case "CSC Green C-R"
                command = "00 78 02 " & data

            Case "CSC Blue C-R"
                command = "00 7a 02 " & data

            Case "CSC Red G-M"
                command = "00 77 02 " & data

            Case "CSC Green G-M"
                command = "00 79 02 " & data

            Case "CSC Blue G-M"
                command = "00 7b 02 " & data

            ' Eighteen numeric settings take consecutive bytes 87 to 98 in groups of three: hue,
            ' saturation, then brightness. The colours come in the order red, yellow, green, cyan,
            ' blue, magenta. For example, blue is the fifth colour, so its hue is 87 + 4×3 = 93,
            ' and blue brightness is 93 + 2 = 95.
            Case "ColCor Red Hue"
                command = "00 87 02 " & data

            Case "ColCor Red Saturation"
                command = "00 88 02 " & data

            Case "ColCor Red Brightness"
                command = "00 89 02 " & data

            Case "ColCor Yellow Hue"
                command = "00 8a 02 " & data

            Case "ColCor Yellow Saturation"
                command = "00 8b 02 " & data

            Case "ColCor Yellow Brightness"
                command = "00 8c 02 " & data

            Case "ColCor Green Hue"
                command = "00 8d 02 " & data

            Case "ColCor Green Saturation"
                command = "00 8e 02 " & data

            Case "ColCor Green Brightness"
                command = "00 8f 02 " & data

            Case "ColCor Cyan Hue"
                command = "00 90 02 " & data

            Case "ColCor Cyan Saturation"
                command = "00 91 02 " & data

            Case "ColCor Cyan Brightness"
                command = "00 92 02 " & data

            Case "ColCor Blue Hue"
                command = "00 93 02 " & data

            Case "ColCor Blue Saturation"
                command = "00 94 02 " & data

            Case "ColCor Blue Brightness"
                command = "00 95 02 " & data

            Case "ColCor Magenta Hue"
                command = "00 96 02 " & data

            Case "ColCor Magenta Saturation"
                command = "00 97 02 " & data

            Case "ColCor Magenta Brightness"
                command = "00 98 02 " & data

            ' On/off switch under byte 99. Unmatched text sends 00.
            Case "Input Lag Reduction"
                Select Case data
                    Case "Off"
                        command = "00 99 02 00 00"
                    Case "On"
                        command = "00 99 02 00 01"
                    Case Else
                        command = "00 99 02 00 00"
                End Select

                '---GTZ270/VW345/885/6000/GVZ380/VW695ES/GT1080SS/GT550/GT750/GT950SS
            Case "HDR"
                ' "Auto" is 02, listed first even though its code is the highest. "Off" and
                ' unmatched text both give 00.
                Select Case data
                    Case "Auto"
                        command = "00 7c 02 00 02"
                    Case "On"
                        command = "00 7c 02 00 01"
                    Case "Off"
                        command = "00 7c 02 00 00"
                    Case Else
                        command = "00 7c 02 00 00"
                End Select

            Case "Image Flip" 'Only GTZ280 GTZ380 VW695ES GT1080SS
                ' From here on, the hex letters in the setting byte are uppercase, as in AD, while
                ' earlier branches use lowercase, as in 6e. The returned text keeps whichever case
                ' its branch uses. Here "HV" is 01, "H" is 02 and "V" is 03.
                Select Case data
                    Case "HV"
                        command = "00 AD 02 00 01"
                    Case "H"
                        command = "00 AD 02 00 02"
                    Case "V"
                        command = "00 AD 02 00 03"
                    Case "Off"
                        command = "00 AD 02 00 00"
                    Case Else
                        command = "00 AD 02 00 00"
                End Select

            Case "ID Mode"
                ' "All" is 00 and the digits "1" to "4" map to their own value. Any other text,
                ' for example "5", also gives 00 and so means "All".
                Select Case data
                    Case "All"
                        command = "00 3F 02 00 00"
                    Case "1"
                        command = "00 3F 02 00 01"
                    Case "2"
                        command = "00 3F 02 00 02"
                    Case "3"
                        command = "00 3F 02 00 03"
                    Case "4"
                        command = "00 3F 02 00 04"
                    Case Else
                        command = "00 3F 02 00 00"
                End Select

            ' Toggle under byte C9. Any text other than "On" gives 00.
            Case "Constant Brightness"
                Select Case data
                    Case "Off"
                        command = "00 C9 02 00 00"
                    Case "On"
                        command = "00 C9 02 00 01"
                    Case Else
                        command = "00 C9 02 00 00"
                End Select

            ' Two positions under byte A6. Unmatched text gives 00, the same as "Bottom Left".
            Case "Menu Position"
                Select Case data
                    Case "Bottom Left"
                        command = "00 A6 02 00 00"
                    Case "Center"
                        command = "00 A6 02 00 01"
                    Case Else
                        command = "00 A6 02 00 00"
                End Select

            ' On/off under byte A7. Unmatched text gives 00, the same as "Off".
            Case "High Altitude Mode"
                Select Case data
                    Case "On"
                        command = "00 A7 02 00 01"
                    Case "Off"
                        command = "00 A7 02 00 00"
                    Case Else
                        command = "00 A7 02 00 00"
                End Select

            ' On/off under byte AE, with the same fallback to 00.
            Case "Lens Control"
                Select Case data
                    Case "On"
                        command = "00 AE 02 00 01"
                    Case "Off"
                        command = "00 AE 02 00 00"
                    Case Else
                        command = "00 AE 02 00 00"
                End Select

            Case "IR Receiver"
                Select Case data
                    ' This label uses a full-width ampersand character, so a plain "&" in data
                    ' will not match. The call still yields 00 through Case Else, which happens to
                    ' be the same code.
                    Case "Front ＆ Rear"
                        command = "00 AF 02 00 00"
                    Case "Front"
                        command = "00 AF 02 00 01"
                    Case "Rear" 'UserGuide name = Top
                        command = "00 AF 02 00 02"
                    Case Else
                        command = "00 AF 02 00 00" 'IR1=front and rear, IR2=rear
                End Select

            ' The two HDMI signal-format settings use bytes CA and CB. Standard is 00 and Enhanced
            ' is 01 for each.
            Case "Signal Format HDMI 1" '---GTZ280/380 VW695ES GT1080SS---
                Select Case data
                    Case "Standard Format"
                        command = "00 CA 02 00 00"
                    Case "Enhanced Format"
                        command = "00 CA 02 00 01"
                    Case Else
                        command = "00 CA 02 00 00"
                End Select

            Case "Signal Format HDMI 2"
                Select Case data
                    Case "Standard Format"
                        command = "00 CB 02 00 00"
                    Case "Enhanced Format"
                        command = "00 CB 02 00 01"
                    Case Else
                        command = "00 CB 02 00 00"
                End Select

            ' Three states: "Off" 00, "On" 01 and "All Off" 02. Unmatched text gives 00.
            Case "Status"
                Select Case data
                    Case "Off"
                        command = "00 A4 02 00 00"
                    Case "On"
                        command = "00 A4 02 00 01"
                    Case "All Off"
                        command = "00 A4 02 00 02"
                    Case Else
                        command = "00 A4 02 00 00"
                End Select

            ' On/off under byte CF. Unmatched text gives 00.
            Case "Periodic LD Calibration"
                Select Case data
                    Case "Off"
                        command = "00 CF 02 00 00"
                    Case "On"
                        command = "00 CF 02 00 01"
                    Case Else
                        command = "00 CF 02 00 00"
                End Select


            ' "Standby" maps to 02, and no label produces 01. "Off" and unmatched text give 00.
            Case "Power Saving"
                Select Case data
                    Case "Standby"
                        command = "00 AA 02 00 02"
                    Case "Off"
                        command = "00 AA 02 00 00"
                    Case Else
                        command = "00 AA 02 00 00"
                End Select

            ' Infrared and Dimming Filter use bytes 0B and 0D around the numeric "IR Output" at
            ' 0C. Each toggle sends 01 only for the exact text "On".
            Case "Infrared"
                Select Case data
                    Case "On"
                        command = "00 0B 02 00 01"
                    Case "Off"
                        command = "00 0B 02 00 00"
                    Case Else
                        command = "00 0B 02 00 00"
                End Select

            Case "Dimming Filter"
                Select Case data
                    Case "On"
                        command = "00 0D 02 00 01"
                    Case "Off"
                        command = "00 0D 02 00 00"
                    Case Else
                        command = "00 0D 02 00 00"
                End Select

            ' Numeric setting under byte 0C, with data appended unchanged.
            Case "IR Output" 'VW515
                command = "00 0C 02 " & data

            ' Fallback for any unrecognised or Nothing item. It still returns a complete string,
            ' with this fixed body behind the header, rather than Nothing.
            Case Else
                command = "00 02 02 00 ff"
        End Select

        ' Every result, the fallback included, gets the same seven-pair header. A table entry
        ' therefore comes out as twelve pairs. For example, "Picture Muting" with "On" returns "02
        ' 0a 53 4f 4e 59 00 00 30 02 00 01".
        command = "02 0a 53 4f 4e 59 00 " & command
        ' Returns text only; converting these hex pairs to bytes and transmitting them is left to
        ' the caller.
        Return command
    End Function


End Class
