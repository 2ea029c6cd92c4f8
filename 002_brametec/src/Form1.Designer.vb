<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Shared sharedText As String
    Private flag1 As Boolean
    Private flag2 As Boolean
    Private flag3 As Boolean
    Private flag4 As Boolean
    Private flag5 As Boolean
    Private flag6 As Boolean
    Private flag7 As Boolean
    Private text1 As String
    Private text2 As String
    Private text3 As String
    Private count1 As Integer
    Private text4 As String
    Private count2 As Integer
    Private paperInfo As ClassPaP
    Private items As String()
    Private text5 As String

    Public Declare Function GetTickCount Lib "kernel32" () As Long
    Private Declare Sub Sleep Lib "kernel32" (ByVal milliseconds As Long)
    Private Declare Function GetDesktopWindow Lib "user32" () As Integer
    Private Declare Function GetWindow Lib "user32" (ByVal hwnd As Integer, ByVal command As Integer) As Integer
    Private Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hwnd As Integer, ByVal text As String, ByVal maxCount As Integer) As Integer
    Private Declare Function CloseWindow Lib "user32" (ByVal hwnd As Long) As Long
    Private Declare Function GetWindowTextLength Lib "user32" Alias "GetWindowTextLengthA" (ByVal hwnd As IntPtr) As Integer
    Public Declare Function GetForegroundWindow Lib "user32" () As Integer

    Public Sub New()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents regzhuce As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 访问我们ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents onepdf As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxMedia As System.Windows.Forms.ComboBox
    Friend WithEvents bili As System.Windows.Forms.RadioButton
    Friend WithEvents autofit As System.Windows.Forms.RadioButton
    Friend WithEvents onemulu As System.Windows.Forms.RadioButton
    Friend WithEvents cadmulu As System.Windows.Forms.RadioButton
    Friend WithEvents bujuone As System.Windows.Forms.RadioButton
    Friend WithEvents moxingone As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents pdfsave As System.Windows.Forms.TextBox
    Friend WithEvents pdfcount As System.Windows.Forms.TextBox
    Friend WithEvents Folderselect As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents tkleixingqq As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents zhiding As System.Windows.Forms.RadioButton
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents tklayerqq As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents fenshu As System.Windows.Forms.ComboBox
    Friend WithEvents layerlock1 As System.Windows.Forms.CheckBox
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 在线订购ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tklayerquan As System.Windows.Forms.ListBox
    Friend WithEvents outpdf As System.Windows.Forms.TextBox
    Friend WithEvents querenyeshu As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents filenotopen As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents zongheng As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ServiceController1 As System.ServiceProcess.ServiceController
    Friend WithEvents yulanchoose As System.Windows.Forms.CheckBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents EeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents endd As System.Windows.Forms.TextBox
    Friend WithEvents beginn As System.Windows.Forms.TextBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents dangqianw As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Clear As System.Windows.Forms.Button
    Friend WithEvents SelectFile As System.Windows.Forms.Button
    Friend WithEvents SelectFolder As System.Windows.Forms.Button
    Friend WithEvents dangquanq As System.Windows.Forms.Button
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents jingdu As System.Windows.Forms.ComboBox
    Friend WithEvents shendu As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents pianyi0 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents offy As System.Windows.Forms.TextBox
    Friend WithEvents offx As System.Windows.Forms.TextBox
    Friend WithEvents juzhong As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents bilidanwei As System.Windows.Forms.ComboBox
    Friend WithEvents papersize As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxbili As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents frameoff As System.Windows.Forms.RadioButton
    Friend WithEvents frameon As System.Windows.Forms.RadioButton
    Friend WithEvents blackandwhite As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxStyle As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxDevice As System.Windows.Forms.ComboBox
    Friend WithEvents zdybili As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents zishiyingtufu As System.Windows.Forms.CheckBox
    Friend WithEvents geshi As System.Windows.Forms.GroupBox
    Friend WithEvents plt As System.Windows.Forms.RadioButton
    Friend WithEvents jpg As System.Windows.Forms.RadioButton
    Friend WithEvents pdfs As System.Windows.Forms.RadioButton
    Friend WithEvents pdfm As System.Windows.Forms.RadioButton
    Friend WithEvents wulidayin As System.Windows.Forms.RadioButton
    Friend WithEvents png As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents hexiang As System.Windows.Forms.RadioButton
    Friend WithEvents zongxiang As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents tkmini As System.Windows.Forms.ComboBox
    Friend WithEvents cdbili As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents quanzidong As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents partplot As System.Windows.Forms.RadioButton
    Friend WithEvents allplot As System.Windows.Forms.RadioButton
    Friend WithEvents tktx As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents tukuainofenxi As System.Windows.Forms.RadioButton
    Friend WithEvents tukuaifenxi As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents xlhh As System.Windows.Forms.RadioButton
    Friend WithEvents xhhl As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents nixu As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents moxingandbuju As System.Windows.Forms.RadioButton
    Friend WithEvents buju As System.Windows.Forms.RadioButton
    Friend WithEvents dangqiankongjian As System.Windows.Forms.RadioButton
    Friend WithEvents bujuonepic As System.Windows.Forms.PictureBox
    Friend WithEvents moxing As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents moxingpic As System.Windows.Forms.PictureBox
    Friend WithEvents bujupic As System.Windows.Forms.PictureBox
    Friend WithEvents moxingonepic As System.Windows.Forms.PictureBox
    Friend WithEvents duotukuang As System.Windows.Forms.CheckBox
    Friend WithEvents jinduflag As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents iplotregu1 As System.Windows.Forms.ListBox
    Friend WithEvents iplotregu As System.Windows.Forms.ListBox
    Friend WithEvents shiyingqi As System.Windows.Forms.Label
    Friend WithEvents copyreg As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents dantu As System.Windows.Forms.RadioButton
    Friend WithEvents duotu As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents wbcz0 As System.Windows.Forms.RadioButton
    Friend WithEvents wbcz1 As System.Windows.Forms.RadioButton
    Friend WithEvents cbxDriveLetters As System.Windows.Forms.ComboBox
    Friend WithEvents zsytf As System.Windows.Forms.CheckBox
    Friend WithEvents zonghenglist As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents zongheng0 As System.Windows.Forms.RadioButton
    Friend WithEvents hengxiang0 As System.Windows.Forms.RadioButton
    Friend WithEvents zongxiang0 As System.Windows.Forms.RadioButton
    Friend WithEvents dianxuan As System.Windows.Forms.RadioButton
    Friend WithEvents 打印报表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents findandrep As System.Windows.Forms.RadioButton
    Friend WithEvents find As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
