Public NotInheritable Class AboutBox1

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Both this and AboutBox1_Load handle Load; each runs on every load.
    ''' </summary>
    Private Sub Command(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString
        Label2.Text = My.Application.Info.Copyright
    End Sub
End Class
