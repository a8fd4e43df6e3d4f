' Form state for a tuning tool: fixed command values stored as hex byte text, position and color
' selectors, per-color flags, and one-dimensional and 17 by 9 integer tables for the R, G, B and W
' channels. Plain fields, a constructor that builds the designer controls, and a Dispose override
' make up this part.
Partial Public Class Form22
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項

    '各類指令相關之參數，依照調校程式所定義的為主.
    ' 目前調校程式SDCP(set)-> SDCP h c 70 ff 本地端參數
    Private SDCP_H_C As String = "02 0a 53 4f 4e 59"
    ''' <summary>
    ''' Like the values around it, this is kept as space-separated two-digit hex text, not as a
    ''' number.
    ''' </summary>
    Private Item_No_1 As String = "70"
    Private CATEGORY As String = "92"
    Private ZONE_Message As String = "00 A8"
    Private ZONE_COM_DATA_SIZE As String = "00 9F"
    Private PA_DATA_SIZE As String = "99"

    '調教程式特有
    Private RT_ZONE_Message As String = "00 10"
    Private RT_ZONE_COM_DATA_SIZE As String = "00 07"
    Private RT_PA_DATA_SIZE As String = "01"

    '目前調校程式GET(get)-> GET h c 70 ff 本地端參數
    Private GET_ZONE_Message As String = "00 0F"
    Private GET_ZONE_COM_DATA_SIZE As String = "00 06"

    'Local_command 位置參數
    Private C_Red As String = "00"
    Private C_Green As String = "01"
    Private C_Blue As String = "02"
    Private C_White As String = "03"
    ''' <summary>
    ''' H_Shift and V_Shift reuse the codes "00" and "01" that C_Red and C_Green also use.
    ''' </summary>
    Private H_Shift As String = "00"
    Private V_Shift As String = "01"


    'Local_command 辭典
    Private R_HV_DICT As String = "00"
    Private G_HV_DICT As String = "00"
    Private B_HV_DICT As String = "00"
    Private W_HV_DICT As String = "00"

    'Local_command Detail
    Private str_POS_H As String = "01"
    Private str_POS_V As String = "01"
    ''' <summary>
    ''' The position is held both as text (str_POS_H, str_POS_V) and as an integer, and both start
    ''' at 1.
    ''' </summary>
    Private POS_H As Integer = 1
    Private POS_V As Integer = 1

    Private SET_TYPE As String = "00"
    Private GET_TYPE As String = "01"

    Private R_flag As Boolean = False
    Private G_flag As Boolean = False
    Private B_flag As Boolean = False
    Private W_flag As Boolean = False

    Private W_form_bool As Boolean = False

    '量測參數
    Private Point_num_x As Integer = 16
    Private Point_num_y As Integer = 8
    Private table_num As Integer = 7

    ''' <summary>
    ''' VB array bounds give the upper index, so each of these has 17 elements (0 to 16). That is
    ''' one more than Point_num_x.
    ''' </summary>
    Private X_Regi_R(16) As Integer
    Private Y_Regi_R(8) As Integer

    Private X_Regi_G(16) As Integer
    Private Y_Regi_G(8) As Integer

    Private X_Regi_B(16) As Integer
    Private Y_Regi_B(8) As Integer


    Private X_Regi_W(16) As Integer
    Private Y_Regi_W(8) As Integer

    '設定XY
    Private XY_X_Regi_R(16, 8) As Integer
    Private XY_Y_Regi_R(16, 8) As Integer

    Private XY_X_Regi_G(16, 8) As Integer
    Private XY_Y_Regi_G(16, 8) As Integer

    Private XY_X_Regi_B(16, 8) As Integer
    Private XY_Y_Regi_B(16, 8) As Integer

    Private XY_X_Regi_W(16, 8) As Integer
    Private XY_Y_Regi_W(16, 8) As Integer

    '設定格柵
    Private H_Grid_Regi_W(16, 8) As Integer
    Private H_Grid_Regi_R(16, 8) As Integer
    Private H_Grid_Regi_G(16, 8) As Integer
    Private H_Grid_Regi_B(16, 8) As Integer

    Private V_Grid_Regi_W(16, 8) As Integer
    Private V_Grid_Regi_R(16, 8) As Integer
    Private V_Grid_Regi_G(16, 8) As Integer
    Private V_Grid_Regi_B(16, 8) As Integer

    ''' <summary>
    ''' The limits are symmetric, ±70 horizontally and ±50 vertically. paint_limit matches the
    ''' right-hand limit of 70.
    ''' </summary>
    Private X_limit_right As Integer = 70
    Private Y_limit_up As Integer = 50

    Private X_limit_left As Integer = -70
    Private Y_limit_down As Integer = -50
    Private paint_limit As Integer = 70
    '顯示
    Private RGB_mode As Boolean = False

    Private GET_EN As Boolean = False
    Private str_GET_EN As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
