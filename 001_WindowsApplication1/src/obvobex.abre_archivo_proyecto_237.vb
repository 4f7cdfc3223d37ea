' Loads a saved project from its text into the form. It first resets every speaker, sub, concert
' box, microphone, line, person and floor to a muted, uninverted, inactive default, then reads
' flags and values out of texto by locating tag strings, and finally fills the form's controls
' from the loaded state. Some tags are followed by fixed-width digit strings with one character
' per element, others by a number ending at a colon, and per-element values come from brasafen
' with keys built from the element index. Derived data is refreshed (actualizar_valores,
' configura_puntos, actualizarp) before variacion_respuesta_frecuencia and before the controls are
' filled, and the method ends by recording ruta as the saved project path.
Imports System.Math

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' texto must contain every tag searched below. Because i2 stays 0, every IndexOf search starts
    ''' at the beginning of the text, so the first occurrence of a tag is the one read.
    ''' </summary>
    Public Sub abre_archivo_proyecto_237(ByVal texto As String, ByVal ruta As String)
        ' The flag stays True through every control update below and is cleared only just before
        ' tipo_de_array is applied.
        controles_deshabilitados = True
        Dim k, i1, i2 As Integer
        Dim cadena_aux As String

        i1 = 0
        i2 = 0
        Dim version_de_archivo As String = brasafen_string("versionactualdegpa", texto)

        ' Reset to defaults: mute = 1 with the muteoff image, polarity 0 with faseok, and
        ' inactive. The parsing below only moves elements away from these values, so anything the
        ' text does not flip keeps them.
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(k).mute = 1
            mutes(k).Image = bodega.muteoff.Image
            speaker(k).polaridad = 0
            fases(k).Image = bodega.faseok.Image
            speaker(k).estado = False
        Next k

        For k = 1 To numeromaximodesubbajos
            subbajo(k).mute = 1
            mutes_bajos(k).Image = bodega.muteoff.Image
            check_bajos(k).Checked = False
            subbajo(k).polaridad = 0
            fases_bajos(k).Image = bodega.faseok.Image
            subbajo(k).estado = False
            grupo_check(1, k).Checked = False
            grupo_check(2, k).Checked = False
            grupo_check(3, k).Checked = False
            grupo_check(4, k).Checked = False
        Next k

        For k = 1 To numeromaximodecajasconcert
            concert(k).mute = 1
            Me.mute_bafle(k).Image = bodega.muteoff.Image
            check_bafle(k).Checked = False
            concert(k).polaridad = 0
            Me.polaridad_bafle(k).Image = bodega.faseok.Image
            concert(k).estado = False
        Next k

        For k = 1 To 10
            mic(k).estado = False
            check_mic(k).Checked = False
        Next k

        ' Only the first numerodelineas lines are reloaded later, so clearing all 1000 keeps lines
        ' left over from a previous project inactive.
        For k = 1 To 1000
            linea(k).estado = False
        Next k

        For k = 1 To 50
            humano(k).estado = False
        Next k
        numero_de_humanos = 0

        For k = 1 To 5
            piso(k).estado = False
        Next k
        numerodelineas = 0
        colores_cambiados = False
        blocdenotas.Text = ""
        i1 = texto.IndexOf("existe_un_array", i2)
        ' "existe_un_array" has 15 characters, so i1 + 15 is the single character right after the
        ' tag. A "1" shows the array panel, and anything else shows the create-array panel.
        cadena_aux = texto.Substring(i1 + 15, 1)
        If cadena_aux = "1" Then
            arrayelipsis.estado = True
            Panelcreararray.Visible = False
            Panelarray.Visible = True
        Else
            arrayelipsis.estado = False
            Panelcreararray.Visible = True
            Panelarray.Visible = False
        End If


        i1 = texto.IndexOf("mute_array", i2)
        ' The tag is followed by one digit per possible speaker. With a maximum of 4 and
        ' "mute_array1011", speaker 2 gets mute = 0 and the others keep the reset value 1.
        cadena_aux = texto.Substring(i1 + "mute_array".Length, arrayelipsis.numeromaximodealtavoces)
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            If cadena_aux.Substring(k - 1, 1) = "0" Then
                speaker(k).mute = 0
            End If
        Next k

        i1 = texto.IndexOf("mic_estado", i2)
        ' Ten digits follow mic_estado. A "1" activates that microphone and ticks its check box.
        cadena_aux = texto.Substring(i1 + "mic_estado".Length, 10)
        For k = 1 To 10
            If cadena_aux.Substring(k - 1, 1) = "1" Then
                mic(k).estado = True
                check_mic(k).Checked = True
            End If
        Next k

        i1 = texto.IndexOf("mute_sub", i2)
        cadena_aux = texto.Substring(i1 + "mute_sub".Length, numeromaximodesubbajos)
        For k = 1 To numeromaximodesubbajos
            If cadena_aux.Substring(k - 1, 1) = "0" Then
                Me.subbajo(k).mute = 0
            End If
        Next k

        i1 = texto.IndexOf("mute_bafles", i2)
        cadena_aux = texto.Substring(i1 + "mute_bafles".Length, numeromaximodecajasconcert)
        For k = 1 To numeromaximodecajasconcert
            If cadena_aux.Substring(k - 1, 1) = "0" Then
                concert(k).mute = 0
            End If
        Next k

        i1 = texto.IndexOf("fase_array", i2)
        cadena_aux = texto.Substring(i1 + "fase_array".Length, arrayelipsis.numeromaximodealtavoces)
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            ' Val of one digit is multiplied by PI, so "0" gives 0 and "1" gives PI. Only a value
            ' exactly equal to PI is later shown with the faseinv image.
            speaker(k).polaridad = PI * Val(cadena_aux.Substring(k - 1, 1))
        Next k

        i1 = texto.IndexOf("fase_sub", i2)
        cadena_aux = texto.Substring(i1 + "fase_sub".Length, numeromaximodesubbajos)
        For k = 1 To numeromaximodesubbajos
            Me.subbajo(k).polaridad = PI * Val(cadena_aux.Substring(k - 1, 1))
        Next k

        i1 = texto.IndexOf("fase_bafles", i2)
        cadena_aux = texto.Substring(i1 + "fase_bafles".Length, numeromaximodecajasconcert)
        For k = 1 To numeromaximodecajasconcert
            concert(k).polaridad = PI * Val(cadena_aux.Substring(k - 1, 1))
        Next k

        ' Only a "1" turns an element on, since estado was set False in the reset.
        i1 = texto.IndexOf("estado_array", i2)
        cadena_aux = texto.Substring(i1 + "estado_array".Length, arrayelipsis.numeromaximodealtavoces)
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            If cadena_aux.Substring(k - 1, 1) = "1" Then
                speaker(k).estado = True
            End If
        Next k
        i1 = texto.IndexOf("estado_sub", i2)
        cadena_aux = texto.Substring(i1 + "estado_sub".Length, numeromaximodesubbajos)
        For k = 1 To numeromaximodesubbajos
            If cadena_aux.Substring(k - 1, 1) = "1" Then
                Me.subbajo(k).estado = True
            End If
        Next k

        i1 = texto.IndexOf("estado_bafles", i2)
        cadena_aux = texto.Substring(i1 + "estado_bafles".Length, numeromaximodecajasconcert)
        For k = 1 To numeromaximodecajasconcert
            If cadena_aux.Substring(k - 1, 1) = "1" Then
                concert(k).estado = True
            End If
        Next k

        Dim otro_auxiliar As Integer
        i1 = texto.IndexOf("numerodealtavoces_array", i2)
        ' The value runs from the end of the tag up to the next colon. For
        ' "numerodealtavoces_array12:" the length is colon - i1 - 23 = 2, the text is "12", and
        ' Val yields 12.
        otro_auxiliar = texto.IndexOf(":", i1)
        cadena_aux = texto.Substring(i1 + "numerodealtavoces_array".Length, otro_auxiliar - i1 - "numerodealtavoces_array".Length)
        arrayelipsis.numerodealtavoces = Val(cadena_aux)
        i1 = texto.IndexOf("rotaciontotal_array", i2)
        otro_auxiliar = texto.IndexOf(":", i1)
        cadena_aux = texto.Substring(i1 + "rotaciontotal_array".Length, otro_auxiliar - i1 - "rotaciontotal_array".Length)
        arrayelipsis.rotaciontotal = Val(cadena_aux)

        For k = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(k).x = brasafen("xspeaker" & k & "_", texto)
            speaker(k).y = brasafen("yspeaker" & k & "_", texto)
            speaker(k).rotacion = brasafen("rotacionspeaker" & k & "_", texto)
            speaker(k).rotacionmostrable = brasafen("rotacionspeakermostrable" & k & "_", texto)
            speaker(k).gain = brasafen("gainspeaker" & k & "_", texto)
            speaker(k).delay = brasafen("delayspeaker" & k & "_", texto)
            ' Every speaker reads the same key, so all share one master gain and delay. Speaker
            ' 1's copy later feeds the master controls.
            speaker(k).gain_master = brasafen("gain_master_array", texto)
            speaker(k).delay_master = brasafen("delay_master_array", texto)
        Next k

        For k = 1 To numeromaximodesubbajos
            subbajo(k).imagen.ubicacion.X = brasafen("ubicacionsubx" & k & "_", texto)
            subbajo(k).imagen.ubicacion.Y = brasafen("ubicacionsuby" & k & "_", texto)
            subbajo(k).imagen.rotacion = brasafen("rotacionsub" & k & "_", texto)
            subbajo(k).rotacionmostrable = brasafen("rotacionsubmostrable" & k & "_", texto)
            subbajo(k).gain = brasafen("gainsub" & k & "_", texto)
            subbajo(k).delay = brasafen("delaysub" & k & "_", texto)
            subbajo(k).gain_master = brasafen("gain_master_sub", texto)
            subbajo(k).delay_master = brasafen("delay_master_sub", texto)
            ' The string result is assigned to the Boolean Checked property through Visual Basic's
            ' implicit String-to-Boolean conversion.
            grupo_check(1, k).Checked = brasafen_string("grupo1_" & k & "_", texto)
            grupo_check(2, k).Checked = brasafen_string("grupo2_" & k & "_", texto)
            grupo_check(3, k).Checked = brasafen_string("grupo3_" & k & "_", texto)
            grupo_check(4, k).Checked = brasafen_string("grupo4_" & k & "_", texto)
        Next k
        For k = 1 To numeromaximodecajasconcert
            concert(k).x = brasafen("ubicacionbaflesx" & k & "_", texto)
            concert(k).y = brasafen("ubicacionbaflesy" & k & "_", texto)
            concert(k).rotacion = brasafen("rotacionbafles" & k & "_", texto)
            concert(k).rotacionmostrable = brasafen("rotacionbaflesmostrable" & k & "_", texto)
            concert(k).gain = brasafen("gainbafles" & k & "_", texto)
            concert(k).delay = brasafen("delaybafles" & k & "_", texto)
            concert(k).gain_master = brasafen("gain_master_bafles", texto)
            concert(k).delay_master = brasafen("delay_master_bafles", texto)
        Next k


        For k = 1 To 10
            mic(k).x = brasafen("ubicacionmicx" & k & "_", texto)
            mic(k).y = brasafen("ubicacionmicy" & k & "_", texto)
            ' Mic positions are echoed into mxx and myy here, whereas the other controls are
            ' filled only after the refresh calls below.
            mxx(k).Value = mic(k).x
            myy(k).Value = mic(k).y
        Next k

        cajafrecuencia.Value = brasafen("frecuencia", texto)

        i1 = texto.IndexOf("colores", i2)
        cadena_aux = texto.Substring(i1 + "colores".Length, 1)
        If cadena_aux.Substring(0, 1) = "1" Then
            colores_cambiados = True
        End If

        ' The text up to the next colon is copied unchanged into anchobanda, without Val.
        i1 = texto.IndexOf("ancho_de_banda", 0)
        otro_auxiliar = texto.IndexOf(":", i1)
        cadena_aux = texto.Substring(i1 + "ancho_de_banda".Length, otro_auxiliar - i1 - "ancho_de_banda".Length)
        anchobanda.Text = cadena_aux

        i1 = texto.IndexOf("blocdenotas", 0)
        ' "blocdenotasfin" also begins with "blocdenotas", so the opening tag must come before the
        ' closing one for the first search to find it. The notes are everything between the two
        ' tags.
        otro_auxiliar = texto.IndexOf("blocdenotasfin")
        cadena_aux = texto.Substring(i1 + "blocdenotas".Length, otro_auxiliar - i1 - "blocdenotas".Length)
        blocdenotas.Text = cadena_aux


        numerodelineas = brasafen("numero_de_lineas", texto)

        ' A count of zero skips the loop. Each loaded line calls actualizar_valores only after its
        ' endpoints and estado are set.
        For k = 1 To numerodelineas
            linea(k).x1 = brasafen("lineasx1_" & k & "_", texto)
            linea(k).y1 = brasafen("lineasy1_" & k & "_", texto)
            linea(k).x2 = brasafen("lineasx2_" & k & "_", texto)
            linea(k).y2 = brasafen("lineasy2_" & k & "_", texto)
            linea(k).estado = brasafen("lineaestado" & k, texto)
            linea(k).actualizar_valores()
        Next k
        ' All 50 people are read whatever numero_de_humanos holds, and that count is read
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
        Next k
        numerodesuperficies = brasafen("numerodesuperficies", texto)

        ' Of the five floors loaded, only piso(1) has actualizar_valores called here.
        piso(1).actualizar_valores()
        maneja_valores_versus_colores_tabla_nps()


        ' These refreshes run after every value has been loaded, and before
        ' variacion_respuesta_frecuencia and the filling of controls from the element fields.
        For k = 1 To 50
            humano(k).configura_puntos()
        Next k
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(k).actualizarp()
        Next k
        For k = 1 To numeromaximodesubbajos
            subbajo(k).actualizarp()
        Next k
        For k = 1 To numeromaximodecajasconcert
            concert(k).actualizarp()
        Next k

        variacion_respuesta_frecuencia()

        ' These text boxes are filled only up to the active count numerodealtavoces, while the
        ' other per-speaker controls below go up to the maximum.
        For k = 1 To arrayelipsis.numerodealtavoces
            coordenadax(k).Text = speaker(k).x
            coordenaday(k).Text = speaker(k).y
        Next k
        For k = 1 To arrayelipsis.numeromaximodealtavoces
            ' Images change only away from the reset defaults: mute 0 switches to muteon, and
            ' polarity PI switches to faseinv.
            If speaker(k).mute = 0 Then
                mutes(k).Image = bodega.muteon.Image
            End If

            If speaker(k).polaridad = PI Then
                fases(k).Image = bodega.faseinv.Image
            End If

            rotaciones(k).Value = speaker(k).rotacionmostrable
            ganancia(k).Value = speaker(k).gain
            delay(k).Value = speaker(k).delay
        Next k
        ' The top-level array controls take their values from speaker 1.
        xsuperior.Value = speaker(1).x
        ysuperior.Value = speaker(1).y
        numerodeclusters.Value = arrayelipsis.numerodealtavoces
        rotaciontotal.Value = arrayelipsis.rotaciontotal
        gain_master.Value = speaker(1).gain_master
        delay_master.Value = speaker(1).delay_master

        ' Check boxes are only ticked here, never cleared, because the reset already unticked them
        ' all.
        For k = 1 To numeromaximodesubbajos
            If Me.subbajo(k).estado = True Then
                check_bajos(k).Checked = True
            End If
            coordenadax_bajos(k).Value = subbajo(k).imagen.ubicacion.X
            coordenaday_bajos(k).Value = subbajo(k).imagen.ubicacion.Y
            If subbajo(k).mute = 0 Then
                mutes_bajos(k).Image = bodega.muteon.Image
            End If
            If subbajo(k).polaridad = PI Then
                fases_bajos(k).Image = bodega.faseinv.Image
            End If
            gains_bajos(k).Value = subbajo(k).gain
            delay_bajos(k).Value = subbajo(k).delay
            rotaciones_bajos(k).Value = subbajo(k).imagen.rotacion


        Next k

        ' The master controls for subs take sub 1's shared master values.
        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master

        ' This follows the same pattern as the sub loop: tick active boxes, set positions, and
        ' switch mute and polarity images only when they differ from the defaults.
        For k = 1 To numeromaximodecajasconcert
            If concert(k).estado = True Then
                check_bafle(k).Checked = True
            End If
            Me.baflex(k).Value = concert(k).x
            Me.bafley(k).Value = concert(k).y
            If concert(k).mute = 0 Then
                mute_bafle(k).Image = bodega.muteon.Image
            End If
            If concert(k).polaridad = PI Then
                polaridad_bafle(k).Image = bodega.faseinv.Image
            End If
            gain_bafle(k).Value = concert(k).gain
            delay_bafle(k).Value = concert(k).delay
            rotacion_bafle(k).Value = concert(k).rotacion
        Next k

        gain_master_bafles.Value = concert(1).gain_master
        delay_master_bafles.Value = concert(1).delay_master

        ' The flag is cleared before tipo_de_array is assigned, so that change happens with the
        ' flag False.
        controles_deshabilitados = False
        elige_tipo_de_array.Text = brasafen_string("tipo_de_array", texto)
        Panelarray.Height = tamaño_adecuado_panelarray()
        ' After loading, guarda_variable_proyecto is called, then ruta is stored as the saved
        ' path, the project is marked saved, and the window title is built from version and ruta.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True
        Me.Text = version & " - " & ruta

    End Sub
End Class
