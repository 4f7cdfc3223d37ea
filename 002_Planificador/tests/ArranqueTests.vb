Public Class ArranqueTests

    ' The program shows New planner as its main form; Show runs planner_Load.
    <Fact>
    Public Sub El_planner_carga_las_16_cajas_en_la_pestana_Bafles_y_pinta_la_tira_de_colores()
        Dim f As New planner
        f.Show()
        For i = 1 To 16
            Assert.NotNull(f.concert(i))
            Assert.Equal("panelbafles", f.check_bafle(i).Parent.Name)
        Next
        ' The strip agrees with its labels: 112 at row 50, 6 dB less every 60 rows. Row 80, midway
        ' between 112 and 106, holds 109 dB, colornps(310); row 320, midway between 88 and 82,
        ' holds 85 dB, colornps(70). No label covers these rows, whatever the font.
        Dim tira As Bitmap = CType(f.Controls.Find("colores", True)(0), PictureBox).Image
        Assert.Equal(Color.FromArgb(255, 130, 0).ToArgb(), tira.GetPixel(tira.Width \ 2, 80).ToArgb())
        Assert.Equal(Color.FromArgb(0, 0, 255).ToArgb(), tira.GetPixel(tira.Width \ 2, 320).ToArgb())
        f.Close()
        f.Dispose()
    End Sub

End Class
