' Loads a whole project from its saved text into the form's model arrays and controls. It first
' resets every speaker, subwoofer, concert box, mic, line, human and floor to a default state. It
' then reads the text in two ways. Mute, phase and on/off flags are read as fixed-width runs of
' digits that sit right after a tag name. Other values are read through brasafen and
' brasafen_string, using keys built from a tag and an index. Derived geometry is recomputed next
' and the values are copied into the UI controls, with controles_deshabilitados set while most
' controls change. Finally the path is recorded as the saved project and shown in the window
' title.
Partial Public Class obvobex
    Inherits Form

    Sub abre_archivo_proyecto_249(ByVal texto As String, ByVal ruta As String)
        ' Stays True while the model and most controls are written, and is cleared only after the
        ' reflection-chamber controls are set, so the array type and model texts are assigned with
        ' the flag already False.
        controles_deshabilitados = True
        Dim a As Integer
        Dim b As Integer, c As Integer
        Dim d As String
        Dim x As Integer
        Dim anchobar As Integer = 7


        ' b holds the position of each tag found in the text, and x stays 0, so every tag search
        ' below starts at the beginning of the text.
        b = 0
        x = 0

        Dim v As String = brasafen_string("versionactualdegpa", texto)
        For a = 1 To numero_maximo_de_palabras
        Next
        ' The defaults here are mute 1 with the unmuted image, polarity 0 with the normal phase
        ' image, and inactive. The loops below only ever set mute to 0, set estado to True or
        ' switch to the muteon and faseinv images, so entries the file does not change keep these
        ' values.
        For a = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(a).mute = 1
            mutes(a).Image = bodega.muteoff.Image
            speaker(a).polaridad = 0
            fases(a).Image = bodega.faseok.Image
            speaker(a).estado = False
        Next
        ' Same reset for subwoofers. The four group checkboxes per sub are cleared here and are
        ' overwritten later from the file.
        For a = 1 To numeromaximodesubbajos
            subbajo(a).mute = 1
            mutes_bajos(a).Image = bodega.muteoff.Image
            check_bajos(a).Checked = False
            subbajo(a).polaridad = 0
            fases_bajos(a).Image = bodega.faseok.Image
            subbajo(a).estado = False
            grupo_check(1, a).Checked = False
            grupo_check(2, a).Checked = False
            grupo_check(3, a).Checked = False
            grupo_check(4, a).Checked = False

        Next

        For a = 1 To numeromaximodecajasconcert
            concert(a).mute = 1
            mute_bafle(a).Image = bodega.muteoff.Image
            check_bafle(a).Checked = False
            concert(a).polaridad = 0
            polaridad_bafle(a).Image = bodega.faseok.Image
            concert(a).estado = False
        Next


        ' Mics, lines, humans and floors use fixed counts of 10, 1000, 50 and 5 rather than named
        ' maximums.
        For a = 1 To 10
            mic(a).estado = False
            check_mic(a).Checked = False
        Next

        For a = 1 To 1000
            linea(a).estado = False
        Next

        For a = 1 To 50
            humano(a).estado = False
        Next
        numero_de_humanos = 0
        For a = 1 To 5
            piso(a).estado = False
        Next
        numerodelineas = 0
        colores_cambiados = False

        blocdenotas.Text = ""
        'lee si hay array
        b = texto.IndexOf("existe_un_array", x)
        d = texto.Substring(b + 15, 1)
        If d = "1" Then
            arrayelipsis.estado = True
            Panelcreararray.Visible = False
            Panelarray.Visible = True
        Else
            arrayelipsis.estado = False
            Panelcreararray.Visible = True
            Panelarray.Visible = False
        End If

        ' Ten characters for "mute_array", then one digit per speaker slot. With 4 slots,
        ' "mute_array0110" sets mute to 0 for speakers 1 and 4, and the other two keep the reset
        ' value 1.
        b = texto.IndexOf("mute_array", x)
        d = texto.Substring(b + 10, arrayelipsis.numeromaximodealtavoces)
        For a = 1 To arrayelipsis.numeromaximodealtavoces
            If d.Substring(a - 1, 1) = "0" Then
                speaker(a).mute = 0
            End If
        Next

        ' Exactly 10 digits follow the 10-character tag. A "1" turns a mic on and ticks its
        ' checkbox, and any other character leaves the mic off.
        b = texto.IndexOf("mic_estado", x)
        d = texto.Substring(b + 10, 10)
        For a = 1 To 10
            If d.Substring(a - 1, 1) = "1" Then
                mic(a).estado = True
                check_mic(a).Checked = True
            End If
        Next
        ' Same digit scheme for subwoofers: 8 characters for the tag, then numeromaximodesubbajos
        ' digits.
        b = texto.IndexOf("mute_sub", x)
        d = texto.Substring(b + 8, numeromaximodesubbajos)
        For a = 1 To numeromaximodesubbajos
            If d.Substring(a - 1, 1) = "0" Then
                subbajo(a).mute = 0
            End If
        Next
        ' The offset is computed from the tag's own length, so it stays correct if the tag text
        ' changes.
        b = texto.IndexOf("mute_bafles", x)
        d = texto.Substring(b + "mute_bafles".Length, numeromaximodecajasconcert)
        For a = 1 To numeromaximodecajasconcert
            If d.Substring(a - 1, 1) = "0" Then
                concert(a).mute = 0
            End If
        Next


        ' Each digit is multiplied by pi, so "0" gives polarity 0 and "1" gives pi. Later the
        ' inverted-phase image is shown only when polarity equals Math.PI exactly, so a digit of 2
        ' would give 2*pi and keep the normal image.
        b = texto.IndexOf("fase_array", x)
        d = texto.Substring(b + 10, arrayelipsis.numeromaximodealtavoces)
        For a = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(a).polaridad = Math.PI * Val(d.Substring(a - 1, 1))
        Next

        b = texto.IndexOf("fase_sub", x)
        d = texto.Substring(b + 8, numeromaximodesubbajos)
        For a = 1 To numeromaximodesubbajos
            subbajo(a).polaridad = Math.PI * Val(d.Substring(a - 1, 1))
        Next
        b = texto.IndexOf("fase_bafles", x)
        d = texto.Substring(b + "fase_bafles".Length, numeromaximodecajasconcert)
        For a = 1 To numeromaximodecajasconcert
            concert(a).polaridad = Math.PI * Val(d.Substring(a - 1, 1))
        Next


        ' A "1" marks the speaker as active. Other characters leave the False set by the reset.
        b = texto.IndexOf("estado_array", x)
        d = texto.Substring(b + 12, arrayelipsis.numeromaximodealtavoces)
        For a = 1 To arrayelipsis.numeromaximodealtavoces
            If d.Substring(a - 1, 1) = "1" Then
                speaker(a).estado = True
            End If
        Next

        b = texto.IndexOf("estado_sub", x)
        d = texto.Substring(b + 10, numeromaximodesubbajos)
        For a = 1 To numeromaximodesubbajos
            If d.Substring(a - 1, 1) = "1" Then
                subbajo(a).estado = True
            End If
        Next
        b = texto.IndexOf("estado_bafles", x)
        d = texto.Substring(b + "estado_bafles".Length, numeromaximodecajasconcert)
        For a = 1 To numeromaximodecajasconcert
            If d.Substring(a - 1, 1) = "1" Then
                concert(a).estado = True
            End If
        Next


        ' The count runs from the end of the 23-character tag up to the next ':'. For example,
        ' "numerodealtavoces_array12:" gives d = "12", and Val turns that into 12.
        b = texto.IndexOf("numerodealtavoces_array", x)
        c = texto.IndexOf(":", b)
        d = texto.Substring(b + 23, c - b - 23)
        arrayelipsis.numerodealtavoces = Val(d)
        ' Same scheme for the 19-character rotation tag. Val yields 0 if the text does not start
        ' with a number.
        b = texto.IndexOf("rotaciontotal_array", x)
        c = texto.IndexOf(":", b)
        d = texto.Substring(b + 19, c - b - 19)
        arrayelipsis.rotaciontotal = Val(d)


        ' Per-speaker keys are the tag, the index and "_", such as "xspeaker3_". The trailing
        ' underscore keeps the key for index 1 from being a prefix of the key for index 10. The
        ' master gain and delay use a single key and are copied into every speaker.
        For a = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(a).x = brasafen("xspeaker" & a & "_", texto)
            speaker(a).y = brasafen("yspeaker" & a & "_", texto)
            speaker(a).rotacion = brasafen("rotacionspeaker" & a & "_", texto)
            speaker(a).rotacionmostrable = brasafen("rotacionspeakermostrable" & a & "_", texto)
            speaker(a).gain = brasafen("gainspeaker" & a & "_", texto)
            speaker(a).delay = brasafen("delayspeaker" & a & "_", texto)
            speaker(a).gain_master = brasafen("gain_master_array", texto)
            speaker(a).delay_master = brasafen("delay_master_array", texto)
        Next

        ' Text keys are read with brasafen_string, and the numeric fields are read with brasafen.
        For a = 1 To numero_maximo_de_palabras
            palabra(a).size = brasafen("size_palabras" & a & "_", texto)
            palabra(a).ubicacion.X = brasafen("ubicacion_palabras_x" & a & "_", texto)
            palabra(a).ubicacion.Y = brasafen("ubicacion_palabras_y" & a & "_", texto)
            palabra(a).estado = brasafen("estado_palabras" & a & "_", texto)
            palabra(a).text = brasafen_string("texto_palabras" & a & "_", texto)
        Next

        ' Subwoofer positions and rotation live on the nested imagen object. The group checkboxes
        ' take a string through VB's implicit String-to-Boolean conversion, so the stored text
        ' must be "True", "False" or a number.
        For a = 1 To numeromaximodesubbajos
            subbajo(a).imagen.ubicacion.X = brasafen("ubicacionsubx" & a & "_", texto)
            subbajo(a).imagen.ubicacion.Y = brasafen("ubicacionsuby" & a & "_", texto)
            subbajo(a).imagen.rotacion = brasafen("rotacionsub" & a & "_", texto)
            subbajo(a).rotacionmostrable = brasafen("rotacionsubmostrable" & a & "_", texto)
            subbajo(a).gain = brasafen("gainsub" & a & "_", texto)
            subbajo(a).delay = brasafen("delaysub" & a & "_", texto)
            subbajo(a).gain_master = brasafen("gain_master_sub", texto)
            subbajo(a).delay_master = brasafen("delay_master_sub", texto)
            grupo_check(1, a).Checked = brasafen_string("grupo1_" & a & "_", texto)
            grupo_check(2, a).Checked = brasafen_string("grupo2_" & a & "_", texto)
            grupo_check(3, a).Checked = brasafen_string("grupo3_" & a & "_", texto)
            grupo_check(4, a).Checked = brasafen_string("grupo4_" & a & "_", texto)
        Next
        For a = 1 To numeromaximodecajasconcert
            concert(a).x = brasafen("ubicacionbaflesx" & a & "_", texto)
            concert(a).y = brasafen("ubicacionbaflesy" & a & "_", texto)
            concert(a).rotacion = brasafen("rotacionbafles" & a & "_", texto)
            concert(a).rotacionmostrable = brasafen("rotacionbaflesmostrable" & a & "_", texto)
            concert(a).gain = brasafen("gainbafles" & a & "_", texto)
            concert(a).delay = brasafen("delaybafles" & a & "_", texto)
            concert(a).gain_master = brasafen("gain_master_bafles", texto)
            concert(a).delay_master = brasafen("delay_master_bafles", texto)
        Next


        ' Mic positions are also copied straight into the mxx and myy numeric controls.
        For a = 1 To 10
            mic(a).x = brasafen("ubicacionmicx" & a & "_", texto)
            mic(a).y = brasafen("ubicacionmicy" & a & "_", texto)
            mxx(a).Value = mic(a).x
            myy(a).Value = mic(a).y
        Next
        cajafrecuencia.Value = brasafen("frecuencia", texto)



        ' One flag digit follows the 7-character "colores" tag, and "1" marks the colours as
        ' changed.
        b = texto.IndexOf("colores", x)
        d = texto.Substring(b + 7, 1)
        If d.Substring(0, 1) = "1" Then

            colores_cambiados = True
        End If


        ' The bandwidth is kept as raw text up to the next ':' and is not parsed into a number.
        b = texto.IndexOf("ancho_de_banda", 0)
        c = texto.IndexOf(":", b)
        d = texto.Substring(b + "ancho_de_banda".Length, c - b - "ancho_de_banda".Length)
        anchobanda.Text = d

        ' The notes run from the start tag to "blocdenotasfin". Using an end marker instead of ':'
        ' lets the notes contain colons and line breaks.
        b = texto.IndexOf("blocdenotas", 0)
        c = texto.IndexOf("blocdenotasfin")
        d = texto.Substring(b + "blocdenotas".Length, c - b - "blocdenotas".Length)
        blocdenotas.Text = d


        ' Only the first numerodelineas lines are read. The rest keep estado False from the reset.
        ' actualizar_valores runs after all four endpoints are set, so it works on the loaded
        ' coordinates.
        numerodelineas = brasafen("numero_de_lineas", texto)
        For a = 1 To numerodelineas
            linea(a).x1 = brasafen("lineasx1_" & a & "_", texto)
            linea(a).y1 = brasafen("lineasy1_" & a & "_", texto)
            linea(a).x2 = brasafen("lineasx2_" & a & "_", texto)
            linea(a).y2 = brasafen("lineasy2_" & a & "_", texto)
            linea(a).estado = brasafen("lineaestado" & a, texto)
            linea(a).actualizar_valores()
        Next
        ' Every circle slot is read, not just a counted subset. The estado key has no trailing
        ' underscore, unlike the coordinate keys.
        For a = 1 To numero_maximo_de_circulos
            circulo(a).ubicacion.X = brasafen("circulos_x" & a & "_", texto)
            circulo(a).ubicacion.Y = brasafen("circulos_y" & a & "_", texto)
            circulo(a).estado = brasafen("circulos_estado" & a, texto)
            circulo(a).radio = brasafen("circulos_radio" & a & "_", texto)
            circulo(a).actualizar_puntos()
        Next
        ' This loop runs after the model loop above, so the controls show the values just loaded.
        For a = 1 To numero_maximo_de_circulos
            estado_circulo(a).Checked = circulo(a).estado
            ubicacion_circulo_x(a).Value = circulo(a).ubicacion.X
            ubicacion_circulo_y(a).Value = circulo(a).ubicacion.Y
            radio_circulo(a).Value = circulo(a).radio
        Next

        ' All 50 human slots are read. The separate count is read afterwards.
        For a = 1 To 50
            humano(a).x = brasafen("humanosx" & a & "_", texto)
            humano(a).y = brasafen("humanosy" & a & "_", texto)
            humano(a).estado = brasafen("humanosestado" & a, texto)
        Next
        numero_de_humanos = brasafen("numero_de_humanos", texto)

        ' Each floor is defined by two corner points plus an on/off flag.
        For a = 1 To 5
            piso(a).p1.x = brasafen("ubicacionpisox1_" & a & "_", texto)
            piso(a).p1.y = brasafen("ubicacionpisoy1_" & a & "_", texto)
            piso(a).p2.x = brasafen("ubicacionpisox2_" & a & "_", texto)
            piso(a).p2.y = brasafen("ubicacionpisoy2_" & a & "_", texto)
            piso(a).estado = brasafen("estadopiso" & a, texto)
        Next

        numerodesuperficies = brasafen("numerodesuperficies", texto)

        ' The reflection chamber's side flags, display options and two corner points all come from
        ' single, unindexed keys.
        camara_de_reflexiones.estado = brasafen("camara_de_reflexiones_estado", texto)
        camara_de_reflexiones.estado_izquierdo = brasafen("camara_de_reflexiones_estado_izquierdo", texto)
        camara_de_reflexiones.estado_derecho = brasafen("camara_de_reflexiones_estado_derecho", texto)
        camara_de_reflexiones.estado_arriba = brasafen("camara_de_reflexiones_estado_arriba", texto)
        camara_de_reflexiones.estado_abajo = brasafen("camara_de_reflexiones_estado_abajo", texto)
        camara_de_reflexiones.mostrar_fuentes_imaginarias = brasafen("camara_de_reflexiones_mostrar_fuentes_imaginarias", texto)
        camara_de_reflexiones.mostrar_lineas_de_fuentes_imaginarias = brasafen("camara_de_reflexiones_mostrar_lineas_de_fuentes_imaginarias", texto)
        camara_de_reflexiones.p1.X = brasafen("camara_de_reflexiones_p1_x", texto)
        camara_de_reflexiones.p1.Y = brasafen("camara_de_reflexiones_p1_y", texto)
        camara_de_reflexiones.p2.X = brasafen("camara_de_reflexiones_p2_x", texto)
        camara_de_reflexiones.p2.Y = brasafen("camara_de_reflexiones_p2_y", texto)

        ' Derived data is rebuilt only now, after every raw value has been loaded. Only floor 1
        ' gets actualizar_valores.
        piso(1).actualizar_valores()
        maneja_valores_versus_colores_tabla_nps()
        For a = 1 To 50
            humano(a).configura_puntos()
        Next
        For a = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(a).actualizarp()
        Next
        For a = 1 To numeromaximodesubbajos
            subbajo(a).actualizarp()
        Next
        For a = 1 To numeromaximodecajasconcert
            concert(a).actualizarp()
        Next


        ' Runs after each speaker, sub and concert box has had actualizarp called.
        variacion_respuesta_frecuencia()

        ' Coordinate boxes are filled only for the active speaker count, not for every slot.
        For a = 1 To arrayelipsis.numerodealtavoces
            coordenadax(a).Text = speaker(a).x
            coordenaday(a).Text = speaker(a).y
        Next


        ' Images change only toward muteon and faseinv, because the reset already set the other
        ' states.
        For a = 1 To arrayelipsis.numeromaximodealtavoces

            If speaker(a).mute = 0 Then
                mutes(a).Image = bodega.muteon.Image
            End If
            If speaker(a).polaridad = Math.PI Then
                fases(a).Image = bodega.faseinv.Image
            End If
            rotaciones(a).Value = speaker(a).rotacionmostrable
            ganancia(a).Value = speaker(a).gain
            delay(a).Value = speaker(a).delay

        Next
        For a = 1 To numero_maximo_de_palabras
            check_palabra(a).Checked = palabra(a).estado
            x_palabra(a).Value = palabra(a).ubicacion.X
            y_palabra(a).Value = palabra(a).ubicacion.Y
            frase(a).Text = palabra(a).text
            size_palabra(a).Value = palabra(a).size
        Next


        ' The array-wide controls take speaker 1's values. This works because the master gain and
        ' delay were copied identically into every speaker.
        xsuperior.Value = speaker(1).x
        ysuperior.Value = speaker(1).y
        numerodeclusters.Value = arrayelipsis.numerodealtavoces
        rotaciontotal.Value = arrayelipsis.rotaciontotal
        gain_master.Value = speaker(1).gain_master
        delay_master.Value = speaker(1).delay_master

        ' The checkbox is only ever ticked here, because the reset already cleared every sub
        ' checkbox.
        For a = 1 To numeromaximodesubbajos


            If subbajo(a).estado Then
                check_bajos(a).Checked = True
            End If

            coordenadax_bajos(a).Value = subbajo(a).imagen.ubicacion.X
            coordenaday_bajos(a).Value = subbajo(a).imagen.ubicacion.Y


            If subbajo(a).mute = 0 Then
                mutes_bajos(a).Image = bodega.muteon.Image
            End If
            If subbajo(a).polaridad = Math.PI Then
                fases_bajos(a).Image = bodega.faseinv.Image
            End If

            gains_bajos(a).Value = subbajo(a).gain
            delay_bajos(a).Value = subbajo(a).delay
            rotaciones_bajos(a).Value = subbajo(a).imagen.rotacion
        Next
        ' Sub 1 stands for all subs, since every sub received the same master values.
        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master

        ' Same pattern for concert boxes: tick if active, copy position, switch images, then set
        ' gain, delay and rotation.
        For a = 1 To numeromaximodecajasconcert
            If concert(a).estado Then
                check_bafle(a).Checked = True
            End If
            baflex(a).Value = concert(a).x
            bafley(a).Value = concert(a).y
            If concert(a).mute = 0 Then
                mute_bafle(a).Image = bodega.muteon.Image
            End If
            If concert(a).polaridad = Math.PI Then
                polaridad_bafle(a).Image = bodega.faseinv.Image
            End If
            gain_bafle(a).Value = concert(a).gain
            delay_bafle(a).Value = concert(a).delay
            rotacion_bafle(a).Value = concert(a).rotacion
        Next
        gain_master_bafles.Value = concert(1).gain_master
        delay_master_bafles.Value = concert(1).delay_master


        ' Copies the reflection-chamber flags and corner points into their controls.
        CheckBox3.Checked = camara_de_reflexiones.estado
        CheckBox4.Checked = camara_de_reflexiones.estado_izquierdo
        CheckBox5.Checked = camara_de_reflexiones.estado_derecho
        CheckBox6.Checked = camara_de_reflexiones.estado_arriba
        CheckBox7.Checked = camara_de_reflexiones.estado_abajo
        NumericUpDown20.Value = camara_de_reflexiones.p1.X
        NumericUpDown30.Value = camara_de_reflexiones.p1.Y
        NumericUpDown31.Value = camara_de_reflexiones.p2.X
        NumericUpDown32.Value = camara_de_reflexiones.p2.Y


        controles_deshabilitados = False

        ' The array type and the model names for each box and sub are set after the flag is
        ' cleared.
        elige_tipo_de_array.Text = brasafen_string("tipo_de_array", texto)

        For a = 1 To numeromaximodecajasconcert
            modelo_cajas_concert(a).Text = brasafen_string("modelo_concert" & a & "_", texto)
        Next
        For a = 1 To numeromaximodesubbajos
            modelo_bajos(a).Text = brasafen_string("modelo_sub" & a & "_", texto)

        Next

        ' Once everything is loaded, the path is stored as the saved location, the project is
        ' marked as saved and the title becomes the version followed by the path.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True
        Me.Text = version & " - " & ruta
    End Sub

End Class
