' Paints a sound-level map onto PictureBox1's bitmap: for each vel-by-vel block of pixels it turns
' the block's corner into map coordinates, sums every active speaker, subwoofer and concert box as
' a phasor at one or more frequencies, and colours the block by the averaged level. The
' frequencies come from cajafrecuencia and the anchobanda choice. For each frequency, the
' per-source fields angulo, reduccion_angulo, distancia, reduccion_crossover, amplitud and
' angulodefase are written on the shared speaker, subbajo and concert arrays in a fixed order, and
' each stage reads what the stage before it stored. Directivity comes from the reductor tables by
' bilinear interpolation over frequency and 5-degree polar steps. Afterwards the grid and overlay
' drawings are redrawn on top, with seleccionar_colores_dibujo switching all overlay pens between
' white and black around dibujador.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private Sub generadorfantastico2()
        ' Runs before PictureBox1.Image is taken below, so whatever it leaves on that image is
        ' what the map is painted over.
        borrar_campo()
        Dim punto_del_mapa As New punto
        Dim reduccion_de_amplitud_inferior, reduccion_de_amplitud_superior, reduccion_de_amplitud_total As Double
        Dim reduccion_punto_inferior, reduccion_punto_superior, angulo_inferior, angulo_superior As Double
        Dim reduccionlineal As Double, imagen_mapa As Bitmap
        Dim lienzo2 As Graphics
        Dim pen2 As Pen
        Dim sumacos, reduccion_de_amplitud_total_altavoces(), sumasin, colores As Double
        Dim frecuencia, frecuenciaanterior, frecuenciasiguiente As Double
        Dim reduccion_de_amplitud_microfonos(), reduccion_de_amplitud_altavoces(), distancia_linea() As Double
        Dim indicefrecuencia1, indicefrecuencia2, indicefrecuencia3 As Integer

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = PictureBox1.Height
        ProgressBar1.Value = 1
        ' The bar and the row loop both advance by vel, so the bar's Maximum of PictureBox1.Height
        ' is reached at about the last row; with vel 4 and a height of 400 the bar takes 100
        ' steps.
        ProgressBar1.Step = 1 * vel
        Dim pr1_x, pr1_y As Double
        Dim anchobandavalor As Single
        Dim anchobandavalornormal() As Single
        Dim frecuenciatemporal() As Single

        Dim anchobandaamplitud(20) As Double, anchobandamedia As Double
        reduccionlineal = 0.00000000001
        For indiceamplitud As Integer = 1 To 20
            anchobandaamplitud(indiceamplitud) = 1
        Next
        ' Paints straight onto the bitmap PictureBox1 already shows; Graphics.FromImage throws if
        ' that image is Nothing, so the picture box must hold a bitmap before this runs.
        imagen_mapa = PictureBox1.Image
        lienzo2 = Graphics.FromImage(imagen_mapa)

        Dim col As Color = Color.White
        ' One 1-pixel pen is recoloured for every block below, which is why each block is filled
        ' with several lines rather than one.
        pen2 = New Pen(col, 1)

        Dim reduccion_de_amplitud_total_subs() As Double

        ReDim reduccion_de_amplitud_total_subs(20)
        ReDim reduccion_de_amplitud_total_altavoces(20)
        Dim y, x As Integer
        Dim contador, contadorbucle As Integer
        Dim cerca_de_una_fuente As Boolean
        contador = 1
        contadorbucle = 1

        sumacos = 0
        sumasin = 0
        cerca_de_una_fuente = False
        x = 0
        ' Val parses the leading number of the text, so "1000 Hz" gives 1000 and text with no
        ' leading number gives 0. The value is read again below with the same result.
        frecuencia = Val(cajafrecuencia.Text)
        ReDim reduccion_de_amplitud_microfonos(20)
        ReDim reduccion_de_amplitud_altavoces(20)
        ReDim distancia_linea(20)
        Dim anchobandaarray As Integer
        ' anchobandaarray is the number of semitones taken on each side of the centre. 1/3 octave
        ' is 4 semitones, so it is ±2. Banda Ancha's 12 instead reads all 25 entries of the fixed
        ' list.
        ' Any other text gives 0, which means the centre frequency only.
        If anchobanda.Text = "1/6 Octava" Then
            anchobandaarray = 1
        ElseIf anchobanda.Text = "1/3 Octava" Then
            anchobandaarray = 2
        ElseIf anchobanda.Text = "1/2 Octava" Then
            anchobandaarray = 3
        ElseIf anchobanda.Text = "1 Octava" Then
            anchobandaarray = 6
        ElseIf anchobanda.Text = "2 Octavas" Then
            anchobandaarray = 12
        ElseIf anchobanda.Text = "Banda Ancha" Then
            anchobandaarray = 12
        Else
            anchobandaarray = 0
        End If
        frecuencia = Val(cajafrecuencia.Text)

        Dim frecuenciatemporal2 As Integer
        frecuenciatemporal2 = frecuencia
        Dim octava As Single
        ReDim frecuenciatemporal(24)
        ' The ratio of one equal-tempered semitone, the twelfth root of two, so octava ^ 12 is
        ' about 2 and entries 23 and 24 lie one octave above and below the centre.
        octava = 1.059463094
        ' Entries alternate around the centre: odd index k is +(k+1)/2 semitones and even index k
        ' is -k/2, so reading 0 to 2 * anchobandaarray always takes a symmetric set. For 1000 Hz
        ' at 1/3 octave (anchobandaarray 2) the five values are 1000, 1059.5, 943.9, 1122.5 and
        ' 890.9, stored as Single.
        frecuenciatemporal(0) = frecuencia
        frecuenciatemporal(1) = frecuencia * octava
        frecuenciatemporal(2) = frecuencia / octava
        frecuenciatemporal(3) = frecuencia * octava ^ 2
        frecuenciatemporal(4) = frecuencia / octava ^ 2
        frecuenciatemporal(5) = frecuencia * octava ^ 3
        frecuenciatemporal(6) = frecuencia / octava ^ 3
        frecuenciatemporal(7) = frecuencia * octava ^ 4
        frecuenciatemporal(8) = frecuencia / octava ^ 4
        frecuenciatemporal(9) = frecuencia * octava ^ 5
        frecuenciatemporal(10) = frecuencia / octava ^ 5
        frecuenciatemporal(11) = frecuencia * octava ^ 6
        frecuenciatemporal(12) = frecuencia / octava ^ 6
        frecuenciatemporal(13) = frecuencia * octava ^ 7
        frecuenciatemporal(14) = frecuencia / octava ^ 7
        frecuenciatemporal(15) = frecuencia * octava ^ 8
        frecuenciatemporal(16) = frecuencia / octava ^ 8
        frecuenciatemporal(17) = frecuencia * octava ^ 9
        frecuenciatemporal(18) = frecuencia / octava ^ 9
        frecuenciatemporal(19) = frecuencia * octava ^ 10
        frecuenciatemporal(20) = frecuencia / octava ^ 10
        frecuenciatemporal(21) = frecuencia * octava ^ 11
        frecuenciatemporal(22) = frecuencia / octava ^ 11
        frecuenciatemporal(23) = frecuencia * octava ^ 12
        frecuenciatemporal(24) = frecuencia / octava ^ 12

        ' One entry per band from 40 to 12500 Hz; anchobandaarray 12 reads all 25.
        If anchobanda.Text = "Banda Ancha" Then

            ' The loop reads all 25 entries and only averages their levels, so the order of this
            ' list does not change a block's colour.
            frecuenciatemporal(0) = 40
            frecuenciatemporal(1) = 80
            frecuenciatemporal(2) = 100
            frecuenciatemporal(3) = 125
            frecuenciatemporal(4) = 160
            frecuenciatemporal(5) = 200
            frecuenciatemporal(6) = 250
            frecuenciatemporal(7) = 315
            frecuenciatemporal(8) = 400
            frecuenciatemporal(9) = 630
            frecuenciatemporal(10) = 800
            frecuenciatemporal(11) = 1000
            frecuenciatemporal(12) = 1250
            frecuenciatemporal(13) = 1600
            frecuenciatemporal(14) = 2000
            frecuenciatemporal(15) = 2500
            frecuenciatemporal(16) = 3150
            frecuenciatemporal(17) = 4000
            frecuenciatemporal(18) = 5000
            frecuenciatemporal(19) = 500
            frecuenciatemporal(20) = 63
            frecuenciatemporal(21) = 6300
            frecuenciatemporal(22) = 8000
            frecuenciatemporal(23) = 10000
            frecuenciatemporal(24) = 12500
        End If

        ReDim anchobandavalornormal(20)
        ' anchobandavalor collects the per-frequency levels of one block and is cleared after each
        ' block's average.
        anchobandavalor = 0

        Dim indice1, indice2 As Integer
        Dim polvocomparar As Double
        ' Rows and columns advance by vel, which must be positive; each (x, y) is the top-left
        ' corner of a vel-by-vel block that gets one colour, so a larger vel trades resolution for
        ' speed.
        For y = 0 To PictureBox1.Height - 1 Step vel
            ProgressBar1.PerformStep()
            For x = 0 To PictureBox1.Width - 1 Step vel
                ' Each pass handles one frequency, 2 * anchobandaarray + 1 passes in all, and adds
                ' its level to anchobandavalor; the per-source fields below are overwritten on
                ' every pass, so only that sum carries from one pass to the next.
                For w As Integer = 0 To anchobandaarray * 2      ' Primer For para sacar las frecuencias que voh a necesitar
                    frecuencia = frecuenciatemporal(w)
                    ' Pixels map to world units at 10 per unit before zoom, and y is flipped so it
                    ' grows upwards. With a height of 400, factorzoom 2, xizquierdo 0 and yabajo
                    ' 0, pixel (100, 100) becomes (5, 15).
                    punto_del_mapa.x = (x / 10)
                    punto_del_mapa.y = ((PictureBox1.Height - y)) / 10
                    punto_del_mapa.x = (punto_del_mapa.x / factorzoom) + xizquierdo
                    punto_del_mapa.y = (punto_del_mapa.y / factorzoom) + yabajo
                    ' First guess at the bracketing band from a fixed third-octave ladder:
                    ' indicefrecuencia2 is the lower edge, indicefrecuencia1 the upper,
                    ' indicefrecuencia3 the lower edge's position. The lower edge is excluded and
                    ' the upper included, so 100 Hz falls in 80 to 100. A frequency below 20 or
                    ' above 20000 matches no branch, and the three values stay as the previous
                    ' pass left them.
                    If frecuencia >= 20 And frecuencia <= 25 Then
                        indicefrecuencia1 = 25
                        indicefrecuencia2 = 20
                        indicefrecuencia3 = 1
                    ElseIf frecuencia > 25 And frecuencia <= 31 Then
                        indicefrecuencia1 = 31
                        indicefrecuencia2 = 25
                        indicefrecuencia3 = 2
                    ElseIf frecuencia > 31 And frecuencia <= 40 Then
                        indicefrecuencia1 = 40
                        indicefrecuencia2 = 31
                        indicefrecuencia3 = 3
                    ElseIf frecuencia > 40 And frecuencia <= 50 Then
                        indicefrecuencia1 = 50
                        indicefrecuencia2 = 40
                        indicefrecuencia3 = 4
                    ElseIf frecuencia > 50 And frecuencia <= 63 Then
                        indicefrecuencia1 = 63
                        indicefrecuencia2 = 50
                        indicefrecuencia3 = 5
                    ElseIf frecuencia > 63 And frecuencia <= 80 Then
                        indicefrecuencia1 = 80
                        indicefrecuencia2 = 63
                        indicefrecuencia3 = 6
                    ElseIf frecuencia > 80 And frecuencia <= 100 Then
                        indicefrecuencia1 = 100
                        indicefrecuencia2 = 80
                        indicefrecuencia3 = 7
                    ElseIf frecuencia > 100 And frecuencia <= 125 Then
                        indicefrecuencia1 = 125
                        indicefrecuencia2 = 100
                        indicefrecuencia3 = 8
                    ElseIf frecuencia > 125 And frecuencia <= 160 Then
                        indicefrecuencia1 = 160
                        indicefrecuencia2 = 125
                        indicefrecuencia3 = 9
                    ElseIf frecuencia > 160 And frecuencia <= 200 Then
                        indicefrecuencia1 = 200
                        indicefrecuencia2 = 160
                        indicefrecuencia3 = 10
                    ElseIf frecuencia > 200 And frecuencia <= 250 Then
                        indicefrecuencia1 = 250
                        indicefrecuencia2 = 200
                        indicefrecuencia3 = 11
                    ElseIf frecuencia > 250 And frecuencia <= 315 Then
                        indicefrecuencia1 = 315
                        indicefrecuencia2 = 250
                        indicefrecuencia3 = 12
                    ElseIf frecuencia > 315 And frecuencia <= 400 Then
                        indicefrecuencia1 = 400
                        indicefrecuencia2 = 315
                        indicefrecuencia3 = 13
                    ElseIf frecuencia > 400 And frecuencia <= 500 Then
                        indicefrecuencia1 = 500
                        indicefrecuencia2 = 400
                        indicefrecuencia3 = 14
                    ElseIf frecuencia > 500 And frecuencia <= 630 Then
                        indicefrecuencia1 = 630
                        indicefrecuencia2 = 500
                        indicefrecuencia3 = 15
                    ElseIf frecuencia > 630 And frecuencia <= 800 Then
                        indicefrecuencia1 = 800
                        indicefrecuencia2 = 630
                        indicefrecuencia3 = 16
                    ElseIf frecuencia > 800 And frecuencia <= 1000 Then
                        indicefrecuencia1 = 1000
                        indicefrecuencia2 = 800
                        indicefrecuencia3 = 17
                    ElseIf frecuencia > 1000 And frecuencia <= 1250 Then
                        indicefrecuencia1 = 1250
                        indicefrecuencia2 = 1000
                        indicefrecuencia3 = 18
                    ElseIf frecuencia > 1250 And frecuencia <= 1600 Then
                        indicefrecuencia1 = 1600
                        indicefrecuencia2 = 1250
                        indicefrecuencia3 = 19
                    ElseIf frecuencia > 1600 And frecuencia <= 2000 Then
                        indicefrecuencia1 = 2000
                        indicefrecuencia2 = 1600
                        indicefrecuencia3 = 20
                    ElseIf frecuencia > 2000 And frecuencia <= 2500 Then
                        indicefrecuencia1 = 2500
                        indicefrecuencia2 = 2000
                        indicefrecuencia3 = 21
                    ElseIf frecuencia > 2500 And frecuencia <= 3150 Then
                        indicefrecuencia1 = 3150
                        indicefrecuencia2 = 2500
                        indicefrecuencia3 = 22
                    ElseIf frecuencia > 3150 And frecuencia <= 4000 Then
                        indicefrecuencia1 = 4000
                        indicefrecuencia2 = 3150
                        indicefrecuencia3 = 23
                    ElseIf frecuencia > 4000 And frecuencia <= 5000 Then
                        indicefrecuencia1 = 5000
                        indicefrecuencia2 = 4000
                        indicefrecuencia3 = 24
                    ElseIf frecuencia > 5000 And frecuencia <= 6300 Then
                        indicefrecuencia1 = 6300
                        indicefrecuencia2 = 5000
                        indicefrecuencia3 = 25
                    ElseIf frecuencia > 6300 And frecuencia <= 8000 Then
                        indicefrecuencia1 = 8000
                        indicefrecuencia2 = 6300
                        indicefrecuencia3 = 26
                    ElseIf frecuencia > 8000 And frecuencia <= 10000 Then
                        indicefrecuencia1 = 10000
                        indicefrecuencia2 = 8000
                        indicefrecuencia3 = 27
                    ElseIf frecuencia > 10000 And frecuencia <= 12500 Then
                        indicefrecuencia1 = 12500
                        indicefrecuencia2 = 10000
                        indicefrecuencia3 = 28
                    ElseIf frecuencia > 12500 And frecuencia <= 16000 Then
                        indicefrecuencia1 = 16000
                        indicefrecuencia2 = 12500
                        indicefrecuencia3 = 29
                    ElseIf frecuencia > 16000 And frecuencia <= 20000 Then
                        indicefrecuencia1 = 20000
                        indicefrecuencia2 = 16000
                        indicefrecuencia3 = 30
                    End If
                    indice1 = indicefrecuencia3
                    indice2 = indicefrecuencia3 + 1
                    frecuenciaanterior = indicefrecuencia2
                    frecuenciasiguiente = indicefrecuencia1
                    polvocomparar = frecuencia
                    ' The table in speaker(1).reductor overrides that guess whenever the frequency
                    ' lies in one of its intervals, by the same lower-exclusive, upper-inclusive
                    ' test; stopping at numero_de_frecuencias - 1 keeps contador + 1 inside the
                    ' table. With 80 and 100 at positions k and k + 1, 90 Hz gives lower 80, upper
                    ' 100 and index k. This one bracket serves every speaker.
                    For contador = 1 To speaker(1).reductor.numero_de_frecuencias - 1       'Esto es para sacar las frecuencias mayor y menor y que no se pase de la reduccion entre octavas. Entonces si el valor frecuencia 100
                        If frecuencia > speaker(1).reductor.frecuencia(contador) And frecuencia <= speaker(1).reductor.frecuencia(contador + 1) Then                ' esta entre 80 y 100 pongo indicefrecuencia1 = 100, indicefrecuencia2=80 para que calcule si se le aplica la reduccion de 80 a 100 en un punto.
                            indicefrecuencia1 = speaker(1).reductor.frecuencia(contador + 1)
                            indicefrecuencia2 = speaker(1).reductor.frecuencia(contador)
                            indicefrecuencia3 = contador
                        End If
                    Next
                    ' Copies the bracket into the working values: frecuenciaanterior and
                    ' frecuenciasiguiente are the interpolation end points, and polvocomparar is
                    ' the frequency placed between them.
                    indice1 = indicefrecuencia3
                    indice2 = indicefrecuencia3 + 1
                    frecuenciaanterior = indicefrecuencia2
                    frecuenciasiguiente = indicefrecuencia1
                    polvocomparar = frecuencia
                    For contador = 1 To arrayelipsis.numeromaximodealtavoces
                        ' Only active speakers get an angle and directivity value; inactive slots
                        ' keep whatever they held.
                        If speaker(contador).estado = True Then
                            ' pr1_x, pr1_y is the vector from the speaker to the map point, in map
                            ' units.
                            pr1_x = punto_del_mapa.x - speaker(contador).pr.x
                            pr1_y = punto_del_mapa.y - speaker(contador).pr.y

                            ' Picks the quadrant by sign and adds the atan of the absolute slope,
                            ' giving a direction from 0 up to 2π measured from the +x axis. For
                            ' pr1_x = -1, pr1_y = 1 the result is π - π/4, i.e. 135 degrees. Zero
                            ' components have their own branches, so the division never runs with
                            ' pr1_x = 0, and a point exactly on the speaker gets 0.
                            If pr1_x < 0 And pr1_y > 0 Then
                                speaker(contador).angulo = Math.PI - Math.Atan(Math.Abs(pr1_y / pr1_x))
                            ElseIf pr1_x > 0 And pr1_y > 0 Then
                                speaker(contador).angulo = Math.Atan(Math.Abs(pr1_y / pr1_x))
                            ElseIf pr1_x > 0 And pr1_y < 0 Then
                                speaker(contador).angulo = 2 * Math.PI - Math.Atan(Math.Abs(pr1_y / pr1_x))
                            ElseIf pr1_x < 0 And pr1_y < 0 Then
                                speaker(contador).angulo = Math.PI + Math.Atan(Math.Abs(pr1_y / pr1_x))
                            ElseIf pr1_x = 0 And pr1_y > 0 Then
                                speaker(contador).angulo = Math.PI / 2
                            ElseIf pr1_x = 0 And pr1_y < 0 Then
                                speaker(contador).angulo = Math.PI * 1.5
                            ElseIf pr1_x > 0 And pr1_y = 0 Then
                                speaker(contador).angulo = 0
                            ElseIf pr1_x < 0 And pr1_y = 0 Then
                                speaker(contador).angulo = Math.PI
                            ElseIf pr1_x = 0 And pr1_y = 0 Then
                                speaker(contador).angulo = 0
                            End If
                            ' Rotation is in degrees and is added after conversion; a single 360
                            ' is then removed or added, so the result lands in 0 to 360 when the
                            ' sum is between -360 and 720. For 135 degrees and rotation 250, the
                            ' sum 385 becomes 25.
                            speaker(contador).angulo = speaker(contador).angulo * 180 / Math.PI + speaker(contador).rotacion ' le sumo arctgY/X mas Rotacion y lo paso a grados
                            If speaker(contador).angulo > 360 Then                          ' Tengo que reajustarlo
                                speaker(contador).angulo = speaker(contador).angulo - 360
                            End If
                            If speaker(contador).angulo < 0 Then
                                speaker(contador).angulo = 360 + speaker(contador).angulo
                            End If

                            ' Index of the 5-degree polar step at or below the angle, e.g. 167
                            ' degrees gives 33, the step from 165 to 170.
                            speaker(contador).indicepolar = CInt(Math.Truncate(speaker(contador).angulo / 5))


                            angulo_inferior = (speaker(contador).indicepolar) * 5 ' Esto es para hacer el calculo de la reduccion angular 2da parte
                            angulo_superior = angulo_inferior + 5
                            ' Reads four table entries around the point: frequency column
                            ' indicefrecuencia3 and the next one, each at polar step indicepolar
                            ' and the next. The first two are at the lower angle, the last two at
                            ' the upper. The speaker branch always reads orientation 1 of
                            ' speaker(1).reductor.
                            reduccion_de_amplitud_inferior = speaker(1).reductor.reduccion(1, indicefrecuencia3, speaker(contador).indicepolar)
                            reduccion_de_amplitud_superior = speaker(1).reductor.reduccion(1, indicefrecuencia3 + 1, speaker(contador).indicepolar)
                            reduccion_punto_inferior = speaker(1).reductor.reduccion(1, indicefrecuencia3, speaker(contador).indicepolar + 1)
                            reduccion_punto_superior = speaker(1).reductor.reduccion(1, indicefrecuencia3 + 1, speaker(contador).indicepolar + 1)
                            ' Bilinear interpolation: each angle column is weighted by position
                            ' along the frequency bracket, then the two columns are weighted by
                            ' position along the 5-degree step, and the next line divides by the
                            ' bracket's area. For 90 Hz between 80 and 100 at 167 degrees,
                            ' frequency weights are 0.5 and 0.5, the 165 column gets 0.6 and the
                            ' 170 column 0.4.
                            speaker(contador).reduccion_angulo = ((polvocomparar - frecuenciaanterior) * reduccion_de_amplitud_superior + (frecuenciasiguiente - polvocomparar) * reduccion_de_amplitud_inferior) * (angulo_superior - speaker(contador).angulo) + ((polvocomparar - frecuenciaanterior) * reduccion_punto_superior + (frecuenciasiguiente - polvocomparar) * reduccion_punto_inferior) * (speaker(contador).angulo - angulo_inferior)
                            ' The divisor is the bracket width times 5. At an angle that is an
                            ' exact multiple of 5, the upper column's weight is 0 and the result
                            ' is just the frequency interpolation at the lower angle.
                            speaker(contador).reduccion_angulo = speaker(contador).reduccion_angulo / ((frecuenciasiguiente - frecuenciaanterior) * (angulo_superior - angulo_inferior))
                        End If
                    Next
                    ''''Para el caso de los concert hay que saber que tipo de altavoz es, en este caso, tambien las caja_concert parecen altavoces de los altavoces bidimensionales.
                    For contador = 1 To reductor(1).numero_de_frecuencias - 1       'Esto es para sacar las frecuencias mayor y menor y que no se pase de la reduccion entre octavas. Entonces si el valor frecuencia 100
                        ' Concert boxes take their frequency bracket from reductor(1) by the same
                        ' test; if no interval of that table matches, the bracket found for the
                        ' speakers stays in place.
                        If frecuencia > reductor(1).frecuencia(contador) And frecuencia <= reductor(1).frecuencia(contador + 1) Then                ' esta entre 80 y 100 pongo indicefrecuencia1 = 100, indicefrecuencia2=80 para que calcule si se le aplica la reduccion de 80 a 100 en un punto.
                            indicefrecuencia1 = reductor(1).frecuencia(contador + 1)
                            indicefrecuencia2 = reductor(1).frecuencia(contador)
                            indicefrecuencia3 = contador
                        End If
                    Next
                    indice1 = indicefrecuencia3
                    indice2 = indicefrecuencia3 + 1
                    frecuenciaanterior = indicefrecuencia2
                    frecuenciasiguiente = indicefrecuencia1
                    polvocomparar = frecuencia
                    ' Same angle and interpolation steps as for speakers, using each active
                    ' concert box's own position and rotation.
                    For contador = 1 To numeromaximodecajasconcert
                        If concert(contador).estado = True Then
                            pr1_x = punto_del_mapa.x - concert(contador).pr.x
                            pr1_y = punto_del_mapa.y - concert(contador).pr.y

                            If pr1_x < 0 And pr1_y > 0 Then
                                concert(contador).angulo = Math.PI - Math.Atan(Math.Abs(pr1_y / pr1_x))
                            ElseIf pr1_x > 0 And pr1_y > 0 Then
                                concert(contador).angulo = Math.Atan(Math.Abs(pr1_y / pr1_x))
                            ElseIf pr1_x > 0 And pr1_y < 0 Then
                                concert(contador).angulo = 2 * Math.PI - Math.Atan(Math.Abs(pr1_y / pr1_x))
                            ElseIf pr1_x < 0 And pr1_y < 0 Then
                                concert(contador).angulo = Math.PI + Math.Atan(Math.Abs(pr1_y / pr1_x))
                            ElseIf pr1_x = 0 And pr1_y > 0 Then
                                concert(contador).angulo = Math.PI / 2
                            ElseIf pr1_x = 0 And pr1_y < 0 Then
                                concert(contador).angulo = Math.PI * 1.5
                            ElseIf pr1_x > 0 And pr1_y = 0 Then
                                concert(contador).angulo = 0
                            ElseIf pr1_x < 0 And pr1_y = 0 Then
                                concert(contador).angulo = Math.PI
                            ElseIf pr1_x = 0 And pr1_y = 0 Then
                                concert(contador).angulo = 0
                            End If
                            concert(contador).angulo = concert(contador).angulo * 180 / Math.PI + concert(contador).rotacion ' le sumo arctgY/X mas Rotacion y lo paso a grados
                            If concert(contador).angulo > 360 Then                          ' Tengo que reajustarlo
                                concert(contador).angulo = concert(contador).angulo - 360
                            End If
                            If concert(contador).angulo < 0 Then
                                concert(contador).angulo = 360 + concert(contador).angulo
                            End If

                            concert(contador).indicepolar = CInt(Math.Truncate(concert(contador).angulo / 5))


                            angulo_inferior = (concert(contador).indicepolar) * 5 ' Esto es para hacer el calculo de la reduccion angular 2da parte
                            angulo_superior = angulo_inferior + 5
                            ' Unlike the speaker branch, the table is chosen by the box's tipo and
                            ' read at its orientacion; the frequency bracket still comes from
                            ' reductor(1).
                            reduccion_de_amplitud_inferior = reductor(concert(contador).tipo).reduccion(concert(contador).orientacion, indicefrecuencia3, concert(contador).indicepolar)
                            reduccion_de_amplitud_superior = reductor(concert(contador).tipo).reduccion(concert(contador).orientacion, indicefrecuencia3 + 1, concert(contador).indicepolar)

                            reduccion_punto_inferior = reductor(concert(contador).tipo).reduccion(concert(contador).orientacion, indicefrecuencia3, concert(contador).indicepolar + 1)
                            reduccion_punto_superior = reductor(concert(contador).tipo).reduccion(concert(contador).orientacion, indicefrecuencia3 + 1, concert(contador).indicepolar + 1)
                            concert(contador).reduccion_angulo = ((polvocomparar - frecuenciaanterior) * reduccion_de_amplitud_superior + (frecuenciasiguiente - polvocomparar) * reduccion_de_amplitud_inferior) * (angulo_superior - concert(contador).angulo) + ((polvocomparar - frecuenciaanterior) * reduccion_punto_superior + (frecuenciasiguiente - polvocomparar) * reduccion_punto_inferior) * (concert(contador).angulo - angulo_inferior)
                            concert(contador).reduccion_angulo = concert(contador).reduccion_angulo / ((frecuenciasiguiente - frecuenciaanterior) * (angulo_superior - angulo_inferior))
                        End If
                    Next

                    ' Distances are Euclidean in map units and feed both the inverse-distance
                    ' level and the phase below.
                    For contador = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(contador).estado = True Then

                            speaker(contador).distancia = Math.Sqrt((speaker(contador).pr.x - punto_del_mapa.x) ^ 2 + (speaker(contador).pr.y - punto_del_mapa.y) ^ 2)

                            ' Any active source of any kind closer than 0.5 map units marks the
                            ' whole block. The flag is cleared only after the block is drawn, so a
                            ' hit in any frequency pass counts.
                            If speaker(contador).distancia < 0.5 Then
                                cerca_de_una_fuente = True
                            End If
                        End If
                    Next

                    For contador = 1 To numeromaximodesubbajos
                        If subbajo(contador).estado = True Then
                            subbajo(contador).distancia = Math.Sqrt((subbajo(contador).pr.x - punto_del_mapa.x) ^ 2 + (subbajo(contador).pr.y - punto_del_mapa.y) ^ 2)
                            If subbajo(contador).distancia < 0.5 Then
                                cerca_de_una_fuente = True
                            End If
                        End If
                    Next

                    For contador = 1 To numeromaximodecajasconcert
                        If concert(contador).estado = True Then
                            concert(contador).distancia = Math.Sqrt((concert(contador).pr.x - punto_del_mapa.x) ^ 2 + (concert(contador).pr.y - punto_del_mapa.y) ^ 2)

                            If concert(contador).distancia < 0.5 Then
                                cerca_de_una_fuente = True
                            End If
                        End If
                    Next

                    ' Crossover terms are set for every slot, active or not. Speakers and concert
                    ' boxes lose pendiente dB per octave below fdecorterealsuperior: with
                    ' pendiente 24, a cut at 100 and 50 Hz the term is -24 dB; at or above the cut
                    ' it is 0.
                    For contador = 1 To arrayelipsis.numeromaximodealtavoces 'para caudar crossover aqui puvcprimer If si la frecuencia es mayor que fc reduccion=-18*log(f/fc)/log(2) se ponga en decibeles
                        If (frecuencia < fdecorterealsuperior) Then
                            speaker(contador).reduccion_crossover = -(pendiente * Math.Log(fdecorterealsuperior / frecuencia) / Math.Log(2))
                        Else
                            speaker(contador).reduccion_crossover = 0
                        End If
                    Next
                    For contador = 1 To numeromaximodecajasconcert 'para caudar crossover aqui puvcprimer If si la frecuencia es mayor que fc reduccion=-18*log(f/fc)/log(2) se ponga en decibeles
                        If (frecuencia < fdecorterealsuperior) Then
                            concert(contador).reduccion_crossover = -(pendiente * Math.Log(fdecorterealsuperior / frecuencia) / Math.Log(2))
                        Else
                            concert(contador).reduccion_crossover = 0
                        End If
                    Next
                    ' Subwoofers are the mirror case and lose pendiente dB per octave above
                    ' fdecorterealinferior, so 200 Hz with a cut at 100 and pendiente 24 gives -24
                    ' dB.
                    For contador = 1 To numeromaximodesubbajos 'para caudar crossover aqui puvcprimer If si la frecuencia es mayor que fc reduccion=-18*log(f/fc)/log(2) se ponga en decibeles
                        If (frecuencia > fdecorterealinferior) Then
                            subbajo(contador).reduccion_crossover = -(pendiente * Math.Log(frecuencia / fdecorterealinferior) / Math.Log(2))
                        Else
                            subbajo(contador).reduccion_crossover = 0
                        End If
                    Next

                    ' Speaker levels use the angular and crossover terms computed above for this
                    ' point and frequency, so this loop has to run after them.
                    For contador = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(contador).estado = True Then
                            If speaker(contador).distancia = 0 Then
                                ' At zero distance a fixed amplitude is used, also muted.
                                speaker(contador).amplitud = 100000 * speaker(contador).mute
                            Else
                                ' Converts the summed dB terms to linear pressure and divides by
                                ' distance. Terms adding to 100 dB at distance 2 give 10^(5 -
                                ' 0.301), about 50000; mute then multiplies the result, so a mute
                                ' of 0 removes the source from the sum.
                                speaker(contador).amplitud = (10 ^ ((speaker(contador).max_spl + speaker(contador).gain + speaker(contador).reduccion_angulo + speaker(contador).reduccion_crossover + speaker(contador).gain_master) / 20 - Math.Log10(speaker(contador).distancia)))
                                speaker(contador).amplitud = speaker(contador).amplitud * speaker(contador).mute
                            End If
                        End If
                    Next


                    For contador = 1 To numeromaximodesubbajos
                        If subbajo(contador).estado = True Then
                            If subbajo(contador).distancia = 0 Then
                                subbajo(contador).amplitud = 100000 * subbajo(contador).mute
                            Else
                                ' Subwoofers have no angular term; their level uses
                                ' reduccion_frecuencia as it stands on each subbajo, together with
                                ' the crossover term set above.
                                subbajo(contador).amplitud = (10 ^ ((subbajo(contador).max_spl + subbajo(contador).gain + subbajo(contador).reduccion_frecuencia + subbajo(contador).reduccion_crossover + subbajo(contador).gain_master) / 20 - Math.Log10(subbajo(contador).distancia)))
                                subbajo(contador).amplitud = subbajo(contador).amplitud * subbajo(contador).mute
                            End If
                        End If
                    Next
                    For contador = 1 To numeromaximodecajasconcert
                        If concert(contador).estado = True Then
                            If concert(contador).distancia = 0 Then
                                concert(contador).amplitud = 100000 * concert(contador).mute
                            Else
                                ' Same law as for speakers, with the box's own angular term taken
                                ' from its tipo table.
                                concert(contador).amplitud = (10 ^ ((concert(contador).max_spl + concert(contador).gain + concert(contador).reduccion_angulo + concert(contador).reduccion_crossover + concert(contador).gain_master) / 20 - Math.Log10(concert(contador).distancia)))
                                concert(contador).amplitud = concert(contador).amplitud * concert(contador).mute
                            End If
                        End If
                    Next
                    'YA CON LA AMPLITUD DE TODOS LOS DEMAS ARRAYS. Despues les calculo la fase.

                    For contador = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(contador).estado = True Then
                            ' Phase is the acoustic path in wavelengths times 2π, with 340 m/s as
                            ' the speed of sound: delay plus delay_master in milliseconds adds
                            ' 0.34 m per ms, and 340 / frecuencia is the wavelength. At 100 Hz,
                            ' distance 3.4 and no delay the phase is 2π; a 10 ms delay adds
                            ' another 2π.
                            speaker(contador).angulodefase = (((speaker(contador).distancia + (340 * (speaker(contador).delay + speaker(contador).delay_master) / 1000)) * 2 * Math.PI / (340 / frecuencia)))
                            ' When speaker(1)'s table has correccion_guia_de_onda set, speaker
                            ' phases above 1000 Hz are scaled down by frecuencia / 1000, e.g.
                            ' halved at 2000 Hz. That one flag applies to every speaker;
                            ' subwoofers and concert boxes never get this scaling.
                            If frecuencia > 1000 And speaker(1).reductor.correccion_guia_de_onda = True Then
                                speaker(contador).angulodefase = speaker(contador).angulodefase / (frecuencia / 1000)
                            End If
                            ' polaridad is added in radians after the scaling, so it is not scaled
                            ' itself.
                            speaker(contador).angulodefase = (speaker(contador).angulodefase + speaker(contador).polaridad)
                        End If
                    Next

                    For contador = 1 To numeromaximodesubbajos
                        If subbajo(contador).estado = True Then
                            subbajo(contador).angulodefase = subbajo(contador).polaridad + (subbajo(contador).distancia + (340 * (subbajo(contador).delay + subbajo(contador).delay_master) / 1000)) * 2 * Math.PI / (340 / frecuencia)
                        End If
                    Next
                    For contador = 1 To numeromaximodecajasconcert
                        If concert(contador).estado = True Then
                            concert(contador).angulodefase = concert(contador).polaridad + (concert(contador).distancia + (340 * (concert(contador).delay + concert(contador).delay_master) / 1000)) * 2 * Math.PI / (340 / frecuencia)
                        End If
                    Next

                    ' Adds every active source as a phasor, amplitud times cos and sin of its
                    ' phase. sumacos and sumasin start from 0 on each frequency pass because they
                    ' are reset after the magnitude is taken.
                    For contador = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(contador).estado = True Then
                            sumacos = sumacos + (speaker(contador).amplitud) * Math.Cos((speaker(contador).angulodefase))
                        End If
                    Next

                    For contador = 1 To numeromaximodesubbajos
                        If subbajo(contador).estado = True Then
                            sumacos = sumacos + (subbajo(contador).amplitud) * Math.Cos((subbajo(contador).angulodefase))
                        End If
                    Next
                    For contador = 1 To numeromaximodecajasconcert
                        If concert(contador).estado = True Then
                            sumacos = sumacos + concert(contador).amplitud * Math.Cos((concert(contador).angulodefase))
                        End If
                    Next
                    For contador = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(contador).estado = True Then
                            sumasin = sumasin + (speaker(contador).amplitud) * Math.Sin(speaker(contador).angulodefase)
                        End If
                    Next

                    For contador = 1 To numeromaximodesubbajos
                        If subbajo(contador).estado = True Then
                            sumasin = sumasin + (subbajo(contador).amplitud) * Math.Sin(CType(subbajo(contador).angulodefase, Double))
                        End If
                    Next
                    For contador = 1 To numeromaximodecajasconcert
                        If concert(contador).estado = True Then
                            sumasin = sumasin + concert(contador).amplitud * Math.Sin(concert(contador).angulodefase)
                        End If
                    Next

                    ' Magnitude of the summed phasor: two equal sources in phase double it, and
                    ' two sources out of phase by π cancel to 0.
                    reduccion_de_amplitud_total = Math.Sqrt(sumasin ^ 2 + sumacos ^ 2)

                    ' Level in tenths of a dB above 96 dB, rounded. A magnitude of 10^6 is 120 dB
                    ' and gives 240, while 50000 gives about -20. A magnitude of 0 gives negative
                    ' infinity, which lands in the below-zero colour of either scheme.
                    anchobandamedia = Math.Round((20 * Math.Log10(reduccion_de_amplitud_total) - 96) * 10)
                    anchobandavalor = anchobandavalor + anchobandamedia
                    sumasin = 0
                    sumacos = 0
                Next

                ' A plain average of the per-frequency values in tenths of a dB, not of power. The
                ' divisor is the pass count, e.g. 5 at 1/3 octave.
                anchobandamedia = anchobandavalor / (2 * anchobandaarray + 1)
                anchobandavalor = 0
                ' Default scheme: a block near a source is black; otherwise colornps is used from
                ' 0 up to 399, colornpscero below 0, and colorpotente at 400 or more.
                If colores_cambiados = False Then
                    If cerca_de_una_fuente = True Then
                        pen2.Color = Color.Black
                    ElseIf anchobandamedia < 400 And anchobandamedia >= 0 Then
                        pen2.Color = colornps(anchobandamedia)
                    ElseIf anchobandamedia < 0 Then
                        pen2.Color = colornpscero
                    Else
                        pen2.Color = colorpotente
                    End If
                Else
                    ' Alternate scheme: one colour per 50 tenths (5 dB), clamped to
                    ' colorescambiados 1 to 9, with no black near sources. 120 gives 3, 470 gives
                    ' 10 and is clamped to 9, and -30 gives trunc(-0.6) + 1 = 1.
                    colores = Math.Truncate(anchobandamedia / 50) + 1
                    If colores > 9 Then
                        colores = 9
                    End If

                    If colores < 1 Then
                        colores = 1
                    End If
                    pen2.Color = colorescambiados(colores)
                End If
                ' Fills the block with lines fanned out from its corner (x, y) to (x + contador, y
                ' + contadorbucle - 1), with both counters running 1 to vel; vel 1 draws a single
                ' one-pixel line.
                For contadorbucle = 1 To vel      ' Aca el armado de lineas para que se vea mas "articulado" y menos punteado
                    For contador = 1 To vel
                        lienzo2.DrawLine(pen2, x, y, x + 1 + contador - 1, y + contadorbucle - 1)
                    Next
                Next
                sumasin = 0
                sumacos = 0
                ' Cleared for each block so one block near a source does not blacken the next.
                cerca_de_una_fuente = False
            Next
        Next
        lienzo2.DrawImage(imagen_mapa, 0, 0)
        PictureBox1.Image = imagen_mapa
        ' The Graphics and pen were created in this method and are released here; the bitmap is
        ' not, since PictureBox1 still shows it.
        lienzo2.Dispose()
        pen2.Dispose()
        ' Grid and overlay drawings are drawn after the map so they sit on top of it.
        If grilladibujada = True Then
            dibujargrilla()
        End If
        ' In colour type 2 the overlay pens are white for this redraw and are set back to black
        ' afterwards, so dibujador draws white over the map but later drawing uses black.
        If tipo_de_color_obvobex = 2 Then
            seleccionar_colores_dibujo(1)
            dibujador()
            seleccionar_colores_dibujo(2)
        Else
            dibujador()
        End If

    End Sub
    ''' <summary>
    ''' Sets all overlay pens, the text brush and color_dibujos together: 1 gives white, 2 gives
    ''' black, and any other value leaves them unchanged. Among the linea entries, only linea(1)'s
    ''' pen is changed.
    ''' </summary>
    Public Sub seleccionar_colores_dibujo(ByVal indicador As Integer)
        If indicador = 1 Then ' Si es 1 esta en Blanco todo es para el modo padow 
            lapiz_array.Color = Color.White
            lapiz_sub.Color = Color.White
            lapiz_concert.Color = Color.White
            lapiz_superficies.Color = Color.White
            linea(1).lapiz.Color = Color.White
            lapiz_humanos.Color = Color.White
            lapiz_microfonos.Color = Color.White
            lapiz_cuadradito_seleccion.Color = Color.White
            pinta_color_texto = Brushes.White
            color_dibujos = Color.White
        ElseIf indicador = 2 Then   ' Si es dos esta en negro, color para imprimir
            lapiz_array.Color = Color.Black
            lapiz_sub.Color = Color.Black
            lapiz_concert.Color = Color.Black
            lapiz_superficies.Color = Color.Black
            linea(1).lapiz.Color = Color.Black
            lapiz_humanos.Color = Color.Black
            lapiz_microfonos.Color = Color.Black
            lapiz_cuadradito_seleccion.Color = Color.Black
            pinta_color_texto = Brushes.Black
            color_dibujos = Color.Black
        End If
    End Sub

End Class
