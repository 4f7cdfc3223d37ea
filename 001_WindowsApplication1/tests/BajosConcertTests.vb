Public Class BajosConcertTests

    ''' <summary>Places subwoofer i at (x, y) with its row's Set button and the memory point.</summary>
    Private Sub coloca_sub(ByVal f As obvobex, ByVal i As Integer, ByVal x As Double, ByVal y As Double)
        pieza(Of TextBox)(f, "xmemoria").Text = CStr(x)
        pieza(Of TextBox)(f, "ymemoria").Text = CStr(y)
        pulsa(f, "set_bajos" & i)
    End Sub

    <Fact>
    Public Sub Set_coloca_el_sub_en_el_punto_de_memoria()
        Dim f = ventana()
        coloca_sub(f, 3, 5, 2)
        Assert.True(f.subbajo(3).estado)
        Assert.Equal(New PointF(5, 2), f.subbajo(3).imagen.ubicacion)
        Assert.Equal(5D, pieza(Of NumericUpDown)(f, "cajax3_bajos").Value)
        Assert.True(pieza(Of CheckBox)(f, "check_bajos3").Checked)
    End Sub

    <Fact>
    Public Sub Check_enciende_y_apaga_el_sub()
        Dim f = ventana()
        coloca_sub(f, 4, 1, 1)
        pieza(Of CheckBox)(f, "check_bajos4").Checked = False
        Assert.False(f.subbajo(4).estado)
        pieza(Of CheckBox)(f, "check_bajos4").Checked = True
        Assert.True(f.subbajo(4).estado)
    End Sub

    <Fact>
    Public Sub Mute_silencia_y_devuelve_el_sub()
        Dim f = ventana()
        Dim antes = f.subbajo(5).mute
        pulsa(f, "mute5_bajos")
        Assert.Equal(1 - antes, f.subbajo(5).mute)
        pulsa(f, "mute5_bajos")
        Assert.Equal(antes, f.subbajo(5).mute)
    End Sub

    <Fact>
    Public Sub Modelo_del_sub_se_asigna_y_conserva_el_lugar()
        Dim f = ventana()
        coloca_sub(f, 6, 3, 4)
        pieza(Of ComboBox)(f, "ComboBox6").Text = "Sub Obvobex 1"
        Assert.Equal("Sub Obvobex 1", f.subbajo(6).name)
        Assert.Same(f.sub_obvobex_1.reductor, f.subbajo(6).reductor)
        Assert.Equal(New PointF(3, 4), f.subbajo(6).imagen.ubicacion)
        pieza(Of ComboBox)(f, "ComboBox6").Text = "True-omni"
        Assert.Same(f.sub_true_omni.reductor, f.subbajo(6).reductor)
    End Sub

    <Fact>
    Public Sub Grupo_se_mueve_junto_y_solo_el()
        Dim f = ventana()
        coloca_sub(f, 7, 2, 2)
        coloca_sub(f, 8, 4, 2)
        coloca_sub(f, 9, 6, 2)
        pieza(Of NumericUpDown)(f, "grupito").Value = 2
        pieza(Of CheckBox)(f, "grupo2_7").Checked = True
        pieza(Of CheckBox)(f, "grupo2_8").Checked = True
        pieza(Of NumericUpDown)(f, "movimiento").Value = 1.5D
        pulsa(f, "Button17")
        pulsa(f, "Button16")
        Assert.Equal(New PointF(3.5, 3.5), f.subbajo(7).imagen.ubicacion)
        Assert.Equal(New PointF(5.5, 3.5), f.subbajo(8).imagen.ubicacion)
        Assert.Equal(New PointF(6, 2), f.subbajo(9).imagen.ubicacion)
        Assert.Equal(3.5D, pieza(Of NumericUpDown)(f, "cajay8_bajos").Value)
        pieza(Of CheckBox)(f, "grupo2_7").Checked = False
        pieza(Of CheckBox)(f, "grupo2_8").Checked = False
    End Sub

    <Fact>
    Public Sub Grupo_se_silencia_junto_y_vuelve()
        Dim f = ventana()
        pieza(Of NumericUpDown)(f, "grupito").Value = 3
        pieza(Of CheckBox)(f, "CheckBox51").Checked = True ' grupo 3, fila 12
        pieza(Of CheckBox)(f, "CheckBox50").Checked = True ' grupo 3, fila 13
        Assert.True(f.grupo(3, 12) And f.grupo(3, 13))
        pulsa(f, "mutegrupos")
        Assert.Equal(0, f.subbajo(12).mute)
        Assert.Equal(0, f.subbajo(13).mute)
        Assert.Equal(1, f.subbajo(14).mute)
        pulsa(f, "mutegrupos")
        Assert.Equal(1, f.subbajo(12).mute)
        Assert.Equal(1, f.subbajo(13).mute)
        pieza(Of CheckBox)(f, "CheckBox51").Checked = False
        pieza(Of CheckBox)(f, "CheckBox50").Checked = False
    End Sub

    <Fact>
    Public Sub Set_de_bafle_lo_coloca_y_sus_cajas_lo_mueven()
        Dim f = ventana()
        pieza(Of TextBox)(f, "xmemoria").Text = "7"
        pieza(Of TextBox)(f, "ymemoria").Text = "3"
        pulsa(f, "set_bafle2")
        Assert.True(f.concert(2).estado)
        Assert.Equal(7.0, f.concert(2).x)
        Assert.True(pieza(Of CheckBox)(f, "check_bafle_2").Checked)
        pieza(Of NumericUpDown)(f, "baflex2").Value = 9
        pieza(Of NumericUpDown)(f, "bafley2").Value = -1
        Assert.Equal(9.0, f.concert(2).x)
        Assert.Equal(-1.0, f.concert(2).y)
    End Sub

    <Fact>
    Public Sub Fila_de_bafle_lleva_rotacion_ganancia_retardo_mute_y_fase()
        Dim f = ventana()
        pieza(Of NumericUpDown)(f, "rotacion_bafle3").Value = 30
        pieza(Of NumericUpDown)(f, "gain_bafle3").Value = -6
        pieza(Of NumericUpDown)(f, "delay_bafle3").Value = 2
        Assert.Equal(30.0, f.concert(3).rotacion)
        Assert.Equal(-6.0, f.concert(3).gain)
        Assert.Equal(2.0, f.concert(3).delay)
        Dim mute = f.concert(3).mute
        pulsa(f, "mute_bafle3")
        Assert.Equal(1 - mute, f.concert(3).mute)
        Dim fase = f.concert(3).polaridad
        pulsa(f, "polaridad_bafle3")
        Assert.Equal(Math.PI - fase, f.concert(3).polaridad)
        pulsa(f, "mute_bafle3")
        pulsa(f, "polaridad_bafle3")
    End Sub

    <Fact>
    Public Sub Check_y_destruccion_apagan_los_bafles()
        Dim f = ventana()
        pieza(Of TextBox)(f, "xmemoria").Text = "1"
        pieza(Of TextBox)(f, "ymemoria").Text = "1"
        pulsa(f, "set_bafle4")
        pieza(Of CheckBox)(f, "check_bafle_4").Checked = False
        Assert.False(f.concert(4).estado)
        pieza(Of CheckBox)(f, "check_bafle_4").Checked = True
        Assert.True(f.concert(4).estado)
        pulsa(f, "bafles_destruction")
        Assert.False(f.concert(4).estado)
        Assert.False(pieza(Of CheckBox)(f, "check_bafle_4").Checked)
    End Sub

    <Fact>
    Public Sub Modelo_de_bafle_y_maestros()
        Dim f = ventana()
        pieza(Of ComboBox)(f, "ComboBox25").Text = "120º"
        Assert.Equal("concert_120", f.concert(5).name)
        Assert.Same(f.concert_120.reductor, f.concert(5).reductor)
        pieza(Of NumericUpDown)(f, "gain_master_bafles").Value = -4
        Assert.Equal(-4.0, f.concert(10).gain_master)
        pieza(Of ComboBox)(f, "ComboBox25").Text = "60º"
        pieza(Of NumericUpDown)(f, "gain_master_bafles").Value = 0
    End Sub

End Class
