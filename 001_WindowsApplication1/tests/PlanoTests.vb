''' <summary>
''' The form as the program runs it: its default instance (the one bajos, bodega and the other
''' forms reach as obvobex), new and shown, so Load has run. Events are raised on the real controls,
''' so the Handles clauses are what is exercised.
''' </summary>
Friend Module ApoyoPlano
    ''' <summary>
    ''' My.MyProject.Forms, the non-public shared holder of the default form instances, is read once
    ''' by reflection when the module is first used.
    ''' </summary>
    Private ReadOnly formas As Object = GetType(obvobex).Assembly.GetType("WindowsApplication1.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)

    Function NuevoObvobex() As obvobex
        Dim propiedad = formas.GetType().GetProperty("obvobex")
        ' Setting the default instance to Nothing and reading it back makes My.Forms build a new
        ' obvobex. Each test therefore starts from a fresh form, the same one the other forms
        ' reach by that name.
        propiedad.SetValue(formas, Nothing)
        Dim f As obvobex = propiedad.GetValue(formas)
        f.Show()
        ' DoEvents lets Load and the first paint finish before the test reads or raises anything.
        Application.DoEvents()
        Return f
    End Function

    ' The store of templates and toolbar images (bodega) that the form draws from.
    Function Bodega() As Form
        ' This takes the same reflection path as NuevoObvobex, but does not reset the instance.
        Return formas.GetType().GetProperty("bodega").GetValue(formas)
    End Function

    Function Ctl(ByVal f As Form, ByVal nombre As String) As Control
        ' Find with True searches inside tab pages and containers too. The first match is taken,
        ' and a name with no match throws IndexOutOfRangeException.
        Return f.Controls.Find(nombre, True)(0)
    End Function

    ' Raises an event of a control through its protected On<evento> method.
    Sub Dispara(ByVal c As Control, ByVal evento As String, ByVal args As EventArgs)
        ' The method is looked up on Control with the exact argument type, for example
        ' OnMouseMove(MouseEventArgs). If that fails, the control's own type is searched by name
        ' alone, and an overloaded name there throws AmbiguousMatchException.
        Dim metodo = GetType(Control).GetMethod("On" & evento, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {args.GetType()}, Nothing)
        If metodo Is Nothing Then metodo = c.GetType().GetMethod("On" & evento, BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Calling On<evento> raises the event as the control itself would, so every handler wired
        ' to it runs.
        metodo.Invoke(c, New Object() {args})
    End Sub

    Sub Raton(ByVal c As Control, ByVal evento As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal boton As MouseButtons = MouseButtons.None, Optional ByVal delta As Integer = 0)
        ' One click is always reported. A delta of -120 or 120 is one wheel notch each way, as the
        ' zoom tests use it.
        Dispara(c, evento, New MouseEventArgs(boton, 1, x, y, delta))
    End Sub

    Sub Clic(ByVal f As Form, ByVal nombre As String)
        Dispara(Ctl(f, nombre), "Click", EventArgs.Empty)
    End Sub

    ' Whether a colour was painted at a pixel or right beside it (line ends are rounded).
    Function Pintado(ByVal imagen As Image, ByVal x As Integer, ByVal y As Integer, ByVal color As Color) As Boolean
        ' The 3×3 block around (x, y) is searched, so the point must be at least one pixel inside
        ' the image or GetPixel throws. The image must also be a Bitmap for the cast.
        For i = x - 1 To x + 1
            For j = y - 1 To y + 1
                If CType(imagen, Bitmap).GetPixel(i, j).ToArgb() = color.ToArgb() Then Return True
            Next
        Next
        Return False
    End Function

    Sub Tecla(ByVal f As obvobex, ByVal tecla As Keys)
        ' Keys are raised on the plan picture's PreviewKeyDown, so only handlers on PictureBox1
        ' see them.
        Dispara(Ctl(f, "PictureBox1"), "PreviewKeyDown", New PreviewKeyDownEventArgs(tecla))
    End Sub

    ' Moves the cursor over the plan to the pixel of a world point and clicks there (memory point).
    Sub ClicEnPlano(ByVal f As obvobex, ByVal x As Double, ByVal y As Double)
        Dim plano = Ctl(f, "PictureBox1")
        ' ordenada gives the pixel column for world x and absisa the pixel row for world y, as
        ' they are passed here. The move comes first so the form's current point is the clicked
        ' one.
        Raton(plano, "MouseMove", f.ordenada(x), f.absisa(y))
        Raton(plano, "MouseClick", f.ordenada(x), f.absisa(y), MouseButtons.Left)
    End Sub
End Module

Public Class PlanoTests

    <Fact>
    Public Sub El_cursor_sobre_el_plano_da_sus_coordenadas_en_metros()
        Dim f = NuevoObvobex()
        Dim plano = Ctl(f, "PictureBox1")
        Dispara(plano, "MouseEnter", EventArgs.Empty)
        Raton(plano, "MouseMove", 250, 100)
        Assert.True(f.mouse_campo)
        ' x = xizquierdo + px / (10·factorzoom). At zoom 1 with xizquierdo 0, pixel 250 is 25 m.
        Assert.Equal(f.xizquierdo + 250 / (10 * f.factorzoom), f.xahora, 6)
        ' Rows count up from the bottom. With Height 200 at zoom 1, row 100 is yabajo + 10 m.
        Assert.Equal(f.yabajo + (plano.Height - 100) / (10 * f.factorzoom), f.yahora, 6)
        ' The text shows xahora rounded to two decimals, and Val reads it only if the separator is
        ' '.'.
        Assert.Equal(Math.Round(f.xahora, 2), Val(Ctl(f, "xinmediato").Text), 6)
        Dispara(plano, "MouseLeave", EventArgs.Empty)
        Assert.False(f.mouse_campo)
    End Sub

    <Fact>
    Public Sub La_rueda_y_las_teclas_I_O_acercan_y_alejan_hasta_sus_limites()
        Dim f = NuevoObvobex()
        Dim plano = Ctl(f, "PictureBox1")
        Dispara(plano, "MouseEnter", EventArgs.Empty)
        Raton(plano, "MouseMove", 250, 100)
        Dim ancho = f.ancho
        ' The wheel is raised on the form, not the plan. One notch down narrows ancho by 5 m, and
        ' factorzoom follows as width / 10 / ancho; for example, 500 px over 50 m gives 1.
        Raton(f, "MouseWheel", 250, 100, , -120)
        Assert.Equal(ancho - 5, f.ancho)
        Assert.Equal(plano.Width / 10 / f.ancho, f.factorzoom, 6)
        ' Key O undoes exactly one wheel step inward.
        Tecla(f, Keys.O)
        Assert.Equal(ancho, f.ancho)
        For i = 1 To 40
            Tecla(f, Keys.I)
        Next
        Assert.Equal(f.anchominimo, f.ancho)
        For i = 1 To 80
            Raton(f, "MouseWheel", 250, 100, , 120)
        Next
        Assert.Equal(f.anchomaximo, f.ancho)
        Assert.InRange(f.xizquierdo, f.xminimo, f.xmaximo - f.ancho)
    End Sub

    <Fact>
    Public Sub Arrastrar_sin_herramienta_mueve_el_plano_con_el_punto_tomado()
        Dim f = NuevoObvobex()
        Dim plano = Ctl(f, "PictureBox1")
        Dim xizquierdo = f.xizquierdo
        Raton(plano, "MouseMove", 300, 100)
        Raton(plano, "MouseDown", 300, 100, MouseButtons.Left)
        Dim tomado = f.xahora
        Raton(plano, "MouseMove", 250, 100, MouseButtons.Left)
        ' Dragging 50 px left with no tool moves xizquierdo right by 50 / (10·factorzoom) m, so
        ' the grabbed world point stays under the cursor and xahora does not change.
        Assert.Equal(xizquierdo + 50 / (10 * f.factorzoom), f.xizquierdo, 4)
        Assert.Equal(tomado, f.xahora, 4)
    End Sub

    <Fact>
    Public Sub Generar_pinta_el_mapa_con_los_colores_del_nivel()
        Dim f = NuevoObvobex()
        Dim plano = Ctl(f, "PictureBox1")
        Raton(plano, "MouseMove", 100, 100)
        ' The cursor was moved first because key 1 acts at the cursor, and sub 1 must be active
        ' afterwards.
        Tecla(f, Keys.D1)
        Assert.True(f.subbajo(1).estado)
        CType(Ctl(f, "cajafrecuencia"), NumericUpDown).Value = 63
        Clic(f, "botongenerar")
        Dim mapa As Bitmap = CType(plano, PictureBox).Image
        ' (130, 104) lies near the sub placed at pixel (100, 100), and (480, 104) lies far from
        ' it, so their colours must differ.
        Dim cerca = mapa.GetPixel(130, 104)
        Dim lejos = mapa.GetPixel(480, 104)
        Assert.NotEqual(cerca.ToArgb(), lejos.ToArgb())
        ' Louder is redder on the scale (index 0 dark blue, top dark red).
        Assert.True(cerca.R > lejos.R Or cerca.B < lejos.B)
        ' Within half a metre of the sub the map marks its place in black.
        Dim xs As Integer = f.ordenada(f.subbajo(1).imagen.ubicacion.X)
        ' The sub's world position is turned back into pixels, and a 9×9 block around it is
        ' searched for black.
        Dim ys As Integer = f.absisa(f.subbajo(1).imagen.ubicacion.Y)
        Dim negros = 0
        For x = xs - 4 To xs + 4
            For y = ys - 4 To ys + 4
                If mapa.GetPixel(x, y).ToArgb() = Color.Black.ToArgb() Then negros += 1
            Next
        Next
        Assert.True(negros > 0)
        ' The legend strip: row 50 stands for maximonps, painted as the map paints that level.
        Dim leyenda As Bitmap = CType(Ctl(f, "colores"), PictureBox).Image
        ' Rows 60 and 300 of the legend must show different colours.
        Assert.NotEqual(leyenda.GetPixel(20, 60).ToArgb(), leyenda.GetPixel(20, 300).ToArgb())
        ' "10 oct." paints the mean magnitude of the 25 bands from 40 to 12500 Hz, each band
        ' as the map paints it alone.
        Dim suma = 0.0
        ' Each band is generated alone and read at (190, 104) through Magnitud. The "10 oct." map
        ' must then fall within ±10% of their mean.
        For Each banda In New Integer() {40, 63, 80, 100, 125, 160, 200, 250, 315, 400, 500, 630, 800, 1000, 1250, 1600, 2000, 2500, 3150, 4000, 5000, 6300, 8000, 10000, 12500}
            CType(Ctl(f, "cajafrecuencia"), NumericUpDown).Value = banda
            Clic(f, "botongenerar")
            suma += Magnitud(f, CType(plano, PictureBox).Image)
        Next
        CType(Ctl(f, "anchobanda"), ComboBox).Text = "10 oct."
        Clic(f, "botongenerar")
        Assert.InRange(Magnitud(f, CType(plano, PictureBox).Image), suma / 25 * 0.9, suma / 25 * 1.1)
    End Sub

    ' The magnitude that the map's colour at (190, 104) stands for: colornps(i) is i tenths of a
    ' dB above minimonps. A colour below the scale counts as nothing.
    Private Function Magnitud(ByVal f As obvobex, ByVal mapa As Bitmap) As Double
        ' colornps is private, so it is read by reflection. Index i is i / 10 dB, so 10^(i / 200)
        ' is the pressure ratio; for example, i = 200 gives 20 dB and 10. The first matching
        ' colour wins.
        Dim colores As Color() = GetType(obvobex).GetField("colornps", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
        For i = 0 To 475
            If colores(i).ToArgb() = mapa.GetPixel(190, 104).ToArgb() Then Return 10 ^ (i / 200)
        Next
        Return 0
    End Function

    <Fact>
    Public Sub Respuesta_de_frecuencia_en_el_microfono_y_niveles_al_pasar()
        Dim f = NuevoObvobex()
        Dim plano = Ctl(f, "PictureBox1")
        Raton(plano, "MouseMove", 100, 100)
        Tecla(f, Keys.D1)
        ' The click lands 5 m to the right of the sub, and then mico1 must leave mic 1 active.
        ClicEnPlano(f, f.xahora + 5, f.yahora)
        Clic(f, "mico1")
        Assert.True(f.mic(1).estado)
        Dim curva As Bitmap = CType(Ctl(f, "respfrecuencia"), PictureBox).Image
        Dim pintados = 0
        ' Every fifth column is scanned for the mic's colour, and more than ten pixels mark a
        ' drawn curve.
        For x = 0 To curva.Width - 1 Step 5
            For y = 0 To curva.Height - 1
                If curva.GetPixel(x, y).ToArgb() = f.mic(1).color.ToArgb() Then pintados += 1
            Next
        Next
        Assert.True(pintados > 10)
        Dim respuesta = Ctl(f, "respfrecuencia")
        Raton(respuesta, "MouseMove", 100, 70)
        ' The cursor over the graph must show a level above 0 in npsfinmediato.
        Assert.True(Val(Ctl(f, "npsfinmediato").Text) > 0)
        ' A new filter order moves the band edges: at 6 dB per octave, Linkwitz's 6 dB puts the
        ' subwoofers' edge one octave below the 110 Hz cut-off.
        CType(Ctl(f, "orden1"), RadioButton).Checked = True
        Assert.Equal(55.0, f.fdecorterealinferior, 3)
    End Sub

    <Fact>
    Public Sub La_rueda_sobre_el_grafico_cambia_octavas_y_rango_en_sus_limites()
        Dim f = NuevoObvobex()
        Dispara(Ctl(f, "respfrecuencia"), "MouseEnter", EventArgs.Empty)
        ' The wheel counts for the graph only after MouseEnter. One notch down removes an octave,
        ' and twenty up must stop at 10.
        Dim octavas = f.octavas
        Raton(f, "MouseWheel", 0, 0, , -120)
        Assert.Equal(octavas - 1, f.octavas)
        For i = 1 To 20
            Raton(f, "MouseWheel", 0, 0, , 120)
        Next
        Assert.Equal(10.0, f.octavas)
        ' The bounds are both 20, because 20480 / 2^10 = 20, so the left edge must be exactly 20
        ' Hz.
        Assert.InRange(f.frecuencia_izquierda, 20, 20480 / 2 ^ 10)
        Dispara(Ctl(f, "respfrecuencia"), "MouseLeave", EventArgs.Empty)
        ' Leaving the graph and entering rejilla_db sends the wheel to the dB range instead, which
        ' must stop at 10 and 190 dB.
        Dispara(Ctl(f, "rejilla_db"), "MouseEnter", EventArgs.Empty)
        For i = 1 To 30
            Raton(f, "MouseWheel", 0, 0, , -120)
        Next
        Assert.Equal(10.0, f.rango_dinamico_db)
        For i = 1 To 30
            Raton(f, "MouseWheel", 0, 0, , 120)
        Next
        Assert.Equal(190.0, f.rango_dinamico_db)
        Assert.InRange(f.nivel_db_abajo, 0, 3)
        ' factorzoom_db is dB per pixel: the range divided by the graph height.
        Assert.Equal(f.rango_dinamico_db / Ctl(f, "respfrecuencia").Height, f.factorzoom_db, 6)
    End Sub

    <Fact>
    Public Sub Opciones_de_vista_rejilla_tamano_pestanas_y_memoria_AB()
        Dim f = NuevoObvobex()
        Dim plano As PictureBox = Ctl(f, "PictureBox1")
        CType(Ctl(f, "CheckBox1"), CheckBox).Checked = True
        ' With the grid on, pixel (50, 7) is DarkGray. Button48 is clicked in that state, and
        ' afterwards Button46 brings the grey back while Button47 takes it away.
        Assert.Equal(Color.DarkGray.ToArgb(), CType(plano.Image, Bitmap).GetPixel(50, 7).ToArgb())
        Clic(f, "Button48")
        CType(Ctl(f, "CheckBox1"), CheckBox).Checked = False
        Assert.NotEqual(Color.DarkGray.ToArgb(), CType(plano.Image, Bitmap).GetPixel(50, 7).ToArgb())
        Clic(f, "Button46")
        Assert.Equal(Color.DarkGray.ToArgb(), CType(plano.Image, Bitmap).GetPixel(50, 7).ToArgb())
        Clic(f, "Button47")
        Assert.NotEqual(Color.DarkGray.ToArgb(), CType(plano.Image, Bitmap).GetPixel(50, 7).ToArgb())

        ' Button20 switches the plan between 1000×600 and 500×200, and the image is rebuilt at the
        ' new size.
        Clic(f, "Button20")
        Assert.Equal(New Size(1000, 600), plano.Size)
        Assert.Equal(New Size(1000, 600), plano.Image.Size)
        Clic(f, "Button20")
        Assert.Equal(New Size(500, 200), plano.Size)

        Dim pestanas = Ctl(f, "TabControl1")
        Dim alto = pestanas.Height
        ' A double click on the tab strip folds the TabControl to 25 px, and a second one restores
        ' the height it had.
        Raton(pestanas, "MouseDoubleClick", 5, 5, MouseButtons.Left)
        Assert.Equal(25, pestanas.Height)
        Raton(pestanas, "MouseDoubleClick", 5, 5, MouseButtons.Left)
        Assert.Equal(alto, pestanas.Height)

        Dim fondo = CType(plano.Image, Bitmap).GetPixel(3, 190)
        CType(Ctl(f, "inviertecolores"), CheckBox).Checked = True
        Dim invertido = CType(plano.Image, Bitmap).GetPixel(3, 190)
        ' Inverting turns each red channel into 255 − R at a background pixel. Unchecking must
        ' give back the exact original colour.
        Assert.Equal(255 - fondo.R, CInt(invertido.R))
        Assert.Equal(2, f.tipo_de_color_obvobex)
        CType(Ctl(f, "inviertecolores"), CheckBox).Checked = False
        Assert.Equal(fondo, CType(plano.Image, Bitmap).GetPixel(3, 190))

        Clic(f, "autos")
        Assert.True(f.AutoScroll)
    End Sub

End Class
