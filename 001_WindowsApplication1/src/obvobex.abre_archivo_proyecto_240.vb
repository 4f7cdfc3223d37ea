' Loads a saved project from its text contents into this form, then shows it in the controls. It
' first resets every speaker, sub, concert box, microphone, drawn line, person and floor to a
' muted, normal-phase, inactive state. It then reads tagged fields from texto: fixed-width digit
' runs after tags such as mute_array or fase_sub hold per-element flags, and colon-terminated
' fields hold counts and rotation. It also reads indexed keys through brasafen and
' brasafen_string. After the objects are filled, their derived data and the frequency response are
' recomputed, and only then are the numeric, check and image controls set from them. Finally the
' path is stored, the project is marked saved and the title shows version and path.
Partial Public Class obvobex

    Inherits System.Windows.Forms.Form

    Sub abre_archivo_proyecto_240(ByVal texto As String, ByVal ruta As String)
        ' Stays True through the reset, the parsing and the filling of the numeric and check
        ' controls. It is cleared only before the array type text and sub model texts are set, so
        ' code that tests it sees the form as busy until then.
        controles_deshabilitados = True
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim vale As String
        Dim espacio As Integer = 7
        Dim numero As String
        Dim buscabuscando As Integer
        j = 0
        ' k is never changed, so every IndexOf below searches from the start of texto and uses the
        ' first occurrence of its tag.
        k = 0
        Dim versionactual As String
        versionactual = brasafen_string("versionactualdegpa", texto)


        For i = 1 To Me.numero_maximo_de_palabras
        Next

        ' This reset is required because the parsing below only changes an element when its digit
        ' is "0" (mute) or "1" (estado). Without it, values from the previously open project would
        ' survive wherever the new file has the default digit.
        For i = 1 To Me.arrayelipsis.numeromaximodealtavoces
            Me.speaker(i).mute = 1
            Me.mutes(i).Image = bodega.muteoff.Image
            Me.speaker(i).polaridad = 0
            Me.fases(i).Image = bodega.faseok.Image
            Me.speaker(i).estado = False
        Next

        For i = 1 To Me.numeromaximodesubbajos                  ' antes de abrir cualquier proyecto es imperativo borrar todos los elementos seleccionados activos
            Me.subbajo(i).mute = 1
            Me.mutes_bajos(i).Image = bodega.muteoff.Image
            Me.check_bajos(i).Checked = False
            Me.subbajo(i).polaridad = 0
            Me.fases_bajos(i).Image = bodega.faseok.Image
            Me.subbajo(i).estado = False
            Me.grupo_check(1, i).Checked = False
            Me.grupo_check(2, i).Checked = False
            Me.grupo_check(3, i).Checked = False
            Me.grupo_check(4, i).Checked = False
        Next

        For i = 1 To Me.numeromaximodecajasconcert
            Me.concert(i).mute = 1
            Me.mute_bafle(i).Image = bodega.muteoff.Image
            Me.check_bafle(i).Checked = False
            Me.concert(i).polaridad = 0
            Me.polaridad_bafle(i).Image = bodega.faseok.Image
            Me.concert(i).estado = False
        Next

        For i = 1 To 10
            Me.mic(i).estado = False
            Me.check_mic(i).Checked = False
        Next

        ' The fixed bounds here (10 mics, 1000 lines, 50 people, 5 floors) match the loops that
        ' read these objects later.
        For i = 1 To 1000
            Me.linea(i).estado = False
        Next

        For i = 1 To 50
            Me.humano(i).estado = False
        Next

        numero_de_humanos = 0

        For i = 1 To 5
            Me.piso(i).estado = False
        Next

        numerodelineas = 0
        colores_cambiados = False

        blocdenotas.Text = ""

        j = texto.IndexOf("existe_un_array", k)             ' el proyecto debe recuperar si había array o no antes de guardarse, es un if 
        ' Takes the single character right after the 15-character tag "existe_un_array". "1" shows
        ' the array panel and hides the create panel; any other character does the reverse.
        numero = texto.Substring(j + 15, 1)
        If numero = "1" Then
            Me.arrayelipsis.estado = True
            Me.Panelcreararray.Visible = False
            Me.Panelarray.Visible = True
        Else
            Me.arrayelipsis.estado = False
            Me.Panelcreararray.Visible = True
            Me.Panelarray.Visible = False
        End If

        j = texto.IndexOf("mute_array", k)
        ' Reads one digit per possible speaker right after the 10-character tag. For example, with
        ' 8 speakers and "mute_array11011111", speaker 3 gets mute = 0 and the rest keep 1.
        numero = texto.Substring(j + 10, Me.arrayelipsis.numeromaximodealtavoces)
        For i = 1 To Me.arrayelipsis.numeromaximodealtavoces
            vale = numero.Substring(i - 1, 1)
            If vale = "0" Then
                Me.speaker(i).mute = 0
            End If
        Next

        j = texto.IndexOf("mic_estado", k)
        ' Exactly 10 digits. A "1" sets both the mic state and its checkbox here, unlike speakers,
        ' subs and boxes, whose controls are updated further down.
        numero = texto.Substring(j + 10, 10)
        For i = 1 To 10
            vale = numero.Substring(i - 1, 1)
            If vale = "1" Then
                Me.mic(i).estado = True
                Me.check_mic(i).Checked = True
            End If
        Next

        j = texto.IndexOf("mute_sub", k)
        numero = texto.Substring(j + 8, Me.numeromaximodesubbajos)
        For i = 1 To Me.numeromaximodesubbajos
            vale = numero.Substring(i - 1, 1)
            If vale = "0" Then
                Me.subbajo(i).mute = 0
            End If
        Next

        j = texto.IndexOf("mute_bafles", k)
        numero = texto.Substring(j + 11, Me.numeromaximodecajasconcert)
        For i = 1 To Me.numeromaximodecajasconcert
            vale = numero.Substring(i - 1, 1)
            If vale = "0" Then
                concert(i).mute = 0
            End If
        Next

        j = texto.IndexOf("fase_array", k)                  ' ahora se quiere que fases volteadas queden volteadas... 
        numero = texto.Substring(j + 10, Me.arrayelipsis.numeromaximodealtavoces)
        For i = 1 To Me.arrayelipsis.numeromaximodealtavoces
            vale = numero.Substring(i - 1, 1)
            ' Val of the digit times PI gives PI for "1" (inverted) and 0 for "0". Every element
            ' is overwritten, unlike mute and estado. The exact comparison with Math.PI later
            ' matches because the same expression produced the value.
            speaker(i).polaridad = Math.PI * Val(vale)
        Next

        j = texto.IndexOf("fase_sub", k)
        numero = texto.Substring(j + 8, Me.numeromaximodesubbajos)
        For i = 1 To Me.numeromaximodesubbajos
            vale = numero.Substring(i - 1, 1)
            subbajo(i).polaridad = Math.PI * Val(vale)
        Next

        j = texto.IndexOf("fase_bafles", k)
        numero = texto.Substring(j + 11, Me.numeromaximodecajasconcert)
        For i = 1 To Me.numeromaximodecajasconcert
            vale = numero.Substring(i - 1, 1)
            concert(i).polaridad = Math.PI * Val(vale)
        Next

        j = texto.IndexOf("estado_array", k)
        numero = texto.Substring(j + 12, Me.arrayelipsis.numeromaximodealtavoces)
        For i = 1 To Me.arrayelipsis.numeromaximodealtavoces
            vale = numero.Substring(i - 1, 1)
            If vale = "1" Then
                Me.speaker(i).estado = True
            End If
        Next

        j = texto.IndexOf("estado_sub", k)
        numero = texto.Substring(j + 10, Me.numeromaximodesubbajos)
        For i = 1 To Me.numeromaximodesubbajos
            vale = numero.Substring(i - 1, 1)
            If vale = "1" Then
                Me.subbajo(i).estado = True
            End If
        Next

        j = texto.IndexOf("estado_bafles", k)
        numero = texto.Substring(j + 13, Me.numeromaximodecajasconcert)
        For i = 1 To Me.numeromaximodecajasconcert
            vale = numero.Substring(i - 1, 1)
            If vale = "1" Then
                Me.concert(i).estado = True
            End If
        Next
        ' Versión 220: Recupera los controles de la barra de herramientas

        j = texto.IndexOf("numerodealtavoces_array", k)  ' aquí se encuentra el número de altavoces que hay en el array...
        buscabuscando = texto.IndexOf(":", j)
        ' The count runs from the end of the 23-character tag up to the next ":". For example,
        ' "numerodealtavoces_array12:" gives "12", and Val then CInt turn it into 12.
        vale = texto.Substring(j + 23, buscabuscando - j - 23)
        Me.arrayelipsis.numerodealtavoces = CInt(Val(vale))

        j = texto.IndexOf("rotaciontotal_array", k)       ' aquí se encuentra la rotación total
        buscabuscando = texto.IndexOf(":", j)
        ' Same pattern with the 19-character tag: "rotaciontotal_array90:" yields 90.
        vale = texto.Substring(j + 19, buscabuscando - j - 19)
        Me.arrayelipsis.rotaciontotal = CInt(Val(vale))

        'Versión 210: Recupera las palabras, los bajos y las cajas de palabras 
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Keys are prefix, index and "_", so speaker 3's x is looked up under "xspeaker3_".
            Me.speaker(i).x = brasafen("xspeaker" & i & "_", texto)
            Me.speaker(i).y = brasafen("yspeaker" & i & "_", texto)
            Me.speaker(i).rotacion = brasafen("rotacionspeaker" & i & "_", texto)
            Me.speaker(i).rotacionmostrable = brasafen("rotacionspeakermostrable" & i & "_", texto)
            Me.speaker(i).gain = brasafen("gainspeaker" & i & "_", texto)
            Me.speaker(i).delay = brasafen("delayspeaker" & i & "_", texto)
            ' The master gain and delay come from one shared key, so every speaker gets the same
            ' value. The master controls later show speaker(1)'s copy.
            Me.speaker(i).gain_master = brasafen("gain_master_array", texto)
            Me.speaker(i).delay_master = brasafen("delay_master_array", texto)
        Next

        For i = 1 To Me.numero_maximo_de_palabras
            Me.palabra(i).size = brasafen("size_palabras" & i & "_", texto)
            Me.palabra(i).ubicacion.X = brasafen("ubicacion_palabras_x" & i & "_", texto)
            Me.palabra(i).ubicacion.Y = brasafen("ubicacion_palabras_y" & i & "_", texto)
            Me.palabra(i).estado = brasafen("estado_palabras" & i & "_", texto)
            Me.palabra(i).text = brasafen_string("texto_palabras" & i & "_", texto)
        Next

        For i = 1 To Me.numeromaximodesubbajos
            Me.subbajo(i).imagen.ubicacion.X = brasafen("ubicacionsubx" & i & "_", texto)
            Me.subbajo(i).imagen.ubicacion.Y = brasafen("ubicacionsuby" & i & "_", texto)
            Me.subbajo(i).imagen.rotacion = brasafen("rotacionsub" & i & "_", texto)
            Me.subbajo(i).rotacionmostrable = brasafen("rotacionsubmostrable" & i & "_", texto)
            Me.subbajo(i).gain = brasafen("gainsub" & i & "_", texto)
            Me.subbajo(i).delay = brasafen("delaysub" & i & "_", texto)
            Me.subbajo(i).gain_master = brasafen("gain_master_sub", texto)
            Me.subbajo(i).delay_master = brasafen("delay_master_sub", texto)
            ' Checked receives the string from brasafen_string, which Visual Basic converts to
            ' Boolean at run time, e.g. "True" or "False".
            Me.grupo_check(1, i).Checked = brasafen_string("grupo1_" & i & "_", texto)
            Me.grupo_check(2, i).Checked = brasafen_string("grupo2_" & i & "_", texto)
            Me.grupo_check(3, i).Checked = brasafen_string("grupo3_" & i & "_", texto)
            Me.grupo_check(4, i).Checked = brasafen_string("grupo4_" & i & "_", texto)
        Next

        For i = 1 To Me.numeromaximodecajasconcert
            Me.concert(i).x = brasafen("ubicacionbaflesx" & i & "_", texto)
            Me.concert(i).y = brasafen("ubicacionbaflesy" & i & "_", texto)
            Me.concert(i).rotacion = brasafen("rotacionbafles" & i & "_", texto)
            Me.concert(i).rotacionmostrable = brasafen("rotacionbaflesmostrable" & i & "_", texto)
            Me.concert(i).gain = brasafen("gainbafles" & i & "_", texto)
            Me.concert(i).delay = brasafen("delaybafles" & i & "_", texto)
            Me.concert(i).gain_master = brasafen("gain_master_bafles", texto)
            Me.concert(i).delay_master = brasafen("delay_master_bafles", texto)
        Next

        For i = 1 To 10
            Me.mic(i).x = brasafen("ubicacionmicx" & i & "_", texto)
            Me.mic(i).y = brasafen("ubicacionmicy" & i & "_", texto)
            mxx(i).Value = Me.mic(i).x
            myy(i).Value = Me.mic(i).y
        Next

        cajafrecuencia.Value = brasafen("frecuencia", texto)

        j = texto.IndexOf("colores", k)                   ' Los colores
        ' Only a "1" right after "colores" sets the flag. It was reset to False before parsing, so
        ' any other character leaves it False.
        numero = texto.Substring(j + 7, 1)
        vale = numero.Substring(0, 1)
        If vale = "1" Then
            Me.colores_cambiados = True
        End If

        j = texto.IndexOf("ancho_de_banda", 0)
        buscabuscando = texto.IndexOf(":", j)
        ' Text between the tag and the next ":" goes straight into the box, e.g.
        ' "ancho_de_banda20:" shows "20".
        vale = texto.Substring(j + "ancho_de_banda".Length, buscabuscando - j - "ancho_de_banda".Length)
        anchobanda.Text = vale

        j = texto.IndexOf("blocdenotas", 0)
        buscabuscando = texto.IndexOf("blocdenotasfin")
        ' The notes are everything between the end of the "blocdenotas" tag and the start of
        ' "blocdenotasfin", line breaks included.
        vale = texto.Substring(j + "blocdenotas".Length, buscabuscando - j - "blocdenotas".Length)
        blocdenotas.Text = vale

        ' The stored count bounds the loop. Lines above it keep the False state set during the
        ' reset.
        numerodelineas = brasafen("numero_de_lineas", texto)  ' recupera el número de líneas que son
        For i = 1 To numerodelineas
            Me.linea(i).x1 = brasafen("lineasx1_" & i & "_", texto)
            Me.linea(i).y1 = brasafen("lineasy1_" & i & "_", texto)
            Me.linea(i).x2 = brasafen("lineasx2_" & i & "_", texto)
            Me.linea(i).y2 = brasafen("lineasy2_" & i & "_", texto)
            Me.linea(i).estado = brasafen("lineaestado" & i, texto)
            Me.linea(i).actualizar_valores()        ' crítico para que no salga del tamaño equivocado...
        Next

        ' All 50 people are read whatever numero_de_humanos holds; that count is read separately
        ' afterwards.
        For i = 1 To 50
            Me.humano(i).x = brasafen("humanosx" & i & "_", texto)
            Me.humano(i).y = brasafen("humanosy" & i & "_", texto)
            Me.humano(i).estado = brasafen("humanosestado" & i, texto)
        Next

        numero_de_humanos = brasafen("numero_de_humanos", texto)

        For i = 1 To 5
            Me.piso(i).p1.x = brasafen("ubicacionpisox1_" & i & "_", texto)
            Me.piso(i).p1.y = brasafen("ubicacionpisoy1_" & i & "_", texto)
            Me.piso(i).p2.x = brasafen("ubicacionpisox2_" & i & "_", texto)
            Me.piso(i).p2.y = brasafen("ubicacionpisoy2_" & i & "_", texto)
            Me.piso(i).estado = brasafen("estadopiso" & i, texto)
        Next
        ' The surface count is read after all five floors so that the update on the next line sees
        ' both.
        numerodesuperficies = brasafen("numerodesuperficies", texto)
        piso(1).actualizar_valores()            ' Importantísimo para que el proyecto recupere los nombres de todas las superficies
        Me.maneja_valores_versus_colores_tabla_nps()

        ' actualiza los puntos en la tabla measured
        For i = 1 To 50
            ' Runs only after every person's coordinates and state are loaded, so the points are
            ' built from the new project.
            humano(i).configura_puntos()
        Next

        For i = 1 To Me.arrayelipsis.numeromaximodealtavoces
            ' Each element recomputes from its newly loaded position, rotation, gain, delay and
            ' polarity. The frequency response recalculation after these loops depends on that.
            Me.speaker(i).actualizarp()
        Next

        For i = 1 To Me.numeromaximodesubbajos
            Me.subbajo(i).actualizarp()
        Next

        For i = 1 To Me.numeromaximodecajasconcert
            Me.concert(i).actualizarp()
        Next

        Me.variacion_respuesta_frecuencia()

        ' recupera ubicaciones del array
        For i = 1 To Me.arrayelipsis.numerodealtavoces
            ' Only the first numerodealtavoces speakers, the count read above, get their
            ' coordinate boxes filled.
            coordenadax(i).Text = speaker(i).x
            coordenaday(i).Text = speaker(i).y
        Next

        ' muestra botones array

        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Images were reset to muteoff and faseok, so they are only switched here for elements
            ' whose loaded state differs from those defaults.
            If speaker(i).mute = 0 Then
                mutes(i).Image = bodega.muteon.Image
            End If

            If speaker(i).polaridad = Math.PI Then
                fases(i).Image = bodega.faseinv.Image
            End If

            rotaciones(i).Value = speaker(i).rotacionmostrable
            ganancia(i).Value = speaker(i).gain
            delay(i).Value = speaker(i).delay

        Next

        For i = 1 To numero_maximo_de_palabras
            check_palabra(i).Checked = palabra(i).estado
            x_palabra(i).Value = palabra(i).ubicacion.X
            y_palabra(i).Value = palabra(i).ubicacion.Y
            frase(i).Text = palabra(i).text
            size_palabra(i).Value = palabra(i).size
        Next

        ' The array-wide controls take their values from speaker(1), including the shared master
        ' gain and delay.
        xsuperior.Value = speaker(1).x
        ysuperior.Value = speaker(1).y
        numerodeclusters.Value = arrayelipsis.numerodealtavoces
        rotaciontotal.Value = arrayelipsis.rotaciontotal
        gain_master.Value = speaker(1).gain_master
        delay_master.Value = speaker(1).delay_master

        For i = 1 To numeromaximodesubbajos
            If Me.subbajo(i).estado Then
                check_bajos(i).Checked = True
            End If

            coordenadax_bajos(i).Value = Me.subbajo(i).imagen.ubicacion.X
            coordenaday_bajos(i).Value = Me.subbajo(i).imagen.ubicacion.Y

            If Me.subbajo(i).mute = 0 Then
                Me.mutes_bajos(i).Image = bodega.muteon.Image
            End If

            If Me.subbajo(i).polaridad = Math.PI Then
                fases_bajos(i).Image = bodega.faseinv.Image
            End If

            gains_bajos(i).Value = subbajo(i).gain
            delay_bajos(i).Value = subbajo(i).delay
            ' Subs show imagen.rotacion here, whereas speakers show rotacionmostrable.
            rotaciones_bajos(i).Value = subbajo(i).imagen.rotacion
        Next

        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master

        For i = 1 To numeromaximodecajasconcert
            If Me.concert(i).estado Then
                check_bafle(i).Checked = True
            End If

            baflex(i).Value = Me.concert(i).x
            bafley(i).Value = Me.concert(i).y

            If Me.concert(i).mute = 0 Then
                Me.mute_bafle(i).Image = bodega.muteon.Image
            End If
            If Me.concert(i).polaridad = Math.PI Then
                Me.polaridad_bafle(i).Image = bodega.faseinv.Image
            End If

            gain_bafle(i).Value = Me.concert(i).gain
            delay_bafle(i).Value = Me.concert(i).delay
            ' Boxes show rotacion here, not the rotacionmostrable that was also loaded for them.
            rotacion_bafle(i).Value = Me.concert(i).rotacion

        Next
        gain_master_bafles.Value = concert(1).gain_master
        delay_master_bafles.Value = concert(1).delay_master

        controles_deshabilitados = False

        elige_tipo_de_array.Text = brasafen_string("tipo_de_array", texto)
        ' The panel height is recomputed after the array type text is set.
        Panelarray.Height = tamaño_adecuado_panelarray()

        For i = 1 To numeromaximodesubbajos
            modelo_bajos(i).Text = brasafen_string("modelo_sub" & i & "_", texto)
        Next

        ' Called only after every object and control holds the loaded values. The path and the
        ' saved flag are set after it, and the title then shows version and path.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True
        Me.Text = version & " - " & ruta
    End Sub

End Class
