' Holds the launcher's process-wide state as public module fields and starts the application. Form
' fields are created by their initializers, so every form instance exists once MainForm can be
' read. Main passes only MainForm to Application.Run. The two Declare statements make Win32 shell
' launching and file copying callable through this module.
#Region "命名空间导入"
Imports System.Management
Imports System.ServiceProcess
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports brametec
#End Region
Namespace Launcher
    Module StartupModule
        Public PendingState As Object
        Public RetryCount, MaxRetries As Integer
        Public ProcessTimeout As Integer
        Public ExitCode, StatusCode As Integer
        Public WindowHeight, FrameCount As Integer
        Public ActiveForm, SecondaryForm, ThirdForm, FourthForm, FifthForm As Object
        Public ColumnCount As Integer
        Public ConfigHandle As Object
        Public LogWriter As Object
        Public StepIndex As Integer
        Public IsRunning As Boolean
        Public IsReady As Boolean
        Public LaunchDelay As Integer
        Public SourcePath As Object
        ''' <summary>
        ''' Each form is created once by its field initializer, and every use of the field shares
        ''' that same instance.
        ''' </summary>
        Public MainForm As Object = New Form1, SplashForm As Object = New Form2

        Public ThemeIndex, ThemeCount, BufferSize As Integer
        Public LoginForm As Object = New Form3, AboutForm As Object = New AboutBox1
        Public SettingsForm As Object = New Form7
        Public ItemLimit As Integer
        ''' <summary>
        ''' New Integer(10) sets the upper bound to 10, so the array has 11 slots, indices 0 through
        ''' 10.
        ''' </summary>
        Public SlotTable As Object = New Integer(10) {}
        Public Offset, Length As Integer

        Public Payload As Object
        Private internalCounter As Integer
        Public Cache As Object
        Public Priority As Integer
        Public ToolbarForm As Object = New Form4, StatusForm As Object = New Form5, Window, Icon, ProfileData, Token, Session As Object
        Public Attempts As Integer
        Public Timeout As Integer
        Public Host, Endpoint, Username, Password As Object
        Public Scale, Opacity As Double
        Public Tag, Owner As Object
        Public Row, Column, Index As Integer
        Public StartTicks As Long
        Public ElapsedTicks, Deadline As Long
        Public Listener As Object
        Public Flags As Integer
        Public Checksum, Version As Integer
        Public Logger, LogTarget As Object
        Public Generation, Sequence, Mode, Level, Threshold As Integer
        Public Limit As Integer
        Friend HelperTarget As Object

        ''' <summary>
        ''' The ANSI entry point is used, so strings are marshaled as ANSI. A return value above 32
        ''' means success; smaller values are error codes.
        ''' </summary>
        Declare Function ShellExecute Lib "Shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As IntPtr, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
        ''' <summary>
        ''' A nonzero bFailIfExists makes the copy fail when the destination already exists. A zero
        ''' return means the copy failed.
        ''' </summary>
        Declare Function CopyFile Lib "kernel32" Alias "CopyFileA" (ByVal lpExistingFileName As String, ByVal lpNewFileName As String, ByVal bFailIfExists As Integer) As Integer

        ''' <summary>
        ''' Application.Run blocks in the message loop until MainForm closes, and then the program
        ''' ends. Main itself shows none of the other forms.
        ''' </summary>
        Sub Main()
            Application.Run(MainForm)
        End Sub

    End Module
End Namespace
