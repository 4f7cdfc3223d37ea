' Options tab (language, credits, news) and the calculator tab, on the program's own window
' (ApoyoPlano.NuevoObvobex).
Public Class OpcionesTests

    ''' <summary>
    ''' Searches the whole control tree through Ctl and casts the first control with that name to
    ''' NumericUpDown, so a control of another type fails the cast.
    ''' </summary>
    Private Shared Function Campo(ByVal f As obvobex, ByVal nombre As String) As NumericUpDown
        Return CType(Ctl(f, nombre), NumericUpDown)
    End Function

    ''' <summary>
    ''' Reads the private instance field named "_" followed by nombre and casts it to ToolTip;
    ''' GetField returns Nothing when no such field exists, and GetValue then throws.
    ''' </summary>
    Private Shared Function Ayuda(ByVal f As obvobex, ByVal nombre As String) As ToolTip
        Return CType(f.GetType().GetField("_" & nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ToolTip)
    End Function

    <Fact>
    Public Sub El_idioma_elegido_sigue_tras_reiniciar()
        ' The choice must survive a second window: the first one sets English and closes, the
        ' settings are reread from storage, and a new default instance must come up in English.
        Dim f = NuevoObvobex()
        Clic(f, "english")
        ' Together with the later checks on g, only the chosen language's tool tip is active, and
        ' the other one is not.
        Assert.True(Ayuda(f, "englisshh").Active)
        f.Close()
        ' A restart reads the settings store again.
        Dim ajustes = GetType(obvobex).Assembly.GetType("WindowsApplication1.My.MySettings").GetProperty("Default").GetValue(Nothing)
        ' Reload drops the settings held in memory and reads the stored ones again, so g only sees
        ' the language if it was saved before this point.
        CallByName(ajustes, "Reload", CallType.Method)
        Dim g = NuevoObvobex()
        ' idioma holds "ingles" for English but "español" for Spanish.
        Assert.Equal("ingles", g.idioma)
        Assert.True(Ayuda(g, "englisshh").Active)
        Assert.False(Ayuda(g, "castellano").Active)
        Clic(g, "español")
        Assert.Equal("español", g.idioma)
        Assert.True(Ayuda(g, "castellano").Active)
        g.Close()
    End Sub

    <Fact>
    Public Sub Acerca_de_muestra_los_creditos()
        Dim f = NuevoObvobex()
        Clic(f, "acercade")
        Dim creditos As Form = Nothing
        ' The credits window is found by its type name among the open forms; hidden ones are
        ' skipped, and if several are visible the last one wins.
        For Each v As Form In Application.OpenForms
            If v.GetType().Name = "creditos" AndAlso v.Visible Then creditos = v
        Next
        Assert.NotNull(creditos)
        ' Label3 on the credits must repeat the main window's title text.
        Assert.Equal(f.Text, creditos.Controls.Find("Label3", True)(0).Text)
        creditos.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub Actualizar_noticias_sin_red_no_detiene_el_programa()
        Dim f = NuevoObvobex()
        ' Without a network, the news button must only return without throwing, and the window
        ' must still be visible once the pending messages have run.
        Clic(f, "Button2")
        Application.DoEvents()
        Assert.True(f.Visible)
        f.Close()
    End Sub

    ''' <summary>An emptied field keeps its value once read and writes nothing to the others.</summary>
    Private Shared Sub Vacia(ByVal campo As NumericUpDown)
        ' Reading Value after clearing Text must give back the old value. Callers then check that
        ' no other field was recomputed from the empty entry.
        Dim antes = campo.Value
        campo.Text = ""
        Assert.Equal(antes, campo.Value)
    End Sub

    <Fact>
    Public Sub Calculador_distancia_y_tiempo()
        Dim f = NuevoObvobex()
        ' The two fields keep distance = 0.344 × time: 34.4 gives 100, and 1000 gives 344 back.
        Campo(f, "distancia_calculador").Value = 34.4D
        Assert.Equal(100D, Campo(f, "tiempo_calculador").Value)
        Campo(f, "tiempo_calculador").Value = 1000D
        Assert.Equal(344D, Campo(f, "distancia_calculador").Value)
        Vacia(Campo(f, "tiempo_calculador"))
        Assert.Equal(344D, Campo(f, "distancia_calculador").Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub Calculador_frecuencia_longitud_de_onda_y_periodo()
        Dim f = NuevoObvobex()
        ' With frequency 1000, lambda = 344 / 1000 = 0.344 and period = 1000 / 1000 = 1. Setting
        ' period 10 then gives frequency 100 and lambda 3.44.
        Campo(f, "frecuencia_calculador").Value = 1000D
        Assert.Equal(0.344D, Campo(f, "lambda_calculador").Value)
        Assert.Equal(1D, Campo(f, "periodo_calculador").Value)
        Campo(f, "periodo_calculador").Value = 10D
        Assert.Equal(100D, Campo(f, "frecuencia_calculador").Value)
        Assert.Equal(3.44D, Campo(f, "lambda_calculador").Value)
        Vacia(Campo(f, "lambda_calculador"))
        Assert.Equal(100D, Campo(f, "frecuencia_calculador").Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub Calculador_logaritmos()
        Dim f = NuevoObvobex()
        ' Both pairs give 20, the first from 10 and the second from 100. That matches 20·log10(10)
        ' and 10·log10(100).
        Campo(f, "NumericUpDown14").Value = 10D
        Assert.Equal(20.0, CDbl(Campo(f, "NumericUpDown16").Value), 6)
        Campo(f, "NumericUpDown17").Value = 100D
        Assert.Equal(20.0, CDbl(Campo(f, "NumericUpDown19").Value), 6)
        ' NumericUpDown15 set to 0 must leave the result at 20 and not recompute it.
        Campo(f, "NumericUpDown15").Value = 0D
        Assert.Equal(20.0, CDbl(Campo(f, "NumericUpDown16").Value), 6)
        Vacia(Campo(f, "NumericUpDown14"))
        Assert.Equal(20.0, CDbl(Campo(f, "NumericUpDown16").Value), 6)
        f.Close()
    End Sub

    <Fact>
    Public Sub Calculador_suma_de_decibelios()
        Dim f = NuevoObvobex()
        ' Two 90 dB inputs add to 90 + 20·log10(2) = 96.0206 at the first TrackBar position, and
        ' to 90 + 10·log10(2) = 93.0103 at position 1.
        Campo(f, "NumericUpDown23").Value = 90D
        Campo(f, "NumericUpDown24").Value = 90D
        Assert.Equal(96.0206, CDbl(Campo(f, "NumericUpDown25").Value), 4)
        CType(Ctl(f, "TrackBar1"), TrackBar).Value = 1
        Assert.Equal(93.0103, CDbl(Campo(f, "NumericUpDown25").Value), 4)
        Vacia(Campo(f, "NumericUpDown23"))
        Assert.Equal(93.0103, CDbl(Campo(f, "NumericUpDown25").Value), 4)
        f.Close()
    End Sub

End Class
