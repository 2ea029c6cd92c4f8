Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry

''' <summary>
''' Shared edit helpers, each offered for an Entity and for an ObjectId. The ObjectId versions work
''' inside their own transaction on the working database. Every new object is added to model space
''' of the working database through AppendEntity.
''' </summary>
Public Class Edit
    ''' <summary>
    ''' 移动对象
    ''' </summary>
    ''' <param name="ent">需要移动的对象Entity类</param>
    ''' <param name="sourcePt">移动的起点</param>
    ''' <param name="targetPt">移动的终点</param>
    ''' <remarks></remarks>
    Public Shared Sub Move(ByVal ent As Entity, ByVal sourcePt As Point3d, ByVal targetPt As Point3d)
        ' The passed entity must already be open for write. Using disposes it afterwards, so the
        ' caller must not touch it again.
        Using _ent As Entity = ent
            ' From (1,1,0) to (4,5,0) moves the entity by (3,4,0).
            Dim sourceVec As Vector3d = sourcePt.GetVectorTo(targetPt)
            Dim matrix As Matrix3d = Matrix3d.Displacement(sourceVec)
            _ent.TransformBy(matrix)
        End Using
    End Sub

    ''' <summary>
    ''' 移动对象
    ''' </summary>
    ''' <param name="id">需要移动的对象ObjectId类</param>
    ''' <param name="sourcePt">移动的起点</param>
    ''' <param name="targetPt">移动的终点</param>
    ''' <remarks></remarks>
    Public Shared Sub Move(ByVal id As ObjectId, ByVal sourcePt As Point3d, ByVal targetPt As Point3d)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim ent As Entity = trans.GetObject(id, OpenMode.ForWrite)
            Dim sourceVec As Vector3d = sourcePt.GetVectorTo(targetPt)
            Dim matrix As Matrix3d = Matrix3d.Displacement(sourceVec)
            ent.TransformBy(matrix)
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 复制对象
    ''' </summary>
    ''' <param name="ent">需要复制的对象Entity类</param>
    ''' <param name="sourcePt">移动的起点</param>
    ''' <param name="targetPt">移动的终点</param>
    ''' <remarks></remarks>
    Public Shared Sub Copy(ByVal ent As Entity, ByVal sourcePt As Point3d, ByVal targetPt As Point3d)
        Dim sourceVec As Vector3d = sourcePt.GetVectorTo(targetPt)
        Dim matrix As Matrix3d = Matrix3d.Displacement(sourceVec)
        'Copy返回一个Entity类的对象
        Dim _ent As Entity = ent.GetTransformedCopy(matrix)
        AppendEntity(_ent)
    End Sub

    ''' <summary>
    ''' 复制对象
    ''' </summary>
    ''' <param name="id">需要复制的对象ObjectId类</param>
    ''' <param name="sourcePt">移动的起点</param>
    ''' <param name="targetPt">移动的终点</param>
    ''' <remarks></remarks>
    Public Shared Sub Copy(ByVal id As ObjectId, ByVal sourcePt As Point3d, ByVal targetPt As Point3d)
        Dim sourceVec As Vector3d = sourcePt.GetVectorTo(targetPt)
        Dim matrix As Matrix3d = Matrix3d.Displacement(sourceVec)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            ' Read access is enough, because GetTransformedCopy leaves the source unchanged.
            ' AppendEntity starts a transaction nested in this one.
            Dim ent As Entity = trans.GetObject(id, OpenMode.ForRead)
            'Copy返回一个Entity类的对象
            Dim _ent As Entity = ent.GetTransformedCopy(matrix)
            AppendEntity(_ent)
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 旋转对象
    ''' </summary>
    ''' <param name="ent">需要旋转的对象Entity类</param>
    ''' <param name="basePt">旋转的中心点</param>
    ''' <param name="angle">旋转角度</param>
    ''' <remarks>angle基点与旋转中心点的夹角（单位°）</remarks>
    Public Shared Sub Rotate(ByVal ent As Entity, ByVal basePt As Point3d, ByVal angle As Double)
        Using _ent As Entity = ent
            ' Per the remarks, angle is in degrees and is converted before use. Rotation is about
            ' the Z axis through basePt, so it acts in the XY plane.
            Dim matrix As Matrix3d = Matrix3d.Rotation(Ang2Rad(angle), Vector3d.ZAxis, basePt)
            _ent.TransformBy(matrix)
        End Using
    End Sub

    ''' <summary>
    ''' 旋转对象
    ''' </summary>
    ''' <param name="id">需要旋转的对象ObjectId类</param>
    ''' <param name="basePt">旋转的中心点</param>
    ''' <param name="angle">旋转角度</param>
    ''' <remarks>angle基点与旋转中心点的夹角（单位°）</remarks>
    Public Shared Sub Rotate(ByVal id As ObjectId, ByVal basePt As Point3d, ByVal angle As Double)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim ent As Entity = trans.GetObject(id, OpenMode.ForWrite)
            Dim matrix As Matrix3d = Matrix3d.Rotation(Ang2Rad(angle), Vector3d.ZAxis, basePt)
            ent.TransformBy(matrix)
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 缩放对象
    ''' </summary>
    ''' <param name="ent">需要缩放的对象Entity类</param>
    ''' <param name="basePt">缩放的基准点</param>
    ''' <param name="scaleFactor">缩放系数</param>
    ''' <remarks></remarks>
    Public Shared Sub Scale(ByVal ent As Entity, ByVal basePt As Point3d, ByVal scaleFactor As Double)
        Using _ent As Entity = ent
            ' Factor 2 about (0,0,0) moves the point (1,1,0) to (2,2,0).
            Dim matrix As Matrix3d = Matrix3d.Scaling(scaleFactor, basePt)
            _ent.TransformBy(matrix)
        End Using
    End Sub

    ''' <summary>
    ''' 缩放对象
    ''' </summary>
    ''' <param name="id">需要缩放的对象ObjectId类</param>
    ''' <param name="basePt">缩放的基准点</param>
    ''' <param name="scaleFactor">缩放系数</param>
    ''' <remarks></remarks>
    Public Shared Sub Scale(ByVal id As ObjectId, ByVal basePt As Point3d, ByVal scaleFactor As Double)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim ent As Entity = trans.GetObject(id, OpenMode.ForWrite)
            Dim matrix As Matrix3d = Matrix3d.Scaling(scaleFactor, basePt)
            ent.TransformBy(matrix)
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 镜像对象
    ''' </summary>
    ''' <param name="ent">需要镜像的对象Entity类</param>
    ''' <param name="mirrorPt1">镜像线上一个点</param>
    ''' <param name="mirrorPt2">镜像线上另一个点</param>
    ''' <param name="eraseSourceObject">是否删除源对象</param>
    ''' <remarks>不删除源对象，则产生一个镜像对象的副本</remarks>
    Public Shared Sub Mirror(ByVal ent As Entity, ByVal mirrorPt1 As Point3d, ByVal mirrorPt2 As Point3d, ByVal eraseSourceObject As Boolean)
        If eraseSourceObject = False Then
            ' Same start and end point means zero displacement: an unchanged duplicate stays in
            ' place and the passed object itself gets mirrored. The copy must be made before the
            ' transform, or it would be mirrored too.
            Copy(ent, mirrorPt1, mirrorPt1)
        End If
        Using _ent As Entity = ent
            Dim matrix As Matrix3d = Matrix3d.Mirroring(New Line3d(mirrorPt1, mirrorPt2))
            _ent.TransformBy(matrix)
        End Using
    End Sub

    ''' <summary>
    ''' 镜像对象
    ''' </summary>
    ''' <param name="id">需要镜像的对象ObjectId类</param>
    ''' <param name="mirrorPt1">镜像线上一个点</param>
    ''' <param name="mirrorPt2">镜像线上另一个点</param>
    ''' <param name="eraseSourceObject">是否删除源对象</param>
    ''' <remarks>不删除源对象，则产生一个镜像对象的副本</remarks>
    Public Shared Sub Mirror(ByVal id As ObjectId, ByVal mirrorPt1 As Point3d, ByVal mirrorPt2 As Point3d, ByVal eraseSourceObject As Boolean)
        If eraseSourceObject = False Then
            ' Same as the Entity overload: the duplicate keeps the original shape, and the object
            ' behind id is the one mirrored.
            Copy(id, mirrorPt1, mirrorPt1)
        End If
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim ent As Entity = trans.GetObject(id, OpenMode.ForWrite)
            Dim matrix As Matrix3d = Matrix3d.Mirroring(New Line3d(mirrorPt1, mirrorPt2))
            ent.TransformBy(matrix)
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 偏移曲线
    ''' </summary>
    ''' <param name="cur">偏移的曲线Curve类</param>
    ''' <param name="dis">偏移距离</param>
    ''' <remarks>目前支持直线，弧线，圆和多义线</remarks>
    Public Shared Sub Offset(ByVal cur As Curve, ByVal dis As Double)
        '偏移后得到的曲线
        Dim offsetCurves As DBObjectCollection = cur.GetOffsetCurves(dis)
        ' One curve can give several offset curves, and each is added. The source curve is not
        ' disposed.
        For i As Integer = 0 To offsetCurves.Count - 1
            AppendEntity(offsetCurves(i))
        Next
    End Sub

    ''' <summary>
    ''' 偏移曲线
    ''' </summary>
    ''' <param name="id">偏移的曲线ObjectId类</param>
    ''' <param name="dis">偏移距离</param>
    ''' <remarks>目前支持直线，弧线，圆和多义线</remarks>
    Public Shared Sub Offset(ByVal id As ObjectId, ByVal dis As Double)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim cur As Curve = trans.GetObject(id, OpenMode.ForRead)
            '偏移后得到的曲线
            Dim offsetCurves As DBObjectCollection = cur.GetOffsetCurves(dis)
            For i As Integer = 0 To offsetCurves.Count - 1
                AppendEntity(offsetCurves(i))
            Next
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 矩形阵列
    ''' </summary>
    ''' <param name="ent">需要阵列的对象Entity类</param>
    ''' <param name="numRows">行数</param>
    ''' <param name="numCols">列数</param>
    ''' <param name="disRows">行距</param>
    ''' <param name="disCols">列距</param>
    ''' <remarks></remarks>
    Public Shared Sub ArrayRectang(ByVal ent As Entity, ByVal numRows As Integer, ByVal numCols As Integer, ByVal disRows As Double, ByVal disCols As Double)
        ' Offsets run from (0,0), so the first copy lies exactly on the source. The row index
        ' shifts along X and the column index along Y. Example: 2 rows, 3 columns, disRows 10,
        ' disCols 5 gives X in {0,10} and Y in {0,5,10}, which is 6 copies. A count of 0 or less
        ' creates nothing.
        For i As Integer = 1 To numRows
            For j As Integer = 1 To numCols
                '新复制的对象
                Dim _ent As Entity = ent.GetTransformedCopy(Matrix3d.Displacement(New Vector3d(disRows * (i - 1), disCols * (j - 1), 0)))
                AppendEntity(_ent)
            Next
        Next
    End Sub

    ''' <summary>
    ''' 矩形阵列
    ''' </summary>
    ''' <param name="id">需要阵列的对象ObjectId类</param>
    ''' <param name="numRows">行数</param>
    ''' <param name="numCols">列数</param>
    ''' <param name="disRows">行距</param>
    ''' <param name="disCols">列距</param>
    ''' <remarks></remarks>
    Public Shared Sub ArrayRectang(ByVal id As ObjectId, ByVal numRows As Integer, ByVal numCols As Integer, ByVal disRows As Double, ByVal disCols As Double)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim ent As Entity = trans.GetObject(id, OpenMode.ForRead)
            For i As Integer = 1 To numRows
                For j As Integer = 1 To numCols
                    '新复制的对象
                    Dim _ent As Entity = ent.GetTransformedCopy(Matrix3d.Displacement(New Vector3d(disRows * (i - 1), disCols * (j - 1), 0)))
                    AppendEntity(_ent)
                Next
            Next
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 环形阵列
    ''' </summary>
    ''' <param name="ent">需要阵列的对象Entity类</param>
    ''' <param name="cenPt">阵列的中心点</param>
    ''' <param name="numObj">阵列的对象总数</param>
    ''' <param name="Angle">阵列的角度</param>
    ''' <remarks></remarks>
    Public Shared Sub ArrayPolar(ByVal ent As Entity, ByVal cenPt As Point3d, ByVal numObj As Integer, ByVal Angle As Double)
        '新对象相对于原对象所旋转的角度
        Dim _angle As Double = Angle / If(Math.Abs(Angle) = 360, numObj, numObj - 1)
        ' The step spreads copies from 0° to Angle inclusive, so numObj must be at least 2.
        ' Example: Angle 90 with numObj 4 gives a 30° step and copies at 0, 30, 60 and 90. The
        ' first copy sits on the source. A full circle of 360° has numObj equal steps instead, so
        ' the last copy does not land on the first.
        For i As Integer = 0 To numObj - 1
            Dim _ent As Entity = ent.GetTransformedCopy(Matrix3d.Rotation(Ang2Rad(_angle * i), Vector3d.ZAxis, cenPt))
            AppendEntity(_ent)
        Next
    End Sub

    ''' <summary>
    ''' 环形阵列
    ''' </summary>
    ''' <param name="id">需要阵列的对象ObjectId类</param>
    ''' <param name="cenPt">阵列的中心点</param>
    ''' <param name="numObj">阵列的对象总数</param>
    ''' <param name="Angle">阵列的角度</param>
    ''' <remarks></remarks>
    Public Shared Sub ArrayPolar(ByVal id As ObjectId, ByVal cenPt As Point3d, ByVal numObj As Integer, ByVal Angle As Double)
        '新对象相对于原对象所旋转的角度
        Dim _angle As Double = Angle / If(Math.Abs(Angle) = 360, numObj, numObj - 1)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim ent As Entity = trans.GetObject(id, OpenMode.ForRead)
            ' Same spacing as the Entity overload. The source is only read, so it stays in place
            ' beside the copy at 0°.
            For i As Integer = 0 To numObj - 1
                Dim _ent As Entity = ent.GetTransformedCopy(Matrix3d.Rotation(Ang2Rad(_angle * i), Vector3d.ZAxis, cenPt))
                AppendEntity(_ent)
            Next
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 删除对象
    ''' </summary>
    ''' <param name="ent">需要删除的对象Entity</param>
    ''' <remarks></remarks>
    Public Shared Sub [Erase](ByVal ent As Entity)
        '不能直接使用Using语句，原因是已经调用了Entity.Erase()方法,
        '对象已从数据库中删除所以当Using语句执行时系统想释放删除的对象，这是不可能的，系统报错
        If ent.IsWriteEnabled = False Then
            ' Erase needs write access, so an entity opened for read is upgraded in place.
            ent.UpgradeOpen()
        End If
        ent.Erase()
    End Sub

    ''' <summary>
    ''' 删除对象
    ''' </summary>
    ''' <param name="id">需要删除的对象ObjectId</param>
    ''' <remarks></remarks>
    Public Shared Sub [Erase](ByVal id As ObjectId)
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim _ent As Entity = trans.GetObject(id, OpenMode.ForWrite)
            _ent.Erase()
            trans.Commit()
        End Using
    End Sub

    ''' <summary>
    ''' 角度转化为弧度
    ''' </summary>
    ''' <param name="angle">角度</param>
    ''' <returns>弧度(Double)</returns>
    ''' <remarks></remarks>
    Public Shared Function Ang2Rad(ByVal angle As Double) As Double
        ' Takes degrees and returns radians: 90 gives π/2.
        Return angle / 180 * Math.PI
    End Function

    ''' <summary>
    ''' 将对象添加到模型空间
    ''' </summary>
    ''' <param name="obj">需要添加的对象Entity类</param>
    ''' <returns>添加后对象的ObjectId</returns>
    ''' <remarks></remarks>
    Public Shared Function AppendEntity(ByVal obj As Entity) As ObjectId
        ' Always adds to model space of the working database, never to the current space. obj must
        ' not already belong to a database. When called inside another transaction, this commit
        ' becomes final only when the outer one commits.
        Dim entId As ObjectId
        Dim db As Database = HostApplicationServices.WorkingDatabase
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim bt As BlockTable = trans.GetObject(db.BlockTableId, OpenMode.ForRead)
            Dim btr As BlockTableRecord = trans.GetObject(bt(BlockTableRecord.ModelSpace), OpenMode.ForWrite)
            entId = btr.AppendEntity(obj)
            trans.AddNewlyCreatedDBObject(obj, True)
            trans.Commit()
        End Using
        Return entId
    End Function

End Class
