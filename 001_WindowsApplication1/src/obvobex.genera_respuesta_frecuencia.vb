' Draws the simulated frequency response seen by every enabled microphone into the respfrecuencia
' bitmap, one curve per microphone, over a grid, and lets the user pan that view with the mouse.
' For each pixel column a frequency is taken on a logarithmic scale. Every active speaker, concert
' box and subwoofer is turned into an amplitude and a phase for that frequency from its
' directivity table, crossover slope, distance, gains, delay and polarity. Their vectors are
' added, the magnitude is averaged over the smoothing samples and the result is plotted as a dB
' height. frecuencia_izquierda, raiz_n_de_2, nivel_db_abajo and factorzoom_db map pixels to
' frequency and dB both when drawing and when reading the cursor, so all of them must be current
' before genera_respuesta_frecuencia runs. Per-source fields such as angulo, distancia, amplitud
' and angulodefase are scratch values that each frequency sample overwrites.
Imports System.Drawing.Drawing2D
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the curves column by column and draws each one as line segments from the previous
    ''' column's height. Within each smoothing sample, the order of steps matters: band lookup,
    ''' directivity, distances, crossover, amplitude, phase and then the vector sum. Each step reads
    ''' fields written by the step before it on the same source objects.
    ''' </summary>
    Private Sub genera_respuesta_frecuencia()
        Dim a, d, factor As Double
        Dim repartidor As Single
        Dim reduccion As Integer
        Dim nivel_ahora As Double
        Dim nivel_pixel As Integer
        Dim frecuencia_superior, frecuencia_inferior As Integer
        Dim reduccionz() As Double = New Double(20) {}
        Dim frecuencia_vieja As Integer
        Dim frecuencia_ahora As Double
        Dim rho, angulo As Integer
        Dim ruta As String
        Dim prueba As punto
        Dim x, y As Single
        Dim anguloalinversodelalambda As Double
        Dim a2 As Integer
        Dim xz As Single
        Dim colisionmicrofono As Boolean
        Dim rutadectorte As String
        Dim mifrecuencia1, mifrecuencia2 As String
        Dim areal() As Single
        Dim rutacentro As String
        Dim suma2 As Double = 0.00000000001
        ReDim areal(750)

        rutacentro = ""
        mifrecuencia2 = "2000"
        mifrecuencia1 = "-5000"
        ruta = ""
        rutadectorte = ""
        ' The grid goes onto the same bitmap first, so the curves drawn afterwards lie on top of
        ' it.
        dibujar_grilla_frecuencia()
        Dim imagen As System.Drawing.Bitmap
        ' respfrecuencia.Image must already hold a Bitmap; DirectCast does not convert other image
        ' types.
        imagen = DirectCast(respfrecuencia.Image, Bitmap)
        rho = 1
        angulo = 1
        y = 0
        x = 0
        colisionmicrofono = False
        ReDim reduccionz(20)
        Dim yz(20), xyz(20) As Single
        Dim dib As Drawing.Graphics
        dib = Graphics.FromImage(imagen)
        Dim color1 As System.Drawing.Color = System.Drawing.Color.Blue
        Dim pincel As New System.Drawing.Pen(color1, 3)
        ' Ratio between neighbouring smoothing samples. Four steps give 1.0293022^4 ≈ 1.1225, so
        ' at the widest setting the outer samples lie about 12 % above and below the column
        ' frequency.
        Dim raiz8de10 As Single = 1.0293022
        Dim pointarray(8) As Single
        Dim exag As Integer
        ' exag sets how many entries of pointarray are evaluated: 2*exag+1, so 1, 3, 5 or 9
        ' samples. Text that matches no case leaves exag at 0, which gives no smoothing.
        Select Case elijesmoothing.Text
            Case "0"
                exag = 0
            Case "1/12 Octava"
                exag = 1
            Case "1/6 Octava"
                exag = 2
            Case "1/3 Octava"
                exag = 4
        End Select
        Dim ondaindividual As Integer = 0
        Dim suma As Single = 0.0
        prueba = New punto()
        ' Each enabled microphone is drawn in its own colour into the same bitmap, so later
        ' microphones draw over earlier ones where the curves cross.
        For mico = 1 To 10
            If mic(mico).estado = True Then

                pincel.Color = mic(mico).color
                For pixel As Integer = 0 To respfrecuencia.Width - 2
                    ' Column frequency grows geometrically with the pixel index. For example, with
                    ' frecuencia_izquierda = 20 and raiz_n_de_2^100 = 2, column 100 is 40 Hz. The
                    ' mouse readout uses the same formula.
                    pointarray(0) = frecuencia_izquierda * raiz_n_de_2 ^ pixel
                    ' The odd indices multiply and the even indices divide, so samples 1–2, 3–4
                    ' and so on form pairs placed symmetrically around the centre on a log scale.
                    pointarray(1) = pointarray(0) * raiz8de10
                    pointarray(2) = pointarray(0) / raiz8de10
                    pointarray(3) = pointarray(0) * raiz8de10 ^ 2
                    pointarray(4) = pointarray(0) / raiz8de10 ^ 2
                    pointarray(5) = pointarray(0) * raiz8de10 ^ 3
                    pointarray(6) = pointarray(0) / raiz8de10 ^ 3
                    pointarray(7) = pointarray(0) * raiz8de10 ^ 4
                    pointarray(8) = pointarray(0) / raiz8de10 ^ 4
                    For ondaindividual = 0 To exag * 2
                        frecuencia_ahora = pointarray(ondaindividual)
                        prueba.x = mic(mico).diafragma.x
                        prueba.y = mic(mico).diafragma.y
                        ' Finds the band (frecuencia(indice), frecuencia(indice+1)] that holds the
                        ' sample. If no band matches, frecuencia_inferior, frecuencia_superior and
                        ' reduccion keep their previous values.
                        For indice = 1 To speaker(1).reductor.numero_de_frecuencias - 1
                            If frecuencia_ahora > speaker(1).reductor.frecuencia(indice) And frecuencia_ahora <= speaker(1).reductor.frecuencia(indice + 1) Then
                                frecuencia_superior = CInt(speaker(1).reductor.frecuencia(indice + 1))
                                frecuencia_inferior = CInt(speaker(1).reductor.frecuencia(indice))
                                reduccion = indice
                            End If
                        Next
                        For indice = 1 To arrayelipsis.numeromaximodealtavoces
                            If speaker(indice).estado = True Then
                                ' The vector runs from the source to the microphone. The quadrant
                                ' cases turn atan of |y/x| into an angle from 0 to 2π, and the x =
                                ' 0 cases avoid dividing by zero. Example: x = -3, y = 4 gives π −
                                ' atan(4/3) ≈ 2.214 rad ≈ 126.87°.
                                x = prueba.x - speaker(indice).pr.x
                                y = prueba.y - speaker(indice).pr.y
                                If x < 0 And y > 0 Then
                                    speaker(indice).angulo = Math.PI - Math.Atan(Math.Abs(y / x))
                                ElseIf x > 0 And y > 0 Then
                                    speaker(indice).angulo = Math.Atan(Math.Abs(y / x))
                                ElseIf x > 0 And y < 0 Then
                                    speaker(indice).angulo = 2 * Math.PI - Math.Atan(Math.Abs(y / x))
                                ElseIf x < 0 And y < 0 Then
                                    speaker(indice).angulo = Math.PI + Math.Atan(Math.Abs(y / x))
                                ElseIf x = 0 And y > 0 Then
                                    speaker(indice).angulo = Math.PI / 2
                                ElseIf x = 0 And y < 0 Then
                                    speaker(indice).angulo = 3 * Math.PI / 2
                                ElseIf x > 0 And y = 0 Then
                                    speaker(indice).angulo = 0
                                ElseIf x < 0 And y = 0 Then
                                    speaker(indice).angulo = Math.PI
                                ElseIf x = 0 And y = 0 Then
                                    speaker(indice).angulo = 0
                                End If
                                ' Converts to degrees, adds the source's rotation and then adds or
                                ' subtracts a single 360 to bring the result back into range.
                                speaker(indice).angulo = speaker(indice).angulo * 180 / Math.PI + speaker(indice).rotacion
                                If speaker(indice).angulo > 360 Then speaker(indice).angulo -= 360
                                If speaker(indice).angulo < 0 Then speaker(indice).angulo = 360 + speaker(indice).angulo
                                ' The directivity table is sampled every 5°. At 126.87°,
                                ' indicepolar is 25, angulo is 125 and a2 is 130, so the point
                                ' lies between columns 25 and 26.
                                speaker(indice).indicepolar = CInt(Math.Truncate(speaker(indice).angulo / 5))
                                angulo = speaker(indice).indicepolar * 5
                                a2 = angulo + 5
                                ' Reads the four table corners for the bilinear blend: a = (low
                                ' band, low angle), d = (high band, low angle),
                                ' anguloalinversodelalambda = (low band, high angle), factor =
                                ' (high band, high angle). Every speaker uses speaker(1)'s table.
                                a = speaker(1).reductor.reduccion(1, reduccion, speaker(indice).indicepolar)
                                d = speaker(1).reductor.reduccion(1, reduccion + 1, speaker(indice).indicepolar)
                                anguloalinversodelalambda = speaker(1).reductor.reduccion(1, reduccion, speaker(indice).indicepolar + 1)
                                factor = speaker(1).reductor.reduccion(1, reduccion + 1, speaker(indice).indicepolar + 1)
                                ' Bilinear interpolation, normalised on the next line. Example:
                                ' band 1000–1250 Hz at 1100 Hz, angle 37° in 35–40°. The frequency
                                ' weights are 150 on the low band and 100 on the high band. The
                                ' angle weights are 3 on 35° and 2 on 40°. The total is divided by
                                ' 250·5.
                                speaker(indice).reduccion_angulo = ((frecuencia_ahora - frecuencia_inferior) * d + (frecuencia_superior - frecuencia_ahora) * a) * (a2 - speaker(indice).angulo) + ((frecuencia_ahora - frecuencia_inferior) * factor + (frecuencia_superior - frecuencia_ahora) * anguloalinversodelalambda) * (speaker(indice).angulo - angulo)
                                speaker(indice).reduccion_angulo /= ((frecuencia_superior - frecuencia_inferior) * (a2 - angulo))
                            End If
                        Next
                        For indice = 1 To reductor(1).numero_de_frecuencias - 1
                            If frecuencia_ahora > reductor(1).frecuencia(indice) And frecuencia_ahora <= reductor(1).frecuencia(indice + 1) Then
                                frecuencia_superior = CInt(reductor(1).frecuencia(indice + 1))
                                frecuencia_inferior = CInt(reductor(1).frecuencia(indice))
                                reduccion = indice
                            End If
                        Next
                        For indice = 1 To concert(1).reductor.numero_de_frecuencias - 1
                            If frecuencia_ahora > concert(1).reductor.frecuencia(indice) And frecuencia_ahora <= concert(1).reductor.frecuencia(indice + 1) Then
                                frecuencia_superior = CInt(concert(1).reductor.frecuencia(indice + 1))
                                frecuencia_inferior = CInt(concert(1).reductor.frecuencia(indice))
                                reduccion = indice
                            End If
                        Next
                        ' Same geometry and interpolation as for the speakers. Here each box reads
                        ' its own reductor table, but the band index comes from the search over
                        ' concert(1)'s frequency list.
                        For indice = 1 To numeromaximodecajasconcert
                            If concert(indice).estado = True Then
                                x = prueba.x - concert(indice).pr.x
                                y = prueba.y - concert(indice).pr.y
                                If x < 0 And y > 0 Then
                                    concert(indice).angulo = Math.PI - Math.Atan(Math.Abs(y / x))
                                ElseIf x > 0 And y > 0 Then
                                    concert(indice).angulo = Math.Atan(Math.Abs(y / x))
                                ElseIf x > 0 And y < 0 Then
                                    concert(indice).angulo = 2 * Math.PI - Math.Atan(Math.Abs(y / x))
                                ElseIf x < 0 And y < 0 Then
                                    concert(indice).angulo = Math.PI + Math.Atan(Math.Abs(y / x))
                                ElseIf x = 0 And y > 0 Then
                                    concert(indice).angulo = Math.PI / 2
                                ElseIf x = 0 And y < 0 Then
                                    concert(indice).angulo = 3 * Math.PI / 2
                                ElseIf x > 0 And y = 0 Then
                                    concert(indice).angulo = 0
                                ElseIf x < 0 And y = 0 Then
                                    concert(indice).angulo = Math.PI
                                ElseIf x = 0 And y = 0 Then
                                    concert(indice).angulo = 0
                                End If
                                concert(indice).angulo = concert(indice).angulo * 180 / Math.PI + concert(indice).rotacion
                                If concert(indice).angulo > 360 Then concert(indice).angulo -= 360
                                If concert(indice).angulo < 0 Then concert(indice).angulo = 360 + concert(indice).angulo
                                concert(indice).indicepolar = CInt(Math.Truncate(concert(indice).angulo / 5))
                                angulo = concert(indice).indicepolar * 5
                                a2 = angulo + 5
                                a = concert(indice).reductor.reduccion(1, reduccion, concert(indice).indicepolar)
                                d = concert(indice).reductor.reduccion(1, reduccion + 1, concert(indice).indicepolar)
                                anguloalinversodelalambda = concert(indice).reductor.reduccion(1, reduccion, concert(indice).indicepolar + 1)
                                factor = concert(indice).reductor.reduccion(1, reduccion + 1, concert(indice).indicepolar + 1)
                                concert(indice).reduccion_angulo = ((frecuencia_ahora - frecuencia_inferior) * d + (frecuencia_superior - frecuencia_ahora) * a) * (a2 - concert(indice).angulo) + ((frecuencia_ahora - frecuencia_inferior) * factor + (frecuencia_superior - frecuencia_ahora) * anguloalinversodelalambda) * (concert(indice).angulo - angulo)
                                concert(indice).reduccion_angulo /= ((frecuencia_superior - frecuencia_inferior) * (a2 - angulo))
                            End If
                        Next

                        For indice = 1 To subbajo(1).reductor.numero_de_frecuencias - 1
                            If frecuencia_ahora > subbajo(1).reductor.frecuencia(indice) And frecuencia_ahora <= subbajo(1).reductor.frecuencia(indice + 1) Then
                                frecuencia_superior = CInt(subbajo(1).reductor.frecuencia(indice + 1))
                                frecuencia_inferior = CInt(subbajo(1).reductor.frecuencia(indice))
                                reduccion = indice
                            End If
                        Next

                        For indice = 1 To numeromaximodesubbajos
                            If subbajo(indice).estado = True Then
                                ' Subwoofer direction is measured from imagen.p(1), while the
                                ' distance further down uses imagen.ubicacion.
                                x = prueba.x - subbajo(indice).imagen.p(1).X
                                y = prueba.y - subbajo(indice).imagen.p(1).Y
                                If x < 0 And y > 0 Then
                                    subbajo(indice).angulo = Math.PI - Math.Atan(Math.Abs(y / x))
                                ElseIf x > 0 And y > 0 Then
                                    subbajo(indice).angulo = Math.Atan(Math.Abs(y / x))
                                ElseIf x > 0 And y < 0 Then
                                    subbajo(indice).angulo = 2 * Math.PI - Math.Atan(Math.Abs(y / x))
                                ElseIf x < 0 And y < 0 Then
                                    subbajo(indice).angulo = Math.PI + Math.Atan(Math.Abs(y / x))
                                ElseIf x = 0 And y > 0 Then
                                    subbajo(indice).angulo = Math.PI / 2
                                ElseIf x = 0 And y < 0 Then
                                    subbajo(indice).angulo = 3 * Math.PI / 2
                                ElseIf x > 0 And y = 0 Then
                                    subbajo(indice).angulo = 0
                                ElseIf x < 0 And y = 0 Then
                                    subbajo(indice).angulo = Math.PI
                                ElseIf x = 0 And y = 0 Then
                                    subbajo(indice).angulo = 0
                                End If
                                ' The radian angle stays in subbajo.angulo. The degree value with
                                ' rotation and wrap is kept in imagen.angulo and drives both the
                                ' table index and the interpolation weights.
                                subbajo(indice).imagen.angulo = subbajo(indice).angulo
                                subbajo(indice).imagen.angulo = subbajo(indice).imagen.angulo * 180 / Math.PI + subbajo(indice).imagen.rotacion
                                If subbajo(indice).imagen.angulo > 360 Then subbajo(indice).imagen.angulo -= 360
                                If subbajo(indice).imagen.angulo < 0 Then subbajo(indice).imagen.angulo = 360 + subbajo(indice).imagen.angulo
                                subbajo(indice).indicepolar = CInt(Math.Truncate(subbajo(indice).imagen.angulo / 5))
                                angulo = subbajo(indice).indicepolar * 5
                                a2 = angulo + 5

                                a = subbajo(indice).reductor.reduccion(1, reduccion, subbajo(indice).indicepolar)
                                d = subbajo(indice).reductor.reduccion(1, reduccion + 1, subbajo(indice).indicepolar)
                                anguloalinversodelalambda = subbajo(indice).reductor.reduccion(1, reduccion, subbajo(indice).indicepolar + 1)
                                factor = subbajo(indice).reductor.reduccion(1, reduccion + 1, subbajo(indice).indicepolar + 1)
                                subbajo(indice).reduccion_angulo = ((frecuencia_ahora - frecuencia_inferior) * d + (frecuencia_superior - frecuencia_ahora) * a) * (a2 - subbajo(indice).imagen.angulo) + ((frecuencia_ahora - frecuencia_inferior) * factor + (frecuencia_superior - frecuencia_ahora) * anguloalinversodelalambda) * (subbajo(indice).imagen.angulo - angulo)
                                subbajo(indice).reduccion_angulo /= ((frecuencia_superior - frecuencia_inferior) * (a2 - angulo))
                            End If
                        Next
                        'sacamos la distancia de cada uno de los micrófonos con cada altavoz
                        For ca = 1 To arrayelipsis.numeromaximodealtavoces
                            If speaker(ca).estado = True Then
                                ' Straight-line distance in the same units as the positions. It
                                ' feeds both the 1/distance amplitude loss and the travel-time
                                ' phase.
                                speaker(ca).distancia = Math.Sqrt((speaker(ca).pr.x - prueba.x) ^ 2 + (speaker(ca).pr.y - prueba.y) ^ 2)
                                ' colisionmicrofono marks a source closer than 0.5 to the
                                ' microphone. It is cleared at the end of each column.
                                If speaker(ca).distancia < 0.5 Then
                                    colisionmicrofono = True
                                End If
                            End If
                        Next
                        For ca = 1 To numeromaximodesubbajos
                            If subbajo(ca).estado = True Then
                                subbajo(ca).distancia = Math.Sqrt((subbajo(ca).imagen.ubicacion.X - prueba.x) ^ 2 + (subbajo(ca).imagen.ubicacion.Y - prueba.y) ^ 2)
                                If subbajo(ca).distancia < 0.5 Then
                                    colisionmicrofono = True
                                End If
                            End If
                        Next
                        For ca = 1 To numeromaximodecajasconcert
                            If concert(ca).estado = True Then
                                concert(ca).distancia = Math.Sqrt((concert(ca).pr.x - prueba.x) ^ 2 + (concert(ca).pr.y - prueba.y) ^ 2)
                                If concert(ca).distancia < 0.5 Then
                                    colisionmicrofono = True
                                End If
                            End If
                        Next
                        'obtenemos la reduccion de amplitud en el cruce por frecuencia para cada altavoz
                        For indice = 1 To arrayelipsis.numeromaximodealtavoces
                            If frecuencia_ahora < fdecorterealsuperior Then
                                ' Low-side roll-off of pendiente dB per octave below
                                ' fdecorterealsuperior. Example: pendiente = 12, cut-off 100 Hz,
                                ' sample 50 Hz gives -12·log2(2) = -12 dB. It is set for every
                                ' index, whether the source is active or not.
                                speaker(indice).reduccion_crossover = -pendiente * Math.Log(fdecorterealsuperior / frecuencia_ahora) / Math.Log(2)
                            Else
                                speaker(indice).reduccion_crossover = 0
                            End If
                        Next
                        For indice = 1 To numeromaximodecajasconcert
                            If frecuencia_ahora < fdecorterealsuperior Then
                                concert(indice).reduccion_crossover = -pendiente * Math.Log(fdecorterealsuperior / frecuencia_ahora) / Math.Log(2)
                            Else
                                concert(indice).reduccion_crossover = 0
                            End If
                        Next
                        For indice = 1 To numeromaximodesubbajos
                            If frecuencia_ahora > fdecorterealinferior Then
                                ' Mirror of the speaker case: subwoofers lose pendiente dB per
                                ' octave above fdecorterealinferior. For instance, 200 Hz against
                                ' an 80 Hz cut-off with pendiente 24 gives about -31.7 dB.
                                subbajo(indice).reduccion_crossover = -pendiente * Math.Log(frecuencia_ahora / fdecorterealinferior) / Math.Log(2)
                            Else
                                subbajo(indice).reduccion_crossover = 0
                            End If
                        Next
                        For indice = 1 To arrayelipsis.numeromaximodealtavoces
                            If speaker(indice).estado = True Then
                                ' At zero distance, Log10 would be -Infinity. A fixed amplitude of
                                ' 100000 (times mute) is used instead.
                                If speaker(indice).distancia = 0 Then
                                    speaker(indice).amplitud = 100000 * speaker(indice).mute
                                Else
                                    ' Turns the summed dB into a linear pressure and divides by
                                    ' the distance: 10^(dB/20 − log10 d). Example: 100 dB at 10
                                    ' gives 10^(5 − 1) = 10000. mute multiplies the result, so a
                                    ' mute of 0 removes the source from the sum.
                                    speaker(indice).amplitud = 10 ^ ((speaker(indice).max_spl + speaker(indice).gain + speaker(indice).reduccion_angulo + speaker(indice).reduccion_crossover + speaker(indice).gain_master) / 20 - Math.Log10(speaker(indice).distancia))
                                    speaker(indice).amplitud *= speaker(indice).mute
                                End If
                            End If
                        Next
                        For indice = 1 To numeromaximodesubbajos
                            If subbajo(indice).estado = True Then
                                If subbajo(indice).distancia = 0 Then
                                    subbajo(indice).amplitud = 100000 * subbajo(indice).mute
                                Else
                                    ' Unlike speakers and concert boxes, subwoofers also add
                                    ' reduccion_frecuencia to their level.
                                    subbajo(indice).amplitud = 10 ^ ((subbajo(indice).max_spl + subbajo(indice).gain + subbajo(indice).reduccion_frecuencia + subbajo(indice).reduccion_angulo + subbajo(indice).reduccion_crossover + subbajo(indice).gain_master) / 20 - Math.Log10(subbajo(indice).distancia))
                                    subbajo(indice).amplitud *= subbajo(indice).mute
                                End If

                            End If
                        Next
                        For indice = 1 To numeromaximodecajasconcert
                            If concert(indice).estado = True Then
                                If concert(indice).distancia = 0 Then
                                    concert(indice).amplitud = 100000 * concert(indice).mute
                                Else
                                    concert(indice).amplitud = 10 ^ ((concert(indice).max_spl + concert(indice).gain + concert(indice).reduccion_angulo + concert(indice).reduccion_crossover + concert(indice).gain_master) / 20 - Math.Log10(concert(indice).distancia))
                                    concert(indice).amplitud *= concert(indice).mute
                                End If

                            End If
                        Next
                        For indice = 1 To arrayelipsis.numeromaximodealtavoces
                            If speaker(indice).estado = True Then
                                ' The delay is in milliseconds and is turned into metres at 340
                                ' m/s, then added to the distance. Dividing by the wavelength
                                ' 340/f and multiplying by 2π gives the phase. Example: 3.4 m with
                                ' no delay at 100 Hz is 3.4/3.4 = 1 cycle, or 2π.
                                speaker(indice).angulodefase = (speaker(indice).distancia + 340 * (speaker(indice).delay + speaker(indice).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_ahora)
                                ' When speaker(1)'s waveguide flag is set, speaker phases above 1
                                ' kHz are divided by f/1000, for example halved at 2 kHz. This
                                ' happens before polarity is added.
                                If frecuencia_ahora > 1000 And speaker(1).reductor.correccion_guia_de_onda = True Then speaker(indice).angulodefase /= (frecuencia_ahora / 1000)
                                ' polaridad is added straight to the phase in radians, after any
                                ' waveguide scaling.
                                speaker(indice).angulodefase += speaker(indice).polaridad
                            End If
                        Next
                        For indice = 1 To numeromaximodesubbajos
                            If subbajo(indice).estado = True Then
                                subbajo(indice).angulodefase = subbajo(indice).polaridad + (subbajo(indice).distancia + 340 * (subbajo(indice).delay + subbajo(indice).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_ahora)
                            End If
                        Next
                        For indice = 1 To numeromaximodecajasconcert
                            If concert(indice).estado = True Then
                                concert(indice).angulodefase = concert(indice).polaridad + (concert(indice).distancia + 340 * (concert(indice).delay + concert(indice).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_ahora)
                            End If
                        Next
                        For indice = 1 To arrayelipsis.numeromaximodealtavoces
                            If speaker(indice).estado = True Then
                                ' xz and yz(1) accumulate the real and imaginary parts of the
                                ' summed phasors across all three source types. Both are reset
                                ' after each sample, so every frequency starts from zero.
                                xz = xz + speaker(indice).amplitud * Math.Cos(speaker(indice).angulodefase)
                            End If
                        Next
                        For indice = 1 To numeromaximodesubbajos
                            If subbajo(indice).estado = True Then
                                xz += subbajo(indice).amplitud * Math.Cos(subbajo(indice).angulodefase)
                            End If
                        Next

                        For indice = 1 To numeromaximodecajasconcert
                            If concert(indice).estado = True Then
                                xz = xz + concert(indice).amplitud * Math.Cos(concert(indice).angulodefase)
                            End If
                        Next
                        For indice = 1 To arrayelipsis.numeromaximodealtavoces
                            If speaker(indice).estado = True Then
                                yz(1) = yz(1) + speaker(indice).amplitud * Math.Sin(speaker(indice).angulodefase)
                            End If
                        Next
                        For indice = 1 To numeromaximodesubbajos
                            If subbajo(indice).estado = True Then
                                yz(1) += subbajo(indice).amplitud * Math.Sin(subbajo(indice).angulodefase)
                            End If
                        Next
                        For indice = 1 To numeromaximodecajasconcert
                            If concert(indice).estado = True Then
                                yz(1) = yz(1) + concert(indice).amplitud * Math.Sin(concert(indice).angulodefase)
                            End If
                        Next
                        ' The magnitude of the vector sum is the combined pressure at this
                        ' frequency, including any cancellation between sources.
                        repartidor = Math.Sqrt(yz(1) ^ 2 + xz ^ 2)
                        suma += repartidor
                        xz = 0
                        yz(1) = 0
                    Next '****************************************************************************************************************************************************************aqui termina la repeticion de cada frecuencia
                    ' Smoothing averages linear magnitudes over the 2*exag+1 samples before
                    ' converting to dB, rather than averaging dB values.
                    suma /= (exag * 2 + 1)
                    ' repartidor here is the magnitude of the last sample only, and it decides
                    ' whether Log10 is taken of the averaged suma.
                    If repartidor <= 0 Then nivel_ahora = 0 Else nivel_ahora = 20 * Math.Log10(suma)
                    suma = 0
                    ' Clamps the level to the range 0.1 to 200 dB before it is mapped to pixels.
                    If nivel_ahora > 200 Then nivel_ahora = 200
                    If nivel_ahora <= 0 Then nivel_ahora = 0.1
                    ' dB to screen row. Example: height 400, level 90 dB, nivel_db_abajo 40,
                    ' factorzoom_db 0.25 gives 400 − 50/0.25 = 200. The mouse readout reverses
                    ' this formula.
                    nivel_pixel = CInt(Math.Round(respfrecuencia.Height - (nivel_ahora - nivel_db_abajo) / factorzoom_db))
                    ' In the first column the previous height is set to the current one, so the
                    ' first segment has zero length.
                    If pixel = 0 Then frecuencia_vieja = nivel_pixel
                    ' frecuencia_ahora still holds the last smoothing sample, pointarray(exag*2),
                    ' which lies below the column frequency whenever exag > 0. The column that
                    ' crosses 16 kHz is not drawn.
                    If frecuencia_ahora > 16000 Then
                        Exit For
                    End If
                    ' Joins the previous column's height to this one, making a continuous polyline
                    ' for the microphone.
                    dib.DrawLine(pincel, pixel - 1, frecuencia_vieja, pixel, nivel_pixel)
                    frecuencia_vieja = nivel_pixel
                    yz(1) = 0
                    xz = 0
                    colisionmicrofono = False
                Next

            End If

        Next
        ' Draws the bitmap onto its own Graphics and then assigns it back to respfrecuencia.Image.
        dib.DrawImage(imagen, 0, 0)
        respfrecuencia.Image = imagen
        ' Only the pen and the Graphics are disposed. The bitmap stays in use as the picture box
        ' image.
        pincel.Dispose()
        dib.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the background grid onto respfrecuencia's bitmap when
    ''' dibujar_rejillas_respuesta_de_frecuencia is set. genera_respuesta_frecuencia calls it before
    ''' drawing any curve.
    ''' </summary>
    Public Sub dibujar_grilla_frecuencia()
        Dim color1 As Drawing.Color
        Dim imagen = DirectCast(respfrecuencia.Image, Bitmap)
        Dim dib As Drawing.Graphics
        dib = Graphics.FromImage(imagen)
        ' A width of 0 gives GDI+'s thinnest line. The colour is only given a value inside the If,
        ' and nothing is drawn when the flag is off.
        Dim pincel As New System.Drawing.Pen(color1, 0)
        If dibujar_rejillas_respuesta_de_frecuencia = True Then
            pincel.Color = Color.DarkGray
            Dim y, x As Integer
            ' Horizontal lines every 20 px from y = 20 up to Height − 10. A height of 300 gives
            ' lines at 20 through 280, fourteen in all.
            For y = 20 To respfrecuencia.Height - 10 Step 20
                dib.DrawLine(pincel, 0, y, PictureBox1.Width, y)
            Next
            ' Vertical lines every 100 px starting at x = 50. A width of 750 gives x = 50 through
            ' 650, seven lines. Line lengths come from PictureBox1's size.
            For x = 50 To respfrecuencia.Width - 50 Step 100
                dib.DrawLine(pincel, x, 0, x, PictureBox1.Height)
            Next
        End If
        dib.DrawImage(imagen, 0, 0)
        respfrecuencia.Image = imagen
        pincel.Dispose()
        dib.Dispose()
    End Sub

    ''' <summary>
    ''' Dragging with the left button pans the frequency and dB view and redraws the plot. Without a
    ''' button pressed, the handler shows the frequency and level under the cursor.
    ''' </summary>
    Private Sub respfrecuencia_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles respfrecuencia.MouseMove
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            Me.respfrecuencia.Cursor = Cursors.Hand
            ' Shows the horizontal drag distance in pixels relative to memoria_frecuencia_x.
            frecinmediata.Text = e.X - memoria_frecuencia_x
            ' The left edge moves 1 Hz per pixel, opposite to the drag: moving 30 px right lowers
            ' it by 30 Hz from comparacion_frecuencia_x.
            frecuencia_izquierda = comparacion_frecuencia_x - e.X + memoria_frecuencia_x
            If frecuencia_izquierda < 20 Then frecuencia_izquierda = 20
            ' The view always spans octavas octaves. If the right edge passes 20480 Hz, the whole
            ' span is pushed back. Example: with octavas = 10, the left edge becomes 20480/1024 =
            ' 20 Hz.
            frecuencia_derecha = frecuencia_izquierda * 2 ^ octavas
            If frecuencia_derecha > 20480 Then
                frecuencia_izquierda = 20480 / 2 ^ octavas
                frecuencia_derecha = 20480
            End If
            actualiza_rejilla_frecuencia()
            ' Half a dB per pixel. Dragging down raises nivel_db_abajo, since memoria_frecuencia_y
            ' − e.Y becomes negative.
            nivel_db_abajo = comparacion_frecuencia_y - (memoria_frecuencia_y - e.Y) / 2
            If nivel_db_abajo < 0 Then nivel_db_abajo = 0
            nivel_db_arriba = nivel_db_abajo + rango_dinamico_db
            ' Keeps the visible range at rango_dinamico_db with its top at no more than 193 dB.
            If nivel_db_arriba > 193 Then
                nivel_db_arriba = 193
                nivel_db_abajo = 193 - rango_dinamico_db
            End If
            ' The scales, then borrar_respfrecuencia, then the curves: genera_respuesta_frecuencia
            ' reads the new frecuencia_izquierda and nivel_db_abajo set just above.
            actualiza_rejilla_db()
            borrar_respfrecuencia()
            genera_respuesta_frecuencia()

        Else
            Me.respfrecuencia.Cursor = Cursors.Cross
            ' Same pixel-to-frequency formula as the plot, rounded to whole hertz.
            ' frecuencia_ahora and nivel_ahora_db here are not locals of this handler.
            frecuencia_ahora = Math.Round(frecuencia_izquierda * raiz_n_de_2 ^ e.X)
            frecinmediata.Text = CStr(frecuencia_ahora) & " Hz."
            ' Reverses the plot's dB-to-row mapping. Example: height 400, cursor at y = 200,
            ' factorzoom_db 0.25, bottom 40 dB gives 90 dB.
            nivel_ahora_db = (respfrecuencia.Height - e.Y) * factorzoom_db + nivel_db_abajo
            generador_npsinmediato(frecuencia_ahora, 1)
        End If


    End Sub

End Class
