Public Class ArranqueTests

    ' The program shows New planner as its main form; Show runs planner_Load.
    <Fact>
    Public Sub El_planner_carga_las_16_cajas_en_la_pestana_Bafles_y_pinta_la_tira_de_colores()
        Using f As New planner
            f.Show()
            For i = 1 To 16
                Assert.NotNull(f.concert(i))
                Assert.Equal("panelbafles", f.check_bafle(i).Parent.Name)
            Next
            Dim tira As Bitmap = CType(f.Controls.Find("colores", True)(0), PictureBox).Image
            ' One row per level from the bottom: level 0 of colornps is (0, 0, 70), level 379 (193, 0, 0).
            Assert.Equal(Color.FromArgb(0, 0, 70).ToArgb(), tira.GetPixel(24, tira.Height - 1).ToArgb())
            Assert.Equal(Color.FromArgb(193, 0, 0).ToArgb(), tira.GetPixel(24, tira.Height - 1 - 379).ToArgb())
        End Using
    End Sub

End Class
