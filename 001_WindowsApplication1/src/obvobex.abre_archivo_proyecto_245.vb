' Loads a saved project, given as one text blob plus its file path, into the form's object arrays
' and on-screen controls. It first resets every speaker, sub, concert box, mic, line, human and
' floor to a default state (mute field 1, polarity 0, inactive). It then reads three kinds of
' stored data: fixed-width digit strings right after a marker word, colon-terminated values after
' a marker, and keyed values fetched through brasafen and brasafen_string. Once the model arrays
' are filled, it calls each object's update routine and then copies the model values back into the
' controls. Last, it clears controles_deshabilitados, fills the combo texts, records the path,
' marks the project as saved and sets the window title.
Option Strict Off
Option Explicit On
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Public Sub abre_archivo_proyecto_245(ByVal texto As String, ByVal ruta As String)

        ' The flag stays True while the model and most controls are written and is cleared only at
        ' the end, before the combo texts are set. If any parse step throws, the method exits with
        ' the flag still True.
        controles_deshabilitados = True

        Dim k As Integer

        Dim loc As Integer

        Dim subtext As String
        Dim por As Integer

        Dim end_ As Integer
        Dim startPoint As Integer

        Dim version_del_archivo As String

        por = 7

        loc = 0
        startPoint = 0

        version_del_archivo = brasafen_string("versionactualdegpa", texto)

        For k = 1 To numero_maximo_de_palabras
        Next k

        ' Reset pass: the later parse loops only switch a slot away from its default on a specific
        ' digit, so every slot must start muted (mute = 1), with normal polarity and inactive.
        ' Otherwise values from a previously open project would survive.
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(k).mute = 1
            mutes(k).Image = My.Forms.bodega.muteoff.Image
            speaker(k).polaridad = 0
            fases(k).Image = My.Forms.bodega.faseok.Image
            speaker(k).estado = False
        Next k
        For k = 1 To numeromaximodesubbajos
            subbajo(k).mute = 1
            mutes_bajos(k).Image = My.Forms.bodega.muteoff.Image
            check_bajos(k).Checked = False
            subbajo(k).polaridad = 0
            fases_bajos(k).Image = My.Forms.bodega.faseok.Image
            subbajo(k).estado = False
            grupo_check(1, k).Checked = False
            grupo_check(2, k).Checked = False
            grupo_check(3, k).Checked = False
            grupo_check(4, k).Checked = False
        Next k
        For k = 1 To numeromaximodecajasconcert
            concert(k).mute = 1
            mute_bafle(k).Image = My.Forms.bodega.muteoff.Image
            check_bafle(k).Checked = False
            concert(k).polaridad = 0
            polaridad_bafle(k).Image = My.Forms.bodega.faseok.Image
            concert(k).estado = False
        Next k

        For k = 1 To 10
            mic(k).estado = False
            check_mic(k).Checked = False
        Next

        ' All 1000 line slots are cleared, but only slots 1 to numerodelineas are reloaded further
        ' down.
        For k = 1 To 1000
            linea(k).estado = False

        Next

        'END OF CLEAN

        For k = 1 To 50
            humano(k).estado = False
        Next

        numero_de_humanos = 0

        For k = 1 To 5
            piso(k).estado = False
        Next

        numerodelineas = 0
        colores_cambiados = False


        blocdenotas.Text = "" 'Bloc de notas

        ' The character right after the marker is a flag: "1" shows the array panel and hides the
        ' create-array panel; any other character does the reverse.
        loc = texto.IndexOf("existe_un_array", startPoint)
        subtext = texto.Substring(loc + "existe_un_array".Length, 1)
        If subtext = "1" Then
            arrayelipsis.estado = True
            Panelcreararray.Visible = False
            Panelarray.Visible = True
        Else
            arrayelipsis.estado = False
            Panelcreararray.Visible = True
            Panelarray.Visible = False
        End If

        ' Fixed-width flag run: one character per slot, read right after the marker. For example,
        ' with 4 speakers and "mute_array1011" in the text, only speaker 2 gets mute = 0. The
        ' marker must be present and followed by enough characters, or Substring throws.
        loc = texto.IndexOf("mute_array", startPoint)
        subtext = texto.Substring(loc + "mute_array".Length, arrayelipsis.numeromaximodealtavoces)
        ' altavoces activos o no

        For k = 1 To arrayelipsis.numeromaximodealtavoces
            If subtext.Substring(k - 1, 1) = "0" Then speaker(k).mute = 0
        Next

        ' Same scheme for the 10 microphones, but here "1" turns a mic on and ticks its checkbox.
        ' Any other character leaves the reset state.
        loc = texto.IndexOf("mic_estado", startPoint)
        subtext = texto.Substring(loc + "mic_estado".Length, 10)
        ' mics estados
        For k = 1 To 10
            If subtext.Substring(k - 1, 1) = "1" Then
                mic(k).estado = True
                check_mic(k).Checked = True
            End If
        Next

        ' Subs use the same rule as the array speakers: a "0" clears the default mute = 1.
        loc = texto.IndexOf("mute_sub", startPoint)

        subtext = texto.Substring(loc + "mute_sub".Length, numeromaximodesubbajos)
        ' bajos activos o no
        For k = 1 To numeromaximodesubbajos
            If subtext.Substring(k - 1, 1) = "0" Then subbajo(k).mute = 0
        Next

        loc = texto.IndexOf("mute_bafles", startPoint)

        subtext = texto.Substring(loc + "mute_bafles".Length, numeromaximodecajasconcert)
        ' bafles activos o no
        For k = 1 To numeromaximodecajasconcert
            If subtext.Substring(k - 1, 1) = "0" Then concert(k).mute = 0
        Next


        loc = texto.IndexOf("fase_array", startPoint)


        ' Each digit is scaled by π: "0" gives 0 and "1" gives exactly Math.PI, which the icon
        ' checks further down compare against. A digit such as "2" would give 2π, and the phase
        ' icon would stay at its normal image.
        subtext = texto.Substring(loc + "fase_array".Length, arrayelipsis.numeromaximodealtavoces)
        ' polaridades
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(k).polaridad = Math.PI * Val(subtext.Substring(k - 1, 1))
        Next

        loc = texto.IndexOf("fase_sub", startPoint)
        subtext = texto.Substring(loc + "fase_sub".Length, numeromaximodesubbajos)
        ' polaridades de subs
        For k = 1 To numeromaximodesubbajos
            subbajo(k).polaridad = Math.PI * Val(subtext.Substring(k - 1, 1))
        Next

        loc = texto.IndexOf("fase_bafles", startPoint)
        subtext = texto.Substring(loc + "fase_bafles".Length, numeromaximodecajasconcert)
        ' polaridades de bafles
        For k = 1 To numeromaximodecajasconcert
            concert(k).polaridad = Math.PI * Val(subtext.Substring(k - 1, 1))
        Next


        ' Only a "1" marks a slot active; any other character keeps the False set during the
        ' reset.
        loc = texto.IndexOf("estado_array", startPoint)
        subtext = texto.Substring(loc + "estado_array".Length, arrayelipsis.numeromaximodealtavoces)
        ' estado
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            If subtext.Substring(k - 1, 1) = "1" Then speaker(k).estado = True
        Next

        loc = texto.IndexOf("estado_sub", startPoint)
        subtext = texto.Substring(loc + "estado_sub".Length, numeromaximodesubbajos)
        ' estado bajos
        For k = 1 To numeromaximodesubbajos
            If subtext.Substring(k - 1, 1) = "1" Then subbajo(k).estado = True
        Next

        loc = texto.IndexOf("estado_bafles", startPoint)
        subtext = texto.Substring(loc + "estado_bafles".Length, numeromaximodecajasconcert)
        ' estado bafles
        For k = 1 To numeromaximodecajasconcert
            If subtext.Substring(k - 1, 1) = "1" Then concert(k).estado = True
        Next




        ' ELLIPSE

        loc = texto.IndexOf("numerodealtavoces_array", startPoint)
        ' Colon-terminated value. The search for ":" starts at the marker, so it finds the first
        ' colon after it. For example, "numerodealtavoces_array12:" gives the substring "12", and
        ' Val turns it into 12. An empty substring gives Val = 0.
        end_ = texto.IndexOf(":", loc)

        subtext = texto.Substring(loc + "numerodealtavoces_array".Length, end_ - loc - "numerodealtavoces_array".Length)
        ' número de clusters
        arrayelipsis.numerodealtavoces = Val(subtext)
        loc = texto.IndexOf("rotaciontotal_array", startPoint)

        end_ = texto.IndexOf(":", loc)

        subtext = texto.Substring(loc + "rotaciontotal_array".Length, end_ - loc - "rotaciontotal_array".Length)
        'rotacion total array
        arrayelipsis.rotaciontotal = Val(subtext)


        For k = 1 To arrayelipsis.numeromaximodealtavoces

            ' Per-slot keys are built as prefix + index + "_". The trailing underscore keeps
            ' "xspeaker1_" from being a prefix of "xspeaker10_".
            speaker(k).x = brasafen("xspeaker" & k & "_", texto)
            speaker(k).y = brasafen("yspeaker" & k & "_", texto)


            speaker(k).rotacion = brasafen("rotacionspeaker" & k & "_", texto)
            speaker(k).rotacionmostrable = brasafen("rotacionspeakermostrable" & k & "_", texto)
            speaker(k).gain = brasafen("gainspeaker" & k & "_", texto)
            speaker(k).delay = brasafen("delayspeaker" & k & "_", texto)
            ' Every speaker reads the same master key, so all speakers hold one shared master gain
            ' and delay. The controls later show speaker 1's copy.
            speaker(k).gain_master = brasafen("gain_master_array", texto)
            speaker(k).delay_master = brasafen("delay_master_array", texto)


        Next
        ' END OF ELIPSE

        'WORD
        For k = 1 To numero_maximo_de_palabras
            palabra(k).size = brasafen("size_palabras" & k & "_", texto)
            palabra(k).ubicacion.X = brasafen("ubicacion_palabras_x" & k & "_", texto)
            palabra(k).ubicacion.Y = brasafen("ubicacion_palabras_y" & k & "_", texto)
            palabra(k).estado = brasafen("estado_palabras" & k & "_", texto)
            palabra(k).text = brasafen_string("texto_palabras" & k & "_", texto)
        Next
        'END OF WORD


        For k = 1 To numeromaximodesubbajos
            subbajo(k).imagen.ubicacion.X = brasafen("ubicacionsubx" & k & "_", texto)
            subbajo(k).imagen.ubicacion.Y = brasafen("ubicacionsuby" & k & "_", texto)
            subbajo(k).imagen.rotacion = brasafen("rotacionsub" & k & "_", texto)
            subbajo(k).rotacionmostrable = brasafen("rotacionsubmostrable" & k & "_", texto)
            subbajo(k).gain = brasafen("gainsub" & k & "_", texto)
            subbajo(k).delay = brasafen("delaysub" & k & "_", texto)
            subbajo(k).gain_master = brasafen("gain_master_sub", texto)
            subbajo(k).delay_master = brasafen("delay_master_sub", texto)
            ' Option Strict Off lets the string result be assigned to Checked through a runtime
            ' Boolean conversion. A string that cannot be converted throws InvalidCastException.
            grupo_check(1, k).Checked = brasafen_string("grupo1_" & k & "_", texto)
            grupo_check(2, k).Checked = brasafen_string("grupo2_" & k & "_", texto)
            grupo_check(3, k).Checked = brasafen_string("grupo3_" & k & "_", texto)
            grupo_check(4, k).Checked = brasafen_string("grupo4_" & k & "_", texto)
        Next

        For k = 1 To numeromaximodecajasconcert

            concert(k).x = brasafen("ubicacionbaflesx" & k & "_", texto)
            concert(k).y = brasafen("ubicacionbaflesy" & k & "_", texto)
            concert(k).rotacion = brasafen("rotacionbafles" & k & "_", texto)
            concert(k).rotacionmostrable = brasafen("rotacionbaflesmostrable" & k & "_", texto)
            concert(k).gain = brasafen("gainbafles" & k & "_", texto)
            concert(k).delay = brasafen("delaybafles" & k & "_", texto)
            concert(k).gain_master = brasafen("gain_master_bafles", texto)
            concert(k).delay_master = brasafen("delay_master_bafles", texto)
        Next
        'MICROPHONES

        For k = 1 To 10
            ' Each mic position is stored in the model and then mirrored into its two numeric
            ' controls.
            mic(k).x = brasafen("ubicacionmicx" & k & "_", texto)
            mic(k).y = brasafen("ubicacionmicy" & k & "_", texto)
            mxx(k).Value = mic(k).x
            myy(k).Value = mic(k).y
        Next

        'frecuencia
        cajafrecuencia.Value = brasafen("frecuencia", texto)

        ' A "1" right after "colores" sets colores_cambiados. This happens before
        ' maneja_valores_versus_colores_tabla_nps runs below, so that call sees the loaded flag.
        loc = texto.IndexOf("colores", startPoint)

        subtext = texto.Substring(loc + "colores".Length, 1)
        If subtext.Substring(0, 1) = "1" Then colores_cambiados = True

        'ancho de banda

        loc = texto.IndexOf("ancho_de_banda", 0)
        end_ = texto.IndexOf(":", loc)
        ' The bandwidth text is copied verbatim into the control as a string, with no numeric
        ' conversion.
        subtext = texto.Substring(loc + "ancho_de_banda".Length, end_ - loc - "ancho_de_banda".Length)
        anchobanda.Text = subtext

        'bloc de notas

        loc = texto.IndexOf("blocdenotas", 0)
        ' The notes are the text between "blocdenotas" and "blocdenotasfin". For example,
        ' "blocdenotashelloblocdenotasfin" gives loc 0 and end_ 16, so the length is 16 − 0 − 11 =
        ' 5, which extracts "hello".
        end_ = texto.IndexOf("blocdenotasfin")
        subtext = texto.Substring(loc + "blocdenotas".Length, end_ - loc - "blocdenotas".Length)


        blocdenotas.Text = subtext

        'bloc de notas fin

        numerodelineas = brasafen("numero_de_lineas", texto)

        ' Only the first numerodelineas slots are loaded. The rest keep estado = False from the
        ' reset.
        For k = 1 To numerodelineas
            linea(k).x1 = brasafen("lineasx1_" & k & "_", texto)
            linea(k).y1 = brasafen("lineasy1_" & k & "_", texto)
            linea(k).x2 = brasafen("lineasx2_" & k & "_", texto)
            linea(k).y2 = brasafen("lineasy2_" & k & "_", texto)
            linea(k).estado = brasafen("lineaestado" & k, texto)
            ' Each line recomputes from its loaded endpoints, so this call must follow the four
            ' coordinate reads.
            linea(k).actualizar_valores()

        Next

        ' All 50 human slots are read whatever numero_de_humanos says; that count is read
        ' separately afterwards.
        For k = 1 To 50

            humano(k).x = brasafen("humanosx" & k & "_", texto)
            humano(k).y = brasafen("humanosy" & k & "_", texto)
            humano(k).estado = brasafen("humanosestado" & k, texto)
        Next k
        numero_de_humanos = brasafen("numero_de_humanos", texto)

        For k = 1 To 5

            piso(k).p1.x = brasafen("ubicacionpisox1_" & k & "_", texto)
            piso(k).p1.y = brasafen("ubicacionpisoy1_" & k & "_", texto)
            piso(k).p2.x = brasafen("ubicacionpisox2_" & k & "_", texto)
            piso(k).p2.y = brasafen("ubicacionpisoy2_" & k & "_", texto)
            piso(k).estado = brasafen("estadopiso" & k, texto)
        Next
        numerodesuperficies = brasafen("numerodesuperficies", texto)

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

        ' Only floor 1 is refreshed here, although all five floors were loaded.
        piso(1).actualizar_valores()

        maneja_valores_versus_colores_tabla_nps()

        ' These update calls run only after every position, rotation and polarity is loaded, so
        ' each object works from the project's values rather than the reset defaults.
        For k = 1 To 50

            humano(k).configura_puntos()



        Next k

        For k = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(k).actualizarp()
        Next

        For k = 1 To numeromaximodesubbajos
            subbajo(k).actualizarp()
        Next

        For k = 1 To numeromaximodecajasconcert
            concert(k).actualizarp()
        Next

        variacion_respuesta_frecuencia()

        ' Coordinate boxes are filled only up to the active cluster count, not the maximum.
        For k = 1 To arrayelipsis.numerodealtavoces
            coordenadax(k).Text = speaker(k).x
            coordenaday(k).Text = speaker(k).y
        Next k

        For k = 1 To arrayelipsis.numeromaximodealtavoces


            ' Mute and phase icons were set to "off" and "normal" during the reset, so only slots
            ' whose loaded state differs get their icon switched here.
            If speaker(k).mute = 0 Then mutes(k).Image = My.Forms.bodega.muteon.Image
            If speaker(k).polaridad = Math.PI Then fases(k).Image = My.Forms.bodega.faseinv.Image
            ' Assigning a NumericUpDown.Value outside that control's Minimum/Maximum throws
            ' ArgumentOutOfRangeException, so stored values must fit the control ranges.
            rotaciones(k).Value = speaker(k).rotacionmostrable
            ganancia(k).Value = speaker(k).gain
            delay(k).Value = speaker(k).delay
        Next

        For k = 1 To numero_maximo_de_palabras
            check_palabra(k).Checked = palabra(k).estado
            x_palabra(k).Value = palabra(k).ubicacion.X
            y_palabra(k).Value = palabra(k).ubicacion.Y
            frase(k).Text = palabra(k).text
            size_palabra(k).Value = palabra(k).size
        Next

        ' The top position fields and master controls show slot 1's values; for the masters this
        ' works because every slot read the same key.
        xsuperior.Value = speaker(1).x
        ysuperior.Value = speaker(1).y

        numerodeclusters.Value = arrayelipsis.numerodealtavoces
        rotaciontotal.Value = arrayelipsis.rotaciontotal
        gain_master.Value = speaker(1).gain_master
        delay_master.Value = speaker(1).delay_master
        For k = 1 To numeromaximodesubbajos
            ' Subs only ever tick their checkbox here, never untick it, relying on the reset
            ' having unchecked every box.
            If subbajo(k).estado = True Then check_bajos(k).Checked = True
            coordenadax_bajos(k).Value = subbajo(k).imagen.ubicacion.X
            coordenaday_bajos(k).Value = subbajo(k).imagen.ubicacion.Y
            If subbajo(k).mute = 0 Then mutes_bajos(k).Image = My.Forms.bodega.muteon.Image
            If subbajo(k).polaridad = Math.PI Then fases_bajos(k).Image = My.Forms.bodega.faseinv.Image
            gains_bajos(k).Value = subbajo(k).gain
            delay_bajos(k).Value = subbajo(k).delay
            rotaciones_bajos(k).Value = subbajo(k).imagen.rotacion
        Next
        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master

        For k = 1 To numeromaximodecajasconcert
            If concert(k).estado = True Then check_bafle(k).Checked = True

            baflex(k).Value = concert(k).x
            bafley(k).Value = concert(k).y
            If concert(k).mute = 0 Then mute_bafle(k).Image = My.Forms.bodega.muteon.Image
            If concert(k).polaridad = Math.PI Then polaridad_bafle(k).Image = My.Forms.bodega.faseinv.Image
            gain_bafle(k).Value = concert(k).gain
            delay_bafle(k).Value = concert(k).delay
            rotacion_bafle(k).Value = concert(k).rotacion
        Next
        gain_master_bafles.Value = concert(1).gain_master
        delay_master_bafles.Value = concert(1).delay_master

        ' The reflection-chamber model values are mirrored into the checkboxes and numeric fields.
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

        ' These text assignments come after the flag is cleared, unlike every other control write
        ' in this method.
        elige_tipo_de_array.Text = brasafen_string("tipo_de_array", texto)

        For k = 1 To numeromaximodecajasconcert

            elige_modelo(k).Text = brasafen_string("modelo_bafle" & k & "_", texto)
            orientacion(k).Text = brasafen_string("orientacion_bafle" & k & "_", texto)
            modelo_cajas_concert(k).Text = brasafen_string("modelo_concert" & k & "_", texto)
        Next

        For k = 1 To numeromaximodesubbajos
            modelo_bajos(k).Text = brasafen_string("modelo_sub" & k & "_", texto)

        Next


        ' The path and saved state are set only after everything above has succeeded. A throw
        ' anywhere earlier leaves the previous path and flag unchanged.
        guarda_variable_proyecto()

        ruta_proyecto_guardado = ruta


        proyecto_guardado = True

        ' The window title is the version followed by the loaded file's path.
        Me.Text = version + " - " + ruta

    End Sub

End Class
