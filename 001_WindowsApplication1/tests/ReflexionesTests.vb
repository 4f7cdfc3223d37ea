Public Class ReflexionesTests

    ' Subwoofer 1 put at world point (x, y) as the user does it: cursor over the plan, key 1.
    Private Sub pon_sub(ByVal f As obvobex, ByVal x As Double, ByVal y As Double)
        Raton(Ctl(f, "PictureBox1"), "MouseMove", f.ordenada(x), f.absisa(y))
        Tecla(f, Keys.D1)
    End Sub

    Private Function color_en(ByVal f As obvobex, ByVal x As Double, ByVal y As Double) As Integer
        Dim mapa As Bitmap = CType(Ctl(f, "PictureBox1"), PictureBox).Image
        Return mapa.GetPixel(f.ordenada(x), f.absisa(y)).ToArgb()
    End Function

    <Fact>
    Public Sub Camara_dibuja_las_fuentes_imaginarias_y_entra_en_el_mapa()
        Dim f = NuevoObvobex()
        pon_sub(f, 4, 3)
        Assert.True(f.subbajo(1).estado)
        ' A subwoofer band, below the crossover.
        CType(Ctl(f, "cajafrecuencia"), NumericUpDown).Value = 63
        Dim en_blanco = color_en(f, 16, 8)
        Clic(f, "botongenerar")
        Dim sin_camara = color_en(f, 2, 8)
        Assert.NotEqual(en_blanco, color_en(f, 16, 8))

        CType(Ctl(f, "CheckBox3"), CheckBox).Checked = True
        Assert.True(f.camara_de_reflexiones.estado)
        ' The image behind the upper wall (y = 10) sits at y = 17, drawn with the chamber's ghost pen.
        Dim imagen = f.camara_de_reflexiones.subbajo_arriba(1).imagen.ubicacion
        Assert.Equal(f.subbajo(1).imagen.ubicacion.X, imagen.X)
        Assert.Equal(20 - f.subbajo(1).imagen.ubicacion.Y, imagen.Y, 4)
        ' Middle of the outline's side from vertex 5 to 3, mirrored.
        Dim p5 = f.subbajo(1).imagen.p(5), p3 = f.subbajo(1).imagen.p(3)
        Assert.Equal(f.camara_de_reflexiones.lapiz_fuentes_fantasmas.Color.ToArgb(), color_en(f, (p5.X + p3.X) / 2, 20 - (p5.Y + p3.Y) / 2))

        Clic(f, "botongenerar")
        Assert.NotEqual(sin_camara, color_en(f, 2, 8))
        ' Only the inside of the chamber is painted.
        Assert.Equal(en_blanco, color_en(f, 16, 8))
    End Sub

    <Fact>
    Public Sub Esquinas_y_paredes_de_la_camara()
        Dim f = NuevoObvobex()
        Dim x2 = CType(Ctl(f, "NumericUpDown31"), NumericUpDown)
        x2.Value = 14
        Assert.Equal(14.0F, f.camara_de_reflexiones.p2.X)
        ' Opposite walls closer than minima_separacion_de_paredes_paralelas (2): the move is undone.
        x2.Value = 1
        Assert.Equal(14.0F, f.camara_de_reflexiones.p2.X)
        Assert.Equal(14D, x2.Value)
        CType(Ctl(f, "NumericUpDown30"), NumericUpDown).Value = -3
        Assert.Equal(-3.0F, f.camara_de_reflexiones.p1.Y)
        CType(Ctl(f, "CheckBox5"), CheckBox).Checked = False
        Assert.False(f.camara_de_reflexiones.estado_derecho)
        CType(Ctl(f, "CheckBox12"), CheckBox).Checked = False
        Assert.False(f.camara_de_reflexiones.mostrar_fuentes_imaginarias)
    End Sub

    ' Ray 2 of a sub leaves at 10 degrees: at x = 8 it is drawn in the sub's red pen.
    Private Function rayo_dibujado(ByVal f As obvobex, ByVal i As Integer) As Boolean
        Dim origen = f.subbajo(i).imagen.ubicacion
        Dim y = origen.Y + (8 - origen.X) * Math.Tan(Math.PI / 18)
        Return Pintado(CType(Ctl(f, "PictureBox1"), PictureBox).Image, f.ordenada(8), f.absisa(y), f.subbajo(i).lapiz.Color)
    End Function

    <Fact>
    Public Sub Rayos_rebotan_en_las_paredes_activas_y_salen_por_las_apagadas()
        Dim f = NuevoObvobex()
        pon_sub(f, 4, 3)
        Raton(Ctl(f, "PictureBox1"), "MouseMove", f.ordenada(6), f.absisa(7))
        Tecla(f, Keys.D2)
        CType(Ctl(f, "CheckBox3"), CheckBox).Checked = True
        Dim rayos = CType(Ctl(f, "trazado_de_rayos_activo"), CheckBox)
        rayos.Checked = True
        Assert.True(rayo_dibujado(f, 1))
        Assert.True(rayo_dibujado(f, 2))
        rayos.Checked = False
        Assert.False(rayo_dibujado(f, 1))
        Assert.False(rayo_dibujado(f, 2))
        rayos.Checked = True
        Dim sub_x = f.subbajo(1).imagen.ubicacion.X, sub_y = f.subbajo(1).imagen.ubicacion.Y
        With f.subbajo(1).rayos
            Assert.Equal(36, .numero_de_rayos)
            ' Ray 1 leaves along +x: right wall, back to the left wall.
            Assert.Equal(3, .numero_de_puntos(1))
            Assert.Equal(New PointF(10, sub_y), .puntos(1, 2))
            Assert.Equal(New PointF(0, sub_y), .puntos(1, 3))
            ' Ray 2 leaves at 10 degrees and keeps that angle after the bounce.
            Dim y1 = sub_y + (10 - sub_x) * Math.Tan(Math.PI / 18)
            Assert.Equal(y1, .puntos(2, 2).Y, 3)
            Assert.Equal(y1 + 10 * Math.Tan(Math.PI / 18), .puntos(2, 3).Y, 3)
        End With
        Assert.Equal(New PointF(10, sub_y), f.subbajo(1).rayos_2do_orden.puntos(1, 2))
        CType(Ctl(f, "CheckBox5"), CheckBox).Checked = False
        Assert.Equal(2, f.subbajo(1).rayos.numero_de_puntos(1))
        Assert.Equal(0, f.subbajo(1).rayos_2do_orden.numero_de_puntos(1))
    End Sub

    <Fact>
    Public Sub Crossover_fija_sus_bordes_al_arrancar()
        Dim f = NuevoObvobex()
        ' Defaults: 110 Hz, order 4 (24 dB/oct), Linkwitz (6 dB at the cut).
        Assert.Equal(24.0, f.pendiente)
        Assert.Equal(110.0, f.fdecorte)
        Assert.Equal(110 * 2 ^ 0.25, f.fdecorterealsuperior, 6)
        Assert.Equal(110 / 2 ^ 0.25, f.fdecorterealinferior, 6)
    End Sub

End Class
