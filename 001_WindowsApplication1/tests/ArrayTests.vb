''' <summary>
''' Drives the line-array panel the way a user would: crea_array fills the creation fields and
''' presses accept, and each test then edits controls on the form and checks the boxes in f.speaker.
''' Boxes hang as a chain, each one's top at the previous box's p4, and angle or model changes must
''' keep that link. distinta compares a copy of the plan picture taken before an action with the
''' picture after it.
''' </summary>
Public Class ArrayTests

    ''' <summary>Creates an array of n boxes hung at (x, y) through the creation panel.</summary>
    Private Sub crea_array(ByVal f As obvobex, ByVal x As Decimal, ByVal y As Decimal, ByVal n As Integer)
        ' The three values must be set before the accept click, which reads them to build the
        ' array.
        CType(Ctl(f, "x"), NumericUpDown).Value = x
        CType(Ctl(f, "y"), NumericUpDown).Value = y
        CType(Ctl(f, "numerodeclusters_creararray"), NumericUpDown).Value = n
        Clic(f, "aceptar_creararray")
    End Sub

    <Fact>
    Public Sub Crear_array_cuelga_las_cajas_y_las_dibuja()
        Dim f = NuevoObvobex()
        ' Copied into a new Bitmap so that the later comparison sees the picture as it was before
        ' the array was drawn.
        Dim antes As New Bitmap(CType(Ctl(f, "PictureBox1"), PictureBox).Image)
        crea_array(f, 4, 6, 5)
        Assert.True(f.arrayelipsis.estado)
        Assert.Equal(5, f.arrayelipsis.numerodealtavoces)
        Assert.Equal(4.0, f.speaker(1).x)
        Assert.Equal(6.0, f.speaker(1).y)
        Assert.True(f.speaker(5).estado)
        Assert.False(f.speaker(6).estado)
        ' Box 2 hangs from the bottom point p4 of box 1.
        Assert.Equal(f.speaker(1).p4.y, f.speaker(2).y, 6)
        Assert.True(CType(Ctl(f, "Panelarray"), Panel).Visible)
        Assert.True(distinta(antes, CType(Ctl(f, "PictureBox1"), PictureBox).Image))
    End Sub

    <Fact>
    Public Sub Editar_array_encadena_angulos_y_cuenta_de_cajas()
        Dim f = NuevoObvobex()
        crea_array(f, 2, 8, 6)
        CType(Ctl(f, "rotacion3"), NumericUpDown).Value = 4.5D
        CType(Ctl(f, "rotaciontotal"), NumericUpDown).Value = 5
        ' The total angle goes to box 1, and box 3's splay adds to it, so box 3 gets 5 + 4.5 =
        ' 9.5.
        Assert.Equal(5.0, f.speaker(1).rotacion)
        Assert.Equal(9.5, f.speaker(3).rotacion)
        Assert.Equal(f.speaker(2).p4.x, f.speaker(3).x, 6)
        CType(Ctl(f, "gain2"), NumericUpDown).Value = -3
        Assert.Equal(-3.0, f.speaker(2).gain)
        ' Raising the count from 6 to 9 switches on the new boxes and fills their rows in the
        ' table.
        CType(Ctl(f, "numerodeclusters"), NumericUpDown).Value = 9
        Assert.True(f.speaker(9).estado)
        Assert.Equal(CStr(f.speaker(9).y), CType(Ctl(f, "cajay9"), TextBox).Text)
        CType(Ctl(f, "rotaciontotal"), NumericUpDown).Value = 0
        CType(Ctl(f, "rotacion3"), NumericUpDown).Value = 0
    End Sub

    <Fact>
    Public Sub Elegir_modelo_da_a_las_cajas_su_geometria_y_polar_y_se_guarda()
        Dim f = NuevoObvobex()
        crea_array(f, 3, 7, 4)
        Dim combo = CType(Ctl(f, "elige_tipo_de_array"), ComboBox)
        combo.Text = "Jbl Vertec 4889"
        ' Picking a model gives each box its geometry and the model's own polar object, checked by
        ' reference, and the chain stays joined.
        Assert.Equal(0.489, f.speaker(4).p1p4)
        Assert.Same(f.jbl_vertec4889.reductor, f.speaker(1).reductor)
        Assert.Equal(f.speaker(1).p4.y, f.speaker(2).y, 6)
        Assert.Equal(2, f.tipo_de_auto_angulamiento)
        ' The project text stores the model name right after its key, followed by a colon.
        f.guarda_variable_proyecto()
        Assert.Contains("tipo_de_arrayJbl Vertec 4889:", f.proyecto)
        combo.Text = "G.P.A. Array 1"
        Assert.Same(f.obvobex_1.reductor, f.speaker(4).reductor)
        Assert.Equal(1, f.tipo_de_auto_angulamiento)
    End Sub

    <Fact>
    Public Sub Autoangulamiento_apunta_las_cajas_hacia_la_superficie()
        Dim f = NuevoObvobex()
        crea_array(f, 0, 8, 6)
        CType(Ctl(f, "elige_tipo_de_array"), ComboBox).Text = "Jbl Vertec 4889"
        ' An audience line on the floor, ahead of and below the array.
        With f.piso(1)
            .p1.x = 10
            .p1.y = 0
            .p2.x = 40
            .p2.y = 0
            .estado = True
        End With
        ' Updates the surface's derived values after its ends are set by hand, before the aiming
        ' reads them.
        f.piso(1).actualizar_valores()
        Assert.Equal(0.0, f.speaker(6).rotacion)
        Clic(f, "autoangulamiento")
        Assert.True(f.speaker(6).rotacion > 0)
        ' The last box aims lower than the top one: its ray ends nearer the floor.
        Assert.True(f.speaker(6).p_lejos.y < f.speaker(1).p_lejos.y)
        f.piso(1).estado = False
    End Sub

    <Fact>
    Public Sub Rayos_dibujan_la_linea_de_cada_caja()
        Dim f = NuevoObvobex()
        crea_array(f, 3, 6, 3)
        CType(Ctl(f, "rayos"), CheckBox).Checked = False
        Dim sin_rayos As New Bitmap(CType(Ctl(f, "PictureBox1"), PictureBox).Image)
        CType(Ctl(f, "rayos"), CheckBox).Checked = True
        Assert.True(f.dibujar_rayos_array)
        Assert.True(distinta(sin_rayos, CType(Ctl(f, "PictureBox1"), PictureBox).Image))
        CType(Ctl(f, "rayos"), CheckBox).Checked = False
        Assert.False(f.dibujar_rayos_array)
    End Sub

    Private Function distinta(ByVal a As Bitmap, ByVal b As Image) As Boolean
        Dim c As New Bitmap(b)
        ' Samples every second pixel in x and y over a's size, so b must be at least as large. A
        ' 100 by 100 picture takes 2,500 reads, and the first mismatch returns True.
        For x = 0 To a.Width - 1 Step 2
            For y = 0 To a.Height - 1 Step 2
                If a.GetPixel(x, y) <> c.GetPixel(x, y) Then Return True
            Next
        Next
        Return False
    End Function

End Class
