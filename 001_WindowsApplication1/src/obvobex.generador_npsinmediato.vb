' Computes the instantaneous sound pressure level at each of ten microphone slots for one
' frequency, by adding every active speaker, concert box and subbajo as a phasor. Each source's
' level comes from its rated SPL and gains, plus a directivity loss read bilinearly from a
' frequency-by-angle table, a crossover slope and inverse-distance spreading. Its phase comes from
' path length plus delay. The pass writes per-unit fields (angulo, indicepolar, reduccion_angulo,
' reduccion_crossover, distancia, amplitud, angulodefase) in that order and later steps read them,
' so the steps cannot be reordered. Also here: a text parser that fills niv1/niv2 with directivity
' samples and interpolates between them, and a mouse-down handler that records where a press
' began.
Imports System.Math

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works at one frequency and writes one rounded level per active microphone into
    ''' nps_inmediato(k). The microphone's diaphragm is the receiving point for every angle and
    ''' distance. Active sources are those whose estado is set.
    ''' </summary>
    Private Sub generador_npsinmediato(ByVal frecuencia, ByVal numero_de_microfono)

        Dim indicefrecuencia, indicefrecuenciadeabajo, indicefrecuenciadearriba, k As Integer
        Dim indices() As Double
        Dim frecuenciadeabajo, frecuenciadearriba As Integer
        Dim j, cuenta, paso, z As Integer
        Dim amplitudpromedio As Double
        Dim solouno, frecuencia_alementar, texto_frecuencia As String
        Dim lapiz As Pen
        Dim color As Color
        Dim texto3, texto4 As String
        Dim cospi(), cuan() As Single
        Dim dato_de_frecuencia As punto
        Dim imagenbmp As Bitmap
        Dim respuesta_guardar() As Single
        Dim hay_speaker_muy_cerca_del_microfono_usado As Boolean
        Dim st As Double
        Dim frecuencia0, frecuenciamax, frecuenciadetrabajo As Double
        Dim angulominimo, anguloMaximo As Double
        Dim x1, y1 As Single
        Dim amplitud_pura, sumatoria_pura As Single
        Dim sumatoria_coseno, sumatoria_seno As Single

        ' Above 20000 Hz nothing is computed and all ten readouts are blanked. Below that,
        ' readouts are still blanked per microphone from 16000 Hz up.
        If frecuencia > 20000 Then
            For z = 1 To 10
                Me.nps_inmediato(z).Text = ""
            Next z
            Return
        End If

        Dim distanciarminima As Double = 0.00000000001

        ReDim respuesta_guardar(750)

        solouno = ""
        frecuencia_alementar = "2000"
        texto_frecuencia = "-5000"
        texto3 = ""
        texto4 = ""

        Dim grafico As System.Drawing.Graphics

        ' The bitmap of respfrecuencia backs a Graphics object and a pen, and both are disposed
        ' when the loop ends.
        imagenbmp = CType(Me.respfrecuencia.Image, Bitmap)

        cuenta = 1
        paso = 1

        sumatoria_coseno = 0
        sumatoria_seno = 0

        hay_speaker_muy_cerca_del_microfono_usado = False
        ReDim indices(20)

        ReDim cospi(20)
        ReDim cuan(20)
        grafico = System.Drawing.Graphics.FromImage(imagenbmp)
        color = Drawing.Color.Blue
        lapiz = New Pen(color, 0)

        Dim lim As Single

        lim = 1.0293022 'distancia entre frecuencia y frecuencia

        Dim r() As Single

        ReDim r(8)

        Dim numerodebloques As Integer

        numerodebloques = 0

        sumatoria_pura = 0

        dato_de_frecuencia = New punto

        ' k walks microphone slots 1 to 10. A microphone whose estado is off is skipped and its
        ' readout keeps whatever text it had.
        k = 1

        Do

            If Me.mic(k).estado Then

                lapiz.Color = Me.mic(k).color

                r(0) = frecuencia_izquierda * raiz_n_de_2 ^ j
                r(1) = r(0) * lim
                r(2) = r(0) / lim
                r(3) = r(0) * lim ^ 2
                r(4) = r(0) / lim ^ 2
                r(5) = r(0) * lim ^ 3
                r(6) = r(0) / lim ^ 3
                r(7) = r(0) * lim ^ 4
                r(8) = r(0) / lim ^ 4

                ' st is the working frequency for every table lookup, crossover slope and phase
                ' below.
                st = frecuencia

                dato_de_frecuencia.x = Me.mic(k).diafragma.x
                dato_de_frecuencia.y = Me.mic(k).diafragma.y


                ' This finds the table interval with frecuencia(cuenta) < st <= frecuencia(cuenta
                ' + 1), or st = frecuencia(1) for the first interval, so the list must be
                ' ascending. If st matches no interval, the bounds and
                ' index keep the values from the last match, or zero on the first call.
                For cuenta = 1 To Me.speaker(1).reductor.numero_de_frecuencias - 1


                    If (st > Me.speaker(1).reductor.frecuencia(cuenta) Or (cuenta = 1 And st = Me.speaker(1).reductor.frecuencia(cuenta))) And st <= Me.speaker(1).reductor.frecuencia(cuenta + 1) Then

                        frecuenciadearriba = Me.speaker(1).reductor.frecuencia(cuenta + 1)
                        frecuenciadeabajo = Me.speaker(1).reductor.frecuencia(cuenta)
                        indicefrecuencia = cuenta

                    End If

                Next cuenta

                ' The speaker table interval is turned into a lower index, an upper index and
                ' their frequencies, which the speaker interpolation below uses.
                indicefrecuenciadeabajo = indicefrecuencia
                indicefrecuenciadearriba = indicefrecuencia + 1

                frecuencia0 = frecuenciadeabajo
                frecuenciamax = frecuenciadearriba
                frecuenciadetrabajo = st


                ' For each active speaker, finds the bearing from the speaker's pr point to the
                ' microphone, measured in the speaker's own rotated frame.
                For cuenta = 1 To Me.arrayelipsis.numeromaximodealtavoces
                    If Me.speaker(cuenta).estado Then


                        x1 = dato_de_frecuencia.x - Me.speaker(cuenta).pr.x
                        y1 = dato_de_frecuencia.y - Me.speaker(cuenta).pr.y

                        ' The quadrant cases rebuild a full-circle angle from Atan(|y1/x1|),
                        ' giving radians in [0, 2π) counter-clockwise from +x toward +y. For
                        ' example, x1 = -1 and y1 = 1 gives π - π/4 = 3π/4. Cases with x1 = 0 are
                        ' set directly so y1/x1 is never divided by zero.
                        If x1 < 0 And y1 > 0 Then


                            Me.speaker(cuenta).angulo = PI - Atan(Abs(y1 / x1))


                        ElseIf x1 > 0 And y1 > 0 Then


                            Me.speaker(cuenta).angulo = Atan(Abs(y1 / x1))


                        ElseIf x1 > 0 And y1 < 0 Then


                            Me.speaker(cuenta).angulo = 2 * PI - Atan(Abs(y1 / x1))


                        ElseIf x1 < 0 And y1 < 0 Then


                            Me.speaker(cuenta).angulo = PI + Atan(Abs(y1 / x1))


                        ElseIf x1 = 0 And y1 > 0 Then


                            Me.speaker(cuenta).angulo = PI / 2


                        ElseIf x1 = 0 And y1 < 0 Then


                            Me.speaker(cuenta).angulo = 3 * PI / 2

                        ElseIf x1 > 0 And y1 = 0 Then

                            Me.speaker(cuenta).angulo = 0

                        ElseIf x1 < 0 And y1 = 0 Then

                            Me.speaker(cuenta).angulo = PI

                        ElseIf x1 = 0 And y1 = 0 Then

                            Me.speaker(cuenta).angulo = 0

                        End If

                        ' Converts to degrees and adds the speaker's rotacion, so the angle is
                        ' taken relative to the speaker's facing.
                        Me.speaker(cuenta).angulo = Me.speaker(cuenta).angulo * 180 / PI + Me.speaker(cuenta).rotacion


                        ' Only one wrap is applied, so results land in 0..360 only when radians
                        ' plus rotation fall between -360 and 720 degrees. An exact 360 is kept,
                        ' because the test is > and not >=.
                        If Me.speaker(cuenta).angulo > 360 Then

                            Me.speaker(cuenta).angulo = Me.speaker(cuenta).angulo - 360

                        End If

                        If Me.speaker(cuenta).angulo < 0 Then


                            Me.speaker(cuenta).angulo = 360 + Me.speaker(cuenta).angulo

                        End If


                        ' The table has a column every 5 degrees. An angle of 37.3 gives index 7
                        ' and bounds 35 to 40. Column indicepolar + 1 is also read, so an angle of
                        ' exactly 360 reads column 73.
                        Me.speaker(cuenta).indicepolar = Truncate(Me.speaker(cuenta).angulo / 5)

                        angulominimo = Me.speaker(cuenta).indicepolar * 5

                        anguloMaximo = angulominimo + 5


                        Dim M00, M01, M10, M11 As Double

                        ' Every speaker reads the table of speaker(1), so they all share one
                        ' directivity. The corners are (lower or upper frequency) x (lower or
                        ' upper angle bin).
                        M00 = Me.speaker(1).reductor.reduccion(1, indicefrecuenciadeabajo, Me.speaker(cuenta).indicepolar)
                        M01 = Me.speaker(1).reductor.reduccion(1, indicefrecuenciadeabajo + 1, Me.speaker(cuenta).indicepolar)
                        M10 = Me.speaker(1).reductor.reduccion(1, indicefrecuenciadeabajo, Me.speaker(cuenta).indicepolar + 1)
                        M11 = Me.speaker(1).reductor.reduccion(1, indicefrecuenciadeabajo + 1, Me.speaker(cuenta).indicepolar + 1)


                        ' Bilinear interpolation, normalised on the next line. For example, take
                        ' f0 = 1000, fmax = 2000, st = 1250 and angle 37 in bin 35..40, with M00 =
                        ' -3, M01 = -5, M10 = -4, M11 = -6. The lower-angle row gives (250·-5 +
                        ' 750·-3)·3 = -10500 and the upper-angle row gives (250·-6 + 750·-4)·2 =
                        ' -9000. Dividing the sum by 1000·5 gives -3.9 dB.
                        Me.speaker(cuenta).reduccion_angulo = ((frecuenciadetrabajo - frecuencia0) * M01 + (frecuenciamax - frecuenciadetrabajo) * M00) * (anguloMaximo - Me.speaker(cuenta).angulo) + ((frecuenciadetrabajo - frecuencia0) * M11 + (frecuenciamax - frecuenciadetrabajo) * M10) * (Me.speaker(cuenta).angulo - angulominimo)
                        ' The two frequency bounds must differ. Equal neighbours in the table, or
                        ' the 0 and 0 left when no interval has matched yet, make this divisor
                        ' zero.
                        Me.speaker(cuenta).reduccion_angulo = Me.speaker(cuenta).reduccion_angulo / ((frecuenciamax - frecuencia0) * (anguloMaximo - angulominimo))

                    End If
                Next cuenta


                For cuenta = 1 To Me.reductor(1).numero_de_frecuencias - 1

                    If st > Me.reductor(1).frecuencia(cuenta) And st <= Me.reductor(1).frecuencia(cuenta + 1) Then

                        frecuenciadearriba = Me.reductor(1).frecuencia(cuenta + 1)
                        frecuenciadeabajo = Me.reductor(1).frecuencia(cuenta)
                        indicefrecuencia = cuenta


                    End If


                Next cuenta

                indicefrecuenciadeabajo = indicefrecuencia
                indicefrecuenciadearriba = indicefrecuencia + 1

                frecuencia0 = frecuenciadeabajo
                frecuenciamax = frecuenciadearriba
                frecuenciadetrabajo = st

                ' The concert interval is found in concert(1)'s table. Unlike the speaker search,
                ' st equal to the table's first frequency matches nothing here, and the bounds
                ' stay as the previous search left them.
                For cuenta = 1 To Me.concert(1).reductor.numero_de_frecuencias - 1

                    If st > Me.concert(1).reductor.frecuencia(cuenta) And st <= Me.concert(1).reductor.frecuencia(cuenta + 1) Then

                        frecuenciadearriba = Me.concert(1).reductor.frecuencia(cuenta + 1)
                        frecuenciadeabajo = Me.concert(1).reductor.frecuencia(cuenta)
                        indicefrecuencia = cuenta

                    End If

                Next cuenta

                indicefrecuenciadeabajo = indicefrecuencia
                indicefrecuenciadearriba = indicefrecuencia + 1

                frecuencia0 = frecuenciadeabajo
                frecuenciamax = frecuenciadearriba
                frecuenciadetrabajo = st


                ' Each active concert box gets the same bearing and 5-degree bilinear steps as the
                ' speakers, with the result stored on the box.
                For cuenta = 1 To Me.numeromaximodecajasconcert

                    If Me.concert(cuenta).estado Then


                        x1 = dato_de_frecuencia.x - Me.concert(cuenta).pr.x
                        y1 = dato_de_frecuencia.y - Me.concert(cuenta).pr.y


                        If x1 < 0 And y1 > 0 Then


                            Me.concert(cuenta).angulo = PI - Atan(Abs(y1 / x1))


                        ElseIf x1 > 0 And y1 > 0 Then


                            Me.concert(cuenta).angulo = Atan(Abs(y1 / x1))


                        ElseIf x1 > 0 And y1 < 0 Then


                            Me.concert(cuenta).angulo = 2 * PI - Atan(Abs(y1 / x1))


                        ElseIf x1 < 0 And y1 < 0 Then


                            Me.concert(cuenta).angulo = PI + Atan(Abs(y1 / x1))


                        ElseIf x1 = 0 And y1 > 0 Then


                            Me.concert(cuenta).angulo = PI / 2


                        ElseIf x1 = 0 And y1 < 0 Then


                            Me.concert(cuenta).angulo = 3 * PI / 2

                        ElseIf x1 > 0 And y1 = 0 Then

                            Me.concert(cuenta).angulo = 0

                        ElseIf x1 < 0 And y1 = 0 Then

                            Me.concert(cuenta).angulo = PI

                        ElseIf x1 = 0 And y1 = 0 Then

                            Me.concert(cuenta).angulo = 0

                        End If

                        Me.concert(cuenta).angulo = Me.concert(cuenta).angulo * 180 / PI + Me.concert(cuenta).rotacion


                        If Me.concert(cuenta).angulo > 360 Then

                            Me.concert(cuenta).angulo = Me.concert(cuenta).angulo - 360

                        End If

                        If Me.concert(cuenta).angulo < 0 Then


                            Me.concert(cuenta).angulo = 360 + Me.concert(cuenta).angulo

                        End If

                        Me.concert(cuenta).indicepolar = Truncate(Me.concert(cuenta).angulo / 5)

                        angulominimo = Me.concert(cuenta).indicepolar * 5

                        anguloMaximo = angulominimo + 5


                        Dim M00, M01, M10, M11 As Double


                        ' Each concert box reads its own reductor table, but at the frequency
                        ' interval found in concert(1)'s table, so all boxes need the same
                        ' frequency list.
                        M00 = Me.concert(cuenta).reductor.reduccion(1, indicefrecuenciadeabajo, Me.concert(cuenta).indicepolar)
                        M01 = Me.concert(cuenta).reductor.reduccion(1, indicefrecuenciadeabajo + 1, Me.concert(cuenta).indicepolar)
                        M10 = Me.concert(cuenta).reductor.reduccion(1, indicefrecuenciadeabajo, Me.concert(cuenta).indicepolar + 1)
                        M11 = Me.concert(cuenta).reductor.reduccion(1, indicefrecuenciadeabajo + 1, Me.concert(cuenta).indicepolar + 1)


                        Me.concert(cuenta).reduccion_angulo = ((frecuenciadetrabajo - frecuencia0) * M01 + (frecuenciamax - frecuenciadetrabajo) * M00) * (anguloMaximo - Me.concert(cuenta).angulo) + ((frecuenciadetrabajo - frecuencia0) * M11 + (frecuenciamax - frecuenciadetrabajo) * M10) * (Me.concert(cuenta).angulo - angulominimo)
                        Me.concert(cuenta).reduccion_angulo = Me.concert(cuenta).reduccion_angulo / ((frecuenciamax - frecuencia0) * (anguloMaximo - angulominimo))


                    End If


                Next cuenta


                ' The subbajo frequency interval is taken from subbajo(1)'s table and then used
                ' for every subbajo.
                For cuenta = 1 To Me.subbajo(1).reductor.numero_de_frecuencias - 1

                    If st > Me.subbajo(1).reductor.frecuencia(cuenta) And st <= Me.subbajo(1).reductor.frecuencia(cuenta + 1) Then

                        frecuenciadearriba = Me.subbajo(1).reductor.frecuencia(cuenta + 1)
                        frecuenciadeabajo = Me.subbajo(1).reductor.frecuencia(cuenta)
                        indicefrecuencia = cuenta


                    End If
                Next cuenta

                indicefrecuenciadeabajo = indicefrecuencia
                indicefrecuenciadearriba = indicefrecuencia + 1

                frecuencia0 = frecuenciadeabajo
                frecuenciamax = frecuenciadearriba
                frecuenciadetrabajo = st


                For cuenta = 1 To Me.numeromaximodesubbajos

                    If Me.subbajo(cuenta).estado Then


                        ' The bearing is taken from imagen.p(1), while the distance further down
                        ' uses imagen.ubicacion, so the two can refer to different points of the
                        ' drawn unit.
                        x1 = dato_de_frecuencia.x - Me.subbajo(cuenta).imagen.p(1).X
                        y1 = dato_de_frecuencia.y - Me.subbajo(cuenta).imagen.p(1).Y

                        If x1 < 0 And y1 > 0 Then


                            Me.subbajo(cuenta).angulo = PI - Atan(Abs(y1 / x1))


                        ElseIf x1 > 0 And y1 > 0 Then


                            Me.subbajo(cuenta).angulo = Atan(Abs(y1 / x1))


                        ElseIf x1 > 0 And y1 < 0 Then


                            Me.subbajo(cuenta).angulo = 2 * PI - Atan(Abs(y1 / x1))


                        ElseIf x1 < 0 And y1 < 0 Then


                            Me.subbajo(cuenta).angulo = PI + Atan(Abs(y1 / x1))


                        ElseIf x1 = 0 And y1 > 0 Then


                            Me.subbajo(cuenta).angulo = PI / 2


                        ElseIf x1 = 0 And y1 < 0 Then


                            Me.subbajo(cuenta).angulo = 3 * PI / 2

                        ElseIf x1 > 0 And y1 = 0 Then

                            Me.subbajo(cuenta).angulo = 0

                        ElseIf x1 < 0 And y1 = 0 Then

                            Me.subbajo(cuenta).angulo = PI

                        ElseIf x1 = 0 And y1 = 0 Then

                            Me.subbajo(cuenta).angulo = 0

                        End If

                        ' The radian bearing stays in subbajo.angulo. The degree value with
                        ' rotation goes into imagen.angulo, and only that value feeds the bin
                        ' index and the interpolation.
                        Me.subbajo(cuenta).imagen.angulo = Me.subbajo(cuenta).angulo

                        Me.subbajo(cuenta).imagen.angulo = Me.subbajo(cuenta).imagen.angulo * 180 / PI + Me.subbajo(cuenta).imagen.rotacion


                        If Me.subbajo(cuenta).imagen.angulo > 360 Then

                            Me.subbajo(cuenta).imagen.angulo = Me.subbajo(cuenta).imagen.angulo - 360

                        End If

                        If Me.subbajo(cuenta).imagen.angulo < 0 Then


                            Me.subbajo(cuenta).imagen.angulo = 360 + Me.subbajo(cuenta).imagen.angulo

                        End If

                        Me.subbajo(cuenta).indicepolar = Truncate(Me.subbajo(cuenta).imagen.angulo / 5)

                        angulominimo = Me.subbajo(cuenta).indicepolar * 5

                        anguloMaximo = angulominimo + 5


                        Dim M00, M01, M10, M11 As Double


                        M00 = Me.subbajo(cuenta).reductor.reduccion(1, indicefrecuenciadeabajo, Me.subbajo(cuenta).indicepolar)
                        M01 = Me.subbajo(cuenta).reductor.reduccion(1, indicefrecuenciadeabajo + 1, Me.subbajo(cuenta).indicepolar)
                        M10 = Me.subbajo(cuenta).reductor.reduccion(1, indicefrecuenciadeabajo, Me.subbajo(cuenta).indicepolar + 1)
                        M11 = Me.subbajo(cuenta).reductor.reduccion(1, indicefrecuenciadeabajo + 1, Me.subbajo(cuenta).indicepolar + 1)


                        Me.subbajo(cuenta).reduccion_angulo = ((frecuenciadetrabajo - frecuencia0) * M01 + (frecuenciamax - frecuenciadetrabajo) * M00) * (anguloMaximo - Me.subbajo(cuenta).imagen.angulo) + ((frecuenciadetrabajo - frecuencia0) * M11 + (frecuenciamax - frecuenciadetrabajo) * M10) * (Me.subbajo(cuenta).imagen.angulo - angulominimo)
                        Me.subbajo(cuenta).reduccion_angulo = Me.subbajo(cuenta).reduccion_angulo / ((frecuenciamax - frecuencia0) * (anguloMaximo - angulominimo))

                    End If


                Next cuenta


                ' Straight-line distance in plan from each active source to the microphone, in the
                ' same units as pr. It sets the 1/d loss and the path-length phase below.
                For cuenta = 1 To Me.arrayelipsis.numeromaximodealtavoces
                    If Me.speaker(cuenta).estado Then
                        Me.speaker(cuenta).distancia = Sqrt((Me.speaker(cuenta).pr.x - dato_de_frecuencia.x) ^ 2 + (Me.speaker(cuenta).pr.y - dato_de_frecuencia.y) ^ 2)
                        If Me.speaker(cuenta).distancia < 0.5 Then
                            hay_speaker_muy_cerca_del_microfono_usado = True
                        End If
                    End If
                Next cuenta

                For cuenta = 1 To numeromaximodesubbajos
                    If Me.subbajo(cuenta).estado Then
                        Me.subbajo(cuenta).distancia = Sqrt((Me.subbajo(cuenta).imagen.ubicacion.X - dato_de_frecuencia.x) ^ 2 + (Me.subbajo(cuenta).imagen.ubicacion.Y - dato_de_frecuencia.y) ^ 2)
                        If Me.subbajo(cuenta).distancia < 0.5 Then
                            hay_speaker_muy_cerca_del_microfono_usado = True
                        End If

                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodecajasconcert
                    If Me.concert(cuenta).estado Then
                        Me.concert(cuenta).distancia = Sqrt((Me.concert(cuenta).pr.x - dato_de_frecuencia.x) ^ 2 + (Me.concert(cuenta).pr.y - dato_de_frecuencia.y) ^ 2)
                        If Me.concert(cuenta).distancia < 0.5 Then
                            hay_speaker_muy_cerca_del_microfono_usado = True
                        End If
                    End If
                Next cuenta


                ' Below the upper cutoff, speakers and concert boxes lose pendiente dB per octave.
                ' For example, with a cutoff of 100 Hz, st = 50 and pendiente = 24, log2(100/50) =
                ' 1, giving -24 dB. This loop sets every slot, active or not.
                For cuenta = 1 To Me.arrayelipsis.numeromaximodealtavoces
                    If st < fdecorterealsuperior Then
                        Me.speaker(cuenta).reduccion_crossover = -(pendiente * Log(fdecorterealsuperior / st) / Log(2))
                    Else
                        Me.speaker(cuenta).reduccion_crossover = 0
                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodecajasconcert
                    If st < fdecorterealsuperior Then
                        Me.concert(cuenta).reduccion_crossover = -(pendiente * Log(fdecorterealsuperior / st) / Log(2))
                    Else
                        Me.concert(cuenta).reduccion_crossover = 0
                    End If
                Next cuenta

                ' Subbajos are rolled off above the lower cutoff instead. With a cutoff of 100 Hz,
                ' st = 400 and pendiente = 12, that is two octaves, giving -24 dB.
                For cuenta = 1 To Me.numeromaximodesubbajos
                    If st > fdecorterealinferior Then
                        Me.subbajo(cuenta).reduccion_crossover = -(pendiente * Log(st / fdecorterealinferior) / Log(2))
                    Else
                        Me.subbajo(cuenta).reduccion_crossover = 0
                    End If
                Next cuenta


                For cuenta = 1 To Me.arrayelipsis.numeromaximodealtavoces
                    If Me.speaker(cuenta).estado Then
                        If Me.speaker(cuenta).distancia = 0 Then
                            ' At distance exactly 0 the log of the distance cannot be taken, so a
                            ' fixed amplitude is used, muted as the other branch.
                            Me.speaker(cuenta).amplitud = 100000 * Me.speaker(cuenta).mute

                        Else

                            ' 10^(L/20 - log10 d) equals 10^(L/20)/d, so pressure falls as 1/d,
                            ' about 6 dB per doubling of distance. For example, L = 100 dB at d =
                            ' 10 gives 10^5/10 = 10^4, which reads back as 80 dB.
                            Me.speaker(cuenta).amplitud = 10 ^ ((Me.speaker(cuenta).max_spl + _
                                                                     Me.speaker(cuenta).gain + _
                                                                     Me.speaker(cuenta).reduccion_angulo + _
                                                                     Me.speaker(cuenta).reduccion_crossover + _
                                                                     Me.speaker(cuenta).gain_master) / 20 _
                                                             - Math.Log10(Me.speaker(cuenta).distancia))

                            ' mute scales the linear pressure, so 0 removes the source from the
                            ' sum and 1 leaves it unchanged.
                            Me.speaker(cuenta).amplitud = Me.speaker(cuenta).amplitud * Me.speaker(cuenta).mute

                        End If

                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodesubbajos
                    If Me.subbajo(cuenta).estado Then
                        If Me.subbajo(cuenta).distancia = 0 Then
                            Me.subbajo(cuenta).amplitud = 100000 * Me.subbajo(cuenta).mute
                        Else

                            ' Subbajos also add reduccion_frecuencia, which is not set in this
                            ' method and keeps whatever value it already holds.
                            Me.subbajo(cuenta).amplitud = 10 ^ ((Me.subbajo(cuenta).max_spl + _
                                                                     Me.subbajo(cuenta).gain + _
                                                                     Me.subbajo(cuenta).reduccion_frecuencia + _
                                                                     Me.subbajo(cuenta).reduccion_angulo + _
                                                                     Me.subbajo(cuenta).reduccion_crossover + _
                                                                     Me.subbajo(cuenta).gain_master) / 20 _
                                                             - Math.Log10(Me.subbajo(cuenta).distancia))

                            Me.subbajo(cuenta).amplitud = Me.subbajo(cuenta).amplitud * Me.subbajo(cuenta).mute

                        End If

                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodecajasconcert
                    If Me.concert(cuenta).estado Then
                        If Me.concert(cuenta).distancia = 0 Then
                            Me.concert(cuenta).amplitud = 100000 * Me.concert(cuenta).mute
                        Else

                            Me.concert(cuenta).amplitud = 10 ^ ((Me.concert(cuenta).max_spl + _
                                                                     Me.concert(cuenta).gain + _
                                                                     Me.concert(cuenta).reduccion_angulo + _
                                                                     Me.concert(cuenta).reduccion_crossover + _
                                                                     Me.concert(cuenta).gain_master) / 20 _
                                                            - Math.Log10(Me.concert(cuenta).distancia))

                            Me.concert(cuenta).amplitud = Me.concert(cuenta).amplitud * Me.concert(cuenta).mute

                        End If

                    End If
                Next cuenta

                '*******************************************************************************

                For cuenta = 1 To Me.arrayelipsis.numeromaximodealtavoces

                    If Me.speaker(cuenta).estado Then

                        ' Delay in milliseconds becomes extra metres at 340 m/s, and the total
                        ' path divided by the wavelength 340/st becomes cycles times 2π. For
                        ' example, d = 3.4 m, no delay and st = 100 give a wavelength of 3.4 m and
                        ' a phase of exactly 2π.
                        Me.speaker(cuenta).angulodefase = (Me.speaker(cuenta).distancia + 340 * (Me.speaker(cuenta).delay + Me.speaker(cuenta).delay_master) / 1000) * 2 * PI / (340 / st)

                        ' With speaker(1)'s waveguide flag set, every speaker's phase above 1000
                        ' Hz is divided by st/1000. At st = 4000 it becomes a quarter.
                        If st > 1000 And Me.speaker(1).reductor.correccion_guia_de_onda Then
                            Me.speaker(cuenta).angulodefase = Me.speaker(cuenta).angulodefase / (st / 1000)
                        End If


                        'si la frecuencia es Maayor De tantos kilociclos y esta activada la correccion por guai de onda entonces
                        'el angulo de fase se divide por el nuemro de frecuencia
                        'De lo contrario se usa el anterior


                        Me.speaker(cuenta).angulodefase = Me.speaker(cuenta).angulodefase + Me.speaker(cuenta).polaridad

                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodesubbajos

                    If Me.subbajo(cuenta).estado Then
                        ' Polarity is added straight to the phase in radians, the same way as for
                        ' speakers but before the path term.
                        Me.subbajo(cuenta).angulodefase = Me.subbajo(cuenta).polaridad + (Me.subbajo(cuenta).distancia + 340 * (Me.subbajo(cuenta).delay + Me.subbajo(cuenta).delay_master) / 1000) * 2 * PI / (340 / st)
                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodecajasconcert

                    If Me.concert(cuenta).estado Then
                        Me.concert(cuenta).angulodefase = Me.concert(cuenta).polaridad + (Me.concert(cuenta).distancia + 340 * (Me.concert(cuenta).delay + Me.concert(cuenta).delay_master) / 1000) * 2 * PI / (340 / st)
                    End If
                Next cuenta
                '*******************************************************************************

                For cuenta = 1 To Me.arrayelipsis.numeromaximodealtavoces
                    If Me.speaker(cuenta).estado Then
                        ' Coherent sum: each source contributes amplitude·cos(phase) and
                        ' amplitude·sin(phase), so sources in phase add and sources out of phase
                        ' cancel.
                        sumatoria_coseno = sumatoria_coseno + Me.speaker(cuenta).amplitud * Cos(Me.speaker(cuenta).angulodefase)
                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodesubbajos
                    If Me.subbajo(cuenta).estado Then
                        sumatoria_coseno = sumatoria_coseno + Me.subbajo(cuenta).amplitud * Cos(Me.subbajo(cuenta).angulodefase)
                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodecajasconcert
                    If Me.concert(cuenta).estado Then
                        sumatoria_coseno = sumatoria_coseno + Me.concert(cuenta).amplitud * Cos(Me.concert(cuenta).angulodefase)
                    End If
                Next cuenta

                For cuenta = 1 To Me.arrayelipsis.numeromaximodealtavoces
                    If Me.speaker(cuenta).estado Then
                        sumatoria_seno = sumatoria_seno + Me.speaker(cuenta).amplitud * Sin(Me.speaker(cuenta).angulodefase)
                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodesubbajos
                    If Me.subbajo(cuenta).estado Then
                        sumatoria_seno = sumatoria_seno + Me.subbajo(cuenta).amplitud * Sin(Me.subbajo(cuenta).angulodefase)
                    End If
                Next cuenta

                For cuenta = 1 To Me.numeromaximodecajasconcert
                    If Me.concert(cuenta).estado Then
                        sumatoria_seno = sumatoria_seno + Me.concert(cuenta).amplitud * Sin(Me.concert(cuenta).angulodefase)
                    End If
                Next cuenta


                ' Magnitude of the summed phasor. Two equal amplitudes A in phase give 2A, which
                ' is +6.02 dB over one source. In opposite phase they give 0.
                amplitud_pura = Sqrt((sumatoria_seno) ^ 2 + (sumatoria_coseno) ^ 2)

                ' sumatoria_pura is reset after each microphone, so it only ever holds this one
                ' magnitude.
                sumatoria_pura = sumatoria_pura + amplitud_pura

                sumatoria_coseno = 0
                sumatoria_seno = 0
                '*******************************************************************************


                If amplitud_pura <= 0 Then
                    amplitudpromedio = 0
                Else
                    ' The amplitude test above keeps Log10 away from zero. For example, a
                    ' magnitude of 10^4 gives 80 dB.
                    amplitudpromedio = 20 * Log10(sumatoria_pura)
                End If

                sumatoria_pura = 0


                ' The level shown is clamped to 0..200 dB. Magnitudes below 1 give negative dB,
                ' which shows as 0.
                If amplitudpromedio > 200 Then
                    amplitudpromedio = 200
                End If

                If amplitudpromedio <= 0 Then
                    amplitudpromedio = 0
                End If


                ' Rounds to two decimals, so 93.456 shows as 93.46. The Double is converted
                ' implicitly to text.
                If st < 16000 Then
                    Me.nps_inmediato(k).Text = Math.Round(100 * amplitudpromedio) / 100
                Else
                    Me.nps_inmediato(k).Text = ""
                End If

                ' The sums are cleared again so the next microphone starts from zero.
                sumatoria_seno = 0
                sumatoria_coseno = 0

                hay_speaker_muy_cerca_del_microfono_usado = False

            End If

            k = k + 1

        Loop Until k > 10

        ' The pen and graphics are released once after all ten slots.
        lapiz.Dispose()
        grafico.Dispose()


    End Sub


    ''' <summary>
    ''' Parses one text of numbers for the unit quealtavoz. It fills niv1 with 7 rows of 36 samples
    ''' and interpolates each row into a 3600-entry circular array, then reads 31 more values into
    ''' niv2.
    ''' </summary>
    Private Sub heroesdelsilencio(ByVal quealtavoz As Integer, ByVal texto As String)

        Dim pp As Integer
        Dim c, cc, ee As Integer


        Dim pam As Single
        Dim numero As String

        Dim inicio As Integer

        ' Parsing skips the first ten characters of texto.
        inicio = 10

        ' The raw text is stored under the caller's index. niv1 and niv2 are filled at quealtavoz
        ' - 1 after the decrement, so they are indexed from 0.
        polarfrecuencia(quealtavoz) = texto

        quealtavoz = quealtavoz - 1

        For cc = 0 To 6

            ' Samples land on indices 50, 150, … 3550, which is 36 per row, and 7 rows use 252
            ' values.
            For c = 50 To 3550 Step 100

                ' Each value is the four characters after the next period, with spaces removed and
                ' read by Val. Val yields 0 for text that does not start with a number. Substring
                ' throws if fewer than four characters follow the period.
                pp = texto.IndexOf(".", inicio)
                numero = texto.Substring(pp + 1, 4)
                inicio = pp + 1
                Me.niv1(quealtavoz, cc, c) = Val(numero.Replace(" ", ""))

            Next c
        Next cc


        For cc = 0 To 6

            For ee = 50 To 3450 Step 100


                ' Linear fill between neighbouring samples. For example, a value of 0 at 50 and
                ' -10 at 150 gives pam = -0.1, so index 80 becomes -3.
                For c = 1 To 99
                    pam = (niv1(quealtavoz, cc, ee + 100) - niv1(quealtavoz, cc, ee)) / 100
                    niv1(quealtavoz, cc, ee + c) = niv1(quealtavoz, cc, ee) + (c * pam)

                Next c

            Next ee

        Next cc

        For cc = 0 To 6

            ' The gap from 3551 through 3599 and round to 0 through 49 is bridged from the sample
            ' at 3550 to the one at 50. This treats the row as a circle of 3600 entries, and the
            ' 100 steps of pam cover it.
            pam = (niv1(quealtavoz, cc, 50) - niv1(quealtavoz, cc, 3550)) / 100

            For c = 3551 To 3599
                ' Index 3551 gets one step of pam and 3599 gets 49 steps, continuing the ramp
                ' toward index 0.
                niv1(quealtavoz, cc, c) = niv1(quealtavoz, cc, 3550) + pam * ((c + 1) - 3551)
            Next c

            For c = 0 To 49
                ' Index 0 gets 50 steps and 49 gets 99 steps, so a 100th step would land on the
                ' sample at 50.
                niv1(quealtavoz, cc, c) = niv1(quealtavoz, cc, 3550) + pam * (c + 50)
            Next c

        Next cc


        ' The 31 niv2 values continue from where the niv1 parsing stopped, so texto must hold at
        ' least 283 period-led numbers.
        For c = 0 To 30

            pp = texto.IndexOf(".", inicio)
            numero = texto.Substring(pp + 1, 4)
            inicio = pp + 1
            niv2(quealtavoz, c) = Val(numero.Replace(" ", ""))

        Next c


    End Sub

    ''' <summary>
    ''' On a press, records the press point and, depending on the mode, starts a utility line or
    ''' captures the current view position.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown

        ' The current pointer coordinates xahora/yahora are copied as the point where the button
        ' went down.
        Me.xapreta = Me.xahora
        Me.yapreta = Me.yahora

        ' In any drawing, surface-drawing or measuring mode, the press starts linea_utilitaria at
        ' the pointer.
        If dibujando = True Or dibujando_superficie = True Or Me.midiendo = True Then
            Me.linea_utilitaria.x1 = Me.xahora
            Me.linea_utilitaria.y1 = Me.yahora

        Else

            ' Otherwise the view corner xizquierdo/yabajo and the pointer are saved together as
            ' the starting state of a drag.
            Me.xizquierdo__ = Me.xizquierdo
            Me.yabajo__ = Me.yabajo

            Me.xinicio = Me.xahora
            Me.yinicio = Me.yahora

        End If


    End Sub

End Class
