''' <summary>
''' Handles the main form's menu: one item opens AboutBox1 as a modal dialog and waits until it
''' closes, and the other closes this form.
''' </summary>
Public Class Form1

    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click
        Dim box As New AboutBox1
        box.ShowDialog()
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
