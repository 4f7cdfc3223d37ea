''' <summary>
''' Lets the user choose Spanish or English: each button stores the choice in obvobex.idioma,
''' applies it through cambio_de_idioma, saves the settings, then hides this form.
''' </summary>
Public Class elije_lenguaje

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        obvobex.idioma = "español"
        obvobex.cambio_de_idioma("español")
        obvobex.guardar_settings()
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        obvobex.idioma = "ingles"
        obvobex.cambio_de_idioma("ingles")
        obvobex.guardar_settings()
        Me.Visible = False
    End Sub
End Class
