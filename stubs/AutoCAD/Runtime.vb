' Stand-in for AutoCAD's .NET API (Autodesk.AutoCAD.Runtime): the host is not to be had here, so
' only the members the plug-in calls are written, for the stand-in host in Host.vb.
Namespace Autodesk.AutoCAD.Runtime
    Public Enum CommandFlags
        Session = &H2000000
    End Enum

    ''' <summary>
    ''' Marks a method that the host runs when its command name is typed.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Method)> _
    Public NotInheritable Class CommandMethodAttribute
        Inherits Attribute
        Public ReadOnly Property GlobalName As String
        Public ReadOnly Property Flags As CommandFlags

        Public Sub New(ByVal globalName As String)
            Me.New(globalName, Nothing)
        End Sub

        Public Sub New(ByVal globalName As String, ByVal flags As CommandFlags)
            Me.GlobalName = globalName
            Me.Flags = flags
        End Sub
    End Class

    ''' <summary>
    ''' The run-time class of a database object, as ObjectId.ObjectClass gives it.
    ''' </summary>
    Public NotInheritable Class RXClass
        Public ReadOnly Property Name As String

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class
End Namespace
