Public Class creditos

    ''' <summary>
    ''' The program's version, the one obvobex_Load puts in the window's title.
    ''' </summary>
    Private Sub creditos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label3.Text = obvobex.version
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
