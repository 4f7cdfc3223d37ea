''' <summary>
''' The rigging view of the array and the aerial view, opened from the window as the user opens them.
''' </summary>
Public Class InstalacionTests

    ' Pixels of the box picture (the blank LightGray placeholder) drawn on the rigging canvas.
    Private Function cajas_pintadas(ByVal f As obvobex) As Integer
        Dim lienzo As Bitmap = CType(Ctl(f, "recipiente"), PictureBox).Image
        Dim n = 0
        For x = 0 To lienzo.Width - 1 Step 2
            For y = 0 To lienzo.Height - 1 Step 2
                If lienzo.GetPixel(x, y).ToArgb() = Color.LightGray.ToArgb() Then n += 1
            Next
        Next
        Return n
    End Function

    <Fact>
    Public Sub Instalacion_abre_dibuja_las_cajas_con_sus_angulos_y_acerca_con_la_rueda()
        Dim f = NuevoObvobex()
        Clic(f, "aceptar_creararray")
        Assert.True(Ctl(f, "boton_instalacion").Visible)
        Clic(f, "boton_instalacion")
        Assert.True(Ctl(f, "panelinstalacion").Visible)
        Assert.Equal("6", Ctl(f, "numerodecajas_instalacion").Text)
        Assert.Equal(6 * f.speaker(1).peso & " Kg.", Ctl(f, "pesodelsistema_instalacion").Text)
        Assert.Equal(6 * f.speaker(1).largo_vertical & " m.", Ctl(f, "longituddelsistema_instalacion").Text)
        Dim recta = cajas_pintadas(f)
        Assert.True(recta > 100)
        ' Box 3 splayed 5 degrees: box 3 and those below hang at 5 degrees more than box 1.
        CType(Ctl(f, "rotacion3"), NumericUpDown).Value = 5
        Assert.Equal(5.0, f.parlant(6).angulo - f.parlant(1).angulo, 6)
        ' The wheel over the view zooms out the boxes (the scale divides their size).
        Dim escala = f.factorzoom_instalacion
        Dispara(Ctl(f, "recipiente"), "MouseEnter", EventArgs.Empty)
        Raton(f, "MouseWheel", 100, 100, , -120)
        Assert.Equal(escala + 0.1, f.factorzoom_instalacion, 4)
        Assert.True(cajas_pintadas(f) < recta)
        Clic(f, "boton_instalacion")
        Assert.False(Ctl(f, "panelinstalacion").Visible)
    End Sub

    <Fact>
    Public Sub Vista_aerea_se_abre_y_genera_el_mapa_con_el_sub_en_su_lugar()
        Dim f = NuevoObvobex()
        Dim plano = Ctl(f, "PictureBox1")
        Raton(plano, "MouseMove", 200, 180)
        Tecla(f, Keys.D1)
        Dim aerea As CheckBox = Ctl(f, "onoffvistaaerea")
        Assert.True(aerea.Visible)
        aerea.Checked = True
        Assert.True(Ctl(f, "panelvistaaerea").Visible)
        Assert.True(Ctl(f, "Panel1").Height > 400)
        CType(Ctl(f, "cajafrecuencia"), NumericUpDown).Value = 63
        Clic(f, "Button5")
        Dim mapa As Bitmap = CType(Ctl(f, "vista_aerea"), PictureBox).Image
        Assert.NotEqual(mapa.GetPixel(220, 150).ToArgb(), mapa.GetPixel(480, 10).ToArgb())
        ' The sub's outline: its lower edge runs 0.4 m behind its place, at row 150 + 4 * factorzoom.
        Dim borde = mapa.GetPixel(f.ordenada(f.subbajo(1).imagen.ubicacion.X - 0.4), Math.Round(150 + 4 * f.factorzoom))
        Assert.Equal(Color.White.ToArgb(), borde.ToArgb())
        aerea.Checked = False
        Assert.False(Ctl(f, "panelvistaaerea").Visible)
        Assert.True(Ctl(f, "Panel1").Height < 400)
    End Sub

End Class
