' Searches for the array aiming that gives the highest average summed level over the drawn floor
' points, and handles the array controls that edit each speaker's gain, delay, rotation and mute.
' Speakers form a chain: each one's x and y are taken from the previous one's p4 after
' actualizarp, and each rotation is added to the previous speaker's. Because of this, every
' rotation change has to be followed by re-chaining from speaker 1 upward. auto_ajuste and the
' control handlers write into the shared speaker and subbajo arrays, then call
' variacion_respuesta_frecuencia to refresh the response. Saving compares the proyecto text with
' its prior value and with an empty template to decide whether to prompt, and the save dialog
' writes that text to disk.
Option Strict Off
Imports System.IO
Imports System.IO.Ports
Imports System.Drawing.Graphics


Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decides whether to ask about saving by refreshing proyecto and comparing the result with its
    ''' value before the refresh and with the empty template. It prompts when the project is flagged
    ''' unsaved and is not empty. It also prompts when the project is flagged saved (or is empty)
    ''' but the refresh changed it and the result is not empty. An unchanged project flagged as
    ''' saved gives no prompt.
    ''' </summary>
    Private Sub cuidado_con_los_cambios()

        ' Captured before guarda_variable_proyecto, so any difference the refresh introduces can
        ' be detected afterward.
        Dim proyecto_anterior = proyecto
        guarda_variable_proyecto() 'Estos es guarda y actualiza la variable proyecto

        'comprueba si existe algún cambio en el proyecto y si está guardado
        If proyecto_guardado = False And proyecto <> proyecto_vacio_para_comparacion Then

            ' mensaje_acusete records which of the two reasons triggered the prompt. desea_guardar
            ' is shown modally, so this method waits until it closes.
            mensaje_acusete = "proyecto_guardado = False"
            desea_guardar.ShowDialog()
        ElseIf proyecto_anterior = proyecto Then
        Else


            ' Reached only when the project is flagged saved or equals the empty template, and the
            ' refresh changed it. A result equal to the empty template still gives no prompt.
            If proyecto_anterior <> proyecto And proyecto <> proyecto_vacio_para_comparacion Then
                mensaje_acusete = "el proyecto ha cambiado"
                desea_guardar.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes proyecto exactly as it stands to the file chosen in SaveFileDialog1, then records the
    ''' path and sets proyecto_guardado. Setting that flag is what stops cuidado_con_los_cambios
    ''' from prompting for an unsaved project. Any refresh of proyecto must therefore happen before
    ''' this dialog is confirmed.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim archivo As StreamWriter
        ' SaveFileDialog.OpenFile creates or overwrites the chosen file, and the StreamWriter
        ' wraps that stream with its default encoding.
        archivo = New StreamWriter(SaveFileDialog1.OpenFile)
        archivo.Write(proyecto)
        ' The window title shows the program version followed by the full path of the saved file.
        Me.Text = version & " - " & SaveFileDialog1.FileName
        ruta_proyecto_guardado = SaveFileDialog1.FileName
        proyecto_guardado = True
        ' Close flushes the buffered text into the file. The Dispose that follows has nothing
        ' further to release.
        archivo.Close()
        archivo.Dispose()
    End Sub


    ''' <summary>
    ''' Exhaustive grid search with two sets of variables. Speaker 1 takes an absolute rotation from
    ''' −10 to 10 degrees in 1-degree steps. The last four active speakers each take a relative
    ''' rotation of 0 to 7.5 degrees in 1.5-degree steps. Each combination is scored by the mean
    ''' summed magnitude over every floor point and six test frequencies, and the best one is
    ''' applied and shown in the controls. That gives 21×6×6×6×6 = 27216 combinations normally, or
    ''' 21×216 = 4536 with exactly four speakers.
    ''' </summary>
    Sub auto_ajuste()
        ' At least four boxes are needed because the last four active speakers are the ones being
        ' adjusted.
        If numerodeclusters.Value < 4 Then
            MsgBox("Error: El Auto-Ajuste Estadístico necesita un Array de 4 o más bafles")
            Exit Sub
        End If
        ' The floor points are the places where each combination is scored, so a first surface
        ' must exist.
        If Not piso(1).estado Then
            MsgBox("Error: La función de Auto-angulación requiere que haya ingresado una superficie. Para ello, vaya al control -Dibujar- y elija -Dibuja Superficie-")
            Exit Sub
        End If

        array.Close()
        ' Repaints the form now, because the search below does not yield to the message loop until
        ' it finishes.
        Me.Refresh()
        borrar_campo()

        Dim acermin() As Double
        Dim reduccion_inf_ang_inf, modulo, media_total, media_punto, angulo_inferior As Double
        Dim pasos_rotacion() As Single
        Dim rotacion_maxima, rotacion_minima As Integer
        Dim mejor_rotacion() As Single
        Dim posicionlineal() As Double
        Dim reduccion_sup_ang_inf, angulo_superior As Double
        Dim trama As System.Drawing.Graphics
        Dim reduccion_inf_ang_sup As Double
        Dim colordefondo As Color
        Dim numero_puntos, altavoces_activos, indice_frecuencia, indice_punto, indice_altavoz As Integer
        Dim cruces() As Double
        Dim reduccion_sup_ang_sup, frecuencia As Double
        Dim frecuencia_entera As Integer
        Dim frecuencia_inferior, frecuencia_superior As Double
        Dim frecuencias_prueba() As Single
        Dim frecuencia_calculo As Double
        Dim banda As Integer
        Dim myBitmap As Bitmap
        Dim contador, rotacion_inicial, paso1, numero_pasos, paso2, paso3, paso4, banda_inferior, banda_superior, contadori, primer_altavoz_ajustable, indice_piso, indice, auxiliar As Integer
        Dim maximo, minimo As Single
        Dim valores_auxiliares() As Single
        Dim total_puntos As Integer
        Dim raya As System.Drawing.Pen
        Dim puntos() As punto
        Dim punto_calculo As New punto
        Dim reduccion_distancia(20) As Double
        Dim distancia_x, distancia_y As Double
        Dim semitono As Single
        Dim frecuencia_alta, frecuencia_baja As Integer
        Dim lineax(), lineay() As Double
        Dim muy_cerca As Boolean
        Dim ancho_banda As Integer
        Dim precision As Double = 0.00000000001

        For index As Integer = 1 To 20
            reduccion_distancia(index) = 1
        Next

        ' The drawing objects built here are disposed at both exits of the method: the early abort
        ' inside the search and the normal end.
        myBitmap = CType(PictureBox1.Image, System.Drawing.Bitmap)
        trama = System.Drawing.Graphics.FromImage(myBitmap)
        colordefondo = Color.White
        raya = New Pen(colordefondo, 1)


        ReDim cruces(20), acermin(20)

        contadori = 1
        auxiliar = 1
        Dim suma_coseno As Double = 0
        Dim suma_seno As Double = 0
        muy_cerca = False
        contador = 0

        metros_lectura:
        frecuencia = Val(cajafrecuencia.Text) 'lectura de la frecuencia de calculo

        ReDim posicionlineal(20), lineax(20), lineay(20)

        ' Turns the bandwidth choice into a count of sixth-octave steps: 1/6 octave gives 1, 1/3
        ' gives 2, 1/2 gives 3, 1 octave gives 6 and 2 octaves give 12. Any other text gives 0.
        If anchobanda.Text = "1/6 Octava" Then
            ancho_banda = 1
        ElseIf anchobanda.Text = "1/3 Octava" Then
            ancho_banda = 2
        ElseIf anchobanda.Text = "1/2 Octava" Then
            ancho_banda = 3
        ElseIf anchobanda.Text = "1 Octava" Then
            ancho_banda = 6
        ElseIf anchobanda.Text = "2 Octavas" Then
            ancho_banda = 12
        Else
            ancho_banda = 0
        End If

        ' This typed frequency is overwritten by each test frequency inside the search. The
        ' scoring therefore uses the six fixed frequencies, not the typed one.
        frecuencia = Val(cajafrecuencia.Text)
        frecuencia_entera = CInt(frecuencia)

        ReDim frecuencias_prueba(24)
        ' 1.0594631 is the equal-tempered semitone ratio, 2^(1/12).
        semitono = 1.0594631F
        ' The six test frequencies sit at indices 1 to 6. Each falls into one third-octave band
        ' below: 400 into band 13 (315–400), 800 into 16, 1600 into 19, 3200 into 23 (3150–4000),
        ' 5000 into 24 and 10000 into 27.
        frecuencias_prueba(1) = 400
        frecuencias_prueba(2) = 800
        frecuencias_prueba(3) = 1600
        frecuencias_prueba(4) = 3200
        frecuencias_prueba(5) = 5000
        frecuencias_prueba(6) = 10000

        ReDim valores_auxiliares(20)
        minimo = 0

        ' With exactly four speakers, the first adjustable speaker is speaker 1, whose rotation
        ' comes from the outer rotacion_inicial loop. The paso1 loop therefore runs only once.
        numero_pasos = 6
        If arrayelipsis.numerodealtavoces = 4 Then
            numero_pasos = 1
        End If

        ' Relative rotation steps in degrees, indexed 1 to 6. mejor_rotacion(1) holds speaker 1's
        ' absolute rotation, and indices 2 to 5 hold the four chosen relative steps.
        ReDim pasos_rotacion(6)
        ReDim mejor_rotacion(5)
        rotacion_minima = -10
        rotacion_maxima = 10

        ' Room for 1000 points at indices 1 to 1000, so the two floors' numero_de_pasos together
        ' must not exceed 1000. numero_puntos starts at 0, so floor 1 fills from index 1 and floor
        ' 2 is appended after it.
        ReDim puntos(1000)
        For indice = 0 To 1000
            puntos(indice) = New punto
        Next

        For indice_piso = 1 To 2
            For contador = 1 To piso(indice_piso).numero_de_pasos
                puntos(contador + numero_puntos).x = piso(indice_piso).punto(contador).x
                puntos(contador + numero_puntos).y = piso(indice_piso).punto(contador).y
            Next
            numero_puntos = numero_puntos + piso(indice_piso).numero_de_pasos
        Next
        total_puntos = numero_puntos

        pasos_rotacion(1) = 0
        pasos_rotacion(2) = 1.5
        pasos_rotacion(3) = 3
        pasos_rotacion(4) = 4.5
        pasos_rotacion(5) = 6
        pasos_rotacion(6) = 7.5

        ' Lays the array out with zero rotation. Each speaker is placed at the previous one's p4,
        ' and speaker 16 is updated separately because this loop only writes its position.
        For contador = 1 To 15
            speaker(contador).rotacion = 0
            speaker(contador).actualizarp()
            speaker(contador + 1).x = speaker(contador).p4.x
            speaker(contador + 1).y = speaker(contador).p4.y
        Next
        speaker(16).actualizarp()

        ' Counts speakers whose estado is set. Subtracting 3 gives the first of the last four,
        ' which holds only if the active speakers occupy slots 1 to the count. Example: with 8
        ' active, speakers 5 to 8 are adjusted and speakers 2 to 4 keep a relative rotation of 0.
        For contador = 1 To 16
            If speaker(contador).estado Then
                altavoces_activos = altavoces_activos + 1
            End If
        Next
        primer_altavoz_ajustable = altavoces_activos - 3

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ' One bar step per combination, matching the single PerformStep inside the innermost loop.
        ' That is 21 × numero_pasos × 216 steps: 27216 normally, or 4536 for four speakers.
        ProgressBar1.Maximum = (rotacion_maxima - rotacion_minima + 1) * numero_pasos * 6 * 6 * 6
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1

        For rotacion_inicial = rotacion_minima To rotacion_maxima
            For paso1 = 1 To numero_pasos
                For paso2 = 1 To 6
                    For paso3 = 1 To 6
                        For paso4 = 1 To 6
                            ProgressBar1.PerformStep()

                            ' speaker(1).rotacion is absolute. The values set for the other
                            ' speakers are relative and become absolute in the chaining loop
                            ' below. Speakers 2 to primer−1 are reset to 0 on every pass because
                            ' the previous pass left cumulative values in them.
                            speaker(1).rotacion = rotacion_inicial
                            For indice_altavoz = 2 To primer_altavoz_ajustable - 1
                                speaker(indice_altavoz).rotacion = 0
                            Next
                            ' For four speakers, primer_altavoz_ajustable is 1, so this assignment
                            ' would overwrite rotacion_inicial. Skipping it keeps speaker 1's
                            ' rotation.
                            If arrayelipsis.numerodealtavoces <> 4 Then
                                speaker(primer_altavoz_ajustable).rotacion = pasos_rotacion(paso1)
                            End If
                            speaker(primer_altavoz_ajustable + 1).rotacion = pasos_rotacion(paso2)
                            speaker(primer_altavoz_ajustable + 2).rotacion = pasos_rotacion(paso3)
                            speaker(primer_altavoz_ajustable + 3).rotacion = pasos_rotacion(paso4)

                            ' Rebuilds the chain, making each rotation cumulative. Example:
                            ' speaker 1 at −3 followed by relative steps 0, 1.5 and 3 gives
                            ' absolute rotations −3, −1.5 and 1.5. Each speaker's actualizarp must
                            ' run before the next speaker reads its p4.
                            speaker(1).actualizarp()
                            For indice = 2 To 16
                                speaker(indice).x = speaker(indice - 1).p4.x
                                speaker(indice).y = speaker(indice - 1).p4.y
                                speaker(indice).rotacion = speaker(indice - 1).rotacion + speaker(indice).rotacion
                                speaker(indice).actualizarp()
                            Next

                            ' Each point contributes the average over the six test frequencies of
                            ' the summed magnitude. Those per-point values are then averaged over
                            ' all points.
                            For indice_punto = 1 To total_puntos
                                punto_calculo.x = puntos(indice_punto).x
                                punto_calculo.y = puntos(indice_punto).y

                                For indice_frecuencia = 1 To 6
                                    frecuencia = frecuencias_prueba(indice_frecuencia)

                                    ' Looks up the third-octave band for frecuencia. A frequency
                                    ' in the range (baja, alta] gives the band number and the
                                    ' bounds used for interpolating the tables. All six test
                                    ' frequencies fall inside the listed range.
                                    If frecuencia >= 20 And frecuencia <= 25 Then
                                        frecuencia_alta = 25
                                        frecuencia_baja = 20
                                        banda = 1
                                    ElseIf frecuencia > 25 And frecuencia <= 31 Then
                                        frecuencia_alta = 31
                                        frecuencia_baja = 25
                                        banda = 2
                                    ElseIf frecuencia > 31 And frecuencia <= 40 Then
                                        frecuencia_alta = 40
                                        frecuencia_baja = 31
                                        banda = 3
                                    ElseIf frecuencia > 40 And frecuencia <= 50 Then
                                        frecuencia_alta = 50
                                        frecuencia_baja = 40
                                        banda = 4
                                    ElseIf frecuencia > 50 And frecuencia <= 63 Then
                                        frecuencia_alta = 63
                                        frecuencia_baja = 50
                                        banda = 5
                                    ElseIf frecuencia > 63 And frecuencia <= 80 Then
                                        frecuencia_alta = 80
                                        frecuencia_baja = 63
                                        banda = 6
                                    ElseIf frecuencia > 80 And frecuencia <= 100 Then
                                        frecuencia_alta = 100
                                        frecuencia_baja = 80
                                        banda = 7
                                    ElseIf frecuencia > 100 And frecuencia <= 125 Then
                                        frecuencia_alta = 125
                                        frecuencia_baja = 100
                                        banda = 8
                                    ElseIf frecuencia > 125 And frecuencia <= 160 Then
                                        frecuencia_alta = 160
                                        frecuencia_baja = 125
                                        banda = 9
                                    ElseIf frecuencia > 160 And frecuencia <= 200 Then
                                        frecuencia_alta = 200
                                        frecuencia_baja = 160
                                        banda = 10
                                    ElseIf frecuencia > 200 And frecuencia <= 250 Then
                                        frecuencia_alta = 250
                                        frecuencia_baja = 200
                                        banda = 11
                                    ElseIf frecuencia > 250 And frecuencia <= 315 Then
                                        frecuencia_alta = 315
                                        frecuencia_baja = 250
                                        banda = 12
                                    ElseIf frecuencia > 315 And frecuencia <= 400 Then
                                        frecuencia_alta = 400
                                        frecuencia_baja = 315
                                        banda = 13
                                    ElseIf frecuencia > 400 And frecuencia <= 500 Then
                                        frecuencia_alta = 500
                                        frecuencia_baja = 400
                                        banda = 14
                                    ElseIf frecuencia > 500 And frecuencia <= 630 Then
                                        frecuencia_alta = 630
                                        frecuencia_baja = 500
                                        banda = 15
                                    ElseIf frecuencia > 630 And frecuencia <= 800 Then
                                        frecuencia_alta = 800
                                        frecuencia_baja = 630
                                        banda = 16
                                    ElseIf frecuencia > 800 And frecuencia <= 1000 Then
                                        frecuencia_alta = 1000
                                        frecuencia_baja = 800
                                        banda = 17
                                    ElseIf frecuencia > 1000 And frecuencia <= 1250 Then
                                        frecuencia_alta = 1250
                                        frecuencia_baja = 1000
                                        banda = 18
                                    ElseIf frecuencia > 1250 And frecuencia <= 1600 Then
                                        frecuencia_alta = 1600
                                        frecuencia_baja = 1250
                                        banda = 19
                                    ElseIf frecuencia > 1600 And frecuencia <= 2000 Then
                                        frecuencia_alta = 2000
                                        frecuencia_baja = 1600
                                        banda = 20
                                    ElseIf frecuencia > 2000 And frecuencia <= 2500 Then
                                        frecuencia_alta = 2500
                                        frecuencia_baja = 2000
                                        banda = 21
                                    ElseIf frecuencia > 2500 And frecuencia <= 3150 Then
                                        frecuencia_alta = 3150
                                        frecuencia_baja = 2500
                                        banda = 22
                                    ElseIf frecuencia > 3150 And frecuencia <= 4000 Then
                                        frecuencia_alta = 4000
                                        frecuencia_baja = 3150
                                        banda = 23
                                    ElseIf frecuencia > 4000 And frecuencia <= 5000 Then
                                        frecuencia_alta = 5000
                                        frecuencia_baja = 4000
                                        banda = 24
                                    ElseIf frecuencia > 5000 And frecuencia <= 6300 Then
                                        frecuencia_alta = 6300
                                        frecuencia_baja = 5000
                                        banda = 25
                                    ElseIf frecuencia > 6300 And frecuencia <= 8000 Then
                                        frecuencia_alta = 8000
                                        frecuencia_baja = 6300
                                        banda = 26
                                    ElseIf frecuencia > 8000 And frecuencia <= 10000 Then
                                        frecuencia_alta = 10000
                                        frecuencia_baja = 8000
                                        banda = 27
                                    ElseIf frecuencia > 10000 And frecuencia <= 12500 Then
                                        frecuencia_alta = 12500
                                        frecuencia_baja = 10000
                                        banda = 28
                                    ElseIf frecuencia > 12500 And frecuencia <= 16000 Then
                                        frecuencia_alta = 16000
                                        frecuencia_baja = 12500
                                        banda = 29
                                    ElseIf frecuencia > 16000 And frecuencia <= 20000 Then
                                        frecuencia_alta = 20000
                                        frecuencia_baja = 16000
                                        banda = 30
                                    End If

                                    ' The lower table column is banda and the upper one is
                                    ' banda+1. At frecuencia equal to alta, the upper column's
                                    ' weight is alta−baja and the lower column's is 0. Example:
                                    ' 400 Hz in band 13 (315–400) puts weight 85 on band 14 and 0
                                    ' on band 13.
                                    banda_inferior = banda
                                    banda_superior = banda + 1
                                    frecuencia_inferior = frecuencia_baja
                                    frecuencia_superior = frecuencia_alta
                                    frecuencia_calculo = frecuencia

                                    ' Straight-line distance from each active speaker's pr to the
                                    ' point. It divides the amplitude and also adds to the path
                                    ' length used for the phase.
                                    For contadori = 1 To arrayelipsis.numeromaximodealtavoces
                                        If speaker(contadori).estado Then
                                            speaker(contadori).distancia = Math.Sqrt((speaker(contadori).pr.x - punto_calculo.x) ^ 2 + (speaker(contadori).pr.y - punto_calculo.y) ^ 2)
                                            If speaker(contadori).distancia < 0.5 Then
                                                muy_cerca = True
                                            End If
                                        End If
                                    Next

                                    For contadori = 1 To numeromaximodesubbajos
                                        If subbajo(contadori).estado Then
                                            subbajo(contadori).distancia = Math.Sqrt((subbajo(contadori).pr.x - punto_calculo.x) ^ 2 + (subbajo(contadori).pr.y - punto_calculo.y) ^ 2)
                                            If subbajo(contadori).distancia < 0.5 Then
                                                muy_cerca = True
                                            End If
                                        End If
                                    Next

                                    ' Bearing from speaker to point, in radians over [0, 2π)
                                    ' measured counterclockwise from +x. The quadrant is chosen
                                    ' from the signs first, so Atan(|dy/dx|) is only evaluated
                                    ' when dx is not 0. Example: dx = −1, dy = 1 gives π − π/4,
                                    ' which is 135°. A zero offset gives 0.
                                    For contadori = 1 To arrayelipsis.numeromaximodealtavoces
                                        If speaker(contadori).estado Then
                                            distancia_x = punto_calculo.x - speaker(contadori).pr.x
                                            distancia_y = punto_calculo.y - speaker(contadori).pr.y

                                            If distancia_x < 0 And distancia_y > 0 Then
                                                speaker(contadori).angulo = Math.PI - Math.Atan(Math.Abs(distancia_y / distancia_x))
                                            ElseIf distancia_x > 0 And distancia_y > 0 Then
                                                speaker(contadori).angulo = Math.Atan(Math.Abs(distancia_y / distancia_x))
                                            ElseIf distancia_x > 0 And distancia_y < 0 Then
                                                speaker(contadori).angulo = 2 * Math.PI - Math.Atan(Math.Abs(distancia_y / distancia_x))
                                            ElseIf distancia_x < 0 And distancia_y < 0 Then
                                                speaker(contadori).angulo = Math.PI + Math.Atan(Math.Abs(distancia_y / distancia_x))
                                            ElseIf distancia_x = 0 And distancia_y > 0 Then
                                                speaker(contadori).angulo = Math.PI / 2
                                            ElseIf distancia_x = 0 And distancia_y < 0 Then
                                                speaker(contadori).angulo = 3 * Math.PI / 2
                                            ElseIf distancia_x > 0 And distancia_y = 0 Then
                                                speaker(contadori).angulo = 0
                                            ElseIf distancia_x < 0 And distancia_y = 0 Then
                                                speaker(contadori).angulo = Math.PI
                                            ElseIf distancia_x = 0 And distancia_y = 0 Then
                                                speaker(contadori).angulo = 0
                                            End If

                                            ' Converted to degrees, shifted by the speaker's
                                            ' absolute rotation, then wrapped once into 0–360.
                                            ' Example: 350° + 15 = 365, which wraps to 5°. A
                                            ' single wrap only covers shifts within ±360.
                                            speaker(contadori).angulo = speaker(contadori).angulo * 180 / Math.PI + speaker(contadori).rotacion
                                            If speaker(contadori).angulo >= 360 Then
                                                speaker(contadori).angulo = speaker(contadori).angulo - 360
                                            End If
                                            If speaker(contadori).angulo < 0 Then
                                                speaker(contadori).angulo = 360 + speaker(contadori).angulo
                                            End If

                                            ' Works in 5° polar steps, with index 0 to 71 and the
                                            ' angle lying between index×5 and index×5+5. Example:
                                            ' 37.3° gives index 7, between 35° and 40°.
                                            speaker(contadori).indicepolar = CInt(Math.Truncate(speaker(contadori).angulo / 5))
                                            angulo_inferior = speaker(contadori).indicepolar * 5
                                            angulo_superior = angulo_inferior + 5

                                            ' An index of 72 or more means the angle is outside
                                            ' [0, 360). The speaker number and angle are shown,
                                            ' and the whole search ends without applying any
                                            ' result.
                                            If speaker(contadori).indicepolar >= 72 Then
                                                MsgBox(contadori)
                                                MsgBox(speaker(contadori).angulo)
                                                raya.Dispose()
                                                trama.Dispose()
                                                Exit Sub
                                            End If

                                            ' Bilinear interpolation in Reduccion_polar. The
                                            ' values are weighted by frequency distance to the
                                            ' band bounds and by angle distance to the 5° bounds,
                                            ' then divided by band width × 5. Example: at 400 Hz
                                            ' and 37.3°, only the banda+1 values count. The 35°
                                            ' value is weighted 2.7 and the 40° value 2.3, which
                                            ' sum to 5.
                                            reduccion_inf_ang_inf = Reduccion_polar(banda, speaker(contadori).indicepolar)
                                            reduccion_sup_ang_inf = Reduccion_polar(banda + 1, speaker(contadori).indicepolar)
                                            reduccion_inf_ang_sup = Reduccion_polar(banda, speaker(contadori).indicepolar + 1)
                                            reduccion_sup_ang_sup = Reduccion_polar(banda + 1, speaker(contadori).indicepolar + 1)

                                            speaker(contadori).reduccion_angulo = ((frecuencia_calculo - frecuencia_inferior) * reduccion_sup_ang_inf + (frecuencia_superior - frecuencia_calculo) * reduccion_inf_ang_inf) * (angulo_superior - speaker(contadori).angulo) + ((frecuencia_calculo - frecuencia_inferior) * reduccion_sup_ang_sup + (frecuencia_superior - frecuencia_calculo) * reduccion_inf_ang_sup) * (speaker(contadori).angulo - angulo_inferior)
                                            speaker(contadori).reduccion_angulo = speaker(contadori).reduccion_angulo / ((frecuencia_superior - frecuencia_inferior) * (angulo_superior - angulo_inferior))
                                        End If
                                    Next

                                    ' Subwoofers use the same linear frequency interpolation, with
                                    ' no angular term. It is computed for every subbajo, but only
                                    ' active ones are summed later.
                                    For contadori = 1 To numeromaximodesubbajos
                                        subbajo(contadori).reduccion_frecuencia = ((frecuencia_calculo - frecuencia_inferior) * reduccion_frecuencia_bajos(banda_superior) + (frecuencia_superior - frecuencia_calculo) * reduccion_frecuencia_bajos(banda_inferior)) / (frecuencia_superior - frecuencia_inferior)
                                    Next

                                    ' Speakers roll off below fdecorterealsuperior at pendiente
                                    ' per octave, since log(fc/f)/log 2 counts octaves. Example:
                                    ' fc 800, f 400, pendiente 24 gives −24.
                                    For contadori = 1 To arrayelipsis.numeromaximodealtavoces
                                        If frecuencia < fdecorterealsuperior Then
                                            speaker(contadori).reduccion_crossover = -(pendiente * Math.Log(fdecorterealsuperior / frecuencia) / Math.Log(2))
                                        Else
                                            speaker(contadori).reduccion_crossover = 0
                                        End If
                                    Next

                                    ' Subwoofers mirror this above fdecorterealinferior. Example:
                                    ' 400 Hz with fc 100 is two octaves up, giving −2 × pendiente.
                                    For contadori = 1 To numeromaximodesubbajos
                                        If frecuencia > fdecorterealinferior Then
                                            subbajo(contadori).reduccion_crossover = -(pendiente * Math.Log(frecuencia / fdecorterealinferior) / Math.Log(2))
                                        Else
                                            subbajo(contadori).reduccion_crossover = 0
                                        End If
                                    Next

                                    ' Gains and reductions add as dB and become a linear factor
                                    ' through 10^(dB/20). That factor is divided by distance, and
                                    ' mute (0 or 1, toggled by mute_array) silences a slot.
                                    ' Example: −6 dB at 2 m gives about 0.501/2 ≈ 0.25.
                                    For contadori = 1 To arrayelipsis.numeromaximodealtavoces
                                        If speaker(contadori).estado Then
                                            ' A zero distance would divide by zero, so a fixed
                                            ' amplitude of 100000 times mute is assigned directly
                                            ' instead.
                                            If speaker(contadori).distancia = 0 Then
                                                speaker(contadori).amplitud = 100000 * speaker(contadori).mute
                                            Else
                                                speaker(contadori).amplitud = 10 ^ ((speaker(contadori).gain + speaker(contadori).reduccion_angulo + speaker(contadori).reduccion_crossover + speaker(contadori).gain_master) / 20) / speaker(contadori).distancia
                                                speaker(contadori).amplitud = speaker(contadori).amplitud * speaker(contadori).mute
                                            End If
                                        End If
                                    Next

                                    For contadori = 1 To numeromaximodesubbajos
                                        If subbajo(contadori).estado Then
                                            If subbajo(contadori).distancia = 0 Then
                                                subbajo(contadori).amplitud = 100000 * subbajo(contadori).mute
                                            Else
                                                ' Same conversion as for speakers, but without any
                                                ' angular reduction, so subwoofers radiate equally
                                                ' in all directions here.
                                                subbajo(contadori).amplitud = 10 ^ ((subbajo(contadori).gain + subbajo(contadori).reduccion_crossover + subbajo(contadori).reduccion_frecuencia + subbajo(contadori).gain_master) / 20) / subbajo(contadori).distancia
                                                subbajo(contadori).amplitud = subbajo(contadori).amplitud * subbajo(contadori).mute
                                            End If
                                        End If
                                    Next

                                    ' Phase is (distance + delay path) / wavelength × 2π. The
                                    ' delay in milliseconds becomes meters at 340 m/s, and the
                                    ' wavelength is 340/f. Example: 10 m at 400 Hz gives a
                                    ' wavelength of 0.85 m, about 11.76 cycles, or about 73.9 rad.
                                    ' polaridad is added as an offset, and π means inverted.
                                    For contadori = 1 To arrayelipsis.numeromaximodealtavoces
                                        If speaker(contadori).estado Then
                                            speaker(contadori).angulodefase = (speaker(contadori).distancia + 340 * (speaker(contadori).delay + speaker(contadori).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia)
                                            ' Dividing by f/1000 cancels the f in the wavelength.
                                            ' Above 1 kHz, each speaker's phase therefore equals
                                            ' its 1000 Hz phase; 3200 Hz, for example, gets the
                                            ' 1000 Hz phase. Subwoofers have no such cap.
                                            If frecuencia > 1000 Then
                                                speaker(contadori).angulodefase = speaker(contadori).angulodefase / (frecuencia / 1000)
                                            End If
                                            speaker(contadori).angulodefase = speaker(contadori).angulodefase + speaker(contadori).polaridad
                                        End If
                                    Next

                                    For contadori = 1 To numeromaximodesubbajos
                                        If subbajo(contadori).estado Then
                                            subbajo(contadori).angulodefase = subbajo(contadori).polaridad + (subbajo(contadori).distancia + 340 * (subbajo(contadori).delay + subbajo(contadori).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia)
                                        End If
                                    Next

                                    ' Phasor sum: the cosine and sine parts of all active speakers
                                    ' and subwoofers add into two totals. Their hypotenuse is the
                                    ' combined magnitude at this point and frequency.
                                    For contadori = 1 To arrayelipsis.numeromaximodealtavoces
                                        If speaker(contadori).estado Then
                                            suma_coseno += speaker(contadori).amplitud * Math.Cos(speaker(contadori).angulodefase)
                                        End If
                                    Next

                                    For contadori = 1 To numeromaximodesubbajos
                                        If subbajo(contadori).estado Then
                                            suma_coseno += subbajo(contadori).amplitud * Math.Cos(subbajo(contadori).angulodefase)
                                        End If
                                    Next

                                    For contadori = 1 To arrayelipsis.numeromaximodealtavoces
                                        If speaker(contadori).estado Then
                                            suma_seno += speaker(contadori).amplitud * Math.Sin(speaker(contadori).angulodefase)
                                        End If
                                    Next

                                    For contadori = 1 To numeromaximodesubbajos
                                        If subbajo(contadori).estado Then
                                            suma_seno += subbajo(contadori).amplitud * Math.Sin(subbajo(contadori).angulodefase)
                                        End If
                                    Next

                                    ' The totals are reset right after use because they persist
                                    ' across frequencies and points. Without the reset, one
                                    ' frequency's sum would carry into the next.
                                    modulo = Math.Sqrt(suma_seno ^ 2 + suma_coseno ^ 2)
                                    suma_seno = 0
                                    suma_coseno = 0
                                    muy_cerca = False
                                    media_punto += modulo
                                Next

                                ' Averages over the six frequencies. media_punto is then cleared
                                ' for the next point.
                                media_punto /= 6
                                media_total += media_punto
                                media_punto = 0
                            Next

                            ' Only a strictly higher score replaces the best, so on ties the
                            ' earliest combination in loop order is kept. maximo starts at 0, so
                            ' if no score is above 0, mejor_rotacion stays all zeros.
                            media_total /= total_puntos
                            If media_total > maximo Then
                                maximo = CSng(media_total)
                                mejor_rotacion(1) = rotacion_inicial
                                mejor_rotacion(2) = pasos_rotacion(paso1)
                                mejor_rotacion(3) = pasos_rotacion(paso2)
                                mejor_rotacion(4) = pasos_rotacion(paso3)
                                mejor_rotacion(5) = pasos_rotacion(paso4)
                            End If
                            media_total = 0
                        Next
                    Next
                Next
            Next
        Next

        ' Applies the winner. Speaker 1 gets the best absolute rotation, which is shown as
        ' rotaciontotal, while its own displayed relative rotation is 0. The adjustable speakers
        ' receive their relative steps as both rotacion and rotacionmostrable.
        speaker(1).rotacion = mejor_rotacion(1)
        speaker(1).rotacionmostrable = 0
        arrayelipsis.rotaciontotal = CInt(mejor_rotacion(1))
        For indice_altavoz = 2 To primer_altavoz_ajustable - 1
            speaker(indice_altavoz).rotacion = 0
            speaker(indice_altavoz).rotacionmostrable = 0
        Next
        If arrayelipsis.numerodealtavoces <> 4 Then
            speaker(primer_altavoz_ajustable).rotacion = mejor_rotacion(2)
        End If
        speaker(primer_altavoz_ajustable + 1).rotacion = mejor_rotacion(3)
        speaker(primer_altavoz_ajustable + 2).rotacion = mejor_rotacion(4)
        speaker(primer_altavoz_ajustable + 3).rotacion = mejor_rotacion(5)
        ' For four speakers primer is 1, so this writes mejor_rotacion(2) to speaker 1. That value
        ' is step 1, which is 0, because only paso1 = 1 was tried.
        speaker(primer_altavoz_ajustable).rotacionmostrable = mejor_rotacion(2)
        speaker(primer_altavoz_ajustable + 1).rotacionmostrable = mejor_rotacion(3)
        speaker(primer_altavoz_ajustable + 2).rotacionmostrable = mejor_rotacion(4)
        speaker(primer_altavoz_ajustable + 3).rotacionmostrable = mejor_rotacion(5)

        ' Same chaining as in the search, turning the relative rotations into absolute ones and
        ' positioning each speaker at the previous p4.
        speaker(1).actualizarp()
        For indice = 2 To 16
            speaker(indice).x = speaker(indice - 1).p4.x
            speaker(indice).y = speaker(indice - 1).p4.y
            speaker(indice).rotacion = speaker(indice - 1).rotacion + speaker(indice).rotacion
            speaker(indice).actualizarp()
        Next

        ' Speakers after the four adjusted ones get a relative rotation of 0 and are chained
        ' again. They therefore continue in the direction of the last adjusted speaker.
        For indice = primer_altavoz_ajustable + 4 To 16
            speaker(indice).rotacion = 0
            speaker(indice).rotacionmostrable = 0
        Next
        For indice = primer_altavoz_ajustable + 4 To 16
            speaker(indice).x = speaker(indice - 1).p4.x
            speaker(indice).y = speaker(indice - 1).p4.y
            speaker(indice).rotacion = speaker(indice - 1).rotacion + speaker(indice).rotacion
            speaker(indice).actualizarp()
        Next

        ' The response is recomputed from the final layout before the controls are updated to
        ' match.
        variacion_respuesta_frecuencia()

        ' Syncs the controls to speaker state. Muted slots show muteon and slots with polarity π
        ' show faseinv; images for the opposite state are left as they are.
        For contador = 1 To arrayelipsis.numeromaximodealtavoces
            If speaker(contador).mute = 0 Then
                mutes(contador).Image = bodega.muteon.Image
            End If
            If speaker(contador).polaridad = Math.PI Then
                fases(contador).Image = bodega.faseinv.Image
            End If
            ganancia(contador).Value = CDec(speaker(contador).gain)
            delay(contador).Value = CDec(speaker(contador).delay)
        Next

        For contador = 1 To arrayelipsis.numeromaximodealtavoces
            If speaker(contador).estado Then
                coordenadax(contador).Text = speaker(contador).x
                coordenaday(contador).Text = speaker(contador).y
            End If
        Next

        numerodeclusters.Value = CDec(arrayelipsis.numerodealtavoces)

        ' rotaciones receive the relative values and rotaciontotal receives speaker 1's absolute
        ' rotation. This matches how cambioderotacion_bajos rebuilds the chain from these same
        ' controls.
        For contador = 1 To arrayelipsis.numeromaximodealtavoces
            rotaciones(contador).Value = CDec(speaker(contador).rotacionmostrable)
        Next
        rotaciontotal.Value = CDec(arrayelipsis.rotaciontotal)
        raya.Dispose()
        trama.Dispose()

    End Sub
    ''' <summary>
    ''' Finds which ganancia control raised the event by reference equality and copies its value
    ''' into that speaker's gain, then recomputes. A sender that matches none still triggers the
    ''' recomputation.
    ''' </summary>
    Private Sub cambia_ganancia_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles gain16.ValueChanged, gain15.ValueChanged, gain14.ValueChanged, gain13.ValueChanged, _
    gain12.ValueChanged, gain11.ValueChanged, gain10.ValueChanged, gain9.ValueChanged, _
    gain8.ValueChanged, gain7.ValueChanged, gain6.ValueChanged, gain5.ValueChanged, _
    gain4.ValueChanged, gain3.ValueChanged, gain2.ValueChanged, gain1.ValueChanged
        Dim contadori As Integer
        For contadori = 1 To arrayelipsis.numeromaximodealtavoces
            If sender.Equals(ganancia(contadori)) Then
                speaker(contadori).gain = ganancia(contadori).Value
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Same pattern for delay. The phase calculation reads this value as milliseconds.
    ''' </summary>
    Private Sub cambia_delay_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles delay16.ValueChanged, delay13.ValueChanged, delay14.ValueChanged, delay15.ValueChanged, _
    delay12.ValueChanged, delay9.ValueChanged, delay10.ValueChanged, delay11.ValueChanged, _
    delay1.ValueChanged, delay2.ValueChanged, delay3.ValueChanged, delay4.ValueChanged, _
    delay5.ValueChanged, delay6.ValueChanged, delay8.ValueChanged, delay7.ValueChanged
        Dim contadori As Integer
        For contadori = 1 To arrayelipsis.numeromaximodealtavoces
            If sender.Equals(delay(contadori)) Then
                speaker(contadori).delay = delay(contadori).Value
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Ignores sender and rebuilds every speaker's rotation from all the rotaciones values. It
    ''' returns at once while controles_deshabilitados is True, so several controls can be set in
    ''' that state without rebuilding the chain each time.
    ''' </summary>
    Private Sub cambioderotacion_bajos(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles rotacion16.ValueChanged, rotacion13.ValueChanged, rotacion14.ValueChanged, rotacion15.ValueChanged, _
    rotacion12.ValueChanged, rotacion9.ValueChanged, rotacion10.ValueChanged, rotacion11.ValueChanged, _
    rotacion1.ValueChanged, rotacion2.ValueChanged, rotacion3.ValueChanged, rotacion4.ValueChanged, _
    rotacion5.ValueChanged, rotacion6.ValueChanged, rotacion7.ValueChanged, rotacion8.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim contador As Integer
        For contador = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(contador).rotacion = rotaciones(contador).Value
            speaker(contador).rotacionmostrable = rotaciones(contador).Value
        Next
        ' Converts relative rotations to absolute ones. rotaciontotal is added to speaker 1, then
        ' each speaker adds the previous speaker's absolute rotation. Example: rotaciontotal 5
        ' with relatives 0, 2 and 3 gives 5, 7 and 10. rotacionmostrable keeps the relative
        ' values.
        speaker(1).rotacion = speaker(1).rotacion + rotaciontotal.Value
        For contador = 2 To arrayelipsis.numeromaximodealtavoces
            speaker(contador).rotacion = speaker(contador).rotacion + speaker(contador - 1).rotacion
        Next
        ' Positions are chained only after the rotations are final, because each speaker's x and y
        ' come from the previous speaker's p4 as updated by actualizarp.
        speaker(1).actualizarp()
        For contador = 2 To arrayelipsis.numeromaximodealtavoces
            speaker(contador).x = speaker(contador - 1).p4.x
            speaker(contador).y = speaker(contador - 1).p4.y
            speaker(contador).actualizarp()
        Next
        ' Coordinates are refreshed before the response is recomputed. The installation view is
        ' redrawn only while its panel is visible.
        actualizarcoordenadas_array() 'Para que sean coincidentes los valores desplegados y los reales
        variacion_respuesta_frecuencia()
        If panelinstalacion.Visible Then
            actualizaydibuja_instalacion()
        End If
    End Sub
    ''' <summary>
    ''' Writes each active speaker's x and y into its boxes and blanks the boxes of inactive slots.
    ''' With Option Strict Off, the numbers are converted to text implicitly.
    ''' </summary>
    Sub actualizarcoordenadas_array()
        Dim contadori As Integer
        For contadori = 1 To arrayelipsis.numeromaximodealtavoces
            If speaker(contadori).estado Then
                coordenadax(contadori).Text = speaker(contadori).x
                coordenaday(contadori).Text = speaker(contadori).y
            Else
                coordenadax(contadori).Text = ""
                coordenaday(contadori).Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Toggles the clicked slot's mute between 1 and 0, showing muteon when the value is 0 and
    ''' muteoff when it is 1. mute multiplies amplitude in the calculations, so 0 silences that
    ''' speaker. The response is then recomputed.
    ''' </summary>
    Private Sub mute_array(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles mute16.Click, mute15.Click, mute14.Click, mute13.Click, _
    mute12.Click, mute11.Click, mute10.Click, mute9.Click, _
    mute8.Click, mute7.Click, mute6.Click, mute5.Click, _
    mute4.Click, mute3.Click, mute2.Click, mute1.Click

        Dim contadori As Integer
        For contadori = 1 To arrayelipsis.numeromaximodealtavoces
            If sender.Equals(mutes(contadori)) Then
                If speaker(contadori).mute = 1 Then
                    speaker(contadori).mute = 0
                    mutes(contadori).Image = bodega.muteon.Image
                Else
                    speaker(contadori).mute = 1
                    mutes(contadori).Image = bodega.muteoff.Image
                End If
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

End Class
