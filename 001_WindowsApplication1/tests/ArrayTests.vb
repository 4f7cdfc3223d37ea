''' <summary>
''' The program's window as the other classes (arreglo, bajos, cajas_concert) reach it: the default
''' instance of My.Forms, made anew for each test and shown, so that its Load has run.
''' </summary>
Friend Module ventana_arrays
    Function ventana() As obvobex
        Dim proyecto_my = GetType(obvobex).Assembly.GetType("WindowsApplication1.My.MyProject")
        Dim formas = proyecto_my.GetProperty("Forms", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static).GetValue(Nothing, Nothing)
        Dim propiedad = formas.GetType().GetProperty("obvobex")
        propiedad.SetValue(formas, Nothing, Nothing)
        Dim f As obvobex = propiedad.GetValue(formas, Nothing)
        f.Show()
        Return f
    End Function

    ''' <summary>A control of the window by its name, as the user finds it.</summary>
    Function pieza(Of T As Control)(ByVal f As obvobex, ByVal nombre As String) As T
        Return CType(f.Controls.Find(nombre, True)(0), T)
    End Function

    ''' <summary>A click as the user gives it (PerformClick skips controls of a tab not shown).</summary>
    Sub pulsa(ByVal f As obvobex, ByVal nombre As String)
        GetType(Control).GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(pieza(Of Control)(f, nombre), {EventArgs.Empty})
    End Sub

    ''' <summary>Creates an array of n boxes hung at (x, y) through the creation panel.</summary>
    Sub crea_array(ByVal f As obvobex, ByVal x As Decimal, ByVal y As Decimal, ByVal n As Integer)
        pieza(Of NumericUpDown)(f, "x").Value = x
        pieza(Of NumericUpDown)(f, "y").Value = y
        pieza(Of NumericUpDown)(f, "numerodeclusters_creararray").Value = n
        pulsa(f, "aceptar_creararray")
    End Sub
End Module

Public Class ArrayTests

    <Fact>
    Public Sub Crear_array_cuelga_las_cajas_y_las_dibuja()
        Dim f = ventana()
        Dim antes As New Bitmap(pieza(Of PictureBox)(f, "PictureBox1").Image)
        crea_array(f, 4, 6, 5)
        Assert.True(f.arrayelipsis.estado)
        Assert.Equal(5, f.arrayelipsis.numerodealtavoces)
        Assert.Equal(4.0, f.speaker(1).x)
        Assert.Equal(6.0, f.speaker(1).y)
        Assert.True(f.speaker(5).estado)
        Assert.False(f.speaker(6).estado)
        Assert.Equal(f.speaker(1).p4.y, f.speaker(2).y, 6)
        Assert.True(pieza(Of Panel)(f, "Panelarray").Visible)
        Assert.True(distinta(antes, pieza(Of PictureBox)(f, "PictureBox1").Image))
    End Sub

    <Fact>
    Public Sub Editar_array_encadena_angulos_y_cuenta_de_cajas()
        Dim f = ventana()
        crea_array(f, 2, 8, 6)
        pieza(Of NumericUpDown)(f, "rotacion3").Value = 4.5D
        pieza(Of NumericUpDown)(f, "rotaciontotal").Value = 5
        Assert.Equal(5.0, f.speaker(1).rotacion)
        Assert.Equal(9.5, f.speaker(3).rotacion)
        Assert.Equal(f.speaker(2).p4.x, f.speaker(3).x, 6)
        pieza(Of NumericUpDown)(f, "gain2").Value = -3
        Assert.Equal(-3.0, f.speaker(2).gain)
        pieza(Of NumericUpDown)(f, "numerodeclusters").Value = 9
        Assert.True(f.speaker(9).estado)
        Assert.Equal(CStr(f.speaker(9).y), pieza(Of TextBox)(f, "cajay9").Text)
        pieza(Of NumericUpDown)(f, "rotaciontotal").Value = 0
        pieza(Of NumericUpDown)(f, "rotacion3").Value = 0
    End Sub

    <Fact>
    Public Sub Elegir_modelo_da_a_las_cajas_su_geometria_y_polar_y_se_guarda()
        Dim f = ventana()
        crea_array(f, 3, 7, 4)
        Dim combo = pieza(Of ComboBox)(f, "elige_tipo_de_array")
        combo.Text = "Jbl Vertec 4889"
        Assert.Equal(0.489, f.speaker(4).p1p4)
        Assert.Same(f.jbl_vertec4889.reductor, f.speaker(1).reductor)
        Assert.Equal(f.speaker(1).p4.y, f.speaker(2).y, 6)
        Assert.Equal(2, f.tipo_de_auto_angulamiento)
        f.guarda_variable_proyecto()
        Assert.Contains("tipo_de_arrayJbl Vertec 4889:", f.proyecto)
        combo.Text = "G.P.A. Array 1"
        Assert.Same(f.obvobex_1.reductor, f.speaker(4).reductor)
        Assert.Equal(1, f.tipo_de_auto_angulamiento)
    End Sub

    <Fact>
    Public Sub Autoangulamiento_apunta_las_cajas_hacia_la_superficie()
        Dim f = ventana()
        crea_array(f, 0, 8, 6)
        pieza(Of ComboBox)(f, "elige_tipo_de_array").Text = "Jbl Vertec 4889"
        ' An audience line on the floor, ahead of and below the array.
        With f.piso(1)
            .p1.x = 10
            .p1.y = 0
            .p2.x = 40
            .p2.y = 0
            .estado = True
        End With
        f.piso(1).actualizar_valores()
        Assert.Equal(0.0, f.speaker(6).rotacion)
        pulsa(f, "autoangulamiento")
        Assert.True(f.speaker(6).rotacion > 0)
        ' The last box aims lower than the top one: its ray ends nearer the floor.
        Assert.True(f.speaker(6).p_lejos.y < f.speaker(1).p_lejos.y)
        f.piso(1).estado = False
    End Sub

    <Fact>
    Public Sub Rayos_dibujan_la_linea_de_cada_caja()
        Dim f = ventana()
        crea_array(f, 3, 6, 3)
        pieza(Of CheckBox)(f, "rayos").Checked = False
        Dim sin_rayos As New Bitmap(pieza(Of PictureBox)(f, "PictureBox1").Image)
        pieza(Of CheckBox)(f, "rayos").Checked = True
        Assert.True(f.dibujar_rayos_array)
        Assert.True(distinta(sin_rayos, pieza(Of PictureBox)(f, "PictureBox1").Image))
        pieza(Of CheckBox)(f, "rayos").Checked = False
        Assert.False(f.dibujar_rayos_array)
    End Sub

    <Fact>
    Public Sub Panelarray_llega_hasta_la_fila_de_la_ultima_caja()
        Dim f = ventana()
        crea_array(f, 3, 6, 3)
        Dim tres = f.tamaño_adecuado_panelarray()
        crea_array(f, 3, 6, 8)
        Assert.True(f.tamaño_adecuado_panelarray() > tres)
        Assert.Equal(f.coordenadax(8).Bottom + 5, f.tamaño_adecuado_panelarray())
    End Sub

    <Fact>
    Public Sub Sin_vista_aerea_el_plano_vuelve_a_la_altura_de_sus_controles()
        Dim f = ventana()
        Dim panel1 = pieza(Of Panel)(f, "Panel1")
        pieza(Of CheckBox)(f, "onoffvistaaerea").Checked = True
        Assert.Equal(737, panel1.Height)
        pieza(Of CheckBox)(f, "onoffvistaaerea").Checked = False
        Dim abajo = 0
        For Each c As Control In panel1.Controls
            abajo = Math.Max(abajo, c.Bottom)
        Next
        Assert.Equal(abajo + 5, panel1.Height)
        Assert.True(panel1.Height < 737)
    End Sub

    Private Function distinta(ByVal a As Bitmap, ByVal b As Image) As Boolean
        Dim c As New Bitmap(b)
        For x = 0 To a.Width - 1 Step 2
            For y = 0 To a.Height - 1 Step 2
                If a.GetPixel(x, y) <> c.GetPixel(x, y) Then Return True
            Next
        Next
        Return False
    End Function

End Class
