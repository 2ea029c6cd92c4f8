' Opens a drawing file in a side database and either counts or replaces the configured search
' strings in single-line text, multiline text, and block attribute tags and values, then saves the
' file in place. ReadDwgFromFile drives the work: it calls ReplaceTexts and then
' ReplaceBlockAttributes for one space or for every named block. Both pass each string to
' ProcessText, which adds its matches to counts(0) of the shared countNums list. The search and
' replacement lists are paired by index and must be supplied through the three-argument
' constructor before any reading.
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices

Public Class ClassReplace
    ''' <summary>
    ''' Search strings; item i is replaced by item i of listTextNew, so that list must be at least
    ''' as long when replacing.
    ''' </summary>
    Private listTextOld As List(Of String)
    Private listTextNew As List(Of String)
    Private replaceMode As Boolean
    Public ReadOnly Property OldStrs
        Get
            Return listTextOld
        End Get
    End Property
    Public ReadOnly Property NewStrs
        Get
            Return listTextNew
        End Get
    End Property
    ''' <summary>
    ''' Leaves both lists Nothing, so ReadDwgFromFile returns -1 until the other constructor is
    ''' used.
    ''' </summary>
    Public Sub New()
    End Sub
    Public Sub New(ByVal listStrOld As List(Of String), ByVal listStrNew As List(Of String), ByVal bIsReplace As Boolean)
        listTextOld = listStrOld
        listTextNew = listStrNew
        replaceMode = bIsReplace
    End Sub

    Public Function ReadDwgFromFile(ByVal filename As String, ByVal InBlock As Boolean, ByRef countNums As List(Of Integer)) As Integer
        If listTextOld Is Nothing OrElse listTextOld.Count = 0 Then
            Return -1
        End If

        Dim countnum As Integer
        System.Windows.Forms.Application.DoEvents()

        ' Creates an empty database with no document attached, so the file is edited without
        ' opening it in the editor.
        Dim db As New Database(False, True)

        Try
            db.ReadDwgFile(filename, IO.FileShare.ReadWrite, True, "")
            ' Loads the whole file into memory, which releases the file so SaveAs can later
            ' overwrite the same path.
            db.CloseInput(True)
        Catch ex As System.Exception
            db.Dispose()
            ' Nothing converts to 0 for the Integer result, so an unreadable file reports no
            ' matches.
            Return Nothing
        End Try

        Dim blockidlist As List(Of ObjectId)
        If InBlock = False Then
            ' Snapshot of the counters, so the difference afterwards gives this file's matches
            ' alone. Example: counters (5,0,0) before and (8,0,0) after give 3.
            countnum = countNums(0) + countNums(1) + countNums(2)
            Try
                db.Attdia = True
                ReplaceTexts(db, db.CurrentSpaceId, replaceMode, countNums)
                ReplaceBlockAttributes(db, db.CurrentSpaceId, replaceMode, countNums)

                db.Attdia = False
                countnum = countNums(0) + countNums(1) + countNums(2) - countnum
            Catch ex As System.Exception
                db.Dispose()
                Return False
            End Try
        Else
            ' Processes every named block definition; an exception in one block is swallowed, so
            ' the remaining blocks still run.
            blockidlist = Utils.GetAllNonAnonymousBlocks(db)
            countnum = countNums(0) + countNums(1) + countNums(2)
            For Each id As ObjectId In blockidlist
                Try
                    db.Attdia = True
                    ReplaceTexts(db, id, replaceMode, countNums)
                    ReplaceBlockAttributes(db, id, replaceMode, countNums)
                    db.Attdia = False
                Catch ex As System.Exception
                End Try
            Next
            countnum = countNums(0) + countNums(1) + countNums(2) - countnum
        End If

        Try
            ' Writes back to the same file in its original format version; if saving fails, the
            ' count found is still returned.
            db.SaveAs(filename, db.OriginalFileVersion)
            db.CloseInput(True)
            db.Dispose()
        Catch ex As System.Exception
            db.CloseInput(True)
            db.Dispose()
            Return countnum
        End Try

        Return countnum
    End Function

    '替换文字
    Public Function ReplaceTexts(ByVal db As Database,
                             ByVal idBlock As ObjectId,
                             ByVal IsReplace As Boolean,
                             ByRef countNums As List(Of Integer)) As Boolean
        Dim countnum As Integer = 0

        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim btr As BlockTableRecord = trans.GetObject(idBlock, OpenMode.ForWrite)

            For Each id As ObjectId In btr
                'DBText
                If id.ObjectClass.Name = "AcDbText" Then
                    Dim dbText As DBText = trans.GetObject(id, OpenMode.ForWrite)
                    ' VB copies a property passed ByRef back after the call, which is how replaced
                    ' text reaches the entity and why it is opened for write.
                    If ProcessText(dbText.TextString, IsReplace, countNums) Then countnum += 1
                End If
                'MText
                If id.ObjectClass.Name = "AcDbMText" Then
                    Dim mText As MText = trans.GetObject(id, OpenMode.ForWrite)
                    If ProcessText(mText.Contents, IsReplace, countNums) Then countnum += 1
                End If
            Next
            trans.Commit()
        End Using

        Return countnum
    End Function

    '替换块属性
    Public Function ReplaceBlockAttributes(ByVal db As Database,
                                       ByVal idBlock As ObjectId,
                                       ByVal IsReplace As Boolean,
                                       ByRef countNums As List(Of Integer)) As Boolean
        Dim countnum As Integer = 0 '计算更改次数

        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim btr As BlockTableRecord = trans.GetObject(idBlock, OpenMode.ForWrite)

            Dim blkRef As BlockReference
            For Each id As ObjectId In btr
                ' Opens each entity for read to test its type and reopens it for write only when
                ' it is a block reference.
                If TypeOf trans.GetObject(id, OpenMode.ForRead) Is BlockReference Then
                    blkRef = DirectCast(trans.GetObject(id, OpenMode.ForWrite), BlockReference)
                    Dim attCol As AttributeCollection = blkRef.AttributeCollection

                    Dim attRef As AttributeReference
                    Dim tag, value As String
                    For Each attId As ObjectId In attCol
                        attRef = DirectCast(trans.GetObject(attId, OpenMode.ForWrite), AttributeReference)
                        tag = attRef.Tag
                        ' Tag and value are checked separately, so one attribute can add two to
                        ' the count.
                        If ProcessText(tag, IsReplace, countNums) Then attRef.Tag = tag : countnum += 1

                        value = attRef.TextString
                        If ProcessText(value, IsReplace, countNums) Then attRef.TextString = value : countnum += 1
                    Next
                End If
            Next
            trans.Commit()
        End Using

        Return countnum
    End Function

    ''' <summary>
    ''' Each non-empty search string found in the text adds one to counts(0), no matter how often it
    ''' occurs. Replacements apply in list order, so later searches see earlier results. Example:
    ''' old ("A","AB"), new ("X","Y"), and text "AB" becomes "XB", so "AB" no longer matches and
    ''' only one is counted. Returns True if anything matched.
    ''' </summary>
    Private Function ProcessText(ByRef text As String, ByVal doReplace As Boolean, ByRef counts As List(Of Integer)) As Boolean
        Dim flag As Boolean = False
        Dim span As String = ""
        If doReplace = True Then
            Dim i As Integer = 0

            '替换字符
            Dim count As Integer = listTextOld.Count
            Do Until (i >= count)
                span = listTextOld.Item(i)
                If text.Contains(span) Then
                    ' Every string contains the empty string, so empty search entries are skipped
                    ' here.
                    If Not span = "" Then
                        flag = True
                        counts(0) = counts(0) + 1
                        text = text.Replace(span, listTextNew.Item(i))
                    End If
                End If
                i = i + 1
            Loop

        Else
            Dim i As Integer = 0

            '统计字符
            Dim count As Integer = listTextOld.Count
            Do Until (i >= count)
                span = listTextOld.Item(i)
                If text.Contains(span) Then
                    If Not span = "" Then
                        flag = True
                        counts(0) = counts(0) + 1
                    End If
                End If
                i = i + 1
            Loop

        End If
        Return flag
    End Function

    Public Function CloseOpendDoc(ByVal strFileName As String) As Boolean
        Dim nCount As Integer = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.Count - 1
        If nCount >= 0 Then
            For Each doc As Document In Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager
                ' Matches when the startup folder joined directly with the given name equals the
                ' document path. The first such document is closed without saving its changes.
                If System.Windows.Forms.Application.StartupPath & strFileName = doc.Name Then
                    doc.CloseAndDiscard()
                    Exit For
                End If
            Next
        End If

        Return True
    End Function
End Class
