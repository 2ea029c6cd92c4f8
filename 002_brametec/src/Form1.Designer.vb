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

    Public Declare Function GetTickCount Lib "kernel32" () As Integer
    Private Declare Sub Sleep Lib "kernel32" (ByVal milliseconds As Integer)
    Private Declare Function GetDesktopWindow Lib "user32" () As Integer
    Private Declare Function GetWindow Lib "user32" (ByVal hwnd As Integer, ByVal command As Integer) As Integer
    Private Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hwnd As Integer, ByVal text As String, ByVal maxCount As Integer) As Integer
    Private Declare Function CloseWindow Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function GetWindowTextLength Lib "user32" Alias "GetWindowTextLengthA" (ByVal hwnd As IntPtr) As Integer
    Public Declare Function GetForegroundWindow Lib "user32" () As Integer

    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.regzhuce = New System.Windows.Forms.ToolStripMenuItem
        Me.在线订购ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.访问我们ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打印报表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBoxDevice = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxStyle = New System.Windows.Forms.ComboBox
        Me.papersize = New System.Windows.Forms.ComboBox
        Me.ComboBoxMedia = New System.Windows.Forms.ComboBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.blackandwhite = New System.Windows.Forms.CheckBox
        Me.geshi = New System.Windows.Forms.GroupBox
        Me.plt = New System.Windows.Forms.RadioButton
        Me.jpg = New System.Windows.Forms.RadioButton
        Me.pdfs = New System.Windows.Forms.RadioButton
        Me.pdfm = New System.Windows.Forms.RadioButton
        Me.wulidayin = New System.Windows.Forms.RadioButton
        Me.png = New System.Windows.Forms.RadioButton
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.bili = New System.Windows.Forms.RadioButton
        Me.autofit = New System.Windows.Forms.RadioButton
        Me.ComboBoxbili = New System.Windows.Forms.ComboBox
        Me.bilidanwei = New System.Windows.Forms.ComboBox
        Me.zdybili = New System.Windows.Forms.TextBox
        Me.zishiyingtufu = New System.Windows.Forms.CheckBox
        Me.pianyi0 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.offx = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.offy = New System.Windows.Forms.TextBox
        Me.juzhong = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.frameon = New System.Windows.Forms.RadioButton
        Me.frameoff = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.moxingandbuju = New System.Windows.Forms.RadioButton
        Me.buju = New System.Windows.Forms.RadioButton
        Me.dangqiankongjian = New System.Windows.Forms.RadioButton
        Me.moxing = New System.Windows.Forms.RadioButton
        Me.moxingpic = New System.Windows.Forms.PictureBox
        Me.bujupic = New System.Windows.Forms.PictureBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.partplot = New System.Windows.Forms.RadioButton
        Me.allplot = New System.Windows.Forms.RadioButton
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.tukuaifenxi = New System.Windows.Forms.RadioButton
        Me.tukuainofenxi = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.xlhh = New System.Windows.Forms.RadioButton
        Me.xhhl = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.nixu = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.SelectFile = New System.Windows.Forms.Button
        Me.SelectFolder = New System.Windows.Forms.Button
        Me.Clear = New System.Windows.Forms.Button
        Me.dangqianw = New System.Windows.Forms.Button
        Me.dangquanq = New System.Windows.Forms.Button
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.jingdu = New System.Windows.Forms.ComboBox
        Me.shendu = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.fenshu = New System.Windows.Forms.ComboBox
        Me.yulanchoose = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.beginn = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.endd = New System.Windows.Forms.TextBox
        Me.querenyeshu = New System.Windows.Forms.CheckBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.jinduflag = New System.Windows.Forms.TextBox
        Me.filenotopen = New System.Windows.Forms.ListBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.quanzidong = New System.Windows.Forms.RadioButton
        Me.tktx = New System.Windows.Forms.RadioButton
        Me.dianxuan = New System.Windows.Forms.RadioButton
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tkmini = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cdbili = New System.Windows.Forms.ComboBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.zongheng = New System.Windows.Forms.RadioButton
        Me.hexiang = New System.Windows.Forms.RadioButton
        Me.zongxiang = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.bujuone = New System.Windows.Forms.RadioButton
        Me.moxingone = New System.Windows.Forms.RadioButton
        Me.bujuonepic = New System.Windows.Forms.PictureBox
        Me.moxingonepic = New System.Windows.Forms.PictureBox
        Me.duotukuang = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.dantu = New System.Windows.Forms.RadioButton
        Me.duotu = New System.Windows.Forms.RadioButton
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.zongheng0 = New System.Windows.Forms.RadioButton
        Me.hengxiang0 = New System.Windows.Forms.RadioButton
        Me.zongxiang0 = New System.Windows.Forms.RadioButton
        Me.zonghenglist = New System.Windows.Forms.ListBox
        Me.tkleixingqq = New System.Windows.Forms.ListBox
        Me.tklayerqq = New System.Windows.Forms.ListBox
        Me.tklayerquan = New System.Windows.Forms.ListBox
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox
        Me.layerlock1 = New System.Windows.Forms.CheckBox
        Me.zsytf = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.onemulu = New System.Windows.Forms.RadioButton
        Me.cadmulu = New System.Windows.Forms.RadioButton
        Me.zhiding = New System.Windows.Forms.RadioButton
        Me.pdfsave = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.outpdf = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.onepdf = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.pdfcount = New System.Windows.Forms.TextBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.findandrep = New System.Windows.Forms.RadioButton
        Me.find = New System.Windows.Forms.RadioButton
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.wbcz0 = New System.Windows.Forms.RadioButton
        Me.wbcz1 = New System.Windows.Forms.RadioButton
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.DataGridView = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label10 = New System.Windows.Forms.Label
        Me.iplotregu = New System.Windows.Forms.ListBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.iplotregu1 = New System.Windows.Forms.ListBox
        Me.shiyingqi = New System.Windows.Forms.Label
        Me.copyreg = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.cbxDriveLetters = New System.Windows.Forms.ComboBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Folderselect = New System.Windows.Forms.FolderBrowserDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.ServiceController1 = New System.ServiceProcess.ServiceController
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.regzhuce, Me.在线订购ToolStripMenuItem, Me.访问我们ToolStripMenuItem, Me.打印报表ToolStripMenuItem, Me.EeToolStripMenuItem, Me.关于ToolStripMenuItem, Me.退出ToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'regzhuce
        '
        Me.regzhuce.Name = "regzhuce"
        Me.regzhuce.Text = "regzhuce"
        '
        '在线订购ToolStripMenuItem
        '
        Me.在线订购ToolStripMenuItem.Name = "在线订购ToolStripMenuItem"
        Me.在线订购ToolStripMenuItem.Text = "在线订购"
        '
        '访问我们ToolStripMenuItem
        '
        Me.访问我们ToolStripMenuItem.Name = "访问我们ToolStripMenuItem"
        Me.访问我们ToolStripMenuItem.Text = "访问我们"
        '
        '打印报表ToolStripMenuItem
        '
        Me.打印报表ToolStripMenuItem.Name = "打印报表ToolStripMenuItem"
        Me.打印报表ToolStripMenuItem.Text = "打印报表"
        '
        'EeToolStripMenuItem
        '
        Me.EeToolStripMenuItem.Name = "EeToolStripMenuItem"
        Me.EeToolStripMenuItem.Text = "Ee"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Text = "关于"
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(950, 482)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.geshi)
        Me.TabPage1.Controls.Add(Me.GroupBox19)
        Me.TabPage1.Controls.Add(Me.pianyi0)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox14)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "TabPage1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ComboBoxDevice)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ComboBoxStyle)
        Me.GroupBox3.Controls.Add(Me.papersize)
        Me.GroupBox3.Controls.Add(Me.ComboBoxMedia)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Controls.Add(Me.Button10)
        Me.GroupBox3.Controls.Add(Me.blackandwhite)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(281, 134)
        Me.GroupBox3.Text = "GroupBox3"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        '
        'ComboBoxDevice
        '
        Me.ComboBoxDevice.Location = New System.Drawing.Point(112, 19)
        Me.ComboBoxDevice.Name = "ComboBoxDevice"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        '
        'ComboBoxStyle
        '
        Me.ComboBoxStyle.Location = New System.Drawing.Point(112, 48)
        Me.ComboBoxStyle.Name = "ComboBoxStyle"
        '
        'papersize
        '
        Me.papersize.Location = New System.Drawing.Point(6, 77)
        Me.papersize.Name = "papersize"
        '
        'ComboBoxMedia
        '
        Me.ComboBoxMedia.Location = New System.Drawing.Point(133, 77)
        Me.ComboBoxMedia.Name = "ComboBoxMedia"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 104)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(87, 104)
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Button10"
        '
        'blackandwhite
        '
        Me.blackandwhite.Location = New System.Drawing.Point(168, 104)
        Me.blackandwhite.Name = "blackandwhite"
        Me.blackandwhite.Size = New System.Drawing.Size(107, 24)
        Me.blackandwhite.Text = "blackandwhite"
        '
        'geshi
        '
        Me.geshi.Controls.Add(Me.plt)
        Me.geshi.Controls.Add(Me.jpg)
        Me.geshi.Controls.Add(Me.pdfs)
        Me.geshi.Controls.Add(Me.pdfm)
        Me.geshi.Controls.Add(Me.wulidayin)
        Me.geshi.Controls.Add(Me.png)
        Me.geshi.Location = New System.Drawing.Point(6, 146)
        Me.geshi.Name = "geshi"
        Me.geshi.Size = New System.Drawing.Size(336, 79)
        Me.geshi.Text = "geshi"
        '
        'plt
        '
        Me.plt.Location = New System.Drawing.Point(6, 19)
        Me.plt.Name = "plt"
        Me.plt.Text = "plt"
        '
        'jpg
        '
        Me.jpg.Location = New System.Drawing.Point(116, 19)
        Me.jpg.Name = "jpg"
        Me.jpg.Text = "jpg"
        '
        'pdfs
        '
        Me.pdfs.Location = New System.Drawing.Point(226, 19)
        Me.pdfs.Name = "pdfs"
        Me.pdfs.Text = "pdfs"
        '
        'pdfm
        '
        Me.pdfm.Location = New System.Drawing.Point(6, 49)
        Me.pdfm.Name = "pdfm"
        Me.pdfm.Text = "pdfm"
        '
        'wulidayin
        '
        Me.wulidayin.Location = New System.Drawing.Point(116, 49)
        Me.wulidayin.Name = "wulidayin"
        Me.wulidayin.Text = "wulidayin"
        '
        'png
        '
        Me.png.Location = New System.Drawing.Point(226, 49)
        Me.png.Name = "png"
        Me.png.Text = "png"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.bili)
        Me.GroupBox19.Controls.Add(Me.autofit)
        Me.GroupBox19.Controls.Add(Me.ComboBoxbili)
        Me.GroupBox19.Controls.Add(Me.bilidanwei)
        Me.GroupBox19.Controls.Add(Me.zdybili)
        Me.GroupBox19.Controls.Add(Me.zishiyingtufu)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 231)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(260, 106)
        Me.GroupBox19.Text = "GroupBox19"
        '
        'bili
        '
        Me.bili.Location = New System.Drawing.Point(6, 19)
        Me.bili.Name = "bili"
        Me.bili.Text = "bili"
        '
        'autofit
        '
        Me.autofit.Location = New System.Drawing.Point(116, 19)
        Me.autofit.Name = "autofit"
        Me.autofit.Text = "autofit"
        '
        'ComboBoxbili
        '
        Me.ComboBoxbili.Location = New System.Drawing.Point(6, 49)
        Me.ComboBoxbili.Name = "ComboBoxbili"
        '
        'bilidanwei
        '
        Me.bilidanwei.Location = New System.Drawing.Point(133, 49)
        Me.bilidanwei.Name = "bilidanwei"
        '
        'zdybili
        '
        Me.zdybili.Location = New System.Drawing.Point(6, 76)
        Me.zdybili.Name = "zdybili"
        '
        'zishiyingtufu
        '
        Me.zishiyingtufu.Location = New System.Drawing.Point(112, 76)
        Me.zishiyingtufu.Name = "zishiyingtufu"
        Me.zishiyingtufu.Text = "zishiyingtufu"
        '
        'pianyi0
        '
        Me.pianyi0.Controls.Add(Me.Label5)
        Me.pianyi0.Controls.Add(Me.offx)
        Me.pianyi0.Controls.Add(Me.Label6)
        Me.pianyi0.Controls.Add(Me.offy)
        Me.pianyi0.Controls.Add(Me.juzhong)
        Me.pianyi0.Location = New System.Drawing.Point(6, 343)
        Me.pianyi0.Name = "pianyi0"
        Me.pianyi0.Size = New System.Drawing.Size(218, 107)
        Me.pianyi0.Text = "pianyi0"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        '
        'offx
        '
        Me.offx.Location = New System.Drawing.Point(112, 19)
        Me.offx.Name = "offx"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        '
        'offy
        '
        Me.offy.Location = New System.Drawing.Point(112, 48)
        Me.offy.Name = "offy"
        '
        'juzhong
        '
        Me.juzhong.Location = New System.Drawing.Point(6, 77)
        Me.juzhong.Name = "juzhong"
        Me.juzhong.Text = "juzhong"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.frameon)
        Me.GroupBox4.Controls.Add(Me.frameoff)
        Me.GroupBox4.Location = New System.Drawing.Point(348, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox4.Text = "GroupBox4"
        '
        'frameon
        '
        Me.frameon.Location = New System.Drawing.Point(6, 19)
        Me.frameon.Name = "frameon"
        Me.frameon.Text = "frameon"
        '
        'frameoff
        '
        Me.frameoff.Location = New System.Drawing.Point(116, 19)
        Me.frameoff.Name = "frameoff"
        Me.frameoff.Text = "frameoff"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.moxingandbuju)
        Me.GroupBox1.Controls.Add(Me.buju)
        Me.GroupBox1.Controls.Add(Me.dangqiankongjian)
        Me.GroupBox1.Controls.Add(Me.moxing)
        Me.GroupBox1.Controls.Add(Me.moxingpic)
        Me.GroupBox1.Controls.Add(Me.bujupic)
        Me.GroupBox1.Location = New System.Drawing.Point(348, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 135)
        Me.GroupBox1.Text = "GroupBox1"
        '
        'moxingandbuju
        '
        Me.moxingandbuju.Location = New System.Drawing.Point(6, 19)
        Me.moxingandbuju.Name = "moxingandbuju"
        Me.moxingandbuju.Size = New System.Drawing.Size(113, 24)
        Me.moxingandbuju.Text = "moxingandbuju"
        '
        'buju
        '
        Me.buju.Location = New System.Drawing.Point(125, 19)
        Me.buju.Name = "buju"
        Me.buju.Text = "buju"
        '
        'dangqiankongjian
        '
        Me.dangqiankongjian.Location = New System.Drawing.Point(6, 49)
        Me.dangqiankongjian.Name = "dangqiankongjian"
        Me.dangqiankongjian.Size = New System.Drawing.Size(126, 24)
        Me.dangqiankongjian.Text = "dangqiankongjian"
        '
        'moxing
        '
        Me.moxing.Location = New System.Drawing.Point(138, 49)
        Me.moxing.Name = "moxing"
        Me.moxing.Text = "moxing"
        '
        'moxingpic
        '
        Me.moxingpic.Location = New System.Drawing.Point(6, 79)
        Me.moxingpic.Name = "moxingpic"
        '
        'bujupic
        '
        Me.bujupic.Location = New System.Drawing.Point(112, 79)
        Me.bujupic.Name = "bujupic"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.partplot)
        Me.GroupBox7.Controls.Add(Me.allplot)
        Me.GroupBox7.Location = New System.Drawing.Point(348, 202)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox7.Text = "GroupBox7"
        '
        'partplot
        '
        Me.partplot.Location = New System.Drawing.Point(6, 19)
        Me.partplot.Name = "partplot"
        Me.partplot.Text = "partplot"
        '
        'allplot
        '
        Me.allplot.Location = New System.Drawing.Point(116, 19)
        Me.allplot.Name = "allplot"
        Me.allplot.Text = "allplot"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.tukuaifenxi)
        Me.GroupBox14.Controls.Add(Me.tukuainofenxi)
        Me.GroupBox14.Location = New System.Drawing.Point(348, 257)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox14.Text = "GroupBox14"
        '
        'tukuaifenxi
        '
        Me.tukuaifenxi.Location = New System.Drawing.Point(6, 19)
        Me.tukuaifenxi.Name = "tukuaifenxi"
        Me.tukuaifenxi.Text = "tukuaifenxi"
        '
        'tukuainofenxi
        '
        Me.tukuainofenxi.Location = New System.Drawing.Point(116, 19)
        Me.tukuainofenxi.Name = "tukuainofenxi"
        Me.tukuainofenxi.Text = "tukuainofenxi"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.xlhh)
        Me.GroupBox2.Controls.Add(Me.xhhl)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.nixu)
        Me.GroupBox2.Location = New System.Drawing.Point(348, 312)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(226, 135)
        Me.GroupBox2.Text = "GroupBox2"
        '
        'xlhh
        '
        Me.xlhh.Location = New System.Drawing.Point(6, 19)
        Me.xlhh.Name = "xlhh"
        Me.xlhh.Text = "xlhh"
        '
        'xhhl
        '
        Me.xhhl.Location = New System.Drawing.Point(116, 19)
        Me.xhhl.Name = "xhhl"
        Me.xhhl.Text = "xhhl"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 49)
        Me.PictureBox1.Name = "PictureBox1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(112, 49)
        Me.PictureBox2.Name = "PictureBox2"
        '
        'nixu
        '
        Me.nixu.Location = New System.Drawing.Point(6, 105)
        Me.nixu.Name = "nixu"
        Me.nixu.Text = "nixu"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.jinduflag)
        Me.TabPage2.Controls.Add(Me.filenotopen)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "TabPage2"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.SelectFile)
        Me.GroupBox9.Controls.Add(Me.SelectFolder)
        Me.GroupBox9.Controls.Add(Me.Clear)
        Me.GroupBox9.Controls.Add(Me.dangqianw)
        Me.GroupBox9.Controls.Add(Me.dangquanq)
        Me.GroupBox9.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox9.Controls.Add(Me.ListBox1)
        Me.GroupBox9.Controls.Add(Me.Button6)
        Me.GroupBox9.Controls.Add(Me.Button7)
        Me.GroupBox9.Controls.Add(Me.CheckBox1)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(424, 180)
        Me.GroupBox9.Text = "GroupBox9"
        '
        'SelectFile
        '
        Me.SelectFile.Location = New System.Drawing.Point(6, 19)
        Me.SelectFile.Name = "SelectFile"
        Me.SelectFile.Text = "SelectFile"
        '
        'SelectFolder
        '
        Me.SelectFolder.Location = New System.Drawing.Point(87, 19)
        Me.SelectFolder.Name = "SelectFolder"
        Me.SelectFolder.Size = New System.Drawing.Size(84, 23)
        Me.SelectFolder.Text = "SelectFolder"
        '
        'Clear
        '
        Me.Clear.Location = New System.Drawing.Point(177, 19)
        Me.Clear.Name = "Clear"
        Me.Clear.Text = "Clear"
        '
        'dangqianw
        '
        Me.dangqianw.Location = New System.Drawing.Point(258, 19)
        Me.dangqianw.Name = "dangqianw"
        Me.dangqianw.Size = New System.Drawing.Size(76, 23)
        Me.dangqianw.Text = "dangqianw"
        '
        'dangquanq
        '
        Me.dangquanq.Location = New System.Drawing.Point(340, 19)
        Me.dangquanq.Name = "dangquanq"
        Me.dangquanq.Size = New System.Drawing.Size(78, 23)
        Me.dangquanq.Text = "dangquanq"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.Location = New System.Drawing.Point(6, 48)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(132, 48)
        Me.ListBox1.Name = "ListBox1"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 150)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Button6"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(87, 150)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Button7"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(168, 150)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "CheckBox1"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.jingdu)
        Me.GroupBox11.Controls.Add(Me.shendu)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 192)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(243, 49)
        Me.GroupBox11.Text = "GroupBox11"
        '
        'jingdu
        '
        Me.jingdu.Location = New System.Drawing.Point(6, 19)
        Me.jingdu.Name = "jingdu"
        '
        'shendu
        '
        Me.shendu.Location = New System.Drawing.Point(133, 19)
        Me.shendu.Name = "shendu"
        Me.shendu.Text = "shendu"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.fenshu)
        Me.GroupBox10.Controls.Add(Me.yulanchoose)
        Me.GroupBox10.Controls.Add(Me.CheckBox2)
        Me.GroupBox10.Location = New System.Drawing.Point(255, 192)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(243, 79)
        Me.GroupBox10.Text = "GroupBox10"
        '
        'fenshu
        '
        Me.fenshu.Location = New System.Drawing.Point(6, 19)
        Me.fenshu.Name = "fenshu"
        '
        'yulanchoose
        '
        Me.yulanchoose.Location = New System.Drawing.Point(133, 19)
        Me.yulanchoose.Name = "yulanchoose"
        Me.yulanchoose.Text = "yulanchoose"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(6, 49)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "CheckBox2"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.beginn)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.endd)
        Me.GroupBox8.Controls.Add(Me.querenyeshu)
        Me.GroupBox8.Location = New System.Drawing.Point(504, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(218, 107)
        Me.GroupBox8.Text = "GroupBox8"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Label13"
        '
        'beginn
        '
        Me.beginn.Location = New System.Drawing.Point(112, 19)
        Me.beginn.Name = "beginn"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Label14"
        '
        'endd
        '
        Me.endd.Location = New System.Drawing.Point(112, 48)
        Me.endd.Name = "endd"
        '
        'querenyeshu
        '
        Me.querenyeshu.Location = New System.Drawing.Point(6, 77)
        Me.querenyeshu.Name = "querenyeshu"
        Me.querenyeshu.Text = "querenyeshu"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(504, 119)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(585, 119)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Button4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(666, 119)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Button5"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(504, 148)
        Me.TextBox1.Name = "TextBox1"
        '
        'jinduflag
        '
        Me.jinduflag.Location = New System.Drawing.Point(610, 148)
        Me.jinduflag.Name = "jinduflag"
        '
        'filenotopen
        '
        Me.filenotopen.Location = New System.Drawing.Point(504, 174)
        Me.filenotopen.Name = "filenotopen"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox13)
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox12)
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Controls.Add(Me.tkleixingqq)
        Me.TabPage3.Controls.Add(Me.tklayerqq)
        Me.TabPage3.Controls.Add(Me.tklayerquan)
        Me.TabPage3.Controls.Add(Me.CheckedListBox2)
        Me.TabPage3.Controls.Add(Me.layerlock1)
        Me.TabPage3.Controls.Add(Me.zsytf)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "TabPage3"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.quanzidong)
        Me.GroupBox18.Controls.Add(Me.tktx)
        Me.GroupBox18.Controls.Add(Me.dianxuan)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(336, 49)
        Me.GroupBox18.Text = "GroupBox18"
        '
        'quanzidong
        '
        Me.quanzidong.Location = New System.Drawing.Point(6, 19)
        Me.quanzidong.Name = "quanzidong"
        Me.quanzidong.Text = "quanzidong"
        '
        'tktx
        '
        Me.tktx.Location = New System.Drawing.Point(116, 19)
        Me.tktx.Name = "tktx"
        Me.tktx.Text = "tktx"
        '
        'dianxuan
        '
        Me.dianxuan.Location = New System.Drawing.Point(226, 19)
        Me.dianxuan.Name = "dianxuan"
        Me.dianxuan.Text = "dianxuan"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label3)
        Me.GroupBox13.Controls.Add(Me.tkmini)
        Me.GroupBox13.Controls.Add(Me.Label4)
        Me.GroupBox13.Controls.Add(Me.cdbili)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 61)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(239, 77)
        Me.GroupBox13.Text = "GroupBox13"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        '
        'tkmini
        '
        Me.tkmini.Location = New System.Drawing.Point(112, 19)
        Me.tkmini.Name = "tkmini"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        '
        'cdbili
        '
        Me.cdbili.Location = New System.Drawing.Point(112, 48)
        Me.cdbili.Name = "cdbili"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.zongheng)
        Me.GroupBox15.Controls.Add(Me.hexiang)
        Me.GroupBox15.Controls.Add(Me.zongxiang)
        Me.GroupBox15.Controls.Add(Me.Label7)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 144)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(336, 78)
        Me.GroupBox15.Text = "GroupBox15"
        '
        'zongheng
        '
        Me.zongheng.Location = New System.Drawing.Point(6, 19)
        Me.zongheng.Name = "zongheng"
        Me.zongheng.Text = "zongheng"
        '
        'hexiang
        '
        Me.hexiang.Location = New System.Drawing.Point(116, 19)
        Me.hexiang.Name = "hexiang"
        Me.hexiang.Text = "hexiang"
        '
        'zongxiang
        '
        Me.zongxiang.Location = New System.Drawing.Point(226, 19)
        Me.zongxiang.Name = "zongxiang"
        Me.zongxiang.Text = "zongxiang"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton5)
        Me.GroupBox16.Controls.Add(Me.RadioButton6)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 228)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox16.Text = "GroupBox16"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Text = "RadioButton5"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(116, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Text = "RadioButton6"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.bujuone)
        Me.GroupBox12.Controls.Add(Me.moxingone)
        Me.GroupBox12.Controls.Add(Me.bujuonepic)
        Me.GroupBox12.Controls.Add(Me.moxingonepic)
        Me.GroupBox12.Controls.Add(Me.duotukuang)
        Me.GroupBox12.Controls.Add(Me.CheckBox3)
        Me.GroupBox12.Location = New System.Drawing.Point(348, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(226, 135)
        Me.GroupBox12.Text = "GroupBox12"
        '
        'bujuone
        '
        Me.bujuone.Location = New System.Drawing.Point(6, 19)
        Me.bujuone.Name = "bujuone"
        Me.bujuone.Text = "bujuone"
        '
        'moxingone
        '
        Me.moxingone.Location = New System.Drawing.Point(116, 19)
        Me.moxingone.Name = "moxingone"
        Me.moxingone.Text = "moxingone"
        '
        'bujuonepic
        '
        Me.bujuonepic.Location = New System.Drawing.Point(6, 49)
        Me.bujuonepic.Name = "bujuonepic"
        '
        'moxingonepic
        '
        Me.moxingonepic.Location = New System.Drawing.Point(112, 49)
        Me.moxingonepic.Name = "moxingonepic"
        '
        'duotukuang
        '
        Me.duotukuang.Location = New System.Drawing.Point(6, 105)
        Me.duotukuang.Name = "duotukuang"
        Me.duotukuang.Text = "duotukuang"
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(116, 105)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Text = "CheckBox3"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.dantu)
        Me.GroupBox17.Controls.Add(Me.duotu)
        Me.GroupBox17.Location = New System.Drawing.Point(348, 147)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox17.Text = "GroupBox17"
        '
        'dantu
        '
        Me.dantu.Location = New System.Drawing.Point(6, 19)
        Me.dantu.Name = "dantu"
        Me.dantu.Text = "dantu"
        '
        'duotu
        '
        Me.duotu.Location = New System.Drawing.Point(116, 19)
        Me.duotu.Name = "duotu"
        Me.duotu.Text = "duotu"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.zongheng0)
        Me.GroupBox21.Controls.Add(Me.hengxiang0)
        Me.GroupBox21.Controls.Add(Me.zongxiang0)
        Me.GroupBox21.Controls.Add(Me.zonghenglist)
        Me.GroupBox21.Location = New System.Drawing.Point(348, 202)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(336, 151)
        Me.GroupBox21.Text = "GroupBox21"
        '
        'zongheng0
        '
        Me.zongheng0.Location = New System.Drawing.Point(6, 19)
        Me.zongheng0.Name = "zongheng0"
        Me.zongheng0.Text = "zongheng0"
        '
        'hengxiang0
        '
        Me.hengxiang0.Location = New System.Drawing.Point(116, 19)
        Me.hengxiang0.Name = "hengxiang0"
        Me.hengxiang0.Text = "hengxiang0"
        '
        'zongxiang0
        '
        Me.zongxiang0.Location = New System.Drawing.Point(226, 19)
        Me.zongxiang0.Name = "zongxiang0"
        Me.zongxiang0.Text = "zongxiang0"
        '
        'zonghenglist
        '
        Me.zonghenglist.Location = New System.Drawing.Point(6, 49)
        Me.zonghenglist.Name = "zonghenglist"
        '
        'tkleixingqq
        '
        Me.tkleixingqq.Location = New System.Drawing.Point(690, 6)
        Me.tkleixingqq.Name = "tkleixingqq"
        '
        'tklayerqq
        '
        Me.tklayerqq.Location = New System.Drawing.Point(816, 6)
        Me.tklayerqq.Name = "tklayerqq"
        '
        'tklayerquan
        '
        Me.tklayerquan.Location = New System.Drawing.Point(690, 108)
        Me.tklayerquan.Name = "tklayerquan"
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.Location = New System.Drawing.Point(816, 108)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        '
        'layerlock1
        '
        Me.layerlock1.Location = New System.Drawing.Point(690, 210)
        Me.layerlock1.Name = "layerlock1"
        Me.layerlock1.Text = "layerlock1"
        '
        'zsytf
        '
        Me.zsytf.Location = New System.Drawing.Point(800, 210)
        Me.zsytf.Name = "zsytf"
        Me.zsytf.Text = "zsytf"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Controls.Add(Me.GroupBox22)
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.ListView1)
        Me.TabPage4.Controls.Add(Me.DataGridView)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.iplotregu)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.iplotregu1)
        Me.TabPage4.Controls.Add(Me.shiyingqi)
        Me.TabPage4.Controls.Add(Me.copyreg)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.cbxDriveLetters)
        Me.TabPage4.Controls.Add(Me.Button11)
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.Button14)
        Me.TabPage4.Controls.Add(Me.Button16)
        Me.TabPage4.Controls.Add(Me.PictureBox3)
        Me.TabPage4.Controls.Add(Me.PictureBox4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "TabPage4"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.onemulu)
        Me.GroupBox5.Controls.Add(Me.cadmulu)
        Me.GroupBox5.Controls.Add(Me.zhiding)
        Me.GroupBox5.Controls.Add(Me.pdfsave)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.outpdf)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(336, 107)
        Me.GroupBox5.Text = "GroupBox5"
        '
        'onemulu
        '
        Me.onemulu.Location = New System.Drawing.Point(6, 19)
        Me.onemulu.Name = "onemulu"
        Me.onemulu.Text = "onemulu"
        '
        'cadmulu
        '
        Me.cadmulu.Location = New System.Drawing.Point(116, 19)
        Me.cadmulu.Name = "cadmulu"
        Me.cadmulu.Text = "cadmulu"
        '
        'zhiding
        '
        Me.zhiding.Location = New System.Drawing.Point(226, 19)
        Me.zhiding.Name = "zhiding"
        Me.zhiding.Text = "zhiding"
        '
        'pdfsave
        '
        Me.pdfsave.Location = New System.Drawing.Point(6, 49)
        Me.pdfsave.Name = "pdfsave"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(112, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        '
        'outpdf
        '
        Me.outpdf.Location = New System.Drawing.Point(6, 78)
        Me.outpdf.Name = "outpdf"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(112, 78)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.onepdf)
        Me.GroupBox6.Controls.Add(Me.RadioButton1)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.pdfcount)
        Me.GroupBox6.Location = New System.Drawing.Point(348, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(226, 78)
        Me.GroupBox6.Text = "GroupBox6"
        '
        'onepdf
        '
        Me.onepdf.Location = New System.Drawing.Point(6, 19)
        Me.onepdf.Name = "onepdf"
        Me.onepdf.Text = "onepdf"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(116, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "RadioButton1"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Label15"
        '
        'pdfcount
        '
        Me.pdfcount.Location = New System.Drawing.Point(112, 49)
        Me.pdfcount.Name = "pdfcount"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label8)
        Me.GroupBox23.Controls.Add(Me.TextBox4)
        Me.GroupBox23.Controls.Add(Me.Label9)
        Me.GroupBox23.Controls.Add(Me.TextBox5)
        Me.GroupBox23.Controls.Add(Me.Button15)
        Me.GroupBox23.Controls.Add(Me.Button8)
        Me.GroupBox23.Location = New System.Drawing.Point(580, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(218, 106)
        Me.GroupBox23.Text = "GroupBox23"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(112, 19)
        Me.TextBox4.Name = "TextBox4"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(112, 48)
        Me.TextBox5.Name = "TextBox5"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(6, 77)
        Me.Button15.Name = "Button15"
        Me.Button15.Text = "Button15"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(87, 77)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Button8"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.findandrep)
        Me.GroupBox22.Controls.Add(Me.find)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 119)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox22.Text = "GroupBox22"
        '
        'findandrep
        '
        Me.findandrep.Location = New System.Drawing.Point(6, 19)
        Me.findandrep.Name = "findandrep"
        Me.findandrep.Text = "findandrep"
        '
        'find
        '
        Me.find.Location = New System.Drawing.Point(116, 19)
        Me.find.Name = "find"
        Me.find.Text = "find"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.wbcz0)
        Me.GroupBox20.Controls.Add(Me.wbcz1)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 174)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(226, 49)
        Me.GroupBox20.Text = "GroupBox20"
        '
        'wbcz0
        '
        Me.wbcz0.Location = New System.Drawing.Point(6, 19)
        Me.wbcz0.Name = "wbcz0"
        Me.wbcz0.Text = "wbcz0"
        '
        'wbcz1
        '
        Me.wbcz1.Location = New System.Drawing.Point(116, 19)
        Me.wbcz1.Name = "wbcz1"
        Me.wbcz1.Text = "wbcz1"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.Location = New System.Drawing.Point(238, 119)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ColumnHeader1"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ColumnHeader2"
        '
        'DataGridView
        '
        Me.DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView.Location = New System.Drawing.Point(365, 119)
        Me.DataGridView.Name = "DataGridView"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(611, 119)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Label10"
        '
        'iplotregu
        '
        Me.iplotregu.Location = New System.Drawing.Point(717, 119)
        Me.iplotregu.Name = "iplotregu"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(611, 221)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Label11"
        '
        'iplotregu1
        '
        Me.iplotregu1.Location = New System.Drawing.Point(717, 221)
        Me.iplotregu1.Name = "iplotregu1"
        '
        'shiyingqi
        '
        Me.shiyingqi.Location = New System.Drawing.Point(6, 323)
        Me.shiyingqi.Name = "shiyingqi"
        Me.shiyingqi.Text = "shiyingqi"
        '
        'copyreg
        '
        Me.copyreg.Location = New System.Drawing.Point(112, 323)
        Me.copyreg.Name = "copyreg"
        Me.copyreg.Text = "copyreg"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 352)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Label12"
        '
        'cbxDriveLetters
        '
        Me.cbxDriveLetters.Location = New System.Drawing.Point(112, 352)
        Me.cbxDriveLetters.Name = "cbxDriveLetters"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(239, 323)
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "Button11"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(320, 323)
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "Button12"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(401, 323)
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Button13"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(239, 352)
        Me.Button14.Name = "Button14"
        Me.Button14.Text = "Button14"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(320, 352)
        Me.Button16.Name = "Button16"
        Me.Button16.Text = "Button16"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(482, 323)
        Me.PictureBox3.Name = "PictureBox3"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(588, 323)
        Me.PictureBox4.Name = "PictureBox4"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(974, 524)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
