' Handles the project save button and turns off the drawing tools when the user leaves the third
' tab. Saving first runs guarda_variable_proyecto, then shows a save dialog limited to .planner
' files.
Partial Public Class planner
    Inherits System.Windows.Forms.Form

#Region "Variables Colocacion de Superficies Sobre Plano"
#End Region

#Region "Eventos Archivo"

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        guarda_variable_proyecto()
        SaveFileDialog1.Filter = "Save Coverage Planner Proyect file. |*.planner"
        SaveFileDialog1.Title = "Save a Coverage Planner Proyect"
        ' Clearing FileName keeps a previously chosen name from showing up again when the dialog
        ' opens.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.ShowDialog()
    End Sub
#End Region
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' SelectedIndex is zero-based, so 2 is the third tab; picking any other tab resets every
        ' drawing mode.
        If TabControl1.SelectedIndex <> 2 Then
            '--- apaga las funciones de dibujo en la Pestaña de ADN
            detectando_linea = 0
            ' Each mode flag is cleared together with its button's LightGray colour, so the
            ' buttons show the modes as off.
            detecta_linea.BackColor = Color.LightGray
            midiendo = 0
            medirdistancia.BackColor = Color.LightGray
            dibujando_humanos = 0
            dibujahumano.BackColor = Color.LightGray
            dibujando_superficie = 0
            borrando = False
            borrar.BackColor = Color.LightGray
            dibujoactivado.BackColor = Color.LightGray
            dibujando = False
        End If
    End Sub

End Class
