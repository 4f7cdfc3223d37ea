' Project file: the form's own save and open, New, and the rules of the text format. The window is
' the program's own (ApoyoPlano.NuevoObvobex), which desea_guardar reaches as obvobex.
Public Class ProyectoTests

    <Fact>
    Public Sub Guardar_y_abrir_devuelve_el_mismo_proyecto()
        ' The file name is fixed, so each run overwrites the previous run's file in the temp
        ' folder.
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "prueba_ida_y_vuelta.obvobex")
        Dim f = NuevoObvobex()
        f.arrayelipsis.estado = True
        f.arrayelipsis.numerodealtavoces = 6
        f.speaker(2).estado = True
        f.speaker(2).x = 1.5
        f.speaker(2).gain = -3
        f.subbajo(3).estado = True
        f.subbajo(3).mute = 0
        f.subbajo(3).polaridad = Math.PI
        f.subbajo(3).imagen.ubicacion.X = 5.5
        f.subbajo(3).delay = 2.25
        f.concert(2).estado = True
        f.concert(2).x = 3.25
        f.concert(2).gain = -2
        f.mic(4).estado = True
        f.mic(4).x = 7
        f.mic(4).y = 8
        f.numerodelineas = 1
        f.linea(1).x1 = 1
        f.linea(1).y1 = 2
        f.linea(1).x2 = 3
        f.linea(1).y2 = 4
        f.linea(1).estado = True
        f.numero_de_humanos = 1
        f.humano(1).x = 6
        f.humano(1).y = 2
        f.humano(1).estado = True
        f.piso(1).p1.x = 0
        f.piso(1).p2.x = 10
        f.piso(1).estado = True
        f.palabra(1).text = "escenario"
        f.palabra(1).estado = True
        f.circulo(2).estado = True
        f.circulo(2).radio = 4
        f.camara_de_reflexiones.estado = True
        ' The note contains a colon, although ':' ends each entry of the text, so it checks that
        ' such text survives the round trip.
        Ctl(f, "blocdenotas").Text = "notas: con dos puntos"
        CType(Ctl(f, "cajafrecuencia"), NumericUpDown).Value = 500
        ' With the path already set, Button29 writes there, and the test reads that file back.
        f.ruta_proyecto_guardado = ruta
        Clic(f, "Button29")
        Dim guardado = IO.File.ReadAllText(ruta)
        f.Close()

        Dim g = NuevoObvobex()
        ' The text and the path are given directly, so no dialog is involved.
        g.abre_archivo_proyecto(IO.File.ReadAllText(ruta), ruta)
        ' The text rebuilt from what was read is the saved text; only a sub never turned (rotation
        ' Nothing, written empty) comes back as 0.
        Assert.Equal(Text.RegularExpressions.Regex.Replace(guardado, "(rotacionsub\d+_):", "${1}0:"), g.proyecto)
        Assert.True(g.speaker(2).estado)
        Assert.Equal(1.5, g.speaker(2).x)
        Assert.True(g.subbajo(3).estado)
        Assert.Equal(0, g.subbajo(3).mute)
        Assert.Equal(5.5, g.subbajo(3).imagen.ubicacion.X)
        Assert.Equal(-2.0, g.concert(2).gain)
        Assert.True(g.mic(4).estado)
        Assert.Equal(4.0, g.linea(1).y2)
        Assert.True(g.humano(1).estado)
        Assert.Equal("escenario", g.palabra(1).text)
        Assert.Equal(4.0, g.circulo(2).radio)
        Assert.True(g.camara_de_reflexiones.estado)
        Assert.Equal("notas: con dos puntos", Ctl(g, "blocdenotas").Text)
        Assert.Equal(500D, CType(Ctl(g, "cajafrecuencia"), NumericUpDown).Value)
        Assert.Equal(ruta, g.ruta_proyecto_guardado)
        g.Close()
    End Sub

    <Fact>
    Public Sub Nuevo_pregunta_solo_si_hay_cambios()
        Dim f = NuevoObvobex()
        Dim preguntas As Integer = 0
        ' Every 50 ms the timer looks for a visible desea_guardar dialog and answers No. A modal
        ' dialog's message loop still runs the tick, which is what lets it answer.
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each v As Form In Application.OpenForms
                                       If v.GetType().Name = "desea_guardar" AndAlso v.Visible Then
                                           preguntas += 1
                                           v.DialogResult = DialogResult.No
                                           Exit For
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        ' A fresh form has no changes, so New must not ask. After two changes it must ask once and
        ' then clear both.
        Clic(f, "Button13")
        Assert.Equal(0, preguntas)
        f.subbajo(1).estado = True
        f.circulo(2).estado = True
        Clic(f, "Button13")
        reloj.Stop()
        Assert.Equal(1, preguntas)
        Assert.False(f.subbajo(1).estado)
        Assert.False(f.circulo(2).estado)
        f.Close()
    End Sub

    <Fact>
    Public Sub Brasafen_lee_numeros_booleanos_y_etiquetas_ausentes()
        Dim f As New obvobex
        ' Each entry is a tag followed straight by its value and ended by ':'. The trailing '_' in
        ' gainsub1_ keeps it from matching gainsub12_.
        Dim texto = "gainsub1_-2.5:gainsub12_7:estadopiso1True:texto_palabras1_hola:"
        Assert.Equal(-2.5, CDbl(f.brasafen("gainsub1_", texto)))
        Assert.True(CBool(f.brasafen("estadopiso1", texto)))
        Assert.Equal("hola", f.brasafen("texto_palabras1_", texto))
        ' A missing tag reads as something CInt turns into 0, and brasafen_string gives "".
        Assert.Equal(0, CInt(f.brasafen("delaysub1_", texto)))
        Assert.Equal("", f.brasafen_string("delaysub1_", texto))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub Abrir_elige_el_lector_por_la_version_del_archivo()
        Dim f = NuevoObvobex()
        f.subbajo(3).gain = -3
        ' guarda_variable_proyecto only builds the text in f.proyecto; nothing is written to disk.
        f.guarda_variable_proyecto()
        ' A file of 2.35, whose sub and box tags had no "_" after the number ("gainsub3-3:").
        Dim antiguo = Text.RegularExpressions.Regex.Replace(f.proyecto, "((rotacion|gain|delay)(sub|bafles)(mostrable)?\d+)_", "$1")
        ' The version tag is rewritten as well, so that abre_archivo_proyecto picks the 2.35
        ' reader.
        antiguo = antiguo.Replace("versionactualdegpa" & f.version & ":", "versionactualdegpaOBVOBEX 2.35:")
        f.Close()
        Dim g = NuevoObvobex()
        g.abre_archivo_proyecto(antiguo, "antiguo.obvobex")
        Assert.Equal(-3.0, g.subbajo(3).gain)
        g.Close()
    End Sub

End Class
