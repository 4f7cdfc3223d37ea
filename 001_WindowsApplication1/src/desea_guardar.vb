Public Class desea_guardar

    ''' <summary>
    ''' Sí saves obvobex.proyecto, which cuidado_con_los_cambios has just rebuilt: over the file it
    ''' was last saved to or opened from, or through the save dialog when it has none (FileOk then
    ''' writes it). Either way proyecto_guardado ends True. No leaves the project as it is.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If obvobex.ruta_proyecto_guardado <> "" Then
            System.IO.File.WriteAllText(obvobex.ruta_proyecto_guardado, obvobex.proyecto)
            obvobex.proyecto_guardado = True
        Else
            obvobex.SaveFileDialog1.Filter = "Guardar Proyecto G.P.A. Elipsis |*.obvobex"
            obvobex.SaveFileDialog1.Title = "Guarda un Proyecto G.P.A."
            obvobex.SaveFileDialog1.FileName = ""
            obvobex.SaveFileDialog1.ShowDialog()
        End If
    End Sub
End Class
