<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form22
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as Nothing; nothing in this file assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so Handles clauses can bind to it. Assigning a new
    ''' object to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The four tabs repeat one layout: a progress bar, labels, buttons, check boxes, a combo box,
    ''' a 17-column grid and a picture box. Control numbers do not follow tab order, so check which
    ''' instance belongs to which colour before editing.
    ''' </summary>
    Friend WithEvents Red As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A ProgressBar's Value must stay between its Minimum and Maximum, which are 0 and 100 unless
    ''' changed, and a value outside that range throws ArgumentOutOfRangeException. When showing a
    ''' fraction of work done, scale and clamp it first: for example, 3 of 4 steps gives 3 * 100 \ 4
    ''' = 75.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' Labels 14 to 17 are each declared right after one of the four progress bars: 14 for Red, 15
    ''' for Green, 16 for Blue and 17 for White. Unlike the other labels, their numbers follow tab
    ''' order.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' By declaration group, Red's buttons are 1, 4, 5 and 6, Green's are 17, 8, 9 and 15, Blue's
    ''' are 19, 11, 12 and 16, and White's are 10, 2, 3 and 14. The matching button on another tab
    ''' cannot be found from the number alone.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Checked starts False. If ThreeState is turned on, Checked also reports True for the
    ''' Indeterminate state, so read CheckState when the three states must be told apart.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' While no entry is chosen, SelectedIndex is -1 and SelectedItem is Nothing, so check for that
    ''' before using the selection as an index. The combo boxes run Red 2, Green 4, Blue 5 and White
    ''' 3.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Red's grid is DataGridView2, with columns 1 to 17. Green uses DataGridView3 (columns 18 to
    ''' 34), Blue uses DataGridView4 (35 to 51), and White uses DataGridView1 (52 to 68). Each grid
    ''' therefore has 17 columns.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Each cell in these text box columns holds an Object. A cell that was never filled has a
    ''' Value of Nothing, and calling ToString on it throws NullReferenceException, so test for
    ''' Nothing before converting.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Within DataGridView2 a column's position is its index, from 0 to 16. If the columns are
    ''' added in numeric order, column n of this tab sits at index n - 1, so
    ''' DataGridViewTextBoxColumn17 is index 16.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The picture boxes follow the grid numbering rather than tab order: PictureBox2 is Red, 3 is
    ''' Green, 4 is Blue and 1 is White.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Green has one more check box (CheckBox5) and one more label than the other tabs. Code that
    ''' loops over the tabs as if they were identical must allow for this.
    ''' </summary>
    Friend WithEvents Green As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox5 is declared before Green's other check box, CheckBox3. Neither declaration order
    ''' nor number pairs Green's check boxes with the single check box on each of the other tabs.
    ''' </summary>
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    ''' <summary>
    ''' When AllowUserToAddRows is True, which is the DataGridView default, Rows.Count includes the
    ''' blank entry row at the bottom, so a grid showing 5 filled rows reports 6. Loops that read
    ''' data should skip any row whose IsNewRow is True, on this grid and on the other three.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Setting Image on a PictureBox does not dispose the image it replaces. Code that loads a new
    ''' bitmap more than once should dispose the old one after swapping it out.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Blue's set matches Red's one for one: a progress bar, four labels, four buttons, one check
    ''' box, one combo box, one grid and one picture box.
    ''' </summary>
    Friend WithEvents Blue As System.Windows.Forms.TabPage
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    ''' <summary>
    ''' DataGridView4 holds columns 35 to 51. If they are added in numeric order, column n sits at
    ''' index n - 35, so DataGridViewTextBoxColumn40 is index 5, the same position as
    ''' DataGridViewTextBoxColumn6 in Red's grid.
    ''' </summary>
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' White's fields are declared in a different order, with Button2, Label5 and Button3 placed
    ''' between its check box and its combo box, yet its set of controls is the same as Red's and
    ''' Blue's.
    ''' </summary>
    Friend WithEvents White As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The progress bars are the one control set numbered in tab order, 1 to 4 for Red, Green, Blue
    ''' and White.
    ''' </summary>
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    ''' <summary>
    ''' Although numbered 1, this grid belongs to the last tab. Code that walks DataGridView1 to
    ''' DataGridView4 in number order therefore visits White, Red, Green and Blue, in that order.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Items placed under another menu item live in that item's DropDownItems collection, not in
    ''' MenuStrip1.Items. A search for an item by name must walk each level.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenRegiFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveRegiFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelAlignmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ON and OFF are two separate items. A ToolStripMenuItem toggles its own Checked mark on click
    ''' only when CheckOnClick is True; otherwise any mark showing which one is active must be set
    ''' in code, and setting one does not clear the other.
    ''' </summary>
    Friend WithEvents ONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' This is the only Public field in the class, so code outside the form can read and overwrite
    ''' it.
    ''' </summary>
    Public SDCP_chech_sum As String
    ''' <summary>
    ''' Both bias fields are Integer and hold 0 until assigned, so reading them before any
    ''' assignment gives 0 on each axis.
    ''' </summary>
    Private Init_Bias_x As Integer
    Private Init_Bias_y As Integer
    ''' <summary>
    ''' This holds Point values, which are structures. Allocating the array fills it with
    ''' Point.Empty (0, 0) rather than Nothing.
    ''' </summary>
    Private Graphic_Regi() As Point
    ''' <summary>
    ''' Because Graphic_Regi is declared without bounds, it stays Nothing until allocated, and
    ''' indexing it earlier throws NullReferenceException. ReDim Graphic_Regi(n) makes n + 1 points;
    ''' for example, n = 9 gives indices 0 to 9. XSize and YSize start at 0, like the other Integer
    ''' fields.
    ''' </summary>
    Private XSize As Integer
    Private YSize As Integer
    Private realTimeFlag As Boolean
End Class
