' Stand-in for the AutoCAD host program (acad.exe), which is not rebuilt: it opens a drawing as the
' active and working document, loads a plug-in assembly and runs the commands it is given.
Imports System.Reflection
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Runtime

Public Module Host
    ''' <summary>
    ''' acad.exe DRAWING PLUGIN COMMAND...
    ''' </summary>
    Public Sub Main(ByVal args As String())
        If args.Length < 2 Then
            Console.WriteLine("usage: acad.exe DRAWING PLUGIN COMMAND...")
            Return
        End If
        OpenDocument(args(0))
        Dim plugin As Assembly = Assembly.LoadFrom(args(1))
        For Each name As String In args.Skip(2)
            RunCommand(plugin, name)
        Next
    End Sub

    ''' <summary>
    ''' Opens a drawing file as the active and working document.
    ''' </summary>
    Public Function OpenDocument(ByVal fileName As String) As Document
        Dim db As New Database(False, True)
        db.ReadDwgFile(fileName, IO.FileShare.ReadWrite, True, "")
        Dim doc As New Document(IO.Path.GetFullPath(fileName), db)
        Application.DocumentManager.Documents.Add(doc)
        Application.DocumentManager.MdiActiveDocument = doc
        HostApplicationServices.WorkingDatabase = db
        Return doc
    End Function

    ''' <summary>
    ''' Creates the class of the method whose CommandMethod name matches, and calls it. Returns
    ''' False for an unknown command.
    ''' </summary>
    Public Function RunCommand(ByVal plugin As Assembly, ByVal name As String) As Boolean
        Console.WriteLine("Command: " & name)
        Dim command As MethodInfo = plugin.GetExportedTypes().SelectMany(Function(t) t.GetMethods()).FirstOrDefault(
            Function(m) m.GetCustomAttributes(Of CommandMethodAttribute)().Any(Function(a) String.Equals(a.GlobalName, name, StringComparison.OrdinalIgnoreCase)))
        If command Is Nothing Then
            Console.WriteLine("Unknown command """ & name.ToUpperInvariant() & """.")
            Return False
        End If
        command.Invoke(If(command.IsStatic, Nothing, Activator.CreateInstance(command.DeclaringType)), Nothing)
        Return True
    End Function
End Module
