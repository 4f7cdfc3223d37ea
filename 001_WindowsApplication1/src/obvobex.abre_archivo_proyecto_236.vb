' Restores a saved project from its text form into the form's speaker, subwoofer, concert-box,
' microphone, line, human and floor objects, and then into the on-screen controls. It first
' returns every object to a default state. It then reads each tag in one of three ways: as a run
' of one-character flags right after the tag, as text between the tag and the next colon, or by
' key through brasafen and brasafen_string. After all raw values are in place, it recomputes
' derived geometry and the frequency response. Only then does it copy values into the controls and
' record the file path as the current saved project.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form





    Public Sub abre_archivo_proyecto_236(ByVal texto As String, ByVal ruta As String)
        ' The flag stays True for the whole load and is cleared only after the controls have
        ' received their values, near the end of the method.
        controles_deshabilitados = True
        Dim i As Integer
        Dim i1 As Integer
        Dim i2 As Integer
        Dim desde As Integer = 7
        Dim hasta As Integer
        Dim extrador As String
        Dim indice As Integer

        hasta = 0
        indice = 0

        Dim versionactual As String
        ' The value is read here but is not used anywhere later in this method.
        versionactual = brasafen_string("versionactualdegpa", texto)

        'reiniciamos los controles que se varían de archivo a archivo

        For i = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(i).mute = 1
            mutes(i).Image = bodega.muteoff.Image
            speaker(i).polaridad = 0
            fases(i).Image = bodega.faseok.Image
            speaker(i).estado = False
        Next

        For i = 1 To numeromaximodesubbajos
            subbajo(i).mute = 1
            mutes_bajos(i).Image = bodega.muteoff.Image
            check_bajos(i).Checked = False
            subbajo(i).polaridad = 0
            fases_bajos(i).Image = bodega.faseok.Image
            subbajo(i).estado = False
            grupo_check(1, i).Checked = False
            grupo_check(2, i).Checked = False
            grupo_check(3, i).Checked = False
            grupo_check(4, i).Checked = False
        Next

        For i = 1 To numeromaximodecajasconcert
            concert(i).mute = 1
            mute_bafle(i).Image = bodega.muteoff.Image
            check_bafle(i).Checked = False
            concert(i).polaridad = 0
            polaridad_bafle(i).Image = bodega.faseok.Image
            concert(i).estado = False
        Next

        For i = 1 To 10
            mic(i).estado = False
            check_mic(i).Checked = False
        Next

        For i = 1 To 1000
            linea(i).estado = False
        Next
        For i = 1 To 50
            humano(i).estado = False
        Next
        numero_de_humanos = 0
        For i = 1 To 5
            piso(i).estado = False
        Next
        numerodelineas = 0

        colores_cambiados = False
        blocdenotas.Text = ""

        ' The flag is the single character right after the 15-character tag, so "existe_un_array1"
        ' selects the created-array panel and any other character shows the creation panel.
        i1 = texto.IndexOf("existe_un_array", indice)
        extrador = texto.Substring(i1 + 15, 1)
        If extrador = "1" Then
            arrayelipsis.estado = True
            Panelcreararray.Visible = False
            Panelarray.Visible = True
        Else
            arrayelipsis.estado = False
            Panelcreararray.Visible = True
            Panelarray.Visible = False
        End If


        ' One character per speaker follows the tag. Only a "0" sets mute to 0 and anything else
        ' keeps the default 1, so "mute_array1011…" mutes only speaker 2.
        i1 = texto.IndexOf("mute_array", indice)
        extrador = texto.Substring(i1 + 10, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If extrador.Substring(i - 1, 1) = "0" Then speaker(i).mute = 0
        Next

        i1 = texto.IndexOf("mic_estado", indice)
        ' Exactly ten characters are read, one per microphone, and only "1" enables the microphone
        ' and ticks its checkbox.
        extrador = texto.Substring(i1 + 10, 10)
        For i = 1 To 10
            If extrador.Substring(i - 1, 1) = "1" Then
                mic(i).estado = True
                check_mic(i).Checked = True
            End If
        Next
        i1 = texto.IndexOf("mute_sub", indice)
        extrador = texto.Substring(i1 + 8, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            If extrador.Substring(i - 1, 1) = "0" Then subbajo(i).mute = 0
        Next

        i1 = texto.IndexOf("mute_bafles", indice)
        ' The offset uses the tag's own length rather than a literal, which gives the same
        ' fixed-width layout as the other flag runs.
        extrador = texto.Substring(i1 + "mute_bafles".Length, numeromaximodecajasconcert)
        For i = 1 To numeromaximodecajasconcert
            If extrador.Substring(i - 1, 1) = "0" Then concert(i).mute = 0
        Next

        i1 = texto.IndexOf("fase_array", indice)
        extrador = texto.Substring(i1 + 10, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Each digit is scaled by pi, so "0" gives 0 and "1" gives pi. The icon step further
            ' down shows the inverted icon only when the value equals exactly pi.
            speaker(i).polaridad = Math.PI * Val(extrador.Substring(i - 1, 1))
        Next

        i1 = texto.IndexOf("fase_sub", indice)
        extrador = texto.Substring(i1 + 8, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            subbajo(i).polaridad = Math.PI * Val(extrador.Substring(i - 1, 1))
        Next

        i1 = texto.IndexOf("fase_bafles", indice)
        extrador = texto.Substring(i1 + "fase_bafles".Length, numeromaximodecajasconcert)
        For i = 1 To numeromaximodecajasconcert
            concert(i).polaridad = Math.PI * Val(extrador.Substring(i - 1, 1))
        Next

        i1 = texto.IndexOf("estado_array", indice)
        ' As with mute, only a "1" changes the state, so the reset to False above decides every
        ' other case.
        extrador = texto.Substring(i1 + 12, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If extrador.Substring(i - 1, 1) = "1" Then speaker(i).estado = True
        Next

        i1 = texto.IndexOf("estado_sub", indice)
        extrador = texto.Substring(i1 + 10, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            If extrador.Substring(i - 1, 1) = "1" Then subbajo(i).estado = True
        Next

        i1 = texto.IndexOf("estado_bafles", indice)
        extrador = texto.Substring(i1 + "estado_bafles".Length, numeromaximodecajasconcert)

        For i = 1 To numeromaximodecajasconcert
            If extrador.Substring(i - 1, 1) = "1" Then concert(i).estado = True
        Next

        ' The number sits between the 23-character tag and the next colon, so
        ' "numerodealtavoces_array8:" yields the substring "8" and a count of 8.
        i1 = texto.IndexOf("numerodealtavoces_array", indice)
        i2 = texto.IndexOf(":", i1)
        extrador = texto.Substring(i1 + 23, i2 - i1 - 23)
        arrayelipsis.numerodealtavoces = Val(extrador)


        i1 = texto.IndexOf("rotaciontotal_array", indice)
        i2 = texto.IndexOf(":", i1)
        extrador = texto.Substring(i1 + 19, i2 - i1 - 19)
        arrayelipsis.rotaciontotal = Val(extrador)

        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' The trailing underscore in each key keeps the key for speaker 1, "xspeaker1_", from
            ' being a prefix of the key for speaker 10, "xspeaker10_".
            speaker(i).x = brasafen("xspeaker" & i & "_", texto)
            speaker(i).y = brasafen("yspeaker" & i & "_", texto)
            speaker(i).rotacion = brasafen("rotacionspeaker" & i & "_", texto)
            speaker(i).rotacionmostrable = brasafen("rotacionspeakermostrable" & i & "_", texto)
            speaker(i).gain = brasafen("gainspeaker" & i & "_", texto)
            speaker(i).delay = brasafen("delayspeaker" & i & "_", texto)
            ' Every speaker gets the same master gain and delay from one shared key, which is why
            ' the master controls below can read them from speaker 1.
            speaker(i).gain_master = brasafen("gain_master_array", texto)
            speaker(i).delay_master = brasafen("delay_master_array", texto)
        Next

        For i = 1 To numeromaximodesubbajos
            subbajo(i).imagen.ubicacion.X = brasafen("ubicacionsubx" & i & "_", texto)
            subbajo(i).imagen.ubicacion.Y = brasafen("ubicacionsuby" & i & "_", texto)
            subbajo(i).imagen.rotacion = brasafen("rotacionsub" & i & "_", texto)
            subbajo(i).rotacionmostrable = brasafen("rotacionsubmostrable" & i & "_", texto)
            subbajo(i).gain = brasafen("gainsub" & i & "_", texto)
            subbajo(i).delay = brasafen("delaysub" & i & "_", texto)
            subbajo(i).gain_master = brasafen("gain_master_sub", texto)
            subbajo(i).delay_master = brasafen("delay_master_sub", texto)
            ' The string returned for each group key is assigned straight to Checked and relies on
            ' Visual Basic's implicit string-to-Boolean conversion.
            grupo_check(1, i).Checked = brasafen_string("grupo1_" & i & "_", texto)
            grupo_check(2, i).Checked = brasafen_string("grupo2_" & i & "_", texto)
            grupo_check(3, i).Checked = brasafen_string("grupo3_" & i & "_", texto)
            grupo_check(4, i).Checked = brasafen_string("grupo4_" & i & "_", texto)

        Next

        For i = 1 To numeromaximodecajasconcert
            concert(i).x = brasafen("ubicacionbaflesx" & i & "_", texto)
            concert(i).y = brasafen("ubicacionbaflesy" & i & "_", texto)
            concert(i).rotacion = brasafen("rotacionbafles" & i & "_", texto)
            concert(i).rotacionmostrable = brasafen("rotacionbaflesmostrable" & i & "_", texto)
            concert(i).gain = brasafen("gainbafles" & i & "_", texto)
            concert(i).delay = brasafen("delaybafles" & i & "_", texto)
            concert(i).gain_master = brasafen("gain_master_bafles", texto)
            concert(i).delay_master = brasafen("delay_master_bafles", texto)
        Next

        For i = 1 To 10
            ' The stored microphone coordinates are shifted by fixed offsets before use, so a
            ' stored x of 2 becomes 1.27 and a stored y of 2 becomes 3.61.
            mic(i).x = brasafen("ubicacionmicx" & i & "_", texto) - 0.73
            mic(i).y = brasafen("ubicacionmicy" & i & "_", texto) + 1.61
            mxx(i).Value = mic(i).x
            myy(i).Value = mic(i).y
        Next

        cajafrecuencia.Value = brasafen("frecuencia", texto)

        i1 = texto.IndexOf("colores", indice)
        ' Like the array flag, only the single character after the 7-character tag counts, and "1"
        ' marks the colours as changed.
        extrador = texto.Substring(i1 + 7, 1)
        If extrador.Substring(0, 1) = "1" Then colores_cambiados = True

        i1 = texto.IndexOf("ancho_de_banda", 0)
        i2 = texto.IndexOf(":", i1)
        ' The bandwidth text is copied as it stands, from the end of the tag to the next colon,
        ' with no numeric conversion.
        extrador = texto.Substring(i1 + "ancho_de_banda".Length, i2 - i1 - "ancho_de_banda".Length)
        anchobanda.Text = extrador

        i1 = texto.IndexOf("blocdenotas", 0)
        i2 = texto.IndexOf("blocdenotasfin")
        ' Everything between the first "blocdenotas" and the first "blocdenotasfin" becomes the
        ' notes, so "blocdenotashola blocdenotasfin" gives "hola ".
        extrador = texto.Substring(i1 + "blocdenotas".Length, i2 - i1 - "blocdenotas".Length)
        blocdenotas.Text = extrador

        numerodelineas = brasafen("numero_de_lineas", texto)
        ' Only the first numerodelineas lines are loaded and refreshed, and the rest keep the
        ' inactive state set by the reset.
        For i = 1 To numerodelineas
            linea(i).x1 = brasafen("lineasx1_" & i & "_", texto)
            linea(i).y1 = brasafen("lineasy1_" & i & "_", texto)
            linea(i).x2 = brasafen("lineasx2_" & i & "_", texto)
            linea(i).y2 = brasafen("lineasy2_" & i & "_", texto)
            linea(i).estado = brasafen("lineaestado" & i, texto)
            linea(i).actualizar_valores()
        Next

        ' All 50 humans are read whatever their count, and the count is applied afterwards from
        ' its own key.
        For i = 1 To 50
            humano(i).x = brasafen("humanosx" & i & "_", texto)
            humano(i).y = brasafen("humanosy" & i & "_", texto)
            humano(i).estado = brasafen("humanosestado" & i, texto)
        Next
        numero_de_humanos = brasafen("numero_de_humanos", texto)

        For i = 1 To 5
            piso(i).p1.x = brasafen("ubicacionpisox1_" & i & "_", texto)
            piso(i).p1.y = brasafen("ubicacionpisoy1_" & i & "_", texto)
            piso(i).p2.x = brasafen("ubicacionpisox2_" & i & "_", texto)
            piso(i).p2.y = brasafen("ubicacionpisoy2_" & i & "_", texto)
            piso(i).estado = brasafen("estadopiso" & i, texto)
        Next
        numerodesuperficies = brasafen("numerodesuperficies", texto)
        ' These recalculations depend on the positions, rotations and states just loaded, so they
        ' must run after all the reading loops and before the controls are filled.
        piso(1).actualizar_valores()
        maneja_valores_versus_colores_tabla_nps()
        For i = 1 To 50
            humano(i).configura_puntos()
        Next
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(i).actualizarp()
        Next
        For i = 1 To numeromaximodesubbajos
            subbajo(i).actualizarp()
        Next
        For i = 1 To numeromaximodecajasconcert
            concert(i).actualizarp()
        Next

        ' The response is recalculated only after every source has been refreshed by actualizarp.
        variacion_respuesta_frecuencia()

        ' Coordinate boxes are filled only for the active speaker count, while the loop below
        ' covers the maximum number of speakers.
        For i = 1 To arrayelipsis.numerodealtavoces
            coordenadax(i).Text = speaker(i).x

            coordenaday(i).Text = speaker(i).y

        Next
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Only the non-default icons need setting here, because the reset already showed
            ' unmuted and normal-phase icons for every item.
            If speaker(i).mute = 0 Then mutes(i).Image = bodega.muteon.Image
            If speaker(i).polaridad = Math.PI Then fases(i).Image = bodega.faseinv.Image
            rotaciones(i).Value = speaker(i).rotacionmostrable
            ganancia(i).Value = speaker(i).gain
            delay(i).Value = speaker(i).delay

        Next


        'ACTUALIZAMOS VALORES MAESTROS CORRESPONDIENTES AL ARRAY ELIPSE
        xsuperior.Value = speaker(1).x
        ysuperior.Value = speaker(1).y

        numerodeclusters.Value = arrayelipsis.numerodealtavoces
        rotaciontotal.Value = arrayelipsis.rotaciontotal

        ' All speakers hold the same master values, so the first speaker stands for the whole
        ' array. The subwoofer and concert-box masters below follow the same rule.
        gain_master.Value = speaker(1).gain_master
        delay_master.Value = speaker(1).delay_master

        For i = 1 To numeromaximodesubbajos
            ' Checkboxes are only ever ticked here, because the reset already cleared them.
            If subbajo(i).estado = True Then check_bajos(i).Checked = True
            coordenadax_bajos(i).Value = subbajo(i).imagen.ubicacion.X
            coordenaday_bajos(i).Value = subbajo(i).imagen.ubicacion.Y
            If subbajo(i).mute = 0 Then mutes_bajos(i).Image = bodega.muteon.Image
            If subbajo(i).polaridad = Math.PI Then fases_bajos(i).Image = bodega.faseinv.Image
            gains_bajos(i).Value = subbajo(i).gain
            delay_bajos(i).Value = subbajo(i).delay
            rotaciones_bajos(i).Value = subbajo(i).imagen.rotacion
        Next

        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master

        For i = 1 To numeromaximodecajasconcert
            If concert(i).estado = True Then check_bafle(i).Checked = True
            baflex(i).Value = concert(i).x
            bafley(i).Value = concert(i).y
            If concert(i).mute = 0 Then mute_bafle(i).Image = bodega.muteon.Image
            If concert(i).polaridad = Math.PI Then polaridad_bafle(i).Image = bodega.faseinv.Image
            gain_bafle(i).Value = concert(i).gain
            delay_bafle(i).Value = concert(i).delay
            rotacion_bafle(i).Value = concert(i).rotacion
        Next

        gain_master_bafles.Value = concert(1).gain_master
        delay_master_bafles.Value = concert(1).delay_master
        ' The array-type selector and the panel height are set after the flag is cleared, unlike
        ' the controls above.
        controles_deshabilitados = False
        elige_tipo_de_array.Text = brasafen_string("tipo_de_array", texto)
        Panelarray.Height = tamaño_adecuado_panelarray()
        ' The project variable is stored before the path, the saved flag and the window title
        ' record this file as the current saved project.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True
        Me.Text = version & " - " & ruta
    End Sub

End Class
