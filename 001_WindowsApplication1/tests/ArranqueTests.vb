''' <summary>
''' The start of the program: Load joined to the form sets up the counters, arrays, models and view.
''' </summary>
Public Class ArranqueTests
    <Fact>
    Public Sub Load_prepara_contadores_modelos_y_titulo()
        Dim f = NuevoObvobex()
        Assert.Equal(20, f.numeromaximodesubbajos)
        Assert.Equal(10, f.numeromaximodecajasconcert)
        Assert.Equal(16, f.arrayelipsis.numeromaximodealtavoces)
        Assert.NotNull(f.circulo(f.numero_maximo_de_circulos))
        Assert.NotNull(f.humano(f.numero_maximo_de_humanos))
        Assert.Same(f.obvobex_1.reductor, f.speaker(16).reductor)
        Assert.Equal(f.sub_true_omni.name, f.modelo_bajos(20).Items(0))
        Assert.False(f.controles_deshabilitados)
        Assert.Contains("versionactualdegpa" & f.version, f.proyecto_vacio_para_comparacion)
        Assert.StartsWith(f.version, f.Text)
        Assert.Equal(CDbl(Ctl(f, "PictureBox1").Width), f.factorzoom * 10 * f.ancho, 6)
    End Sub
End Class
