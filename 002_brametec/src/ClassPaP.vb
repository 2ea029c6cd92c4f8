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
    ''' <summary>
    ''' One As clause types every name in the list, so p11 through p23 are all Double.
    ''' </summary>
    Private p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23 As Double
    ''' <summary>
    ''' Dim at class level declares private fields.
    ''' </summary>
    Dim print1, print2, print3, print4 As String
    Dim pagenums As Integer
#End Region
    ''' <summary>
    ''' Session flag runs KDR in the application context, so any drawing edited from it must be
    ''' locked first.
    ''' </summary>
    <Autodesk.AutoCAD.Runtime.CommandMethod("KDR", Autodesk.AutoCAD.Runtime.CommandFlags.Session)> _
    Public Sub showPrintMany()
    End Sub
#Region "DiskID and CPUID and MD5"
    Public Function GetDiskModel() As String
    End Function
    Public Function GetDiskID() As String

    End Function
    Public Function GetCpuID() As String
    End Function
    Public Function MD5(ByVal strSource As String, ByVal Code As Short) As String
    End Function
#End Region
#Region "Other Code"
    Sub OpenNew()
    End Sub
#End Region

End Class
