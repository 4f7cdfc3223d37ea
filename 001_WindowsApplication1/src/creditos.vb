Public Class creditos

    ''' <summary>
    ''' The version comes from the assembly (My.Application.Info), so it follows each build.
    ''' </summary>
    Private Sub creditos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label3.Text = "Versión " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
