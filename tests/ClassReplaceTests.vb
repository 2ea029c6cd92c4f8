Imports System.IO
Imports AcApp = Autodesk.AutoCAD.ApplicationServices.Application

Public Class ClassReplaceTests
    Implements IDisposable
    ''' <summary>
    ''' Each test gets a fresh temporary file, since xUnit builds a new instance for each Fact, and
    ''' Dispose deletes it.
    ''' </summary>
    Private ReadOnly file As String = Path.GetTempFileName()
    ''' <summary>
    ''' These running totals are handed to ReadDwgFromFile; the tests expect the count to be added
    ''' to the first entry, so 3 becomes 8 after five matches.
    ''' </summary>
    Private ReadOnly counts As New List(Of Integer) From {3, 0, 0}

    Public Sub New()
        ' Model space holds two texts, an mtext and a TITLE insert with one attribute, while the
        ' TITLE block and the anonymous *U1 each hold one text starting with OLD.
        IO.File.WriteAllText(file,
            "<drawing version=""AC1024"" currentSpace=""*Model_Space"">" &
            "<block name=""*Model_Space""><text>OLD AB</text><text>plain</text><mtext>AB AB</mtext>" &
            "<insert block=""TITLE""><attribute tag=""OLD_TAG"" value=""AB-1""/></insert></block>" &
            "<block name=""*Paper_Space""/><block name=""TITLE""><text>OLD title</text></block>" &
            "<block name=""*U1""><text>OLD anon</text></block></drawing>")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(file)
    End Sub

    Private Function Replace(ByVal isReplace As Boolean, ByVal inBlock As Boolean) As Integer
        Dim job As New ClassReplace(New List(Of String) From {"OLD", "AB"}, New List(Of String) From {"NEW", "CD"}, isReplace)
        Return job.ReadDwgFromFile(file, inBlock, counts)
    End Function

    <Fact>
    Public Sub ReplacesTheCurrentSpaceTextsAndAttributesAndSaves()
        Assert.Equal(5, Replace(True, False))
        Assert.Equal(8, counts(0))
        Dim saved As String = IO.File.ReadAllText(file)
        For Each text As String In {"<text>NEW CD</text>", "<text>plain</text>", "<mtext>CD CD</mtext>", "tag=""NEW_TAG"" value=""CD-1""", "OLD title", "OLD anon"}
            Assert.Contains(text, saved)
        Next
    End Sub

    <Fact>
    Public Sub InBlockReplacesEveryNonAnonymousBlock()
        ' The result is one more than the current-space run, because TITLE's text now changes too,
        ' while *U1 is skipped as anonymous.
        Assert.Equal(6, Replace(True, True))
        Dim saved As String = IO.File.ReadAllText(file)
        Assert.Contains("NEW title", saved)
        Assert.Contains("OLD anon", saved)
        Assert.Contains("NEW CD", saved)
    End Sub

    <Fact>
    Public Sub CountModeCountsAndKeepsTheText()
        ' Counting mode reports the same 5 matches and adds them to counts, yet leaves the file's
        ' text as it was.
        Assert.Equal(5, Replace(False, False))
        Assert.Equal(8, counts(0))
        Assert.Contains("<text>OLD AB</text>", IO.File.ReadAllText(file))
    End Sub

    <Fact>
    Public Sub NoOldStringsGiveMinusOneAndAMissingFileZero()
        ' With no strings to look for, the result is -1; once the file is gone, it is 0.
        Assert.Equal(-1, New ClassReplace(New List(Of String), New List(Of String), True).ReadDwgFromFile(file, False, counts))
        IO.File.Delete(file)
        Assert.Equal(0, Replace(True, False))
    End Sub

    <Fact>
    Public Sub CloseOpendDocClosesOnlyTheMatchingDocument()
        Dim names As New List(Of String)
        For Each name As String In {"replace-a.dwg", "replace-b.dwg"}
            names.Add(Path.Combine(Application.StartupPath, name))
            IO.File.Copy(file, names.Last(), True)
            Host.OpenDocument(names.Last())
        Next
        ' Given only a separator and a file name rather than the full path, the call closes
        ' replace-a.dwg and leaves replace-b.dwg open.
        Assert.True(New ClassReplace().CloseOpendDoc(Path.DirectorySeparatorChar & "replace-a.dwg"))
        Dim open As List(Of String) = AcApp.DocumentManager.Select(Function(d) d.Name).ToList()
        Assert.DoesNotContain(names(0), open)
        Assert.Contains(names(1), open)
    End Sub
End Class
