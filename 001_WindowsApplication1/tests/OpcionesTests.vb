' Options tab (language, credits, news) and the calculator tab.
Public Class OpcionesTests

    <Fact>
    Public Sub El_idioma_elegido_sigue_tras_reiniciar()
        Dim f = ProyectoTests.Arranca()
        ProyectoTests.Pulsa(f.english)
        Assert.True(f.englisshh.Active)
        f.Close()
        ' A restart reads the settings store again.
        Dim ajustes = GetType(obvobex).Assembly.GetType("WindowsApplication1.My.MySettings").GetProperty("Default").GetValue(Nothing)
        CallByName(ajustes, "Reload", CallType.Method)
        Dim g = ProyectoTests.Arranca()
        Assert.Equal("ingles", g.idioma)
        Assert.True(g.englisshh.Active)
        Assert.False(g.castellano.Active)
        ProyectoTests.Pulsa(g.español)
        Assert.Equal("español", g.idioma)
        Assert.True(g.castellano.Active)
        g.Close()
    End Sub

    <Fact>
    Public Sub Acerca_de_muestra_los_creditos()
        Dim f = ProyectoTests.Arranca()
        ProyectoTests.Pulsa(f.acercade)
        Dim creditos As Form = Nothing
        For Each v As Form In Application.OpenForms
            If v.GetType().Name = "creditos" AndAlso v.Visible Then creditos = v
        Next
        Assert.NotNull(creditos)
        creditos.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub Actualizar_noticias_sin_red_no_detiene_el_programa()
        Dim f = ProyectoTests.Arranca()
        ProyectoTests.Pulsa(f.Button2)
        Assert.True(f.Visible)
        f.Close()
    End Sub

    ''' <summary>An emptied field keeps its value once read and writes nothing to the others.</summary>
    Private Shared Sub Vacia(ByVal campo As NumericUpDown)
        Dim antes = campo.Value
        campo.Text = ""
        Assert.Equal(antes, campo.Value)
    End Sub

    <Fact>
    Public Sub Calculador_distancia_y_tiempo()
        Dim f = ProyectoTests.Arranca()
        f.distancia_calculador.Value = 34.4D
        Assert.Equal(100D, f.tiempo_calculador.Value)
        f.tiempo_calculador.Value = 1000D
        Assert.Equal(344D, f.distancia_calculador.Value)
        Vacia(f.tiempo_calculador)
        Assert.Equal(344D, f.distancia_calculador.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub Calculador_frecuencia_longitud_de_onda_y_periodo()
        Dim f = ProyectoTests.Arranca()
        f.frecuencia_calculador.Value = 1000D
        Assert.Equal(0.344D, f.lambda_calculador.Value)
        Assert.Equal(1D, f.periodo_calculador.Value)
        f.periodo_calculador.Value = 10D
        Assert.Equal(100D, f.frecuencia_calculador.Value)
        Assert.Equal(3.44D, f.lambda_calculador.Value)
        Vacia(f.lambda_calculador)
        Assert.Equal(100D, f.frecuencia_calculador.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub Calculador_logaritmos()
        Dim f = ProyectoTests.Arranca()
        f.NumericUpDown14.Value = 10D
        Assert.Equal(20.0, CDbl(f.NumericUpDown16.Value), 6)
        f.NumericUpDown17.Value = 100D
        Assert.Equal(20.0, CDbl(f.NumericUpDown19.Value), 6)
        f.NumericUpDown15.Value = 0D
        Assert.Equal(20.0, CDbl(f.NumericUpDown16.Value), 6)
        Vacia(f.NumericUpDown14)
        Assert.Equal(20.0, CDbl(f.NumericUpDown16.Value), 6)
        f.Close()
    End Sub

    <Fact>
    Public Sub Calculador_suma_de_decibelios()
        Dim f = ProyectoTests.Arranca()
        f.NumericUpDown23.Value = 90D
        f.NumericUpDown24.Value = 90D
        Assert.Equal(96.0206, CDbl(f.NumericUpDown25.Value), 4)
        f.TrackBar1.Value = 1
        Assert.Equal(93.0103, CDbl(f.NumericUpDown25.Value), 4)
        Vacia(f.NumericUpDown23)
        Assert.Equal(93.0103, CDbl(f.NumericUpDown25.Value), 4)
        f.Close()
    End Sub

End Class
