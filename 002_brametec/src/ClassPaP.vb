' Registers an AutoCAD command, KDR, that opens Form1 as a modal dialog, and offers helpers that
' read disk and CPU identifiers through WMI and hash strings with MD5. Each WMI helper returns a
' value from the first instance enumerated.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Management
Imports System.Security.Cryptography
Imports System.ServiceProcess
Imports Microsoft.VisualBasic

Public Class ClassPaP


#Region "常用变量定义"
    Private p1 As Boolean, p2 As Boolean, p3 As Boolean, p4 As Boolean, p5 As Boolean, p6 As Boolean, p7 As Boolean, p8 As Boolean
    Private indexList As Integer
    Private ids1 As Autodesk.AutoCAD.Geometry.IntegerCollection
    Private kk As String, kkk As String, kkkk As String
    Private p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23 As Double
    Dim print1, print2, print3, print4 As String
    Dim pagenums As Integer
#End Region
    ''' <summary>
    ''' The Session flag runs the command in application context rather than in the active
    ''' document's context.
    ''' </summary>
    <Autodesk.AutoCAD.Runtime.CommandMethod("KDR", Autodesk.AutoCAD.Runtime.CommandFlags.Session)> _
    Public Sub showPrintMany()
        Autodesk.AutoCAD.ApplicationServices.Application.ShowModalDialog(New Form1)
    End Sub
#Region "DiskID and CPUID and MD5"
    Public Function GetDiskModel() As String
        ' Only the first enumerated drive's trimmed Model is returned; with no drives the loop
        ' never runs and the function returns Nothing.
        For Each mo As ManagementObject In New ManagementClass("Win32_DiskDrive").GetInstances()
            Return mo("Model").ToString.Trim
        Next
    End Function
    Public Function GetDiskID() As String
        For Each mo As ManagementObject In New ManagementClass("Win32_DiskDrive").GetInstances()
            Return mo("SerialNumber").ToString.Trim
        Next
    End Function
    ''' <summary>
    ''' As with the disk helpers, only the first processor is read.
    ''' </summary>
    Public Function GetCpuID() As String
        For Each mo As ManagementObject In New ManagementClass("Win32_Processor").GetInstances()
            Return mo("ProcessorId").ToString.Trim
        Next
    End Function
    ''' <summary>
    ''' Lower-case hex MD5 of the string's bytes in the default encoding: characters 9 to 24 when
    ''' Code is 16, all 32 when Code is 32.
    ''' </summary>
    Public Function MD5(ByVal strSource As String, ByVal Code As Short) As String
        Dim hash As String = ""
        For Each b As Byte In New MD5CryptoServiceProvider().ComputeHash(System.Text.Encoding.Default.GetBytes(strSource))
            ' Each byte becomes two lower-case hex digits, for example 10 gives "0a", so the
            ' 16-byte digest yields 32 characters.
            hash &= b.ToString("x2")
        Next
        ' Any Code other than 16 or 32 falls through both checks and returns Nothing.
        If Code = 16 Then Return hash.Substring(8, 16)
        If Code = 32 Then Return hash
    End Function
#End Region
#Region "Other Code"
    Sub OpenNew()
    End Sub
#End Region

End Class
