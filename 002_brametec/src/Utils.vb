Imports Autodesk.AutoCAD.DatabaseServices

Public Class Utils
    ''' <summary>
    ''' The ids of every block table record that is not anonymous, model and paper space included.
    ''' </summary>
    Public Shared Function GetAllNonAnonymousBlocks(ByVal db As Database) As List(Of ObjectId)
        Dim blockIds As New List(Of ObjectId)
        Using trans As Transaction = db.TransactionManager.StartTransaction()
            Dim bt As BlockTable = trans.GetObject(db.BlockTableId, OpenMode.ForRead)
            For Each id As ObjectId In bt
                Dim btr As BlockTableRecord = trans.GetObject(id, OpenMode.ForRead)
                If btr.IsAnonymous = False Then blockIds.Add(id)
            Next
            trans.Commit()
        End Using
        Return blockIds
    End Function
End Class
