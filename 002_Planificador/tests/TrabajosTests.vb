''' <summary>
''' One test per job of the planner, through the real form: New planner, shown as the program
''' shows it, and its controls' events raised as Windows Forms raises them, so the Handles
''' clauses decide which code runs.
''' </summary>
Public Class TrabajosTests
    Implements IDisposable

    ''' <summary>
    ''' Non-public instance members: Evento needs it to reach the protected On... methods, and
    ''' Componente needs it to reach the planner's dialog components, which are read as properties.
    ''' </summary>
    Private Const Oculto As System.Reflection.BindingFlags = System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance
    ''' <summary>
    ''' xUnit builds a new TrabajosTests for every test, so each test gets its own freshly loaded
    ''' planner and no state carries over from another test.
    ''' </summary>
    Private ReadOnly f As planner

    Public Sub New()
        f = New planner
        f.Show()
        ' Lets the messages queued by showing the form be handled before a test starts raising
        ' events on it.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test, so every form opened in the constructor is closed and
    ''' disposed even when an assertion fails.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
        f.Dispose()
    End Sub

    Private Function C(ByVal nombre As String) As Object
        ' Searches nested containers too, such as panels and tab pages. It takes the first match
        ' and throws if no control has that name. The result is Object, so tests reach .Text,
        ' .Value and .Checked late-bound, without casts.
        Return f.Controls.Find(nombre, True)(0)
    End Function

    ''' <summary>Raises an event of a control or component through its protected On... method.</summary>
    Private Shared Sub Evento(ByVal objeto As Object, ByVal metodo As String, ByVal args As EventArgs)
        ' Invoking OnClick, OnMouseMove and the like raises the real event, so every handler
        ' attached through Handles runs. If no method has that name, GetMethod returns Nothing and
        ' Invoke fails.
        objeto.GetType().GetMethod(metodo, Oculto).Invoke(objeto, New Object() {args})
    End Sub

    Private Sub Clic(ByVal nombre As String)
        Evento(C(nombre), "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>A mouse event on the plan at the pixel of world point (x, y).</summary>
    Private Sub Raton(ByVal metodo As String, ByVal x As Double, ByVal y As Double)
        ' The world x goes through f.ordenada to the pixel column and the world y through f.absisa
        ' to the pixel row. CInt rounds, so a point lands on the nearest pixel.
        Evento(C("PictureBox1"), metodo, New MouseEventArgs(MouseButtons.Left, 1, CInt(f.ordenada(x)), CInt(f.absisa(y)), 0))
    End Sub

    Private Sub Arrastra(ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
        ' The first move places the cursor over the start point before the button goes down, in
        ' the same order as a real drag.
        Raton("OnMouseMove", x1, y1)
        Raton("OnMouseDown", x1, y1)
        Raton("OnMouseMove", x2, y2)
        Raton("OnMouseUp", x2, y2)
    End Sub

    Private Sub Coloca(ByVal caja As Integer, ByVal x As Double, ByVal y As Double)
        ' Move, then click, then the box's set button: after these steps box caja stands at the
        ' clicked point. Trabajo1 shows the click fills xmemoria and set_bafle3 then places box 3
        ' at (10, 20).
        Raton("OnMouseMove", x, y)
        Raton("OnMouseClick", x, y)
        Clic("set_bafle" & caja)
    End Sub

    Private Function Componente(ByVal nombre As String) As Object
        ' Reads a component that is not a control, such as a file dialog, which Controls.Find
        ' cannot return.
        Return GetType(planner).GetProperty(nombre, Oculto).GetValue(f, Nothing)
    End Function

    Private Function Pixel(ByVal x As Double, ByVal y As Double) As Color
        ' Uses the same world-to-pixel mapping as Raton, so a colour check falls on the pixel that
        ' a mouse event at that point would hit.
        Return CType(C("PictureBox1").Image, Bitmap).GetPixel(CInt(f.ordenada(x)), CInt(f.absisa(y)))
    End Function

    Private Function Cuenta(ByVal color As Color) As Integer
        Dim bmp As Bitmap = C("PictureBox1").Image
        Cuenta = 0
        For px = 0 To bmp.Width - 1
            For py = 0 To bmp.Height - 1
                ' Compares ToArgb values because Color equality also compares whether a colour is
                ' named, so Color.Gray would not equal an identical pixel read back from the
                ' bitmap.
                If bmp.GetPixel(px, py).ToArgb() = color.ToArgb() Then Cuenta += 1
            Next
        Next
    End Function

    <Fact>
    Public Sub Trabajo1_ColocaMueveYApagaUnBafle()
        Coloca(3, 10, 20)
        Assert.Equal("10", C("xmemoria").Text)
        Assert.True(f.concert(3).estado)
        Assert.Equal(20.0, f.concert(3).y)
        ' The box's x field on the Bafles tab shows the x of the point where it was placed.
        Assert.Equal(10D, C("baflex3").Value)
        Assert.True(C("check_bafle_3").Checked)

        ' Setting Value raises ValueChanged, and its handler moves the box's point p1; the check
        ' allows 3 decimal places.
        C("baflex3").Value = 12D
        Assert.Equal(12.0, f.concert(3).p1.X, 3)
        ' The y field of box 13 sets y even though box 13 was never placed with the mouse.
        C("bafley13").Value = 5D
        Assert.Equal(5.0, f.concert(13).y)
        C("check_bafle_3").Checked = False
        Assert.False(f.concert(3).estado)

        ' A click near the plan's bottom-right corner places a box drawn where clicked.
        Dim plano As PictureBox = C("PictureBox1")
        ' Pixel coordinates are given directly here, not world points, to reach 20 pixels from the
        ' right edge and 10 from the bottom.
        Dim esquina As New MouseEventArgs(MouseButtons.Left, 1, plano.Width - 20, plano.Height - 10, 0)
        Evento(plano, "OnMouseMove", esquina)
        Evento(plano, "OnMouseClick", esquina)
        Clic("set_bafle4")
        ' Reads the pixel at the world position stored for box 4, so it checks that the stored
        ' coordinates map back to where the box was drawn.
        Assert.NotEqual(Color.White.ToArgb(), Pixel(f.concert(4).x, f.concert(4).y).ToArgb())
    End Sub

    <Fact>
    Public Sub Trabajo2_ValoresDeCadaBafle()
        Coloca(2, 10, 20)
        C("gain_bafle2").Value = -6D
        C("rotacion_bafle2").Value = 90D
        C("cobertura2").Value = 100D
        Assert.Equal(-6.0, f.concert(2).gain)
        Assert.Equal(90.0, f.concert(2).rotacion)
        Assert.Equal(100.0, f.concert(2).cobertura)
        ' Turned 90 degrees the axis end p7 lies 200 m straight below the box.
        Assert.Equal(-180, f.concert(2).p7.Y)

        C("selecciona_omni_2").Checked = True
        Assert.Equal("omni", f.concert(2).tipo)
        C("selecciona_omni_2").Checked = False
        Assert.Equal("direccionalidad_constante", f.concert(2).tipo)

        ' Each click on the mute button flips mute between 1 and 0; a newly placed box starts at
        ' 1.
        Clic("mute_bafle2")
        Assert.Equal(0, f.concert(2).mute)
        Clic("mute_bafle2")
        Assert.Equal(1, f.concert(2).mute)
    End Sub

    <Fact>
    Public Sub Trabajo2_FilasDeGrupoCambianLosCuatroBaflesDeEncima()
        ' Each group row feeds the four boxes above it: NumericUpDown3 sets the coverage of boxes
        ' 5 to 8, NumericUpDown6 the rotation of boxes 9 to 12, and CheckBox24 makes boxes 13 to
        ' 16 omni.
        C("NumericUpDown3").Value = 90D
        C("NumericUpDown6").Value = -45D
        C("CheckBox24").Checked = True
        For i = 5 To 8
            Assert.Equal(90.0, f.concert(i).cobertura)
            Assert.Equal(90D, C("cobertura" & i).Value)
        Next
        ' Box 4 keeps the default coverage of 60, so a row reaches only its own four boxes.
        Assert.Equal(60.0, f.concert(4).cobertura)
        For i = 9 To 12
            Assert.Equal(-45.0, f.concert(i).rotacion)
        Next
        Assert.Equal(0.0, f.concert(8).rotacion)
        For i = 13 To 16
            Assert.Equal("omni", f.concert(i).tipo)
        Next
    End Sub

    <Fact>
    Public Sub Trabajo3_OpcionesDeDibujo()
        Coloca(1, 10, 20)
        ' The line is written straight into the fields with no redraw; the CheckBox2 change below
        ' triggers the redraw that shows it.
        f.numerodelineas = 1
        f.linea(1).x1 = 5
        f.linea(1).y1 = 5
        f.linea(1).x2 = 25
        f.linea(1).y2 = 5
        f.linea(1).estado = True
        Assert.True(Cuenta(Color.Gray) > 0)
        C("CheckBox2").Checked = False
        Assert.Equal(0, Cuenta(Color.Gray))
        ' 17.5 is the midpoint of the line from x 5 to x 25, which is drawn in black.
        Assert.Equal(Color.Black.ToArgb(), Pixel(17.5, 5).ToArgb())

        C("CheckBox3").Checked = True
        Assert.True(Cuenta(Color.Red) > 0)
        C("CheckBox4").Checked = True
        ' (20, 20.5) is just beside box 1, which sits at (10, 20).
        Assert.Equal(Color.Azure.ToArgb(), Pixel(20, 20.5).ToArgb())
        ' The length label sits on a white box over the middle of the line.
        C("CheckBox5").Checked = True
        Assert.Equal(Color.White.ToArgb(), Pixel(17.5, 5).ToArgb())
        C("CheckBox1").Checked = True
        Assert.True(Cuenta(Color.DarkGray) > 0)
    End Sub

    <Fact>
    Public Sub Trabajo4_LecturaDelCursorYZoomConLaRueda()
        ' Through the pixel rounding, (25, 10) maps to a pixel that reads back as whole numbers.
        Raton("OnMouseMove", 25, 10)
        Assert.Equal("25", C("xinmediato").Text)
        Assert.Equal("10", C("yinmediato").Text)

        Evento(C("PictureBox1"), "OnMouseEnter", EventArgs.Empty)
        ' The wheel goes to the form, not to the plan. Zoom works only after the plan has had
        ' MouseEnter; from 50, one notch toward the user (-120) gives 45.
        Evento(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
        Assert.Equal(45.0, f.ancho)
        Evento(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
        Assert.Equal(50.0, f.ancho)

        ' Off the plan the wheel does not zoom.
        Evento(C("PictureBox1"), "OnMouseLeave", EventArgs.Empty)
        Evento(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
        Assert.Equal(50.0, f.ancho)
    End Sub

    <Fact>
    Public Sub Trabajo5_DibujaYModificaUnaLinea()
        C("TabControl1").SelectedIndex = 2
        Clic("dibujoactivado")
        Arrastra(5, 5, 15, 5)
        Assert.Equal(1, f.numerodelineas)
        Assert.Equal(15.0, f.linea(1).x2)
        Assert.Equal(10.0, f.linea(1).largo_mostrable)

        ' Turning on detection turns drawing off, so the moves below select a line instead of
        ' drawing one.
        Clic("detecta_linea")
        Assert.False(f.dibujando)
        Raton("OnMouseMove", 10, 5.2)
        Assert.Equal("1", C("numero_de_linea_detectada").Text)
        ' Releasing the button over the detected line opens the edit panel, filled from the line's
        ' values.
        Raton("OnMouseUp", 10, 5.2)
        Assert.True(C("panel_modificando_linea").Visible)
        Assert.Equal(15D, C("x2_modifica_linea").Value)

        C("x2_modifica_linea").Value = 20D
        Clic("modifica_linea")
        Assert.Equal(20.0, f.linea(1).x2)
        Assert.False(C("panel_modificando_linea").Visible)

        ' Cancelar closes the panel and leaves the line as it is.
        Raton("OnMouseUp", 10, 5.2)
        C("x2_modifica_linea").Value = 30D
        ' Button2 hides the panel without copying the 30 into the line.
        Clic("Button2")
        Assert.False(C("panel_modificando_linea").Visible)
        Assert.Equal(20.0, f.linea(1).x2)
    End Sub

    <Fact>
    Public Sub Trabajo5_BorraLineasYMideUnaDistancia()
        Clic("dibujoactivado")
        Arrastra(5, 5, 15, 5)
        Arrastra(5, 10, 15, 10)
        Arrastra(5, 20, 15, 20)

        ' Turning on erasing also turns drawing off.
        Clic("borrar")
        Assert.False(f.dibujando)
        ' A click erases the line marked under the cursor.
        Raton("OnMouseMove", 10, 5.3)
        Raton("OnMouseDown", 10, 5.3)
        Raton("OnMouseUp", 10, 5.3)
        Assert.False(f.linea(1).estado)
        ' A box dragged right and down erases only the lines wholly inside it.
        Arrastra(4, 12, 16, 8)
        Assert.False(f.linea(2).estado)
        Assert.True(f.linea(3).estado)

        Clic("medirdistancia")
        ' Turning on measuring turns erasing off, so this drag measures and erases nothing.
        Assert.False(f.borrando)
        Arrastra(5, 5, 8, 9)
        ' From (5, 5) to (8, 9) the distance is sqrt(3² + 4²) = 5 m.
        Assert.Equal("5 m.", C("distancia_3").Text)
        ' ToString uses the current culture's decimal separator, so the expected text still
        ' matches where the separator is a comma.
        Assert.Equal((14.7).ToString() & " ms.", C("tiempo_3").Text)
    End Sub

    <Fact>
    Public Sub Trabajo6_MapaDeSplAproximado()
        Coloca(1, 10, 20)
        Clic("Button3")
        ' 1 m in front: 130 dB, above the colour table.
        Assert.Equal(Color.FromArgb(80, 0, 0).ToArgb(), Pixel(11, 20).ToArgb())
        ' 35 m down the axis, about 99 dB: the cyan-green part of the table.
        Assert.True(Pixel(45, 20).G > 200 And Pixel(45, 20).R < 120)
        ' 10 m, 110 dB: the strip shows that colour between its labels 112 (row 50) and 106 (row
        ' 110), nearer 112.
        Dim tira As Bitmap = C("colores").Image
        Dim fila As Integer = 0
        ' Walks down the strip to the first row with the same colour as the plan at 10 m; if no
        ' row matches, GetPixel throws once fila passes the bottom.
        Do While tira.GetPixel(tira.Width \ 2, fila).ToArgb() <> Pixel(20, 20).ToArgb()
            fila += 1
        Loop
        ' The strip changes 6 dB every 60 rows, so 110 dB falls near row 70. This lies above the
        ' 109 dB midpoint at row 80, hence the upper bound of 79.
        Assert.InRange(fila, 51, 79)

        ' 5 m: 130 - 20 log10(5) on the axis; behind the box, outside its wedge, 10 dB less.
        Raton("OnMouseMove", 15, 20)
        ' 130 - 20·log10(5) = 130 - 13.98 = 116.02, which shows as 116.
        Assert.Equal("116 dB", C("inmediato_spl").Text)
        Raton("OnMouseMove", 5, 20)
        Assert.Equal("106 dB", C("inmediato_spl").Text)
    End Sub

    <Fact>
    Public Sub Trabajo6_CubrimientosCombinados()
        Coloca(1, 10, 20)
        Coloca(2, 10, 10)
        Clic("Button1")
        ' From box 1 at (10, 20) and box 2 at (10, 10), both facing +x: (30, 15) is 14 degrees off
        ' both axes, while (30, 28) is 22 degrees off box 1's axis and 42 degrees off box 2's. (5,
        ' 15) lies behind both boxes.
        Dim dos As Color = Pixel(30, 15)
        Dim uno As Color = Pixel(30, 28)
        Dim ninguno As Color = Pixel(5, 15)
        ' More overlapping coverages give less green; with two, red is full.
        Assert.True(dos.G < uno.G And uno.G < ninguno.G)
        Assert.Equal(255, CInt(dos.R))
    End Sub

    <Fact>
    Public Sub Trabajo6_BafleOmniNoCuentaEnLosCubrimientos()
        Coloca(1, 10, 20)
        Coloca(2, 10, 10)
        C("selecciona_omni_2").Checked = True
        Clic("Button1")
        ' Once box 2 is omni, only box 1 counts, so a point covered by both boxes gets the same
        ' colour as a point covered by box 1 alone.
        Assert.Equal(Pixel(30, 28).ToArgb(), Pixel(30, 15).ToArgb())
    End Sub

    <Fact>
    Public Sub Trabajo7_NuevoGuardarGuardarComoYAbrir()
        Dim ruta As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "trabajos_planner.planner")
        Coloca(4, 12.5, 7.3)
        C("cobertura4").Value = 90D
        C("selecciona_omni_4").Checked = True
        Clic("mute_bafle4")
        Clic("dibujoactivado")
        Arrastra(5, 5, 15, 5)
        C("blocdenotas").Text = "sala: 2 plantas"
        C("CheckBox21").Checked = True

        ' Guardar como: Button14 builds the text, the dialog's OK writes it.
        f.guarda_variable_proyecto()
        Dim guardar As SaveFileDialog = Componente("SaveFileDialog1")
        guardar.FileName = ruta
        Evento(guardar, "OnFileOk", New System.ComponentModel.CancelEventArgs())
        Assert.Equal(ruta, f.ruta_proyecto_guardado)
        ' After saving, the form's title ends with the project path.
        Assert.EndsWith(ruta, f.Text)

        ' Guardar writes over the same file.
        C("gain_bafle4").Value = -6D
        Clic("Button29")
        ' Saved values are written as key_value entries ending in a colon.
        Assert.Contains("gainbafles4_-6:", System.IO.File.ReadAllText(ruta))

        ' Button13 starts a new project: it turns the boxes off, clears the lines and notes,
        ' unchecks CheckBox21 and forgets the saved path.
        Clic("Button13")
        Assert.False(f.concert(4).estado)
        Assert.False(C("check_bafle_4").Checked)
        Assert.False(C("CheckBox21").Checked)
        Assert.Equal(0, f.numerodelineas)
        Assert.Equal("", C("blocdenotas").Text)
        Assert.Equal("", f.ruta_proyecto_guardado)

        Dim abrir As OpenFileDialog = Componente("OpenFileDialog2")
        abrir.FileName = ruta
        ' Raising FileOk on OpenFileDialog2 loads the file from its FileName and restores the
        ' boxes, their controls, the lines, the notes and the path.
        Evento(abrir, "OnFileOk", New System.ComponentModel.CancelEventArgs())
        Assert.True(f.concert(4).estado)
        Assert.True(C("check_bafle_4").Checked)
        Assert.Equal(12.5, f.concert(4).x)
        Assert.Equal(7.3, f.concert(4).y)
        Assert.Equal(12.5D, C("baflex4").Value)
        Assert.Equal(-6.0, f.concert(4).gain)
        Assert.Equal(90.0, f.concert(4).cobertura)
        Assert.Equal("omni", f.concert(4).tipo)
        Assert.Equal(0, f.concert(4).mute)
        ' Box 3 was never placed, so it stays off after opening the file.
        Assert.False(f.concert(3).estado)
        Assert.Equal(1, f.numerodelineas)
        Assert.True(f.linea(1).estado)
        Assert.Equal(15.0, f.linea(1).x2)
        Assert.Equal("sala: 2 plantas", C("blocdenotas").Text)
        Assert.Equal(ruta, f.ruta_proyecto_guardado)
        System.IO.File.Delete(ruta)
    End Sub
End Class
