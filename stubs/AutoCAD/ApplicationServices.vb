' Stand-in for AutoCAD's .NET API (Autodesk.AutoCAD.ApplicationServices and EditorInput): the host
' is not to be had here, so only the members the plug-in calls are written. The stand-in host in
' Host.vb opens the documents.
Imports System.Windows.Forms
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.EditorInput

Namespace Autodesk.AutoCAD.ApplicationServices
    Public NotInheritable Class Application
        Public Shared ReadOnly Property DocumentManager As New DocumentCollection

        Public Shared Function ShowModalDialog(ByVal formToShow As Form) As DialogResult
            Return formToShow.ShowDialog()
        End Function
    End Class

    Public Class DocumentCollection
        Implements IEnumerable(Of Document)
        Friend ReadOnly Documents As New List(Of Document)
        Public Property MdiActiveDocument As Document

        Public ReadOnly Property Count As Integer
            Get
                Return Documents.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of Document) Implements IEnumerable(Of Document).GetEnumerator
            Return Documents.ToList().GetEnumerator()
        End Function

        Private Function GetEnumeratorUntyped() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class Document
        Public ReadOnly Property Name As String
        Public ReadOnly Property Database As Database
        Public ReadOnly Property Editor As New Editor

        Friend Sub New(ByVal name As String, ByVal database As Database)
            Me.Name = name
            Me.Database = database
        End Sub

        Public Sub CloseAndDiscard()
            Dim manager As DocumentCollection = Application.DocumentManager
            manager.Documents.Remove(Me)
            If manager.MdiActiveDocument Is Me Then manager.MdiActiveDocument = manager.Documents.LastOrDefault()
            Database.Dispose()
        End Sub
    End Class
End Namespace

Namespace Autodesk.AutoCAD.EditorInput
    Public Class Editor
        Private view As New ViewTableRecord

        Public Function GetCurrentView() As ViewTableRecord
            Return view.Copy()
        End Function

        Public Sub SetCurrentView(ByVal value As ViewTableRecord)
            view = value.Copy()
        End Sub

        ' The stand-in runs no command of the host's own: it prints the command line it is given.
        Public Sub Command(ByVal ParamArray parameter As Object())
            Console.WriteLine("Command: " & String.Join(" ", parameter))
        End Sub
    End Class
End Namespace
