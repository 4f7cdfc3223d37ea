''' <summary>
''' Covers the subwoofer rows and the concert box rows of the form. Placement goes through the
''' memory point: the xmemoria and ymemoria text boxes are filled, and a row's Set button copies
''' them into subbajo(i) or concert(i) and ticks the row's check box. Each test then edits that
''' row's controls and reads the object back. Toggles such as mute and polarity are pressed twice so
''' they land where they started.
''' </summary>
Public Class BajosConcertTests

    ''' <summary>Places subwoofer i at (x, y) with its row's Set button and the memory point.</summary>
    Private Sub coloca_sub(ByVal f As obvobex, ByVal i As Integer, ByVal x As Double, ByVal y As Double)
        CType(Ctl(f, "xmemoria"), TextBox).Text = CStr(x)
        CType(Ctl(f, "ymemoria"), TextBox).Text = CStr(y)
        ' The row's button name ends in the sub's index, so i = 3 presses set_bajos3.
        Clic(f, "set_bajos" & i)
    End Sub

    <Fact>
    Public Sub Set_coloca_el_sub_en_el_punto_de_memoria()
        Dim f = NuevoObvobex()
        coloca_sub(f, 3, 5, 2)
        Assert.True(f.subbajo(3).estado)
        Assert.Equal(New PointF(5, 2), f.subbajo(3).imagen.ubicacion)
        Assert.Equal(5D, CType(Ctl(f, "cajax3_bajos"), NumericUpDown).Value)
        Assert.True(CType(Ctl(f, "check_bajos3"), CheckBox).Checked)
    End Sub

    <Fact>
    Public Sub Check_enciende_y_apaga_el_sub()
        Dim f = NuevoObvobex()
        coloca_sub(f, 4, 1, 1)
        CType(Ctl(f, "check_bajos4"), CheckBox).Checked = False
        Assert.False(f.subbajo(4).estado)
        CType(Ctl(f, "check_bajos4"), CheckBox).Checked = True
        Assert.True(f.subbajo(4).estado)
    End Sub

    <Fact>
    Public Sub Mute_silencia_y_devuelve_el_sub()
        Dim f = NuevoObvobex()
        Dim antes = f.subbajo(5).mute
        Clic(f, "mute5_bajos")
        ' Mute flips between 0 and 1 as 1 - mute, so a second press restores it.
        Assert.Equal(1 - antes, f.subbajo(5).mute)
        Clic(f, "mute5_bajos")
        Assert.Equal(antes, f.subbajo(5).mute)
    End Sub

    <Fact>
    Public Sub Modelo_del_sub_se_asigna_y_conserva_el_lugar()
        Dim f = NuevoObvobex()
        coloca_sub(f, 6, 3, 4)
        CType(Ctl(f, "ComboBox6"), ComboBox).Text = "Sub Obvobex 1"
        ' Setting the text picks the model. The sub takes its name and the model's polar object by
        ' reference but keeps its place.
        Assert.Equal("Sub Obvobex 1", f.subbajo(6).name)
        Assert.Same(f.sub_obvobex_1.reductor, f.subbajo(6).reductor)
        Assert.Equal(New PointF(3, 4), f.subbajo(6).imagen.ubicacion)
        CType(Ctl(f, "ComboBox6"), ComboBox).Text = "True-omni"
        Assert.Same(f.sub_true_omni.reductor, f.subbajo(6).reductor)
    End Sub

    <Fact>
    Public Sub Grupo_se_mueve_junto_y_solo_el()
        Dim f = NuevoObvobex()
        coloca_sub(f, 7, 2, 2)
        coloca_sub(f, 8, 4, 2)
        coloca_sub(f, 9, 6, 2)
        ' Selects group 2; the grupo2_7 and grupo2_8 boxes then make subs 7 and 8 its members.
        CType(Ctl(f, "grupito"), NumericUpDown).Value = 2
        CType(Ctl(f, "grupo2_7"), CheckBox).Checked = True
        CType(Ctl(f, "grupo2_8"), CheckBox).Checked = True
        CType(Ctl(f, "movimiento"), NumericUpDown).Value = 1.5D
        ' One press of each button moves every member by the 1.5 m step, once along x and once
        ' along y. Sub 7 goes from (2, 2) to (3.5, 3.5) and sub 8 from (4, 2) to (5.5, 3.5), while
        ' sub 9, outside the group, stays at (6, 2).
        Clic(f, "Button17")
        Clic(f, "Button16")
        Assert.Equal(New PointF(3.5, 3.5), f.subbajo(7).imagen.ubicacion)
        Assert.Equal(New PointF(5.5, 3.5), f.subbajo(8).imagen.ubicacion)
        Assert.Equal(New PointF(6, 2), f.subbajo(9).imagen.ubicacion)
        Assert.Equal(3.5D, CType(Ctl(f, "cajay8_bajos"), NumericUpDown).Value)
        CType(Ctl(f, "grupo2_7"), CheckBox).Checked = False
        CType(Ctl(f, "grupo2_8"), CheckBox).Checked = False
    End Sub

    <Fact>
    Public Sub Grupo_se_silencia_junto_y_vuelve()
        Dim f = NuevoObvobex()
        CType(Ctl(f, "grupito"), NumericUpDown).Value = 3
        CType(Ctl(f, "CheckBox51"), CheckBox).Checked = True ' grupo 3, fila 12
        CType(Ctl(f, "CheckBox50"), CheckBox).Checked = True ' grupo 3, fila 13
        Assert.True(f.grupo(3, 12) And f.grupo(3, 13))
        Clic(f, "mutegrupos")
        ' Members drop to 0 while sub 14, not in group 3, stays at 1; a second press brings the
        ' members back to 1.
        Assert.Equal(0, f.subbajo(12).mute)
        Assert.Equal(0, f.subbajo(13).mute)
        Assert.Equal(1, f.subbajo(14).mute)
        Clic(f, "mutegrupos")
        Assert.Equal(1, f.subbajo(12).mute)
        Assert.Equal(1, f.subbajo(13).mute)
        CType(Ctl(f, "CheckBox51"), CheckBox).Checked = False
        CType(Ctl(f, "CheckBox50"), CheckBox).Checked = False
    End Sub

    <Fact>
    Public Sub Set_de_bafle_lo_coloca_y_sus_cajas_lo_mueven()
        Dim f = NuevoObvobex()
        CType(Ctl(f, "xmemoria"), TextBox).Text = "7"
        CType(Ctl(f, "ymemoria"), TextBox).Text = "3"
        Clic(f, "set_bafle2")
        Assert.True(f.concert(2).estado)
        Assert.Equal(7.0, f.concert(2).x)
        Assert.True(CType(Ctl(f, "check_bafle_2"), CheckBox).Checked)
        ' Once set, the box follows its own x and y controls directly.
        CType(Ctl(f, "baflex2"), NumericUpDown).Value = 9
        CType(Ctl(f, "bafley2"), NumericUpDown).Value = -1
        Assert.Equal(9.0, f.concert(2).x)
        Assert.Equal(-1.0, f.concert(2).y)
    End Sub

    <Fact>
    Public Sub Fila_de_bafle_lleva_rotacion_ganancia_retardo_mute_y_fase()
        Dim f = NuevoObvobex()
        CType(Ctl(f, "rotacion_bafle3"), NumericUpDown).Value = 30
        CType(Ctl(f, "gain_bafle3"), NumericUpDown).Value = -6
        CType(Ctl(f, "delay_bafle3"), NumericUpDown).Value = 2
        Assert.Equal(30.0, f.concert(3).rotacion)
        Assert.Equal(-6.0, f.concert(3).gain)
        Assert.Equal(2.0, f.concert(3).delay)
        Dim mute = f.concert(3).mute
        Clic(f, "mute_bafle3")
        Assert.Equal(1 - mute, f.concert(3).mute)
        Dim fase = f.concert(3).polaridad
        Clic(f, "polaridad_bafle3")
        ' Polarity flips as PI - phase, so a phase of 0 becomes PI and PI becomes 0.
        Assert.Equal(Math.PI - fase, f.concert(3).polaridad)
        ' Pressing mute and polarity again returns row 3 to its starting values.
        Clic(f, "mute_bafle3")
        Clic(f, "polaridad_bafle3")
    End Sub

    <Fact>
    Public Sub Check_y_destruccion_apagan_los_bafles()
        Dim f = NuevoObvobex()
        CType(Ctl(f, "xmemoria"), TextBox).Text = "1"
        CType(Ctl(f, "ymemoria"), TextBox).Text = "1"
        Clic(f, "set_bafle4")
        CType(Ctl(f, "check_bafle_4"), CheckBox).Checked = False
        Assert.False(f.concert(4).estado)
        CType(Ctl(f, "check_bafle_4"), CheckBox).Checked = True
        Assert.True(f.concert(4).estado)
        ' Destruction turns the box off and also clears its check box.
        Clic(f, "bafles_destruction")
        Assert.False(f.concert(4).estado)
        Assert.False(CType(Ctl(f, "check_bafle_4"), CheckBox).Checked)
    End Sub

    <Fact>
    Public Sub Modelo_de_bafle_y_maestros()
        Dim f = NuevoObvobex()
        CType(Ctl(f, "ComboBox25"), ComboBox).Text = "120º"
        Assert.Equal("concert_120", f.concert(5).name)
        Assert.Same(f.concert_120.reductor, f.concert(5).reductor)
        CType(Ctl(f, "gain_master_bafles"), NumericUpDown).Value = -4
        ' The master gain reaches concert(10), the last of the ten concert boxes.
        Assert.Equal(-4.0, f.concert(10).gain_master)
        ' Returns box 5 to the 60º model and the master gain to 0.
        CType(Ctl(f, "ComboBox25"), ComboBox).Text = "60º"
        CType(Ctl(f, "gain_master_bafles"), NumericUpDown).Value = 0
    End Sub

End Class
