Friend Module FormWatcher
    ''' <summary>
    ''' Once a form of type T is open, hands it to act, which must close it. The timer ticks in the
    ''' message loop that the test then starts (Application.Run or a modal dialog).
    ''' </summary>
    Friend Sub WhenOpen(Of T As Form)(ByVal act As Action(Of T))
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim form As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   If form Is Nothing Then Return
                                   timer.Dispose()
                                   act(form)
                               End Sub
        timer.Start()
    End Sub

    Friend Function MenuItem(ByVal form As Form, ByVal text As String) As ToolStripItem
        Return form.MainMenuStrip.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = text)
    End Function
End Module
