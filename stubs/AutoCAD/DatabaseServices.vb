' Stand-in for AutoCAD's .NET API (Autodesk.AutoCAD.DatabaseServices): the host is not to be had
' here, so only the members the plug-in calls are written. A drawing file is the stand-in's own
' plain XML, not DWG:
'   <drawing version="AC1032" currentSpace="*Model_Space">
'     <block name="*Model_Space"> <text>..</text> <mtext>..</mtext> <line start="x,y,z" end="x,y,z"/>
'       <insert block="NAME"> <attribute tag=".." value=".."/> </insert> </block> ... </drawing>
' Changes are made in place on the objects: a transaction that ends uncommitted undoes nothing.
Imports System.Collections.ObjectModel
Imports System.Globalization
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.Runtime

Namespace Autodesk.AutoCAD.DatabaseServices
    Public Enum OpenMode
        ForRead
        ForWrite
    End Enum

    Public Enum DwgVersion
        AC1015
        AC1018
        AC1021
        AC1024
        AC1027
        AC1032
    End Enum

    Public Structure ObjectId
        Friend ReadOnly Target As DBObject

        Friend Sub New(ByVal target As DBObject)
            Me.Target = target
        End Sub

        ' AutoCAD's class names: DBText is AcDbText, AttributeReference is AcDbAttribute.
        Public ReadOnly Property ObjectClass As RXClass
            Get
                If TypeOf Target Is AttributeReference Then Return New RXClass("AcDbAttribute")
                Return New RXClass("AcDb" & Target.GetType().Name.Replace("DBText", "Text"))
            End Get
        End Property
    End Structure

    Public MustInherit Class DBObject
        Implements IDisposable
        Friend Db As Database
        Friend IsErased As Boolean
        Friend OpenForWrite As Boolean

        ' An object outside any database can always be changed.
        Public ReadOnly Property IsWriteEnabled As Boolean
            Get
                Return Db Is Nothing OrElse OpenForWrite
            End Get
        End Property

        Public Sub UpgradeOpen()
            OpenForWrite = True
        End Sub

        Friend Sub CheckWrite()
            ' AutoCAD throws its own Runtime.Exception with eNotOpenForWrite, and its property
            ' setters make the same check. This stub throws InvalidOperationException and checks
            ' only in Erase, TransformBy and AppendEntity, so setting TextString or StartPoint on
            ' an object opened for read succeeds here.
            If Not IsWriteEnabled Then Throw New InvalidOperationException("eNotOpenForWrite")
        End Sub

        Public Sub [Erase]()
            CheckWrite()
            IsErased = True
        End Sub

        ''' <summary>
        ''' This does nothing in this stub, whereas AutoCAD's Dispose deletes the native object of
        ''' one that is not in a database.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public MustInherit Class Entity
        Inherits DBObject

        Public Sub TransformBy(ByVal transform As Matrix3d)
            CheckWrite()
            Me.Transform(transform)
        End Sub

        ' Texts and block references carry no geometry in the stand-in.
        Friend Overridable Sub Transform(ByVal transform As Matrix3d)
        End Sub

        Public Function GetTransformedCopy(ByVal transform As Matrix3d) As Entity
            Dim copy As Entity = CType(MemberwiseClone(), Entity)
            copy.Db = Nothing
            copy.OpenForWrite = False
            copy.Transform(transform)
            Return copy
        End Function

        Friend MustOverride Function ToXml() As XElement
    End Class

    Public MustInherit Class Curve
        Inherits Entity

        Public MustOverride Function GetOffsetCurves(ByVal offsetDist As Double) As DBObjectCollection
    End Class

    Public Class Line
        Inherits Curve
        Public Property StartPoint As Point3d
        Public Property EndPoint As Point3d

        Public Sub New(ByVal pointer1 As Point3d, ByVal pointer2 As Point3d)
            StartPoint = pointer1
            EndPoint = pointer2
        End Sub

        Friend Overrides Sub Transform(ByVal transform As Matrix3d)
            StartPoint = transform.Apply(StartPoint)
            EndPoint = transform.Apply(EndPoint)
        End Sub

        ' The offset line lies to the right of the direction from StartPoint to EndPoint, in XY.
        Public Overrides Function GetOffsetCurves(ByVal offsetDist As Double) As DBObjectCollection
            Dim d As Vector3d = StartPoint.GetVectorTo(EndPoint)
            Dim n As Double = offsetDist / Math.Sqrt(d.X * d.X + d.Y * d.Y)
            Return New DBObjectCollection From {GetTransformedCopy(Matrix3d.Displacement(New Vector3d(d.Y * n, -d.X * n, 0)))}
        End Function

        Friend Overrides Function ToXml() As XElement
            Return <line start=<%= Format(StartPoint) %> end=<%= Format(EndPoint) %>/>
        End Function

        Private Shared Function Format(ByVal p As Point3d) As String
            Return String.Format(CultureInfo.InvariantCulture, "{0},{1},{2}", p.X, p.Y, p.Z)
        End Function
    End Class

    Public Class DBText
        Inherits Entity
        Public Property TextString As String

        Friend Overrides Function ToXml() As XElement
            Return <text><%= TextString %></text>
        End Function
    End Class

    Public Class MText
        Inherits Entity
        Public Property Contents As String

        Friend Overrides Function ToXml() As XElement
            Return <mtext><%= Contents %></mtext>
        End Function
    End Class

    Public Class AttributeReference
        Inherits DBText
        Public Property Tag As String
    End Class

    Public Class AttributeCollection
        Inherits Collection(Of ObjectId)
    End Class

    Public Class DBObjectCollection
        Inherits Collection(Of DBObject)
    End Class

    Public Class BlockReference
        Inherits Entity
        Friend BlockName As String
        Public ReadOnly Property AttributeCollection As New AttributeCollection

        Friend Overrides Function ToXml() As XElement
            Return <insert block=<%= BlockName %>>
                       <%= From id In AttributeCollection Let a = CType(id.Target, AttributeReference)
                           Select <attribute tag=<%= a.Tag %> value=<%= a.TextString %>/> %>
                   </insert>
        End Function
    End Class

    Public Class BlockTableRecord
        Inherits DBObject
        Implements IEnumerable(Of ObjectId)
        Public Const ModelSpace As String = "*Model_Space"
        Friend Name As String
        Friend ReadOnly Entities As New List(Of Entity)

        ' Anonymous blocks are named by a star, a letter and a number: *U2, *D5, ...
        Public ReadOnly Property IsAnonymous As Boolean
            Get
                ' AutoCAD reads a flag on the record, but this stub judges by the name alone: *U1
                ' matches, while *Model_Space fails at its third character, which is not a digit.
                Return Name Like "[*][A-Z]#*"
            End Get
        End Property

        ' The entity joins the database open for write, until its transaction ends.
        Public Function AppendEntity(ByVal entity As Entity) As ObjectId
            ' AutoCAD throws eAlreadyInDb for an entity that is already in a database, but this
            ' stub takes it again and lists it a second time.
            CheckWrite()
            entity.Db = Db
            entity.OpenForWrite = True
            Entities.Add(entity)
            Return New ObjectId(entity)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of ObjectId) Implements IEnumerable(Of ObjectId).GetEnumerator
            Return Entities.Where(Function(e) Not e.IsErased).Select(Function(e) New ObjectId(e)).GetEnumerator()
        End Function

        Private Function GetEnumeratorUntyped() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class BlockTable
        Inherits DBObject
        Implements IEnumerable(Of ObjectId)
        Friend ReadOnly Records As New List(Of BlockTableRecord)

        Default Public ReadOnly Property Item(ByVal key As String) As ObjectId
            Get
                ' A name that is not in the table makes First throw InvalidOperationException
                ' here, whereas AutoCAD throws its Runtime.Exception with eKeyNotFound.
                Return New ObjectId(Records.First(Function(r) String.Equals(r.Name, key, StringComparison.OrdinalIgnoreCase)))
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of ObjectId) Implements IEnumerable(Of ObjectId).GetEnumerator
            Return Records.Select(Function(r) New ObjectId(r)).GetEnumerator()
        End Function

        Private Function GetEnumeratorUntyped() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class ViewTableRecord
        Inherits DBObject
        Public Property CenterPoint As Point2d
        Public Property Width As Double
        Public Property Height As Double

        Friend Function Copy() As ViewTableRecord
            Return CType(MemberwiseClone(), ViewTableRecord)
        End Function
    End Class

    Public Class TransactionManager
        Friend Depth As Integer
        Friend ReadOnly Opened As New List(Of DBObject)

        Public Function StartTransaction() As Transaction
            Depth += 1
            Return New Transaction(Me)
        End Function
    End Class

    Public Class Transaction
        Implements IDisposable
        Private ReadOnly manager As TransactionManager

        Friend Sub New(ByVal manager As TransactionManager)
            Me.manager = manager
        End Sub

        Public Function GetObject(ByVal id As ObjectId, ByVal mode As OpenMode) As DBObject
            ' AutoCAD throws eWasErased when asked to open an erased object, but this stub hands
            ' the object out anyway.
            If mode = OpenMode.ForWrite Then id.Target.OpenForWrite = True
            manager.Opened.Add(id.Target)
            Return id.Target
        End Function

        Public Sub AddNewlyCreatedDBObject(ByVal obj As DBObject, ByVal add As Boolean)
            If add Then manager.Opened.Add(obj)
        End Sub

        Public Sub Commit()
        End Sub

        ' The outermost transaction closes every object opened under it.
        Public Sub Dispose() Implements IDisposable.Dispose
            manager.Depth -= 1
            If manager.Depth > 0 Then Return
            For Each obj As DBObject In manager.Opened
                obj.OpenForWrite = False
            Next
            manager.Opened.Clear()
        End Sub
    End Class

    Public NotInheritable Class HostApplicationServices
        Public Shared Property WorkingDatabase As Database
    End Class

    Public Class Database
        Implements IDisposable
        Private ReadOnly blocks As New BlockTable
        Private currentSpace As BlockTableRecord
        Private version As DwgVersion = DwgVersion.AC1032
        Public Property Attdia As Boolean
        Public ReadOnly Property TransactionManager As New TransactionManager

        Public Sub New(ByVal buildDefaultDrawing As Boolean, ByVal noDocument As Boolean)
            blocks.Db = Me
            If buildDefaultDrawing Then
                currentSpace = AddBlock(BlockTableRecord.ModelSpace)
                AddBlock("*Paper_Space")
            End If
        End Sub

        Public ReadOnly Property BlockTableId As ObjectId
            Get
                Return New ObjectId(blocks)
            End Get
        End Property

        Public ReadOnly Property CurrentSpaceId As ObjectId
            Get
                Return New ObjectId(currentSpace)
            End Get
        End Property

        Public ReadOnly Property OriginalFileVersion As DwgVersion
            Get
                Return version
            End Get
        End Property

        Private Function AddBlock(ByVal name As String) As BlockTableRecord
            Dim record As New BlockTableRecord With {.Name = name, .Db = Me}
            blocks.Records.Add(record)
            Return record
        End Function

        ' Throws for a missing file and for one that is not a drawing.
        Public Sub ReadDwgFile(ByVal fileName As String, ByVal fileSharing As IO.FileShare, ByVal allowCPConversion As Boolean, ByVal password As String)
            Dim drawing As XElement = XDocument.Load(fileName).Root
            If drawing.Name <> "drawing" Then Throw New IO.InvalidDataException(fileName)
            version = [Enum].Parse(GetType(DwgVersion), drawing.@version)
            blocks.Records.Clear()
            For Each block As XElement In drawing.<block>
                Dim record As BlockTableRecord = AddBlock(block.@name)
                For Each item As XElement In block.Elements()
                    Dim entity As Entity = ReadEntity(item)
                    entity.Db = Me
                    record.Entities.Add(entity)
                Next
            Next
            currentSpace = blocks(drawing.@currentSpace).Target
        End Sub

        Private Function ReadEntity(ByVal item As XElement) As Entity
            Select Case item.Name.LocalName
                Case "text"
                    Return New DBText With {.TextString = item.Value}
                Case "mtext"
                    Return New MText With {.Contents = item.Value}
                Case "line"
                    Return New Line(ReadPoint(item.@start), ReadPoint(item.@end))
                Case "insert"
                    Dim reference As New BlockReference With {.BlockName = item.@block}
                    For Each attribute As XElement In item.<attribute>
                        reference.AttributeCollection.Add(New ObjectId(New AttributeReference With {.Tag = attribute.@tag, .TextString = attribute.@value, .Db = Me}))
                    Next
                    Return reference
            End Select
            Throw New IO.InvalidDataException(item.Name.LocalName)
        End Function

        Private Shared Function ReadPoint(ByVal text As String) As Point3d
            Dim c As Double() = text.Split(","c).Select(Function(v) Double.Parse(v, CultureInfo.InvariantCulture)).ToArray()
            Return New Point3d(c(0), c(1), c(2))
        End Function

        ' The file is read whole by ReadDwgFile, so there is no input left to close.
        Public Sub CloseInput(ByVal closeFile As Boolean)
        End Sub

        Public Sub SaveAs(ByVal fileName As String, ByVal version As DwgVersion)
            Dim drawing As XElement =
                <drawing version=<%= version.ToString() %> currentSpace=<%= currentSpace.Name %>>
                    <%= From record In blocks.Records
                        Select <block name=<%= record.Name %>>
                                   <%= From e In record.Entities Where Not e.IsErased Select e.ToXml() %>
                               </block> %>
                </drawing>
            drawing.Save(fileName)
        End Sub

        ''' <summary>
        ''' This does nothing in this stub, whereas AutoCAD's Dispose frees the database.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
