Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry

Public Class EditTests
    Public Sub New()
        ' Every test starts on a new database holding model and paper space, set as the working
        ' database that ModelSpaceLines reads.
        HostApplicationServices.WorkingDatabase = New Database(True, True)
    End Sub

    Private Shared Function AddLine(ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double) As ObjectId
        Return Edit.AppendEntity(New Line(New Point3d(x1, y1, 0), New Point3d(x2, y2, 0)))
    End Function

    ' Model space's lines as "x1,y1 x2,y2", rounded, in drawing order.
    Private Shared Function ModelSpaceLines() As List(Of String)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Dim result As New List(Of String)
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim bt As BlockTable = trans.GetObject(db.BlockTableId, OpenMode.ForRead)
            Dim modelSpace As BlockTableRecord = trans.GetObject(bt(BlockTableRecord.ModelSpace), OpenMode.ForRead)
            For Each id As ObjectId In modelSpace
                ' Every entity these tests put in model space is a Line, so the cast holds.
                Dim l As Line = trans.GetObject(id, OpenMode.ForRead)
                result.Add(Round(l.StartPoint) & " " & Round(l.EndPoint))
            Next
        End Using
        Return result
    End Function

    ' Adding 0 turns a rounded -0 into 0.
    Private Shared Function Round(ByVal p As Point3d) As String
        Return (Math.Round(p.X, 3) + 0) & "," & (Math.Round(p.Y, 3) + 0)
    End Function

    <Fact>
    Public Sub MoveShiftsTheEntityByTheVectorBetweenThePoints()
        Dim id As ObjectId = AddLine(0, 0, 1, 0)
        Edit.Move(id, New Point3d(1, 1, 0), New Point3d(4, 5, 0))
        ' The vector from (1,1) to (4,5) is (3,4), so (0,0)-(1,0) becomes (3,4)-(4,4).
        Assert.Equal({"3,4 4,4"}, ModelSpaceLines())
    End Sub

    <Fact>
    Public Sub RotateScaleAndOffsetFollowTheirComments()
        Dim id As ObjectId = AddLine(1, 0, 1, 1)
        Edit.Rotate(id, New Point3d(0, 0, 0), 90)
        Edit.Scale(id, New Point3d(0, 0, 0), 2)
        Edit.Offset(id, 3)
        ' Rotating 90 degrees about the origin turns (1,0)-(1,1) into (0,1)-(-1,1), and scaling by
        ' 2 gives (0,2)-(-2,2). Offsetting by 3 to the right of the direction (-2,0) then adds a
        ' line moved by (0,3), and the source line stays.
        Assert.Equal({"0,2 -2,2", "0,5 -2,5"}, ModelSpaceLines())
    End Sub

    <Fact>
    Public Sub ArraysPlaceTheirCopiesAsTheCommentsSay()
        Dim id As ObjectId = AddLine(0, 0, 1, 0)
        Edit.ArrayRectang(id, 2, 3, 10, 5)
        ' Two columns 10 apart by three rows 5 apart give six copies, the first lying on the
        ' source, and they follow the source itself.
        Assert.Equal({"0,0 1,0", "0,0 1,0", "0,5 1,5", "0,10 1,10", "10,0 11,0", "10,5 11,5", "10,10 11,10"}, ModelSpaceLines())
        Edit.Erase(id)
        Edit.ArrayPolar(New Line(New Point3d(0, 0, 0), New Point3d(2, 0, 0)), New Point3d(0, 0, 0), 4, 90)
        ' After the erase, six lines remain; four items over 90 degrees are 30 degrees apart, and
        ' 2·cos 30° rounds to 1.732.
        Assert.Equal({"0,0 2,0", "0,0 1.732,1", "0,0 1,1.732", "0,0 0,2"}, ModelSpaceLines().Skip(6))
        Edit.ArrayPolar(New Line(New Point3d(0, 0, 0), New Point3d(2, 0, 0)), New Point3d(0, 0, 0), 4, 360)
        Edit.ArrayPolar(AddLine(0, 0, 3, 0), New Point3d(0, 0, 0), 4, -360)
        ' A full turn of 360 or -360 degrees spaces four items 90 degrees apart without repeating
        ' the first, and the negative angle turns clockwise.
        Assert.Equal({"0,0 2,0", "0,0 0,2", "0,0 -2,0", "0,0 0,-2", "0,0 3,0", "0,0 3,0", "0,0 0,-3", "0,0 -3,0", "0,0 0,3"}, ModelSpaceLines().Skip(10))
    End Sub

    <Fact>
    Public Sub MirrorKeepsOrErasesTheSource()
        Dim id As ObjectId = AddLine(1, 0, 2, 1)
        Edit.Mirror(id, New Point3d(0, 0, 0), New Point3d(0, 1, 0), False)
        ' Mirroring in the Y axis negates x, so (1,0)-(2,1) becomes (-1,0)-(-2,1), which comes
        ' first in drawing order.
        Assert.Equal({"-1,0 -2,1", "1,0 2,1"}, ModelSpaceLines())
        Edit.Mirror(id, New Point3d(0, 0, 0), New Point3d(0, 1, 0), True)
        Assert.Equal({"1,0 2,1", "1,0 2,1"}, ModelSpaceLines())
    End Sub

    <Fact>
    Public Sub EraseUpgradesAnEntityOpenedForRead()
        Dim id As ObjectId = AddLine(0, 0, 1, 0)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim ent As Entity = trans.GetObject(id, OpenMode.ForRead)
            Assert.False(ent.IsWriteEnabled)
            ' The stub's Erase throws unless the entity is write-enabled, so Edit.Erase must
            ' upgrade the entity before erasing it.
            Edit.Erase(ent)
            trans.Commit()
        End Using
        Assert.Empty(ModelSpaceLines())
    End Sub
End Class
