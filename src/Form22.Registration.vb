' Sets up and drives a per-colour grid of adjustment values (W, R, G, B), each held as a
' horizontal (H_) and a vertical (V_) table, and sends them as SDCP frames through
' Form1.SDCPsendPJ. Load fixes the model limits, derives the drawing area inside PictureBox2 from
' paint_limit, and lays out evenly spaced point arrays from it. It then zeroes the value tables,
' mirrors them into DataGridView1 to 4 and sends fixed setup frames. For transmission,
' regi_transmit_func turns one cell into a two-digit hex byte. The zone senders build a frame
' body, call SDCP_Check_Sum_simplicity_variable, and then read the shared SDCP_chech_sum. Each
' sender first calls SET_Adjust_COLOR, so the colour-select frame always goes out before the data
' frame.
Partial Class Form22
    Inherits System.Windows.Forms.Form

    Private Sub Form22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Model_Information_GTL()
        ' The usable width is the box width minus a margin of paint_limit/4096 of the width on
        ' each side. For example, with a width of 800 and a paint_limit of 512, the margin is
        ' CInt(0.125 * 800) = 100, so XSize = 800 - 200 = 600.
        XSize = PictureBox2.Width - 2 * CInt(paint_limit / 4096 * PictureBox2.Width)
        YSize = PictureBox2.Height - 2 * CInt(paint_limit / 4096 * PictureBox2.Height)
        ' The bias is the same margin, so the grid sits centred in the box. With the same numbers
        ' it is 100.
        Init_Bias_x = CInt(paint_limit / 4096 * PictureBox2.Width)
        Init_Bias_y = CInt(paint_limit / 4096 * PictureBox2.Height)
        ' This must run after XSize, YSize and both biases are set, because every grid coordinate
        ' is computed from them.
        Call New_Load_Command()
        Call New_DataGrid()
        Call comboBoxText_func("Horizontal")
        realTimeFlag = False
        ' The grids are filled by Rows.Add in New_DataGrid. With the blank new-row line switched
        ' off, each grid keeps exactly Point_num_y + 1 data rows.
        DataGridView1.AllowUserToAddRows = False
        DataGridView2.AllowUserToAddRows = False
        DataGridView3.AllowUserToAddRows = False
        DataGridView4.AllowUserToAddRows = False
        Call Real_Time_check_Flag(True)
        ' The menu click handler is called directly here, reusing the Load event's sender and
        ' arguments.
        Call ONToolStripMenuItem_Click(sender, e)
        ' Model_Information_GTL has just set W_form_bool to True, so both setup senders below do
        ' transmit during load.
        Call SET_GREEN_COLOR_ENABLE(W_form_bool)
        Call SET_Adjust_Item(W_form_bool)


    End Sub

    ''' <summary>
    ''' Sends the two fixed frames, in order, only when flag is True. When flag is False it does
    ''' nothing.
    ''' </summary>
    Private Sub SET_GREEN_COLOR_ENABLE(ByVal flag As Boolean)
        If flag = True Then
            Dim str_POS As String = "70 00"
            Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & str_POS & " 17 A5 01 00 01 00 01 03 00 01 00 01 01 00 80 06 00 04 00 05 01 01 84 5A")
            Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & str_POS & " 18 A5 01 00 01 00 01 03 00 01 00 01 80 00 80 07 00 05 01 70 02 00 01 72 5A")
        End If
    End Sub

    ''' <summary>
    ''' Picks one of four fixed frames by matching color against C_Red, C_Blue, C_Green or C_White.
    ''' Any other colour string, or a False flag, sends nothing.
    ''' </summary>
    Private Sub SET_Adjust_COLOR(ByVal flag As Boolean, ByVal color As String)
        If flag = True Then
            Dim str_POS As String = "70 00"
            If color = C_Red Then
                Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & str_POS & " 18 A5 01 00 01 00 01 03 00 01 00 01 80 00 80 07 00 05 00 30 02 00 00 32 5A")
            ElseIf color = C_Blue Then
                Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & str_POS & " 18 A5 01 00 01 00 01 03 00 01 00 01 80 00 80 07 00 05 00 30 02 00 01 33 5A")
            ElseIf color = C_Green Then
                Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & str_POS & " 18 A5 01 00 01 00 01 03 00 01 00 01 80 00 80 07 00 05 00 30 02 00 02 30 5A")
            ElseIf color = C_White Then
                Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & str_POS & " 18 A5 01 00 01 00 01 03 00 01 00 01 80 00 80 07 00 05 00 30 02 00 03 31 5A")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends one fixed frame when flag is True, and nothing otherwise.
    ''' </summary>
    Private Sub SET_Adjust_Item(ByVal flag As Boolean)
        If flag = True Then
            Dim str_POS As String = "70 00"
            Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & str_POS & " 18 A5 01 00 01 00 01 03 00 01 00 01 80 00 80 07 00 05 00 2F 02 00 00 2D 5A")
        End If
    End Sub

    ''' <summary>
    ''' Enables or shows the listed controls together. Label13 and CheckBox5 take the opposite
    ''' visibility, so exactly one of the two sets is visible at a time.
    ''' </summary>
    Private Sub White_Component(ByVal flag As Boolean)
        ComboBox3.Enabled = flag
        CheckBox2.Enabled = flag
        Button14.Enabled = flag
        Button3.Enabled = flag
        Button2.Enabled = flag
        Button10.Enabled = flag
        PictureBox1.Visible = flag
        DataGridView1.Enabled = flag
        Label13.Visible = Not (flag)
        CheckBox5.Visible = Not (flag)
    End Sub

    ''' <summary>
    ''' All four bars share one visibility and one value. Setting Value outside a bar's Minimum to
    ''' Maximum range raises ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub progressbar(ByVal value As Integer, ByVal flag As Boolean)
        ProgressBar1.Visible = flag
        ProgressBar2.Visible = flag
        ProgressBar3.Visible = flag
        ProgressBar4.Visible = flag
        ProgressBar1.Value = value
        ProgressBar2.Value = value
        ProgressBar3.Value = value
        ProgressBar4.Value = value
    End Sub


    Private Sub comboBoxText_func(ByVal str As String)
        ComboBox2.Text = str
        ComboBox3.Text = str
        ComboBox4.Text = str
        ComboBox5.Text = str
    End Sub

    Private Sub rgbw_flag_func(ByVal flag As Boolean)
        W_flag = flag
        R_flag = flag
        G_flag = flag
        B_flag = flag
    End Sub

    ''' <summary>
    ''' Chooses the limits from Form1.PhoenixType(). False gives ±30 on both axes with the
    ''' White_Component group on. True gives ±70 horizontally and ±50 vertically with the group off.
    ''' Load calls Model_Information_GTL instead.
    ''' </summary>
    Private Sub Model_Information()
        If Form1.PhoenixType() = False Then
            X_limit_right = 30
            Y_limit_up = 30
            X_limit_left = -30
            Y_limit_down = -30
            White_Component(True)
            W_form_bool = True
        Else
            X_limit_right = 70
            Y_limit_up = 50
            X_limit_left = -70
            Y_limit_down = -50
            White_Component(False)
            W_form_bool = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the same settings as the False branch of Model_Information, without querying the
    ''' model.
    ''' </summary>
    Private Sub Model_Information_GTL()
        X_limit_right = 30
        Y_limit_up = 30
        X_limit_left = -30
        Y_limit_down = -30
        White_Component(True)
        W_form_bool = True
    End Sub

    Private Sub New_Load_Command()
        'from the left to the right
        For i As Integer = 0 To Point_num_x
            ' Each point is CInt(XSize / Point_num_x * i) plus the bias. With XSize 600,
            ' Point_num_x 16 and bias 100, i = 1 gives CInt(37.5) = 38 (CInt rounds halves to
            ' even) + 100 = 138, and i = 16 gives 700. If Point_num_x is 0, then 0/0 is NaN and
            ' CInt throws OverflowException.
            X_Regi_R(i) = CInt(XSize / Point_num_x * i) + Init_Bias_x
            X_Regi_G(i) = CInt(XSize / Point_num_x * i) + Init_Bias_x
            X_Regi_B(i) = CInt(XSize / Point_num_x * i) + Init_Bias_x
            X_Regi_W(i) = CInt(XSize / Point_num_x * i) + Init_Bias_x
        Next
        'from the up to the down
        For j As Integer = 0 To Point_num_y
            Y_Regi_R(j) = CInt(YSize / Point_num_y * j) + Init_Bias_y
            Y_Regi_G(j) = CInt(YSize / Point_num_y * j) + Init_Bias_y
            Y_Regi_B(j) = CInt(YSize / Point_num_y * j) + Init_Bias_y
            Y_Regi_W(j) = CInt(YSize / Point_num_y * j) + Init_Bias_y
        Next
        ' The 2-D arrays repeat the same spacing for every cell. Every point in a column therefore
        ' shares one x, and every point in a row shares one y, identically for all four colours.
        For j As Integer = 0 To Point_num_y
            For i As Integer = 0 To Point_num_x
                XY_X_Regi_R(i, j) = CInt(XSize / Point_num_x * i) + Init_Bias_x
                XY_Y_Regi_R(i, j) = CInt(YSize / Point_num_y * j) + Init_Bias_y
                XY_X_Regi_G(i, j) = CInt(XSize / Point_num_x * i) + Init_Bias_x
                XY_Y_Regi_G(i, j) = CInt(YSize / Point_num_y * j) + Init_Bias_y
                XY_X_Regi_B(i, j) = CInt(XSize / Point_num_x * i) + Init_Bias_x
                XY_Y_Regi_B(i, j) = CInt(YSize / Point_num_y * j) + Init_Bias_y
                XY_X_Regi_W(i, j) = CInt(XSize / Point_num_x * i) + Init_Bias_x
                XY_Y_Regi_W(i, j) = CInt(YSize / Point_num_y * j) + Init_Bias_y
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds a 17-point polyline into the shared Graphic_Regi field. The x values come from
    ''' X_Regi(0..16) and the y values from column i of XY_Y_Regi. Both arrays need at least 17
    ''' entries in their first dimension.
    ''' </summary>
    Private Sub Regi_Paint_Y(ByVal i As Integer, ByVal X_Regi As Integer(), ByVal XY_Y_Regi As Integer(,))
        Graphic_Regi = New System.Drawing.Point() {New System.Drawing.Point(X_Regi(0), XY_Y_Regi(0, i)), New System.Drawing.Point(X_Regi(1), XY_Y_Regi(1, i)), _
                                                New System.Drawing.Point(X_Regi(2), XY_Y_Regi(2, i)), New System.Drawing.Point(X_Regi(3), XY_Y_Regi(3, i)), _
                                                New System.Drawing.Point(X_Regi(4), XY_Y_Regi(4, i)), New System.Drawing.Point(X_Regi(5), XY_Y_Regi(5, i)), _
                                                New System.Drawing.Point(X_Regi(6), XY_Y_Regi(6, i)), New System.Drawing.Point(X_Regi(7), XY_Y_Regi(7, i)), _
                                                New System.Drawing.Point(X_Regi(8), XY_Y_Regi(8, i)), New System.Drawing.Point(X_Regi(9), XY_Y_Regi(9, i)), _
                                                New System.Drawing.Point(X_Regi(10), XY_Y_Regi(10, i)), New System.Drawing.Point(X_Regi(11), XY_Y_Regi(11, i)), _
                                                New System.Drawing.Point(X_Regi(12), XY_Y_Regi(12, i)), New System.Drawing.Point(X_Regi(13), XY_Y_Regi(13, i)), _
                                                New System.Drawing.Point(X_Regi(14), XY_Y_Regi(14, i)), New System.Drawing.Point(X_Regi(15), XY_Y_Regi(15, i)), _
                                                New System.Drawing.Point(X_Regi(16), XY_Y_Regi(16, i))}
    End Sub
    ''' <summary>
    ''' Builds a 9-point polyline into Graphic_Regi. It uses row i of XY_X_Regi for x and
    ''' Y_Regi(0..8) for y, so indexes 0 to 8 must exist.
    ''' </summary>
    Private Sub Regi_Paint_X(ByVal i As Integer, ByVal Y_Regi As Integer(), ByVal XY_X_Regi As Integer(,))
        Graphic_Regi = New System.Drawing.Point() {New System.Drawing.Point(XY_X_Regi(i, 0), Y_Regi(0)), New System.Drawing.Point(XY_X_Regi(i, 1), Y_Regi(1)), _
                                                New System.Drawing.Point(XY_X_Regi(i, 2), Y_Regi(2)), New System.Drawing.Point(XY_X_Regi(i, 3), Y_Regi(3)), _
                                                New System.Drawing.Point(XY_X_Regi(i, 4), Y_Regi(4)), New System.Drawing.Point(XY_X_Regi(i, 5), Y_Regi(5)), _
                                                New System.Drawing.Point(XY_X_Regi(i, 6), Y_Regi(6)), New System.Drawing.Point(XY_X_Regi(i, 7), Y_Regi(7)), _
                                                New System.Drawing.Point(XY_X_Regi(i, 8), Y_Regi(8))}
    End Sub

    ''' <summary>
    ''' Zeroes both the H and V tables for all four colours, then appends Point_num_y + 1 rows to
    ''' each grid. Because Rows.Add appends, calling this a second time would double the rows.
    ''' </summary>
    Private Sub New_DataGrid()
        For j As Integer = 0 To Point_num_y
            For i As Integer = 0 To Point_num_x
                H_Grid_Regi_W(i, j) = 0
                H_Grid_Regi_R(i, j) = 0
                H_Grid_Regi_G(i, j) = 0
                H_Grid_Regi_B(i, j) = 0
                V_Grid_Regi_W(i, j) = 0
                V_Grid_Regi_R(i, j) = 0
                V_Grid_Regi_G(i, j) = 0
                V_Grid_Regi_B(i, j) = 0
            Next
        Next
        For y As Integer = 0 To Point_num_y
            DataGridView1.Rows.Add()
            DataGridView2.Rows.Add()
            DataGridView3.Rows.Add()
            DataGridView4.Rows.Add()
        Next
        For y As Integer = 0 To Point_num_y
            ' The row headers are 1-based, while the array rows stay 0-based.
            DataGridView1.Rows(y).HeaderCell.Value = (y + 1).ToString()
            DataGridView2.Rows(y).HeaderCell.Value = (y + 1).ToString()
            DataGridView3.Rows(y).HeaderCell.Value = (y + 1).ToString()
            DataGridView4.Rows(y).HeaderCell.Value = (y + 1).ToString()
        Next

        ' The DataGridView indexer is (column, row), so x selects the column. Each grid therefore
        ' needs at least Point_num_x + 1 columns. R_HV_DICT decides whether the H or the V tables
        ' are displayed.
        For y As Integer = 0 To Point_num_y
            For x As Integer = 0 To Point_num_x
                If R_HV_DICT = H_Shift Then
                    DataGridView1(x, y).Value = H_Grid_Regi_W(x, y)
                    DataGridView2(x, y).Value = H_Grid_Regi_R(x, y)
                    DataGridView3(x, y).Value = H_Grid_Regi_G(x, y)
                    DataGridView4(x, y).Value = H_Grid_Regi_B(x, y)
                Else
                    DataGridView1(x, y).Value = V_Grid_Regi_W(x, y)
                    DataGridView2(x, y).Value = V_Grid_Regi_R(x, y)
                    DataGridView3(x, y).Value = V_Grid_Regi_G(x, y)
                    DataGridView4(x, y).Value = V_Grid_Regi_B(x, y)
                End If
            Next
        Next
        Call rgbw_flag_func(True)
    End Sub

    ''' <summary>
    ''' Returns two hex characters for the low byte of DecV. For DecV &gt;= 0 it takes the
    ''' characters at positions 3 and 4 of Form6.DecToHex's result. A negative value is first
    ''' written as eight lowercase two's-complement digits: -3 becomes "fffffffd", and Substring(6,
    ''' 2) gives "fd". Any exception is swallowed and the result is "".
    ''' </summary>
    Private Function DecToHex_complement(ByVal DecV As Integer) As String
        Dim return_msg As String = ""
        Dim return_msg_temp1 As String
        Try
            If DecV >= 0 Then
                Dim msg_temp As String = Form6.DecToHex(CStr(DecV))
                return_msg_temp1 = msg_temp.Substring(3, 2)
            Else
                Dim msg_temp As String = Convert.ToString(DecV, 16)
                return_msg_temp1 = msg_temp.Substring(6, 2)
            End If
            If return_msg_temp1.Length = 1 Then
                return_msg = "0" & return_msg_temp1
            ElseIf return_msg_temp1.Length = 2 Then
                return_msg = return_msg_temp1
            End If
        Catch ex As Exception

        End Try
        Return return_msg
    End Function

    ''' <summary>
    ''' Converts one cell, POS_H being the column and POS_V the row, into "hh " with a trailing
    ''' space. A colour outside the four constants yields "". While W_form_bool is True, each call
    ''' also resends the colour-select frame.
    ''' </summary>
    Private Function regi_transmit_func(ByVal Grid_Regi_W As Integer(,), ByVal Grid_Regi_R As Integer(,), ByVal Grid_Regi_G As Integer(,), ByVal Grid_Regi_B As Integer(,),
                                        ByVal color As String, ByVal POS_H As Integer, ByVal POS_V As Integer) As String
        Call SET_Adjust_COLOR(W_form_bool, color)
        Dim substr2 As String
        Select Case color
            Case C_White
                substr2 = DecToHex_complement(Grid_Regi_W(POS_H, POS_V)) & " "
            Case C_Red
                substr2 = DecToHex_complement(Grid_Regi_R(POS_H, POS_V)) & " "
            Case C_Green
                substr2 = DecToHex_complement(Grid_Regi_G(POS_H, POS_V)) & " "
            Case C_Blue
                substr2 = DecToHex_complement(Grid_Regi_B(POS_H, POS_V)) & " "
            Case Else
                substr2 = ""
        End Select
        Return substr2
    End Function
    '''' ============================================
    '''' =       SDCP - Regi Transmit Zone          =
    '''' ============================================
    Private Sub SDCP_Regi_Transmit_ZONE(ByVal color As String, ByVal SHIFT_ZONE As String, ByVal HV_DICT As String)
        ' Walks the table row by row and column by column. A 2x2 grid is emitted in the order
        ' (0,0), (1,0), (0,1), (1,1), and each cell adds "hh ".
        Dim MSG As String = ""
        Call SET_Adjust_COLOR(W_form_bool, color)
        Dim SDCP_MSG As String
        For i As Integer = 0 To Point_num_y
            For ii As Integer = 0 To Point_num_x
                If (HV_DICT = H_Shift) Then
                    MSG = MSG & regi_transmit_func(H_Grid_Regi_W, H_Grid_Regi_R, H_Grid_Regi_G, H_Grid_Regi_B, color, ii, i)
                Else : MSG = MSG & regi_transmit_func(V_Grid_Regi_W, V_Grid_Regi_R, V_Grid_Regi_G, V_Grid_Regi_B, color, ii, i)
                End If
            Next ii
        Next i
        ' MSG already ends with a space, which is why the checksum can be appended directly after
        ' SDCP_MSG on the next send.
        SDCP_MSG = ZONE_Message & " " & CATEGORY & " " & SET_TYPE & " " & ZONE_COM_DATA_SIZE & " " & SHIFT_ZONE & " " & color & " " & HV_DICT & " 01 01 " & PA_DATA_SIZE & " " & MSG
        ' The checksum routine is given only SDCP_MSG and fills SDCP_chech_sum. It must run before
        ' the send below reads that field.
        Call SDCP_Check_Sum_simplicity_variable(SDCP_MSG)
        Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Item_No_1 & " " & ZONE_Message & " AB " & SDCP_MSG & SDCP_chech_sum & " BA")
    End Sub

    '''' ============================================
    '''' =       SDCP - RT_Regi Transmit Zone       =
    '''' ============================================
    Private Sub SDCP_Real_Time_Regi_Transmit_ZONE(ByVal color As String, ByVal SHIFT_ZONE As String, ByVal HV_DICT As String)
        ' Sends a single cell. Its value is read at the form fields POS_H and POS_V, while the
        ' frame's position bytes come from str_POS_H and str_POS_V.
        Call SET_Adjust_COLOR(W_form_bool, color)
        Dim MSG As String
        If (HV_DICT = H_Shift) Then
            MSG = regi_transmit_func(H_Grid_Regi_W, H_Grid_Regi_R, H_Grid_Regi_G, H_Grid_Regi_B, color, POS_H, POS_V)
        Else : MSG = regi_transmit_func(V_Grid_Regi_W, V_Grid_Regi_R, V_Grid_Regi_G, V_Grid_Regi_B, color, POS_H, POS_V)
        End If
        Dim SDCP_MSG As String = RT_ZONE_Message & " " & CATEGORY & " " & SET_TYPE & " " & RT_ZONE_COM_DATA_SIZE & " " & SHIFT_ZONE & " " & color & " " & HV_DICT & " " & str_POS_H & " " & str_POS_V & " " & RT_PA_DATA_SIZE & " " & MSG
        ' As in the zone sender, this must precede the send so that SDCP_chech_sum matches this
        ' frame.
        Call SDCP_Check_Sum_simplicity_variable(SDCP_MSG)
        Call Form1.SDCPsendPJ(SDCP_H_C & " 00 " & Item_No_1 & " " & RT_ZONE_Message & " AB " & SDCP_MSG & SDCP_chech_sum & " BA")
    End Sub

End Class
