Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


#Region "abre_archivo_proyecto"

    ''' <summary>
    ''' Rebuilds the whole project from the text of a saved file. Every element is first reset to a
    ''' default, then the fields are read back from `texto`. Derived values are recomputed after
    ''' that, and only then are the form controls filled from the model. `ruta` is only used at the
    ''' end, to record where the project came from.
    ''' </summary>
    Public Sub abre_archivo_proyecto_241(ByVal texto As String, ByVal ruta As String)


        Dim i As Integer

        Dim fin As Integer
        Dim a As String
        Dim b As Integer
        Dim e As Integer
        Dim f As String
        Dim formatonumeroproyectoguardado As Integer = 7

        ' This flag stays True while the model and most controls are overwritten. It is cleared
        ' before the array type, the panel height and the model combo texts are set.
        controles_deshabilitados = True

        b = 0
        e = 0

        f = CStr(brasafen_string("versionactualdegpa", texto))

        For i = 1 To numero_maximo_de_palabras

        Next




        ' The reset is needed because the parsing below only moves away from these defaults. A
        ' mute flag becomes 0 only on a "0" digit, and `estado` becomes True only on a "1".
        ' Without the reset, elements from the previously open project would keep their old state.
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

        ' Ten microphones, 1000 lines, 50 people and 5 floors are fixed sizes here. They must
        ' match the loops that read them back further down.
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

        ' The single character right after the 15-character marker decides the mode. A "1" shows
        ' the existing-array panel; any other character shows the create-array panel. If the
        ' marker is absent, `IndexOf` returns -1, so the character at offset 14 of the text is
        ' read instead.
        b = texto.IndexOf("existe_un_array", e)
        a = texto.Substring(b + 15, 1)
        If a = "1" Then
            arrayelipsis.estado = True
            Panelcreararray.Visible = False
            Panelarray.Visible = True

        Else : arrayelipsis.estado = False
            Panelcreararray.Visible = True
            Panelarray.Visible = False
        End If


        ' The marker is followed by one digit per speaker. For example, "mute_array1011" with four
        ' speakers sets `mute` to 0 for speaker 2 only, and the other speakers keep the reset
        ' value 1.
        b = texto.IndexOf("mute_array", e)
        a = texto.Substring(b + 10, arrayelipsis.numeromaximodealtavoces)

        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If a.Substring(i - 1, 1) = "0" Then
                speaker(i).mute = 0

            End If
        Next
        ' Ten digits follow the 10-character marker, one per microphone. A "1" both activates the
        ' microphone and ticks its check box.
        b = texto.IndexOf("mic_estado", e)
        a = texto.Substring(b + 10, 10)
        For i = 1 To 10
            If a.Substring(i - 1, 1) = "1" Then
                mic(i).estado = True
                check_mic(i).Checked = True

            End If
        Next

        ' This reads one digit per subwoofer after the 8-character marker and uses the same "0
        ' means mute 0" rule as the array speakers.
        b = texto.IndexOf("mute_sub", e)
        a = texto.Substring(b + 8, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            If a.Substring(i - 1, 1) = "0" Then

                subbajo(i).mute = 0

            End If
        Next

        b = texto.IndexOf("mute_bafles", e)
        a = texto.Substring(b + "mute_bafles".Length, numeromaximodesubbajos)
        For i = 1 To numeromaximodecajasconcert
            If a.Substring(i - 1, 1) = "0" Then

                concert(i).mute = 0

            End If
        Next


        ' Each digit is multiplied by π. A "1" gives an inverted polarity of π, and "0" or any
        ' non-digit, which `Val` turns into 0, gives 0. The exact value π is compared again later
        ' to pick the inverted-phase image.
        b = texto.IndexOf("fase_array", e)
        a = texto.Substring(b + 10, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(i).polaridad = Math.PI * Val(a.Substring(i - 1, 1))
        Next
        b = texto.IndexOf("fase_sub", e)
        a = texto.Substring(b + 8, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            subbajo(i).polaridad = Math.PI * Val(a.Substring(i - 1, 1))
        Next

        b = texto.IndexOf("fase_bafles", e)
        a = texto.Substring(b + "fase_bafles".Length, numeromaximodecajasconcert)
        For i = 1 To numeromaximodecajasconcert

            concert(i).polaridad = Math.PI * Val(a.Substring(i - 1, 1))
        Next


        ' Active flags use the opposite convention from mutes: only a "1" switches an element on.
        b = texto.IndexOf("estado_array", e)
        a = texto.Substring(b + 12, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If a.Substring(i - 1, 1) = "1" Then
                speaker(i).estado = True
            End If
        Next
        b = texto.IndexOf("estado_sub", e)
        a = texto.Substring(b + 10, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            If a.Substring(i - 1, 1) = "1" Then
                subbajo(i).estado = True
            End If
        Next
        b = texto.IndexOf("estado_bafles", e)
        a = texto.Substring(b + "estado_bafles".Length, numeromaximodecajasconcert)
        For i = 1 To numeromaximodecajasconcert
            If a.Substring(i - 1, 1) = "1" Then
                concert(i).estado = True
            End If
        Next


        ' The number runs from the end of the 23-character marker up to the next colon. For
        ' example, "numerodealtavoces_array12:" yields "12", and `Val` turns it into 12.
        b = texto.IndexOf("numerodealtavoces_array", e)
        fin = texto.IndexOf(":", b)
        a = texto.Substring(b + 23, fin - b - 23)
        arrayelipsis.numerodealtavoces = CInt((Val(a)))

        ' The same colon-terminated layout is used here, with a marker that is 19 characters long.
        b = texto.IndexOf("rotaciontotal_array", e)
        fin = texto.IndexOf(":", b)
        a = texto.Substring(b + 19, fin - b - 19)
        arrayelipsis.rotaciontotal = CInt((Val(a)))
        ' Per-speaker keys end in the index followed by "_". This keeps the key for speaker 1
        ' ("xspeaker1_") from being a prefix of the key for speaker 11 ("xspeaker11_").
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(i).x = CDbl(brasafen("xspeaker" & i & "_", texto))
            speaker(i).y = CDbl(brasafen("yspeaker" & i & "_", texto))
            speaker(i).rotacion = CDbl(brasafen("rotacionspeaker" & i & "_", texto))
            speaker(i).rotacionmostrable = CDbl(brasafen("rotacionspeakermostrable" & i & "_", texto))
            speaker(i).gain = CDbl(brasafen("gainspeaker" & i & "_", texto))

            speaker(i).delay = CDbl(brasafen("delayspeaker" & i & "_", texto))


            ' Every speaker receives the same master gain and delay from one shared key. The form
            ' later shows only speaker 1's copy.
            speaker(i).gain_master = CDbl(brasafen("gain_master_array", texto))
            speaker(i).delay_master = CDbl(brasafen("delay_master_array", texto))
        Next

        ' Text labels are read for every slot, whether active or not, so hidden labels keep their
        ' saved text and position.
        For i = 1 To numero_maximo_de_palabras
            palabra(i).size = CInt(brasafen("size_palabras" & i & "_", texto))
            palabra(i).ubicacion.X = CSng(brasafen("ubicacion_palabras_x" & i & "_", texto))
            palabra(i).ubicacion.Y = CSng(brasafen("ubicacion_palabras_y" & i & "_", texto))
            palabra(i).estado = CBool(brasafen("estado_palabras" & i & "_", texto))
            palabra(i).text = CStr(brasafen_string("texto_palabras" & i & "_", texto))
        Next


        For i = 1 To numeromaximodesubbajos

            subbajo(i).imagen.ubicacion.X = CSng(brasafen("ubicacionsubx" & i & "_", texto))
            subbajo(i).imagen.ubicacion.Y = CSng(brasafen("ubicacionsuby" & i & "_", texto))
            subbajo(i).imagen.rotacion = brasafen("rotacionsub" & i & "_", texto)
            subbajo(i).rotacionmostrable = CSng(brasafen("rotacionsubmostrable" & i & "_", texto))

            subbajo(i).gain = CDbl(brasafen("gainsub" & i & "_", texto))
            subbajo(i).delay = CDbl(brasafen("delaysub" & i & "_", texto))

            ' Subwoofer master values are shared the same way as the array speakers'. Each
            ' subwoofer's four group memberships come from text converted with `CBool`.
            subbajo(i).gain_master = CDbl(brasafen("gain_master_sub", texto))
            subbajo(i).delay_master = CDbl(brasafen("delay_master_sub", texto))

            grupo_check(1, i).Checked = CBool(brasafen_string("grupo1_" & i & "_", texto))
            grupo_check(2, i).Checked = CBool(brasafen_string("grupo2_" & i & "_", texto))
            grupo_check(3, i).Checked = CBool(brasafen_string("grupo3_" & i & "_", texto))
            grupo_check(4, i).Checked = CBool(brasafen_string("grupo4_" & i & "_", texto))
        Next
        For i = 1 To numeromaximodecajasconcert
            concert(i).x = CDbl(brasafen("ubicacionbaflesx" & i & "_", texto))
            concert(i).y = CDbl(brasafen("ubicacionbaflesy" & i & "_", texto))
            concert(i).rotacion = CDbl(brasafen("rotacionbafles" & i & "_", texto))
            concert(i).rotacionmostrable = CSng(brasafen("rotacionbaflesmostrable" & i & "_", texto))

            concert(i).gain = CDbl(brasafen("gainbafles" & i & "_", texto))
            concert(i).delay = CDbl(brasafen("delaybafles" & i & "_", texto))
            concert(i).gain_master = CDbl(brasafen("gain_master_bafles", texto))
            concert(i).delay_master = CDbl(brasafen("delay_master_bafles", texto))
        Next
        ' The microphone coordinates are pushed straight into their numeric controls here, unlike
        ' the other elements, which are synced after the recalculation further down.
        For i = 1 To 10
            mic(i).x = CDbl(brasafen("ubicacionmicx" & i & "_", texto))
            mic(i).y = CDbl(brasafen("ubicacionmicy" & i & "_", texto))

            mxx(i).Value = mic(i).x
            myy(i).Value = mic(i).y
        Next


        cajafrecuencia.Value = CDec(brasafen("frecuencia", texto))

        ' Only the character right after "colores" matters: a "1" marks that the colours were
        ' customised. The flag was reset to False above.
        b = texto.IndexOf("colores", e)
        a = texto.Substring(b + 7, 1)
        If a.Substring(0, 1) = "1" Then colores_cambiados = True

        ' The bandwidth is copied as raw text up to the next colon, without numeric conversion.
        b = texto.IndexOf("ancho_de_banda", 0)
        fin = texto.IndexOf(":", b)

        a = texto.Substring(b + "ancho_de_banda".Length, fin - b - "ancho_de_banda".Length)

        anchobanda.Text = a
        ' The notes run from the end of the opening marker to the first "blocdenotasfin". With
        ' empty notes, "blocdenotasblocdenotasfin" gives b = 0 and fin = 11, so the length is 11 -
        ' 0 - 11 = 0. Notes that themselves contain the closing marker would be cut short there.
        b = texto.IndexOf("blocdenotas", 0)
        fin = texto.IndexOf("blocdenotasfin")

        a = texto.Substring(b + "blocdenotas".Length, fin - b - "blocdenotas".Length)

        blocdenotas.Text = a

        ' Only the saved number of lines is read back. Slots above that count keep `estado` False
        ' from the reset.
        numerodelineas = CInt(brasafen("numero_de_lineas", texto))
        For i = 1 To numerodelineas
            linea(i).x1 = CDbl(brasafen("lineasx1_" & i & "_", texto))
            linea(i).y1 = CDbl(brasafen("lineasy1_" & i & "_", texto))
            linea(i).x2 = CDbl(brasafen("lineasx2_" & i & "_", texto))
            linea(i).y2 = CDbl(brasafen("lineasy2_" & i & "_", texto))
            linea(i).estado = CBool(brasafen("lineaestado" & i, texto))
        Next

        ' All 50 people are read regardless of count, and `numero_de_humanos` is taken separately
        ' afterwards.
        For i = 1 To 50
            humano(i).x = CDbl(brasafen("humanosx" & i & "_", texto))
            humano(i).y = CDbl(brasafen("humanosy" & i & "_", texto))
            humano(i).estado = CBool(brasafen("humanosestado" & i, texto))
        Next
        numero_de_humanos = CInt(brasafen("numero_de_humanos", texto))

        For i = 1 To 5

            piso(i).p1.x = CDbl(brasafen("ubicacionpisox1_" & i & "_", texto))
            piso(i).p1.y = CDbl(brasafen("ubicacionpisoy1_" & i & "_", texto))
            piso(i).p2.x = CDbl(brasafen("ubicacionpisox2_" & i & "_", texto))
            piso(i).p2.y = CDbl(brasafen("ubicacionpisoy2_" & i & "_", texto))
            piso(i).estado = CBool(brasafen("estadopiso" & i, texto))

        Next
        numerodesuperficies = CInt(brasafen("numerodesuperficies", texto))
        ' These recalculations run only after every position, gain, delay, floor and person has
        ' been loaded, so they work on the new project as a whole rather than on a mix of old and
        ' new values.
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

        variacion_respuesta_frecuencia()

        ' Coordinate boxes are filled only for the active speaker count. The loop that follows
        ' covers every speaker slot.
        For i = 1 To arrayelipsis.numerodealtavoces
            coordenadax(i).Text = CStr(speaker(i).x)
            coordenaday(i).Text = CStr(speaker(i).y)
        Next
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' The mute and phase images were reset to the off and normal images at the start, so
            ' only the switched-on or inverted cases need updating here.
            If speaker(i).mute = 0 Then mutes(i).Image = bodega.muteon.Image
            If speaker(i).polaridad = Math.PI Then fases(i).Image = bodega.faseinv.Image
            rotaciones(i).Value = CDec(speaker(i).rotacionmostrable)
            ganancia(i).Value = CDec(speaker(i).gain)
            delay(i).Value = CDec(speaker(i).delay)
        Next

        For i = 1 To numero_maximo_de_palabras
            check_palabra(i).Checked = palabra(i).estado
            x_palabra(i).Value = CDec(palabra(i).ubicacion.X)
            y_palabra(i).Value = CDec(palabra(i).ubicacion.Y)
            frase(i).Text = palabra(i).text
            size_palabra(i).Value = palabra(i).size
        Next


        ' The top-position controls and master gain and delay controls show speaker 1's values.
        ' This relies on speaker 1 being the reference element of the array.
        xsuperior.Value = CDec(speaker(1).x)
        ysuperior.Value = CDec(speaker(1).y)
        numerodeclusters.Value = arrayelipsis.numerodealtavoces
        rotaciontotal.Value = arrayelipsis.rotaciontotal


        gain_master.Value = CDec(speaker(1).gain_master)
        delay_master.Value = CDec(speaker(1).delay_master)


        ' A subwoofer's check box is only ever ticked here, never cleared, because all check boxes
        ' were unticked during the reset.
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).estado Then check_bajos(i).Checked = True
            coordenadax_bajos(i).Value = CDec(subbajo(i).imagen.ubicacion.X)
            coordenaday_bajos(i).Value = CDec(subbajo(i).imagen.ubicacion.Y)
            If subbajo(i).mute = 0 Then mutes_bajos(i).Image = bodega.muteon.Image
            If subbajo(i).polaridad = Math.PI Then fases_bajos(i).Image = bodega.faseinv.Image
            gains_bajos(i).Value = CDec(subbajo(i).gain)
            delay_bajos(i).Value = CDec(subbajo(i).delay)
            rotaciones_bajos(i).Value = CDec(subbajo(i).imagen.rotacion)
        Next

        gain_master_bajos.Value = CDec(subbajo(1).gain_master)
        delay_master_bajos.Value = CDec(subbajo(1).delay_master)
        For i = 1 To numeromaximodecajasconcert
            If concert(i).estado Then check_bafle(i).Checked = True
            baflex(i).Value = CDec(concert(i).x)
            bafley(i).Value = CDec(concert(i).y)
            If concert(i).mute = 0 Then mute_bafle(i).Image = bodega.muteon.Image
            If concert(i).polaridad = Math.PI Then polaridad_bafle(i).Image = bodega.faseinv.Image
            gain_bafle(i).Value = CDec(concert(i).gain)
            delay_bafle(i).Value = CDec(concert(i).delay)
            rotacion_bafle(i).Value = CDec(concert(i).rotacion)

        Next

        ' The concert-box master controls follow the same pattern and use box 1's shared values.
        gain_master_bafles.Value = CDec(concert(1).gain_master)
        delay_master_bafles.Value = CDec(concert(1).delay_master)


        controles_deshabilitados = False
        elige_tipo_de_array.Text = CStr(brasafen_string("tipo_de_array", texto))
        ' The panel height is computed only after the array type text has been set.
        Panelarray.Height = CInt(tamaño_adecuado_panelarray())


        ' Model and orientation selections are restored as plain text for every slot, after the
        ' flag has been cleared.
        For i = 1 To numeromaximodecajasconcert
            elige_modelo(i).Text = CStr(brasafen_string("modelo_bafle" & i & "_", texto))
            orientacion(i).Text = CStr(brasafen_string("orientacion_bafle" & i & "_", texto))
            modelo_cajas_concert(i).Text = CStr(brasafen_string("modelo_concert" & i & "_", texto))

        Next
        For i = 1 To numeromaximodesubbajos
            modelo_bajos(i).Text = CStr(brasafen_string("modelo_sub" & i & "_", texto))
        Next

        ' The project variables are stored first, and then the path, the saved flag and the window
        ' title are updated. The window title then shows the program version followed by the
        ' opened path.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True
        Me.Text = version & " - " & ruta
    End Sub


#End Region

End Class
