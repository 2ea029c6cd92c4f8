<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class WindowTests
    <Fact>
    Public Sub SubMainShowsForm1WithItsMenuAndFourTabs()
        Dim menuItems, tabPages As Integer
        ' The watcher is registered before the entry point runs because its timer only ticks
        ' inside a message loop; the counts are copied out in the callback because Close disposes
        ' the form.
        WhenOpen(Of Form1)(Sub(form)
                               menuItems = form.MainMenuStrip.Items.Count
                               tabPages = form.Controls.OfType(Of TabControl)().Single().TabPages.Count
                               form.Close()
                           End Sub)
        ' Invoke with Nothing for its arguments fits only a parameterless Sub Main.
        Reflection.Assembly.Load("App").EntryPoint.Invoke(Nothing, Nothing)
        Assert.Equal(7, menuItems)
        Assert.Equal(4, tabPages)
    End Sub

    <Fact>
    Public Sub AboutMenuOpensTheAboutBoxThatButton1Closes()
        Dim form As New Form1
        form.Show()
        Dim box As AboutBox1 = Nothing
        Dim title As String = Nothing, copyright As String = Nothing
        WhenOpen(Of AboutBox1)(Sub(about)
                                   box = about
                                   title = about.Controls("Label1").Text
                                   copyright = about.Controls("Label2").Text
                                   CType(about.Controls("Button1"), Button).PerformClick()
                               End Sub)
        Try
            ' Single throws if no item, or more than one, has exactly this text; Finally still
            ' closes Form1.
            MenuItem(form, "关于").PerformClick()
        Finally
            form.Close()
        End Try
        Assert.False(box.Visible)
        Assert.Matches("^\S+ \d+(\.\d+){3}$", title)
        Assert.StartsWith("Copyright", copyright)
    End Sub

    <Fact>
    Public Sub ExitMenuClosesForm1()
        Dim form As New Form1
        form.Show()
        MenuItem(form, "退出").PerformClick()
        ' Close disposes a form shown with Show, so IsDisposed confirms the exit item closed
        ' Form1.
        Assert.True(form.IsDisposed)
    End Sub
End Class
