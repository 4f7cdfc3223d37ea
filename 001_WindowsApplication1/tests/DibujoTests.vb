''' <summary>
''' Exercises the drawing tools on the plan by sending mouse and key events to the form. World
''' metres become pixels through f.ordenada for x and f.absisa for y, and Arrastra builds a drag
''' from them; a drag with equal ends acts as a single click. Tools are chosen by key or button, and
''' choosing erase turns human drawing off. Many objects are placed at the memory point, which a
''' click on the plan sets and whose x is xahora.
''' </summary>
Public Class DibujoTests

    ' A left drag on the plan from one world point to another with the current tool.
    Private Sub Arrastra(ByVal f As obvobex, ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
        Dim plano = Ctl(f, "PictureBox1")
        ' Moving there first sets the cursor position, xahora, that the press then uses; the
        ' measuring test relies on the same order.
        Raton(plano, "MouseMove", f.ordenada(x1), f.absisa(y1))
        Raton(plano, "MouseDown", f.ordenada(x1), f.absisa(y1), MouseButtons.Left)
        Raton(plano, "MouseMove", f.ordenada(x2), f.absisa(y2), MouseButtons.Left)
        Raton(plano, "MouseUp", f.ordenada(x2), f.absisa(y2), MouseButtons.Left)
    End Sub

    <Fact>
    Public Sub Microfono_se_pone_en_la_memoria_y_su_casilla_lo_muestra_y_oculta()
        Dim f = NuevoObvobex()
        ClicEnPlano(f, f.xizquierdo + 12, f.yabajo + 8)
        Clic(f, "mico2")
        Assert.True(f.mic(2).estado)
        Assert.Equal(Math.Round(f.xahora, 2), f.mic(2).x, 6)
        CType(Ctl(f, "check_mic2"), CheckBox).Checked = False
        Assert.False(f.mic(2).estado)
        CType(Ctl(f, "check_mic2"), CheckBox).Checked = True
        Assert.True(f.mic(2).estado)
    End Sub

    <Fact>
    Public Sub Una_linea_dibujada_con_el_raton_queda_con_las_coordenadas_de_los_clics()
        Dim f = NuevoObvobex()
        Tecla(f, Keys.L)
        Assert.True(f.dibujando)
        ' The tool button shows the very image object held by the _on button of Bodega().
        Assert.Same(CType(Ctl(Bodega(), "dibujoactivado_boton_on"), Button).Image, CType(Ctl(f, "dibujoactivado_boton"), Button).Image)
        Dim x1 = f.xizquierdo + 5, y1 = f.yabajo + 5, x2 = f.xizquierdo + 20, y2 = f.yabajo + 15
        Arrastra(f, x1, y1, x2, y2)
        Assert.Equal(1, f.numerodelineas)
        ' Each end matches the drag to one decimal place.
        Assert.Equal(x1, f.linea(1).x1, 1)
        Assert.Equal(y1, f.linea(1).y1, 1)
        Assert.Equal(x2, f.linea(1).x2, 1)
        Assert.Equal(y2, f.linea(1).y2, 1)
        ' Drawn where its ends fall on the plan at the next redraw.
        f.variacion_respuesta_frecuencia()
        ' The pixel at the line's midpoint, converted to plan pixels, must carry the line's pen
        ' colour.
        Assert.True(Pintado(CType(Ctl(f, "PictureBox1"), PictureBox).Image, f.ordenada(f.linea(1).punto_medio.X), f.absisa(f.linea(1).punto_medio.Y), f.linea(1).lapiz.Color))
        Clic(f, "borrar_ultima")
        Assert.False(f.linea(1).estado)
        ' Erased lines keep their slots; once all 1000 are used, a new line is not kept.
        f.numerodelineas = 1000
        Arrastra(f, x1, y1, x2, y2)
        Assert.Equal(1000, f.numerodelineas)
    End Sub

    <Fact>
    Public Sub Borrar_un_clic_quita_el_elemento_mas_cercano_y_una_caja_los_de_dentro()
        Dim f = NuevoObvobex()
        Dim x0 = f.xizquierdo, y0 = f.yabajo
        Clic(f, "dibujoactivado_boton")
        Arrastra(f, x0 + 2, y0 + 2, x0 + 6, y0 + 4)
        Arrastra(f, x0 + 30, y0 + 2, x0 + 34, y0 + 4)
        Clic(f, "dibujoactivado_boton")
        Clic(f, "dibujahumano_boton")
        Assert.True(f.dibujando_humanos)
        ClicEnPlano(f, x0 + 40, y0 + 3)
        ' A MouseUp at the same pixel follows the click before the human is checked.
        Raton(Ctl(f, "PictureBox1"), "MouseUp", f.ordenada(x0 + 40), f.absisa(y0 + 3), MouseButtons.Left)
        Assert.True(f.humano(1).estado)
        Assert.Equal(x0 + 40, f.humano(1).x, 1)

        ' The erase key turns erasing on and human drawing off.
        Tecla(f, Keys.E)
        Assert.True(f.borrando)
        Assert.False(f.dibujando_humanos)
        ' A click near the second line: the nearest element, that line, goes.
        Arrastra(f, x0 + 31, y0 + 3, x0 + 31, y0 + 3)
        Assert.False(f.linea(2).estado)
        Assert.True(f.linea(1).estado)
        Assert.True(f.humano(1).estado)
        ' A box from top-left to bottom-right takes what lies inside.
        Arrastra(f, x0 + 1, y0 + 19, x0 + 45, y0 + 1)
        Assert.False(f.linea(1).estado)
        Assert.False(f.humano(1).estado)
    End Sub

    <Fact>
    Public Sub Superficie_con_el_raton_y_por_coordenadas_y_borrar_todas()
        Dim f = NuevoObvobex()
        Dim x0 = f.xizquierdo, y0 = f.yabajo
        Clic(f, "dubujasuperficie_boton")
        Assert.True(f.dibujando_superficie)
        Arrastra(f, x0 + 5, y0 + 1, x0 + 25, y0 + 3)
        Assert.Equal(1, f.numerodesuperficies)
        Assert.Equal(x0 + 5, f.piso(1).p1.x, 1)
        ' The end of the surface sits alto_del_publico above the drag's end: y0 + 3 plus that
        ' height.
        Assert.Equal(y0 + 3 + f.piso(1).alto_del_publico, f.piso(1).punto_final.y, 1)
        CType(Ctl(f, "x1_superficie"), NumericUpDown).Value = 1
        CType(Ctl(f, "x2_superficie"), NumericUpDown).Value = 11
        ' With only x1 and x2 set, Button3 adds surface 2 running to x = 11.
        Clic(f, "Button3")
        Assert.Equal(2, f.numerodesuperficies)
        Assert.Equal(11.0, f.piso(2).p2.x)
        Clic(f, "borra_todas_sup")
        Assert.Equal(0, f.numerodesuperficies)
        Assert.False(f.piso(1).estado)
        ' A box over the first two of three surfaces takes both and leaves the third.
        Arrastra(f, x0 + 5, y0 + 1, x0 + 10, y0 + 3)
        Arrastra(f, x0 + 15, y0 + 1, x0 + 20, y0 + 3)
        Arrastra(f, x0 + 30, y0 + 1, x0 + 35, y0 + 3)
        Tecla(f, Keys.E)
        Arrastra(f, x0 + 1, y0 + 9, x0 + 25, y0 + 0.5)
        ' The surviving surface moves to slot 1: the count falls from 3 to 1 and piso(1) starts at
        ' x0 + 30.
        Assert.Equal(1, f.numerodesuperficies)
        Assert.Equal(x0 + 30, f.piso(1).p1.x, 1)
    End Sub

    <Fact>
    Public Sub Linea_por_coordenadas_y_medir_distancia()
        Dim f = NuevoObvobex()
        CType(Ctl(f, "x1"), NumericUpDown).Value = 2
        CType(Ctl(f, "x2"), NumericUpDown).Value = 5
        CType(Ctl(f, "y2"), NumericUpDown).Value = 4
        Clic(f, "ingresalinea")
        ' The length 5 comes from ends 3 apart in x and 4 in y when y1 is 0: the square root of 9
        ' + 16.
        Assert.Equal(5.0, f.linea(1).largo, 6)
        Tecla(f, Keys.D)
        Assert.True(f.midiendo)
        Assert.Same(CType(Ctl(Bodega(), "medirdistancia_boton_on"), Button).Image, CType(Ctl(f, "medirdistancia_boton"), Button).Image)
        Raton(Ctl(f, "PictureBox1"), "MouseMove", 100, 100)
        Raton(Ctl(f, "PictureBox1"), "MouseDown", 100, 100, MouseButtons.Left)
        ' Measuring starts from the world x of the cursor at the press.
        Assert.Equal(f.xahora, f.linea_utilitaria.x1)
        Clic(f, "medirdistancia")
        Assert.False(f.midiendo)
    End Sub

    <Fact>
    Public Sub Texto_en_el_punto_de_memoria()
        Dim f = NuevoObvobex()
        ClicEnPlano(f, f.xizquierdo + 10, f.yabajo + 6)
        CType(Ctl(f, "frase3"), TextBox).Text = "Escenario"
        Clic(f, "set_palabra3")
        Assert.True(f.palabra(3).estado)
        Assert.Equal("Escenario", f.palabra(3).text)
        ' The text's place is the memory point rounded to two decimals.
        Assert.Equal(Math.Round(f.xahora, 2), f.palabra(3).ubicacion.X, 2)
        CType(Ctl(f, "check_palabra3"), CheckBox).Checked = False
        Assert.False(f.palabra(3).estado)
    End Sub

    <Fact>
    Public Sub Circulo_Set_en_la_memoria_con_su_radio()
        Dim f = NuevoObvobex()
        ClicEnPlano(f, f.xizquierdo + 20, f.yabajo + 10)
        Clic(f, "Button24")
        Assert.True(f.circulo(2).estado)
        Assert.Equal(5.0, f.circulo(2).radio)
        ' p1 lies one radius to the left of the centre.
        Assert.Equal(f.circulo(2).ubicacion.X - 5, f.circulo(2).p1.X, 3)
        ' Drawn in a colour other than the plan's background (a corner pixel), in both colour modes.
        For Each invertido In New Boolean() {False, True}
            CType(Ctl(f, "inviertecolores"), CheckBox).Checked = invertido
            Dim plano = CType(Ctl(f, "PictureBox1"), PictureBox).Image
            Assert.NotEqual(CType(plano, Bitmap).GetPixel(1, 1).ToArgb(), f.circulo(2).lapiz.Color.ToArgb())
            ' ubicacion_punto is passed straight to Pintado as the circle's pixel position on the
            ' plan.
            Assert.True(Pintado(plano, f.circulo(2).ubicacion_punto.X, f.circulo(2).ubicacion_punto.Y, f.circulo(2).lapiz.Color))
        Next
        ' CheckBox14 is the switch for circle 2.
        CType(Ctl(f, "CheckBox14"), CheckBox).Checked = False
        Assert.False(f.circulo(2).estado)
    End Sub

End Class
