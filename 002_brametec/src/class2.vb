Imports System.Runtime.InteropServices
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.ApplicationServices.Application
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.DatabaseServices
Public Class class2
    ''' <summary>
    ''' Fits the current view to the window from pMin to pMax; only their X and Y are read.
    ''' </summary>
    Public Sub Zoom(ByVal pMin As Autodesk.AutoCAD.Geometry.Point3d, ByVal pMax As Autodesk.AutoCAD.Geometry.Point3d, ByVal pCenter As Autodesk.AutoCAD.Geometry.Point3d, ByVal dFactor As Double)
        ' Get the current document and database
        Dim acDoc As Autodesk.AutoCAD.ApplicationServices.Document = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument
        Dim acCurDb As Autodesk.AutoCAD.DatabaseServices.Database = acDoc.Database

        'Fit the current view to the window between pMin and pMax
        Using acView As Autodesk.AutoCAD.DatabaseServices.ViewTableRecord = acDoc.Editor.GetCurrentView()
            ' Example: pMin (0,0) and pMax (10,4) give center (5,2), width 10 and height 4.
            acView.CenterPoint = New Autodesk.AutoCAD.Geometry.Point2d((pMin.X + pMax.X) / 2, (pMin.Y + pMax.Y) / 2)
            ' pMax must lie above and right of pMin, or height and width come out zero or
            ' negative.
            acView.Height = pMax.Y - pMin.Y
            acView.Width = pMax.X - pMin.X
            acDoc.Editor.SetCurrentView(acView)
        End Using

    End Sub


    ''' <summary>
    ''' Underscore and dot keep the English option names and the built-in ZOOM, even if localized or
    ''' redefined.
    ''' </summary>
    <CommandMethod("ZoomExtents")> _
    Public Sub ZoomExtents()
        ' Get the current document and database
        Dim acDoc As Autodesk.AutoCAD.ApplicationServices.Document = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument
        Dim acCurDb As Autodesk.AutoCAD.DatabaseServices.Database = acDoc.Database

        'Get the current view
        Dim acView As Autodesk.AutoCAD.Geometry.Point2d
        Using acCurView As Autodesk.AutoCAD.DatabaseServices.ViewTableRecord = acDoc.Editor.GetCurrentView()
            acView = acCurView.CenterPoint
        End Using

        'Run the ZOOM command with the Extents option
        acDoc.Editor.Command("_.ZOOM", "_E")

    End Sub

    <CommandMethod("ZoomLimits")> _
    Public Sub ZoomLimits()
        ' Get the current document and database
        Dim acDoc As Autodesk.AutoCAD.ApplicationServices.Document = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument
        Dim acCurDb As Autodesk.AutoCAD.DatabaseServices.Database = acDoc.Database

        'Run the ZOOM command with the Limits option
        acDoc.Editor.Command("_.ZOOM", "_L")

    End Sub
End Class
