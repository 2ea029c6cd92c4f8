Imports System.IO
Imports AcApp = Autodesk.AutoCAD.ApplicationServices.Application
Imports Autodesk.AutoCAD.Geometry

Public Class CommandTests
    ''' <summary>
    ''' Commands are looked up in the assembly that defines ClassPaP.
    ''' </summary>
    Private ReadOnly plugin As Reflection.Assembly = GetType(ClassPaP).Assembly

    Public Sub New()
        ' Each test opens sample.dwg as the active and working document, and earlier documents
        ' stay in the shared DocumentManager.
        Host.OpenDocument("sample.dwg")
    End Sub

    Private Function Run(ByVal name As String) As String
        Dim output As New StringWriter
        Dim previous As TextWriter = Console.Out
        ' The host and its Editor report commands only by writing to Console, so the output is
        ' captured here and restored even if the assertion fails.
        Console.SetOut(output)
        Try
            Assert.True(Host.RunCommand(plugin, name))
        Finally
            Console.SetOut(previous)
        End Try
        Return output.ToString()
    End Function

    <Fact>
    Public Sub KdrOpensForm1AsADialog()
        Dim modal As Boolean
        WhenOpen(Of Form1)(Sub(form)
                               modal = form.Modal
                               form.Close()
                           End Sub)
        Run("KDR")
        Assert.True(modal)
    End Sub

    <Fact>
    Public Sub ZoomCommandsRunZoomWithExtentsAndLimits()
        Assert.Contains("Command: _.ZOOM _E", Run("ZoomExtents"))
        Assert.Contains("Command: _.ZOOM _L", Run("ZoomLimits"))
    End Sub

    <Fact>
    Public Sub ZoomCentresTheViewBetweenTheCorners()
        ' Corners (0,0) and (10,4) give a centre of (5,2), a width of 10 and a height of 4.
        Call New class2().Zoom(New Point3d(0, 0, 0), New Point3d(10, 4, 0), New Point3d(0, 0, 0), 1)
        Dim view = AcApp.DocumentManager.MdiActiveDocument.Editor.GetCurrentView()
        Assert.Equal({5.0, 2.0, 10.0, 4.0}, {view.CenterPoint.X, view.CenterPoint.Y, view.Width, view.Height})
    End Sub

    <Fact>
    Public Sub Md5GivesTheWholeDigestOrItsMiddle()
        Dim pap As New ClassPaP
        ' The 16-character form is characters 9 to 24 of the 32-character digest.
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", pap.MD5("abc", 32))
        Assert.Equal("3cd24fb0d6963f7d", pap.MD5("abc", 16))
    End Sub
End Class
