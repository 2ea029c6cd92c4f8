Public NotInheritable Class AboutBox1

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

    End Sub


    ''' <summary>
    ''' Both this and AboutBox1_Load handle Load; each runs on every load.
    ''' </summary>
    Private Sub Command(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
