Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'lienzo en blanco de la vista de instalacion (el tamaño de recipiente) y la figura de una caja
    '(altavocete, 162 x 113) que se dibuja sobre él; el arte no está en el árbol
    Public wea_instalacion As Bitmap = lienzo(335, 560, Color.White)
    Public altavocete_instalacion As Bitmap = lienzo(162, 113, Color.LightGray)

    Private Shared Function lienzo(ByVal ancho As Integer, ByVal alto As Integer, ByVal fondo As Color) As Bitmap
        Dim imagen As New Bitmap(ancho, alto)
        Dim dibujo As Graphics = Graphics.FromImage(imagen)
        dibujo.Clear(fondo)
        dibujo.Dispose()
        Return imagen
    End Function

    ''' <summary>
    ''' The array and bajos forms are never opened: their first-time flags stay up, so nuevosubbajo
    ''' writes only the main window's rows. The Bafles tab takes the cajas_concert handlers, and the
    ''' auto-angle follows the array model shown.
    ''' </summary>
    Private Sub obvobex_Load_arrays()
        esmiprimeravez = True
        esmiprimeravezsubbajo = True
        cajas_concert.apunta_a_obvobex()
        elige_auto_angulamiento()
    End Sub

    ''' <summary>
    ''' Height that shows every control of the panel: its lowest bottom edge plus a margin.
    ''' </summary>
    Function tamaño_adecuado(ByVal panel As Panel) As Integer
        Dim alto As Integer
        For Each control As Control In panel.Controls
            If control.Bottom > alto Then alto = control.Bottom
        Next
        Return alto + 5
    End Function

    ''' <summary>
    ''' Panelarray reaches down to the row of the last box of the array (row 1 when there is none).
    ''' </summary>
    Function tamaño_adecuado_panelarray() As Integer
        Dim n As Integer = Math.Max(arrayelipsis.numerodealtavoces, 1)
        Return Math.Max(Math.Max(coordenadax(n).Bottom, rotaciones(n).Bottom), ganancia(n).Bottom) + 5
    End Function

    '----------------------------------- line array -----------------------------------

    ''' <summary>
    ''' The list holds the models configured in Load, in this order. Every box takes the chosen
    ''' model's geometry and polar data, and the array is hung again from its top point.
    ''' </summary>
    Private Sub elige_tipo_de_array_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elige_tipo_de_array.SelectedIndexChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        Dim modelos() As altavozarray = {obvobex_1, obvobex_true_omni, jbl_vertec4887, jbl_vertec4889, tasso_kf210, das_aero28a, das_aero12, das_aero50, das_aero48}
        Dim k As Integer = elige_tipo_de_array.Items.IndexOf(elige_tipo_de_array.Text)
        If k < 0 Then Exit Sub
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(i).p1p4 = modelos(k).p1p4
            speaker(i).p1p5 = modelos(k).p1p5
            speaker(i).p1p6 = modelos(k).p1p6
            speaker(i).p1pr = modelos(k).p1pr
            speaker(i).angulop1p4 = modelos(k).angulop1p4
            speaker(i).angulop1p5 = modelos(k).angulop1p5
            speaker(i).angulop1p6 = modelos(k).angulop1p6
            speaker(i).max_spl = modelos(k).max_spl
            speaker(i).reductor = modelos(k).reductor
        Next
        elige_auto_angulamiento()
        arrayelipsis.moverelarray(speaker(1).x, speaker(1).y)
        actualizarcoordenadas_array()
        If panelinstalacion.Visible Then actualizaydibuja_instalacion()
    End Sub

    ''' <summary>
    ''' The statistical auto-adjust (1) searches with the polar table of the G.P.A. Array 1, the first
    ''' model; the others are aimed geometrically (2).
    ''' </summary>
    Private Sub elige_auto_angulamiento()
        If elige_tipo_de_array.Items.IndexOf(elige_tipo_de_array.Text) = 0 Then
            tipo_de_auto_angulamiento = 1
        Else
            tipo_de_auto_angulamiento = 2
        End If
        autoangulamiento.Visible = True
    End Sub

    Private Sub rayos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rayos.CheckedChanged
        dibujar_rayos_array = rayos.Checked
        borrar_campo()
        dibujador()
    End Sub

    '----------------------------------- subwoofers -----------------------------------

    ''' <summary>
    ''' mute 1 sounds and 0 is silent, shown with the muteon image, as in the master mute.
    ''' </summary>
    Private Sub mute_bajos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mute1_bajos.Click, mute2_bajos.Click, mute3_bajos.Click, mute4_bajos.Click, mute5_bajos.Click, mute6_bajos.Click, mute7_bajos.Click, mute8_bajos.Click, mute9_bajos.Click, mute10_bajos.Click, mute11_bajos.Click, mute12_bajos.Click, mute13_bajos.Click, mute14_bajos.Click, mute15_bajos.Click, mute16_bajos.Click, mute17_bajos.Click, mute18_bajos.Click, mute19_bajos.Click, mute20_bajos.Click
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(mutes_bajos(i)) Then
                If subbajo(i).mute = 1 Then
                    subbajo(i).mute = 0
                    mutes_bajos(i).Image = bodega.muteon.Image
                Else
                    subbajo(i).mute = 1
                    mutes_bajos(i).Image = bodega.muteoff.Image
                End If
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Places the subwoofer of the row at the memory point, as the number keys place it at the cursor.
    ''' </summary>
    Private Sub set_bajos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles set_bajos1.Click, set_bajos2.Click, set_bajos3.Click, set_bajos4.Click, set_bajos5.Click, set_bajos6.Click, set_bajos7.Click, set_bajos8.Click, set_bajos9.Click, set_bajos10.Click, set_bajos11.Click, set_bajos12.Click, set_bajos13.Click, set_bajos14.Click, set_bajos15.Click, set_bajos16.Click, set_bajos17.Click, set_bajos18.Click, set_bajos19.Click, set_bajos20.Click
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(set_bajos(i)) Then bajos.nuevosubbajo(i, Val(xmemoria.Text), Val(ymemoria.Text))
        Next
    End Sub

    Private Sub check_bajos_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles check_bajos1.CheckedChanged, check_bajos2.CheckedChanged, check_bajos3.CheckedChanged, check_bajos4.CheckedChanged, check_bajos5.CheckedChanged, check_bajos6.CheckedChanged, check_bajos7.CheckedChanged, check_bajos8.CheckedChanged, check_bajos9.CheckedChanged, check_bajos10.CheckedChanged, check_bajos11.CheckedChanged, check_bajos12.CheckedChanged, check_bajos13.CheckedChanged, check_bajos14.CheckedChanged, check_bajos15.CheckedChanged, check_bajos16.CheckedChanged, check_bajos17.CheckedChanged, check_bajos18.CheckedChanged, check_bajos19.CheckedChanged, check_bajos20.CheckedChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(check_bajos(i)) Then subbajo(i).estado = check_bajos(i).Checked
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' The lists hold the subwoofer models by name (Load fills them); the row takes the chosen one.
    ''' </summary>
    Private Sub modelo_bajos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, ComboBox8.SelectedIndexChanged, ComboBox9.SelectedIndexChanged, ComboBox10.SelectedIndexChanged, ComboBox11.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox13.SelectedIndexChanged, ComboBox14.SelectedIndexChanged, ComboBox15.SelectedIndexChanged, ComboBox16.SelectedIndexChanged, ComboBox17.SelectedIndexChanged, ComboBox18.SelectedIndexChanged, ComboBox19.SelectedIndexChanged, ComboBox20.SelectedIndexChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(modelo_bajos(i)) Then
                For Each modelo As subbajo In {sub_true_omni, sub_obvobex_1}
                    If modelo.name = modelo_bajos(i).Text Then
                        asigna_sub(modelo, i)
                        subbajo(i).actualizarp()
                        Exit For
                    End If
                Next
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    '----------------------------------- groups of subwoofers -------------------------

    Private Sub grupo_check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grupo1_1.CheckedChanged, grupo1_2.CheckedChanged, grupo1_3.CheckedChanged, grupo1_4.CheckedChanged, grupo1_5.CheckedChanged, grupo1_6.CheckedChanged, grupo1_7.CheckedChanged, grupo1_8.CheckedChanged, grupo1_9.CheckedChanged, grupo1_10.CheckedChanged, grupo1_11.CheckedChanged, grupo1_12.CheckedChanged, grupo1_13.CheckedChanged, grupo1_14.CheckedChanged, grupo1_15.CheckedChanged, grupo1_16.CheckedChanged, grupo1_17.CheckedChanged, grupo1_18.CheckedChanged, grupo1_19.CheckedChanged, grupo1_20.CheckedChanged,
        grupo2_1.CheckedChanged, grupo2_2.CheckedChanged, grupo2_3.CheckedChanged, grupo2_4.CheckedChanged, grupo2_5.CheckedChanged, grupo2_6.CheckedChanged, grupo2_7.CheckedChanged, grupo2_8.CheckedChanged, grupo2_9.CheckedChanged, grupo2_10.CheckedChanged, grupo2_11.CheckedChanged, grupo2_12.CheckedChanged, grupo2_13.CheckedChanged, grupo2_14.CheckedChanged, grupo2_15.CheckedChanged, grupo2_16.CheckedChanged, grupo2_17.CheckedChanged, grupo2_18.CheckedChanged, grupo2_19.CheckedChanged, grupo2_20.CheckedChanged,
        CheckBox43.CheckedChanged, CheckBox44.CheckedChanged, CheckBox45.CheckedChanged, CheckBox46.CheckedChanged, CheckBox47.CheckedChanged, CheckBox48.CheckedChanged, CheckBox49.CheckedChanged, CheckBox50.CheckedChanged, CheckBox51.CheckedChanged, CheckBox52.CheckedChanged, CheckBox53.CheckedChanged, CheckBox54.CheckedChanged, CheckBox55.CheckedChanged, CheckBox56.CheckedChanged, CheckBox57.CheckedChanged, CheckBox58.CheckedChanged, CheckBox59.CheckedChanged, CheckBox60.CheckedChanged, CheckBox61.CheckedChanged, CheckBox62.CheckedChanged,
        CheckBox63.CheckedChanged, CheckBox64.CheckedChanged, CheckBox65.CheckedChanged, CheckBox66.CheckedChanged, CheckBox67.CheckedChanged, CheckBox68.CheckedChanged, CheckBox69.CheckedChanged, CheckBox70.CheckedChanged, CheckBox71.CheckedChanged, CheckBox72.CheckedChanged, CheckBox73.CheckedChanged, CheckBox74.CheckedChanged, CheckBox75.CheckedChanged, CheckBox76.CheckedChanged, CheckBox77.CheckedChanged, CheckBox78.CheckedChanged, CheckBox79.CheckedChanged, CheckBox80.CheckedChanged, CheckBox81.CheckedChanged, CheckBox82.CheckedChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        For g = 1 To 4
            For i = 1 To numeromaximodesubbajos
                If sender.Equals(grupo_check(g, i)) Then grupo(g, i) = grupo_check(g, i).Checked
            Next
        Next
    End Sub

    ''' <summary>
    ''' Moves the subwoofers of the group chosen in grupito by movimiento metres: Button17 up,
    ''' Button15 down, Button16 right, Button18 left. The row boxes follow, within their limits.
    ''' </summary>
    Private Sub mueve_grupo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.Click, Button16.Click, Button17.Click, Button18.Click
        Dim dx, dy As Decimal
        If sender.Equals(Button17) Then dy = movimiento.Value
        If sender.Equals(Button15) Then dy = -movimiento.Value
        If sender.Equals(Button16) Then dx = movimiento.Value
        If sender.Equals(Button18) Then dx = -movimiento.Value
        controles_deshabilitados = True
        For i = 1 To numeromaximodesubbajos
            If grupo(grupito.Value, i) Then
                coordenadax_bajos(i).Value = Math.Max(coordenadax_bajos(i).Minimum, Math.Min(coordenadax_bajos(i).Maximum, coordenadax_bajos(i).Value + dx))
                coordenaday_bajos(i).Value = Math.Max(coordenaday_bajos(i).Minimum, Math.Min(coordenaday_bajos(i).Maximum, coordenaday_bajos(i).Value + dy))
                subbajo(i).x = coordenadax_bajos(i).Value
                subbajo(i).y = coordenaday_bajos(i).Value
                subbajo(i).imagen.ubicacion = New PointF(subbajo(i).x, subbajo(i).y)
                subbajo(i).actualizarp()
            End If
        Next
        controles_deshabilitados = False
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub mutegrupos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mutegrupos.Click
        ' As the master mute: if one of the group is silent, all sound again; otherwise all go silent.
        mute_grupal = 0
        For i = 1 To numeromaximodesubbajos
            If grupo(grupito.Value, i) And subbajo(i).mute = 0 Then mute_grupal = 1
        Next
        If mute_grupal = 0 Then
            mutegrupos.Image = bodega.muteon.Image
        Else
            mutegrupos.Image = bodega.muteoff.Image
        End If
        For i = 1 To numeromaximodesubbajos
            If grupo(grupito.Value, i) Then
                subbajo(i).mute = mute_grupal
                mutes_bajos(i).Image = mutegrupos.Image
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub polaridadgrupos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles polaridadgrupos.Click
        If polaridad_grupal = 0 Then
            polaridad_grupal = Math.PI
            polaridadgrupos.Image = bodega.faseinv.Image
        Else
            polaridad_grupal = 0
            polaridadgrupos.Image = bodega.faseok.Image
        End If
        For i = 1 To numeromaximodesubbajos
            If grupo(grupito.Value, i) Then
                subbajo(i).polaridad = polaridad_grupal
                fases_bajos(i).Image = polaridadgrupos.Image
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Gain (NumericUpDown3), angle (NumericUpDown4) and delay (NumericUpDown5) of the group go to
    ''' its rows, whose own handlers carry them to the subwoofers.
    ''' </summary>
    Private Sub valores_grupo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        For i = 1 To numeromaximodesubbajos
            If grupo(grupito.Value, i) Then
                If sender.Equals(NumericUpDown3) Then gains_bajos(i).Value = NumericUpDown3.Value
                If sender.Equals(NumericUpDown4) Then rotaciones_bajos(i).Value = NumericUpDown4.Value
                If sender.Equals(NumericUpDown5) Then delay_bajos(i).Value = NumericUpDown5.Value
            End If
        Next
    End Sub

    '----------------------------------- concert boxes (Bafles tab) -------------------

    Private Sub check_bafle_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles check_bafle_1.CheckedChanged, check_bafle_2.CheckedChanged, check_bafle_3.CheckedChanged, check_bafle_4.CheckedChanged, check_bafle_5.CheckedChanged, check_bafle_6.CheckedChanged, check_bafle_7.CheckedChanged, check_bafle_8.CheckedChanged, check_bafle_9.CheckedChanged, check_bafle_10.CheckedChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        For i = 1 To numeromaximodecajasconcert
            If sender.Equals(check_bafle(i)) Then concert(i).estado = check_bafle(i).Checked
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Switches every concert box off through its check box, as subs_destruction does for the subs.
    ''' </summary>
    Private Sub bafles_destruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bafles_destruction.Click
        For i = 1 To numeromaximodecajasconcert
            check_bafle(i).Checked = False
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' ComboBox21-30 list the concert models by opening ("10º" to "150º", then "Flat-omni").
    ''' </summary>
    Private Sub modelo_cajas_concert_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox21.SelectedIndexChanged, ComboBox22.SelectedIndexChanged, ComboBox23.SelectedIndexChanged, ComboBox24.SelectedIndexChanged, ComboBox25.SelectedIndexChanged, ComboBox26.SelectedIndexChanged, ComboBox27.SelectedIndexChanged, ComboBox28.SelectedIndexChanged, ComboBox29.SelectedIndexChanged, ComboBox30.SelectedIndexChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        Dim modelos() As caja_concert = {concert_10, concert_20, concert_30, concert_40, concert_50, concert_60, concert_70, concert_80, concert_90, concert_100, concert_110, concert_120, concert_130, concert_140, concert_150, concert_flat_omni}
        For i = 1 To numeromaximodecajasconcert
            If sender.Equals(modelo_cajas_concert(i)) Then
                Dim k As Integer = modelo_cajas_concert(i).Items.IndexOf(modelo_cajas_concert(i).Text)
                If k >= 0 Then
                    asigna_concert(modelos(k), i)
                    concert(i).actualizarp()
                End If
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

End Class
