Public Class desea_guardar

    ''' <summary>
    ''' Sí saves the project as the Guardar button does: over the file it was last saved to or
    ''' opened from, or through the save dialog when it has none. No leaves the project as it is.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        obvobex.guardarproyecto_Click(sender, e)
    End Sub
End Class
