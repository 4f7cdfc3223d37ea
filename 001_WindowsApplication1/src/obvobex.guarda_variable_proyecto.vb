' Flattens the form's whole scene into one text project: circles, words, floors, array speakers,
' subwoofers, concert boxes, microphones, lines, people, groups, notepad text and
' reflection-camera settings. After proyecto is reset, each kind of data is collected into its own
' local string of colon-terminated entries. Those strings are then handed to agrega_a_proyecto in
' a fixed order. Most entries read key, index, underscore, value, colon; on/off groups are runs of
' 0 and 1 digits, one per slot, and, like the single values, are passed after a separate call
' carrying their bare key name.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form



    Public Sub guarda_variable_proyecto()

        ' Reset before the first agrega_a_proyecto call, so each save starts from an empty project
        ' string.
        proyecto = ""

        ' None of these accumulators is given a starting value, so they begin as Nothing; VB's &
        ' treats Nothing as an empty string, which lets every loop below append from its very
        ' first pass.
        Dim grupo4, grupo3, grupo2, grupo1, camara_de_reflexiones_estado4, camara_de_reflexiones_estado3, camara_de_reflexiones_estado2, camara_de_reflexiones_estado1, camara_de_reflexiones_estado0 As String
        Dim camara_de_reflexiones_fuentes_imaginarias, camara_de_reflexiones_lineas_de_fuentes_imaginarias, camara_de_reflexiones_p1x, camara_de_reflexiones_p1y, camara_de_reflexiones_p2x, camara_de_reflexiones_p2y As String
        Dim blocdenotas_texto As String
        ' Camera settings are written as key immediately followed by the value and a colon, with
        ' no separator, so a value of 1 gives camara_de_reflexiones_estado1: as the entry.
        camara_de_reflexiones_estado0 = "camara_de_reflexiones_estado" & camara_de_reflexiones.estado & ":"
        camara_de_reflexiones_estado1 = "camara_de_reflexiones_estado_izquierdo" & camara_de_reflexiones.estado_izquierdo & ":"
        camara_de_reflexiones_estado2 = "camara_de_reflexiones_estado_derecho" & camara_de_reflexiones.estado_derecho & ":"
        camara_de_reflexiones_estado3 = "camara_de_reflexiones_estado_arriba" & camara_de_reflexiones.estado_arriba & ":"
        camara_de_reflexiones_estado4 = "camara_de_reflexiones_estado_abajo" & camara_de_reflexiones.estado_abajo & ":"
        camara_de_reflexiones_fuentes_imaginarias = "camara_de_reflexiones_mostrar_fuentes_imaginarias" & camara_de_reflexiones.mostrar_fuentes_imaginarias & ":"
        camara_de_reflexiones_lineas_de_fuentes_imaginarias = "camara_de_reflexiones_mostrar_lineas_de_fuentes_imaginarias" & camara_de_reflexiones.mostrar_lineas_de_fuentes_imaginarias & ":"
        ' Values are turned into text by implicit conversion, which follows the current culture,
        ' so a fractional coordinate such as 12.5 may be written as 12,5.
        camara_de_reflexiones_p1x = "camara_de_reflexiones_p1_x" & camara_de_reflexiones.p1.X & ":"
        camara_de_reflexiones_p1y = "camara_de_reflexiones_p1_y" & camara_de_reflexiones.p1.Y & ":"
        camara_de_reflexiones_p2x = "camara_de_reflexiones_p2_x" & camara_de_reflexiones.p2.X & ":"
        camara_de_reflexiones_p2y = "camara_de_reflexiones_p2_y" & camara_de_reflexiones.p2.Y & ":"


        ' The notepad text gets a closing marker instead of a colon, so its end is marked
        ' explicitly; a ':' typed into the notepad would otherwise look like a field separator.
        blocdenotas_texto = "blocdenotas" & blocdenotas.Text & "blocdenotasfin"

        Dim ubicacion_palabrasx, ubicacion_palabrasy, texto_palabras, size_palabras, estado_palabras As String
        Dim ubicacion_circulosx, ubicacion_circulosy, circulos_estado, circulos_radio As String
        Dim existe_un_array As String
        ' Single-character flag, stored later as its own value right after the bare key
        ' existe_un_array.
        If arrayelipsis.estado = True Then
            existe_un_array = "1"
        Else
            existe_un_array = "0"
        End If
        Dim ubicacionspeakerx, ubicacionspeakery, rotacionspeaker, gainspeaker, delayspeaker, mute_array, mute_sub, mute_concert, rotacion_speaker_mostrable As String
        Dim fase_array, fase_sub, fase_concert, estado_bajos As String
        Dim ubicacionarrayx, ubicacionarrayy, rotacionarray, varios_estado_array, gain_master_array, delay_master_array, rotaciontotal_array, gain_master_sub, gain_master_concert, delay_master_sub, delay_master_concert, estado_sub, estado_concert, numerodealtavocesarray As String
        Dim varios_ubicacion_pisox1, varios_ubicacion_pisoy1, varios_ubicacion_pisox2, varios_ubicacion_pisoy2, varios_estado_piso As String
        Dim ubicacionsubx, ubicacionsuby, rotacionsub, delaysub, gainsub, rotacionsubmostrable, modelo_sub, modelo_concert As String

        Dim ubicacionbaflesx, ubicacionbaflesy, rotacionbafles, delaybafles, gainbafles, rotacionbaflesmostrable As String
        Dim varios_ubicacion_micx, varios_ubicacion_micy, varios_estado_mic As String
        Dim respuesta_array As String

        ' Ten microphone slots, one digit each in slot order; with only mics 1 and 3 active the
        ' result is 1010000000. This string ends without a colon.
        For i = 1 To 10
            If mic(i).estado = True Then
                varios_estado_mic = varios_estado_mic & "1"
            Else
                varios_estado_mic = varios_estado_mic & "0"
            End If
        Next

        Dim posicionlineas, lineax1, lineax2, lineay1, lineay2 As String
        Dim numerodelineas_texto As String
        Dim ubicacion_humanosx, ubicacion_humanosy, varios_estado_humanos, numerodehumanos As String
        Dim frecuencia, ancho_de_banda, colores As String
        Dim tipo_de_array_texto, numerodesuperficies_texto As String

        ' Loops to the maximum count rather than the number in use, so every circle slot is
        ' written whether active or not; circle 2 at (40, 75) with radius 10 yields
        ' circulos_x2_40:, circulos_y2_75: and circulos_radio2_10:.
        For i = 1 To numero_maximo_de_circulos
            ubicacion_circulosx = ubicacion_circulosx & "circulos_x" & i & "_" & Me.circulo(i).ubicacion.X & ":"
            ubicacion_circulosy = ubicacion_circulosy & "circulos_y" & i & "_" & Me.circulo(i).ubicacion.Y & ":"
            ' The state entry has no underscore between index and value, so for index 2 the value
            ' follows the 2 directly.
            circulos_estado = circulos_estado & "circulos_estado" & i & Me.circulo(i).estado & ":"
            circulos_radio = circulos_radio & "circulos_radio" & i & "_" & Me.circulo(i).radio & ":"

        Next
        For i = 1 To numero_maximo_de_palabras
            ubicacion_palabrasx = ubicacion_palabrasx & "ubicacion_palabras_x" & i & "_" & palabra(i).ubicacion.X & ":"
            ubicacion_palabrasy = ubicacion_palabrasy & "ubicacion_palabras_y" & i & "_" & palabra(i).ubicacion.Y & ":"
            ' Word text is inserted as typed, between the index underscore and the closing colon.
            texto_palabras = texto_palabras & "texto_palabras" & i & "_" & palabra(i).text & ":"
            size_palabras = size_palabras & "size_palabras" & i & "_" & palabra(i).size & ":"
            estado_palabras = estado_palabras & "estado_palabras" & i & "_" & palabra(i).estado & ":"
        Next
        ' Mute flags: a mute of exactly 0 writes 0 and any other value writes 1, one digit per
        ' speaker slot up to the array's maximum.
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If speaker(i).mute = 0 Then
                mute_array = mute_array & "0"
            Else
                mute_array = mute_array & "1"
            End If
        Next
        ' Same 0/1 mute encoding for subwoofer slots and, in the next loop, for concert boxes;
        ' each string is as long as its slot maximum.
        For i = 1 To Me.numeromaximodesubbajos
            If Me.subbajo(i).mute = 0 Then
                mute_sub = mute_sub & "0"
            Else
                mute_sub = mute_sub & "1"
            End If
        Next
        For i = 1 To Me.numeromaximodecajasconcert
            If concert(i).mute = 0 Then
                mute_concert = mute_concert & "0"
            Else
                mute_concert = mute_concert & "1"
            End If
        Next

        ' Polarity flags write 1 only when polaridad equals Math.PI exactly, so 0 or any other
        ' angle writes 0; polarities 0, PI, 0 give 010.
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If speaker(i).polaridad = Math.PI Then

                fase_array = fase_array & "1"
            Else
                fase_array = fase_array & "0"

            End If
        Next
        For i = 1 To Me.numeromaximodesubbajos
            If Me.subbajo(i).polaridad = Math.PI Then

                fase_sub = fase_sub & "1"
            Else
                fase_sub = fase_sub & "0"

            End If
        Next
        For i = 1 To Me.numeromaximodecajasconcert
            If concert(i).polaridad = Math.PI Then

                fase_concert = fase_concert & "1"
            Else
                fase_concert = fase_concert & "0"

            End If
        Next

        ' Active flags: False writes 0 and True writes 1, for array, sub and concert slots in
        ' turn.
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If speaker(i).estado = False Then
                varios_estado_array = varios_estado_array & "0"
            Else
                varios_estado_array = varios_estado_array & "1"
            End If
        Next
        For i = 1 To Me.numeromaximodesubbajos
            If subbajo(i).estado = False Then
                estado_bajos = estado_bajos & "0"
            Else
                estado_bajos = estado_bajos & "1"
            End If
        Next
        For i = 1 To numeromaximodecajasconcert
            If concert(i).estado = False Then
                estado_concert = estado_concert & "0"
            Else
                estado_concert = estado_concert & "1"
            End If
        Next


        ' These single values carry no key text; their key is passed as a separate
        ' agrega_a_proyecto call just before them further down.
        numerodealtavocesarray = CStr(arrayelipsis.numerodealtavoces) & ":"
        rotaciontotal_array = CStr(arrayelipsis.rotaciontotal) & ":"

        ' The array's position is taken from speaker 1 alone.
        ubicacionarrayx = CStr(speaker(1).x) & ":"
        ubicacionarrayy = CStr(speaker(1).y) & ":"

        tipo_de_array_texto = elige_tipo_de_array.Text & ":"

        ' Five floor slots, each with both end points and its state; the state entry again has no
        ' underscore after the index.
        For i = 1 To 5
            varios_ubicacion_pisox1 = varios_ubicacion_pisox1 & "ubicacionpisox1_" & i & "_" & piso(i).p1.x & ":"
            varios_ubicacion_pisoy1 = varios_ubicacion_pisoy1 & "ubicacionpisoy1_" & i & "_" & piso(i).p1.y & ":"
            varios_ubicacion_pisox2 = varios_ubicacion_pisox2 & "ubicacionpisox2_" & i & "_" & piso(i).p2.x & ":"
            varios_ubicacion_pisoy2 = varios_ubicacion_pisoy2 & "ubicacionpisoy2_" & i & "_" & piso(i).p2.y & ":"
            varios_estado_piso = varios_estado_piso & "estadopiso" & i & piso(i).estado & ":"

        Next

        ' Unlike the array count above, this entry carries its own key ahead of the number.
        numerodesuperficies_texto = "numerodesuperficies" & numerodesuperficies & ":"

        ' Per-speaker position, rotation (stored and display values), gain and delay each go into
        ' their own string, so entries of one kind stay together in the output.
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ubicacionspeakerx = ubicacionspeakerx & "xspeaker" & i & "_" & speaker(i).x & ":"
            ubicacionspeakery = ubicacionspeakery & "yspeaker" & i & "_" & speaker(i).y & ":"
            rotacionspeaker = rotacionspeaker & "rotacionspeaker" & i & "_" & speaker(i).rotacion & ":"
            rotacion_speaker_mostrable = rotacion_speaker_mostrable & "rotacionspeakermostrable" & i & "_" & speaker(i).rotacionmostrable & ":"
            gainspeaker = gainspeaker & "gainspeaker" & i & "_" & speaker(i).gain & ":"
            delayspeaker = delayspeaker & "delayspeaker" & i & "_" & speaker(i).delay & ":"
        Next
        For i = 1 To numeromaximodesubbajos
            ' Sub position and rotation are read from the sub's imagen object, whereas speakers
            ' and concert boxes expose x and y directly.
            ubicacionsubx = ubicacionsubx & "ubicacionsubx" & i & "_" & subbajo(i).imagen.ubicacion.x & ":"
            ubicacionsuby = ubicacionsuby & "ubicacionsuby" & i & "_" & subbajo(i).imagen.ubicacion.y & ":"
            rotacionsub = rotacionsub & "rotacionsub" & i & "_" & subbajo(i).imagen.rotacion & ":"
            gainsub = gainsub & "gainsub" & i & "_" & subbajo(i).gain & ":"
            delaysub = delaysub & "delaysub" & i & "_" & subbajo(i).delay & ":"
            rotacionsubmostrable = rotacionsubmostrable & "rotacionsubmostrable" & i & "_" & subbajo(i).rotacionmostrable & ":"
            ' The model name is read from entry i of modelo_bajos, so that collection must accept
            ' every index from 1 to numeromaximodesubbajos; concert boxes do the same with
            ' modelo_cajas_concert.
            modelo_sub = modelo_sub & "modelo_sub" & i & "_" & modelo_bajos(i).Text & ":"

        Next


        For i = 1 To numeromaximodecajasconcert
            ubicacionbaflesx = ubicacionbaflesx & "ubicacionbaflesx" & i & "_" & concert(i).x & ":"
            ubicacionbaflesy = ubicacionbaflesy & "ubicacionbaflesy" & i & "_" & concert(i).y & ":"
            rotacionbafles = rotacionbafles & "rotacionbafles" & i & "_" & concert(i).rotacion & ":"
            gainbafles = gainbafles & "gainbafles" & i & "_" & concert(i).gain & ":"
            delaybafles = delaybafles & "delaybafles" & i & "_" & concert(i).delay & ":"
            rotacionbaflesmostrable = rotacionbaflesmostrable & "rotacionbaflesmostrable" & i & "_" & concert(i).rotacionmostrable & ":"
            modelo_concert = modelo_concert & "modelo_concert" & i & "_" & modelo_cajas_concert(i).Text & ":"
        Next

        For i = 1 To 10
            varios_ubicacion_micx = varios_ubicacion_micx & "ubicacionmicx" & i & "_" & mic(i).x & ":"
            varios_ubicacion_micy = varios_ubicacion_micy & "ubicacionmicy" & i & "_" & mic(i).y & ":"
        Next

        ' Lines are written only up to numerodelineas, the count in use, rather than to a maximum;
        ' with zero lines the loop does not run and these strings stay Nothing.
        For i = 1 To numerodelineas
            lineax1 = lineax1 & "lineasx1_" & i & "_" & linea(i).x1 & ":"
            lineax2 = lineax2 & "lineasx2_" & i & "_" & linea(i).x2 & ":"
            lineay1 = lineay1 & "lineasy1_" & i & "_" & linea(i).y1 & ":"
            lineay2 = lineay2 & "lineasy2_" & i & "_" & linea(i).y2 & ":"
            posicionlineas = posicionlineas & "lineaestado" & i & linea(i).estado & ":"
        Next
        ' Fifty person slots are always written, while the count in use is stored separately as
        ' numero_de_humanos.
        For i = 1 To 50
            ubicacion_humanosx = ubicacion_humanosx & "humanosx" & i & "_" & humano(i).x & ":"
            ubicacion_humanosy = ubicacion_humanosy & "humanosy" & i & "_" & humano(i).y & ":"
            varios_estado_humanos = varios_estado_humanos & "humanosestado" & i & humano(i).estado & ":"


        Next
        numerodehumanos = "numero_de_humanos" & numero_de_humanos & ":"
        ' The group table is written for rows 1 to 4 with one column per subwoofer slot; grupo(2,
        ' 3) holding 5 becomes grupo2_3_5:.
        For i = 1 To numeromaximodesubbajos
            grupo1 = grupo1 & "grupo1_" & i & "_" & grupo(1, i) & ":"
            grupo2 = grupo2 & "grupo2_" & i & "_" & grupo(2, i) & ":"
            grupo3 = grupo3 & "grupo3_" & i & "_" & grupo(3, i) & ":"
            grupo4 = grupo4 & "grupo4_" & i & "_" & grupo(4, i) & ":"
        Next

        numerodelineas_texto = CStr(numerodelineas) & ":"
        ' Frequency comes from the control's Value, bandwidth from its text as typed; both are
        ' single values given a bare key later.
        frecuencia = CStr(cajafrecuencia.Value) & ":"

        ancho_de_banda = anchobanda.Text & ":"
        ' Stored as a single digit with its colon already attached.
        If colores_cambiados = True Then
            colores = "1:"
        Else
            colores = "0:"
        End If

        ' Master gain and delay are read from element 1 of each family only, one value standing
        ' for the whole family; the concert-box keys use the word bafles.
        gain_master_array = "gain_master_array" & speaker(1).gain_master & ":"
        delay_master_array = "delay_master_array" & speaker(1).delay_master & ":"
        gain_master_sub = "gain_master_sub" & subbajo(1).gain_master & ":"
        delay_master_sub = "delay_master_sub" & subbajo(1).delay_master & ":"
        gain_master_concert = "gain_master_bafles" & concert(1).gain_master & ":"
        delay_master_concert = "delay_master_bafles" & concert(1).delay_master & ":"

        ' The order of the calls below sets the order of sections in the project; flag groups and
        ' single values get a bare key call first, while the per-slot groups carry their keys
        ' inside each entry.
        agrega_a_proyecto("versionactualdegpa" & version & ":") 'Guarda version de OBVOBEX que analiza y manipula la configuracion guardada '
        agrega_a_proyecto(grupo1)
        agrega_a_proyecto(grupo2)
        agrega_a_proyecto(grupo3)
        agrega_a_proyecto(grupo4)
        agrega_a_proyecto(ubicacion_circulosx)
        agrega_a_proyecto(ubicacion_circulosy)
        agrega_a_proyecto(circulos_estado)
        agrega_a_proyecto(circulos_radio)
        agrega_a_proyecto(estado_sub)
        agrega_a_proyecto(respuesta_array)
        agrega_a_proyecto(modelo_concert)
        agrega_a_proyecto(gain_master_array)
        agrega_a_proyecto(delay_master_array)
        agrega_a_proyecto(gain_master_sub)
        agrega_a_proyecto(delay_master_sub)
        agrega_a_proyecto(gain_master_concert)
        agrega_a_proyecto(delay_master_concert)
        agrega_a_proyecto("colores")
        agrega_a_proyecto(colores)
        agrega_a_proyecto("tipo_de_array")
        agrega_a_proyecto(tipo_de_array_texto)
        agrega_a_proyecto("ubicacionpisox1")
        agrega_a_proyecto(varios_ubicacion_pisox1)
        agrega_a_proyecto("ubicacionpisoy1")
        agrega_a_proyecto(varios_ubicacion_pisoy1)
        agrega_a_proyecto("ubicacionpisox2")
        agrega_a_proyecto(varios_ubicacion_pisox2)
        agrega_a_proyecto("ubicacionpisoy2")
        agrega_a_proyecto(varios_ubicacion_pisoy2)
        agrega_a_proyecto("estadopiso")
        agrega_a_proyecto(varios_estado_piso)
        agrega_a_proyecto("estado_palabras")
        agrega_a_proyecto(estado_palabras) 'Palabras

        agrega_a_proyecto(ubicacion_palabrasx) 'Palabras
        agrega_a_proyecto(ubicacion_palabrasy) 'Palabras
        agrega_a_proyecto(size_palabras) 'Palabras
        agrega_a_proyecto(texto_palabras) 'Palabras
        agrega_a_proyecto("ancho_de_banda")
        agrega_a_proyecto(ancho_de_banda)
        agrega_a_proyecto("frecuencia")
        agrega_a_proyecto(frecuencia)
        agrega_a_proyecto("mic_estado")
        agrega_a_proyecto(varios_estado_mic)
        agrega_a_proyecto("existe_un_array")
        agrega_a_proyecto(existe_un_array)
        agrega_a_proyecto("mute_array")
        agrega_a_proyecto(mute_array)
        agrega_a_proyecto("mute_sub")
        agrega_a_proyecto(mute_sub)
        agrega_a_proyecto("mute_bafles")
        agrega_a_proyecto(mute_concert)
        agrega_a_proyecto("fase_array")
        agrega_a_proyecto(fase_array)
        agrega_a_proyecto("fase_sub")
        agrega_a_proyecto(fase_sub)
        agrega_a_proyecto("fase_bafles")
        agrega_a_proyecto(fase_concert)
        agrega_a_proyecto("estado_array")
        agrega_a_proyecto(varios_estado_array)
        agrega_a_proyecto("estado_sub")
        agrega_a_proyecto(estado_bajos)
        agrega_a_proyecto("numerodealtavoces_array")
        agrega_a_proyecto(numerodealtavocesarray)
        agrega_a_proyecto("rotaciontotal_array")
        agrega_a_proyecto(rotaciontotal_array)
        agrega_a_proyecto("ubicacionarrayx")
        agrega_a_proyecto(ubicacionarrayx)
        agrega_a_proyecto("ubicacionarrayy")
        agrega_a_proyecto(ubicacionarrayy)
        agrega_a_proyecto("ubicacionspeakerx")
        agrega_a_proyecto(ubicacionspeakerx)
        agrega_a_proyecto("ubicacionspeakery")
        agrega_a_proyecto(ubicacionspeakery)
        ' Line coordinates and states go in with no bare key, since each entry already names
        ' itself.
        agrega_a_proyecto(lineax1)
        agrega_a_proyecto(lineax2)
        agrega_a_proyecto(lineay1)
        agrega_a_proyecto(lineay2)

        agrega_a_proyecto(posicionlineas)
        ' numerodelineas_texto is a bare number, so its key is passed just before it.
        agrega_a_proyecto("numero_de_lineas")

        agrega_a_proyecto(numerodelineas_texto)
        agrega_a_proyecto(ubicacion_humanosx)
        agrega_a_proyecto(ubicacion_humanosy)
        agrega_a_proyecto(varios_estado_humanos)
        agrega_a_proyecto(numerodehumanos)

        ' Sub, mic, rotation, concert-box, gain and delay groups follow without bare keys, each
        ' entry holding its own key and index.
        agrega_a_proyecto(modelo_sub)
        agrega_a_proyecto(ubicacionsubx)
        agrega_a_proyecto(ubicacionsuby)
        agrega_a_proyecto(varios_ubicacion_micx)
        agrega_a_proyecto(varios_ubicacion_micy)
        agrega_a_proyecto(rotacionspeaker)
        agrega_a_proyecto(rotacion_speaker_mostrable)
        agrega_a_proyecto(rotacionsub)
        agrega_a_proyecto(rotacionsubmostrable)
        agrega_a_proyecto("estado_bafles")
        agrega_a_proyecto(estado_concert)
        agrega_a_proyecto(ubicacionbaflesx)
        agrega_a_proyecto(ubicacionbaflesy)
        agrega_a_proyecto(rotacionbafles)
        agrega_a_proyecto(rotacionbaflesmostrable)
        agrega_a_proyecto(gainbafles)
        agrega_a_proyecto(delaybafles)
        agrega_a_proyecto(gainspeaker)
        agrega_a_proyecto(gainsub)
        agrega_a_proyecto(delayspeaker)
        agrega_a_proyecto(delaysub)

        agrega_a_proyecto(numerodesuperficies_texto)
        ' The notepad block sits after the surfaces count and before the camera settings; its
        ' start and end markers enclose the text.
        agrega_a_proyecto(blocdenotas_texto)
        agrega_a_proyecto(camara_de_reflexiones_estado0)
        agrega_a_proyecto(camara_de_reflexiones_estado1)
        agrega_a_proyecto(camara_de_reflexiones_estado2)
        agrega_a_proyecto(camara_de_reflexiones_estado3)
        agrega_a_proyecto(camara_de_reflexiones_estado4)
        agrega_a_proyecto(camara_de_reflexiones_fuentes_imaginarias)
        agrega_a_proyecto(camara_de_reflexiones_lineas_de_fuentes_imaginarias)
        agrega_a_proyecto(camara_de_reflexiones_p1x)
        agrega_a_proyecto(camara_de_reflexiones_p1y)
        agrega_a_proyecto(camara_de_reflexiones_p2x)
        agrega_a_proyecto(camara_de_reflexiones_p2y)

    End Sub
End Class
