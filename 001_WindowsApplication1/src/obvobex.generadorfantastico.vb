' Paints a sound-pressure map into the bitmap that PictureBox1 already shows. Each vel-by-vel
' block of pixels becomes one world point. For each frequency sampled around the centre frequency,
' every enabled speaker, concert box and subwoofer adds a phasor: its amplitude comes from level,
' gains, polar and crossover reductions and inverse distance, and its phase from path length,
' delay and polarity. Magnitudes are averaged over the band, turned into tenths of a dB above
' minimonps and mapped to a colour. Per-source fields are overwritten at each point and frequency,
' so each stage reads what the stage before it just wrote.
Imports System.Drawing.Bitmap
Imports Microsoft.VisualBasic.FileIO
Imports System.Math
Imports System.Drawing.Drawing2D


Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on botongenerar.Click. The work grows with (pixels / vel²) × band frequencies ×
    ''' sources, so vel both coarsens the map and shortens the run; vel = 4 evaluates one point per
    ''' 4×4 block.
    ''' </summary>
    Private Sub generadorfantastico() Handles botongenerar.Click

        borrar_campo() 'esta sub borra la imagen y ademas setea en 0 las variables de enceramiento de plano
        ' Called once, before any point is computed, and only when the chamber is on;
        ' suma_subs_reflejados in the summing step runs under the same condition.
        If camara_de_reflexiones.estado = True Then actualiza_subs_reflejados()

        Dim rdelta(), t, valor, d, tempainicio(), tempafinal() As Double
        Dim x, y As Integer
        Dim image As Graphics ' image 
        Dim dib As Pen 'lapiz
        Dim colorlapiz As Color
        Dim Valores() As Double
        Dim w, p As Double
        Dim z, z1 As Integer
        Dim vectorcolordb2() As Single
        Dim derivada As Double
        Dim vectorvecesiguales() As Double
        Dim z11 As Integer
        Dim punt As New punto
        Dim pr As New PointF 'esta variable se va a usar para ver si el punto esta dentro de la camara de reflexiones.
        Dim espacio As Integer
        Dim hzfrecuencia, hz11 As Integer
        Dim tempinicio, tempfinal As Integer
        Dim pangulo1, pangulo2, db1, db2, db3, db4 As Double
        ' The bar counts rows. Maximum is the picture height and each row advances it by vel, so
        ' with Height 500 and vel 5 it reaches the end after 100 rows.
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = PictureBox1.Height

        ProgressBar1.Value = 1
        ProgressBar1.Step = 1 * vel

        ReDim vectorvecesiguales(20)

        z11 = 1
        While z11 <= 20
            vectorvecesiguales(z11) = 1
            z11 = z11 + 1
        End While

        Dim ddbb, dxx, dyy As Double
        Dim vectordb() As Double
        Dim hz, hz1 As Integer


        Dim imagen_mapa As Bitmap
        imagen_mapa = PictureBox1.Image

        ' The drawing goes straight onto the bitmap the PictureBox holds, which borrar_campo has
        ' already handled, so nothing is copied before painting.
        image = Graphics.FromImage(imagen_mapa)
        colorlapiz = Color.White
        ' One pen serves the whole map; only its Color changes per block, and it is disposed after
        ' the sweep.
        dib = New Pen(colorlapiz, 1)

        ReDim vectordb(20)
        ReDim Valores(20)
        z = 1
        z1 = 1
        Dim tempa, tempo As Double
        tempa = 0
        tempo = 0
        Dim cerca_de_una_fuente As Boolean
        cerca_de_una_fuente = False

        x = 0

        ' Val reads the leading number of the text, so a box with no number gives a centre
        ' frequency of 0.
        d = Val(cajafrecuencia.Text)

        ReDim tempainicio(20)
        ReDim tempafinal(20)
        ReDim rdelta(20)

        ' espacio is the number of semitone steps taken on each side of the centre, and 2·espacio
        ' + 1 frequencies are sampled. For example, 1/3 octave gives ±2 semitones (4 semitones, a
        ' third of an octave) and 1 octave gives ±6. Unknown text gives 0, so only the centre
        ' frequency is used.
        If anchobanda.Text = "1/6 oct." Or anchobanda.Text = "1/6 Octava" Then
            espacio = 1
        ElseIf anchobanda.Text = "1/3 oct." Or anchobanda.Text = "1/3 Octava" Then
            espacio = 2
        ElseIf anchobanda.Text = "1/2 oct." Or anchobanda.Text = "1/2 Octava" Then
            espacio = 3
        ElseIf anchobanda.Text = "1 oct." Or anchobanda.Text = "1 Octava" Then
            espacio = 6
        ElseIf anchobanda.Text = "2 oct." Or anchobanda.Text = "2 Octavas" Then
            espacio = 12
        ElseIf anchobanda.Text = "10 oct." Or anchobanda.Text = "Banda Ancha" Then
            espacio = 7
        Else
            espacio = 0
        End If

        d = Val(cajafrecuencia.Text)
        hz = d


        Dim suma_de_magnitudes, frecuencias_de_la_banda(), espaciado As Single
        ReDim frecuencias_de_la_banda(24)

        ' 1.0594631 is about 2^(1/12), so twelve steps of this ratio make one octave.
        espaciado = 1.0594631

        ' Even indices above 0 lie below the centre and odd indices lie above it, so reading
        ' indices 0 to 2·espacio always takes a set that is symmetric about d. With d = 1000 and
        ' espacio = 2 the frequencies read are 1000, 1059.5, 943.9, 1122.5 and 890.9.
        frecuencias_de_la_banda(0) = d
        frecuencias_de_la_banda(1) = d * espaciado
        frecuencias_de_la_banda(2) = d / espaciado
        frecuencias_de_la_banda(3) = d * espaciado ^ 2
        frecuencias_de_la_banda(4) = d / espaciado ^ 2
        frecuencias_de_la_banda(5) = d * espaciado ^ 3
        frecuencias_de_la_banda(6) = d / espaciado ^ 3
        frecuencias_de_la_banda(7) = d * espaciado ^ 4
        frecuencias_de_la_banda(8) = d / espaciado ^ 4
        frecuencias_de_la_banda(9) = d * espaciado ^ 5
        frecuencias_de_la_banda(10) = d / espaciado ^ 5
        frecuencias_de_la_banda(11) = d * espaciado ^ 6
        frecuencias_de_la_banda(12) = d / espaciado ^ 6
        frecuencias_de_la_banda(13) = d * espaciado ^ 7
        frecuencias_de_la_banda(14) = d / espaciado ^ 7
        frecuencias_de_la_banda(15) = d * espaciado ^ 8
        frecuencias_de_la_banda(16) = d / espaciado ^ 8
        frecuencias_de_la_banda(17) = d * espaciado ^ 9
        frecuencias_de_la_banda(18) = d / espaciado ^ 9
        frecuencias_de_la_banda(19) = d * espaciado ^ 10
        frecuencias_de_la_banda(20) = d / espaciado ^ 10
        frecuencias_de_la_banda(21) = d * espaciado ^ 11
        frecuencias_de_la_banda(22) = d / espaciado ^ 11
        frecuencias_de_la_banda(23) = d * espaciado ^ 12
        frecuencias_de_la_banda(24) = d / espaciado ^ 12

        ' Only the exact text "10 oct." swaps in this fixed table, one entry per band from 40 to
        ' 12500 Hz, and espacio = 12 reads all 25 of them.
        If anchobanda.Text = "10 oct." Then
            espacio = 12
            frecuencias_de_la_banda(0) = 40
            frecuencias_de_la_banda(1) = 80
            frecuencias_de_la_banda(2) = 100
            frecuencias_de_la_banda(3) = 125
            frecuencias_de_la_banda(4) = 160
            frecuencias_de_la_banda(5) = 200
            frecuencias_de_la_banda(6) = 250
            frecuencias_de_la_banda(7) = 315
            frecuencias_de_la_banda(8) = 400
            frecuencias_de_la_banda(9) = 630
            frecuencias_de_la_banda(10) = 800
            frecuencias_de_la_banda(11) = 1000
            frecuencias_de_la_banda(12) = 1250
            frecuencias_de_la_banda(13) = 1600
            frecuencias_de_la_banda(14) = 2000
            frecuencias_de_la_banda(15) = 2500
            frecuencias_de_la_banda(16) = 3150
            frecuencias_de_la_banda(17) = 4000
            frecuencias_de_la_banda(18) = 5000
            frecuencias_de_la_banda(19) = 500
            frecuencias_de_la_banda(20) = 63
            frecuencias_de_la_banda(21) = 6300
            frecuencias_de_la_banda(22) = 8000
            frecuencias_de_la_banda(23) = 10000
            frecuencias_de_la_banda(24) = 12500
        End If

        ReDim vectorcolordb2(20)
        suma_de_magnitudes = 0


        For y = 0 To PictureBox1.Height - 1 Step vel
            ProgressBar1.PerformStep()
            For x = 0 To PictureBox1.Width - 1 Step vel

                ' The band loop runs 2·espacio + 1 times per point. tempa and tempo are summed
                ' within one frequency only, and only the magnitudes are added across frequencies.
                For hz11 = 0 To espacio * 2

                    d = frecuencias_de_la_banda(hz11)

                    ' Pixels map to world units at 10 per unit, with y flipped so that up is
                    ' positive, then zoom and offset are applied. With Height 500, x = 100, y = 0,
                    ' factorzoom 1 and both offsets 0, the point is (10, 50).
                    punt.x = x / 10
                    punt.y = (PictureBox1.Height - y) / 10

                    punt.x = punt.x / factorzoom + xizquierdo

                    punt.y = punt.y / factorzoom + yabajo

                    'iniciamos la rutina que obtiene el punto de interseccion y lo deja en sus variables calculadas

                    'para el array de speakers

                    For z = 1 To speaker(1).reductor.numero_de_frecuencias - 1
                        ' Picks the table interval with frequencia(z) < d <= frequencia(z+1).
                        ' tempfinal takes the lower bound, tempinicio the upper, and CInt rounds
                        ' both. If d fits no interval, hzfrecuencia, w and p keep their earlier
                        ' values.
                        If d > speaker(1).reductor.frecuencia(z) And d <= speaker(1).reductor.frecuencia(z + 1) Then
                            tempinicio = CInt(speaker(1).reductor.frecuencia(z + 1))
                            tempfinal = CInt(speaker(1).reductor.frecuencia(z))
                            hzfrecuencia = z
                        End If
                    Next

                    hz = hzfrecuencia
                    hz1 = hzfrecuencia + 1
                    w = tempfinal
                    p = tempinicio

                    valor = d

                    ' Every enabled speaker is interpolated in the polar table of
                    ' speaker(1).reductor, using its own angle and the frequency interval just
                    ' found.
                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            dxx = punt.x - speaker(z).pr.x
                            dyy = punt.y - speaker(z).pr.y
                            ' These branches reproduce atan2 mapped to [0, 2π). For example, dxx =
                            ' -1 and dyy = 1 gives π − π/4 = 135°. A point exactly on the source
                            ' gets 0.
                            If dxx < 0 And dyy > 0 Then
                                speaker(z).angulo = PI - Atan(Abs(dyy / dxx))
                            ElseIf dxx > 0 And dyy > 0 Then
                                speaker(z).angulo = Atan(Abs(dyy / dxx))
                            ElseIf dxx > 0 And dyy < 0 Then
                                speaker(z).angulo = 2 * PI - Atan(Abs(dyy / dxx))
                            ElseIf dxx < 0 And dyy < 0 Then
                                speaker(z).angulo = PI + Atan(Abs(dyy / dxx))
                            ElseIf dxx = 0 And dyy > 0 Then
                                speaker(z).angulo = PI / 2
                            ElseIf dxx = 0 And dyy < 0 Then
                                speaker(z).angulo = PI / 2 * 3
                            ElseIf dxx > 0 And dyy = 0 Then
                                speaker(z).angulo = 0
                            ElseIf dxx < 0 And dyy = 0 Then
                                speaker(z).angulo = PI
                            ElseIf dxx = 0 And dyy = 0 Then
                                speaker(z).angulo = 0
                            End If

                            ' The angle is converted to degrees and the speaker's rotation is
                            ' added. One correction of ±360 then brings it back into range.
                            speaker(z).angulo = (speaker(z).angulo * 180 / PI) + speaker(z).rotacion

                            If speaker(z).angulo > 360 Then
                                speaker(z).angulo = speaker(z).angulo - 360
                            End If

                            If speaker(z).angulo < 0 Then
                                speaker(z).angulo = 360 + speaker(z).angulo
                            End If

                            ' The polar table has 5° columns. An angle of 37° gives index 7, so it
                            ' sits between columns at 35° and 40°.
                            speaker(z).indicepolar = Math.Truncate(speaker(z).angulo / 5) 'da la aproximacion del angulo normalizado por 5

                            pangulo1 = speaker(z).indicepolar * 5
                            pangulo2 = pangulo1 + 5

                            'obtengo las reducciones para proceder con el calculo del valor intermedio
                            db1 = speaker(1).reductor.reduccion(1, hzfrecuencia, speaker(z).indicepolar)
                            ' db1 to db4 are the four table corners around (d, angle): rows
                            ' hzfrecuencia and hzfrecuencia + 1, columns indicepolar and
                            ' indicepolar + 1.
                            db2 = speaker(1).reductor.reduccion(1, hzfrecuencia + 1, speaker(z).indicepolar)
                            db3 = speaker(1).reductor.reduccion(1, hzfrecuencia, speaker(z).indicepolar + 1)
                            db4 = speaker(1).reductor.reduccion(1, hzfrecuencia + 1, speaker(z).indicepolar + 1)

                            'calculo el valor final

                            speaker(z).reduccion_angulo = (((valor - w) * db2) + ((p - valor) * db1)) * (pangulo2 - speaker(z).angulo) + (((valor - w) * db4) + ((p - valor) * db3)) * (speaker(z).angulo - pangulo1)
                            ' Bilinear interpolation. With w = 1000, p = 1250, d = 1100 and angle
                            ' 37°, the upper row weighs 100 and the lower row 150. The 35° column
                            ' weighs 3 and the 40° column weighs 2. The sum is divided by 250 × 5
                            ' = 1250.
                            speaker(z).reduccion_angulo = speaker(z).reduccion_angulo / ((p - w) * (pangulo2 - pangulo1))

                        End If
                    Next


                    'para el array de reductor

                    For z = 1 To reductor(1).numero_de_frecuencias - 1
                        If d > reductor(1).frecuencia(z) And d <= reductor(1).frecuencia(z + 1) Then
                            tempinicio = CInt(reductor(1).frecuencia(z + 1))
                            tempfinal = CInt(reductor(1).frecuencia(z))
                            hzfrecuencia = z
                        End If
                    Next

                    hz = hzfrecuencia
                    hz1 = hzfrecuencia + 1
                    w = tempfinal
                    p = tempinicio

                    valor = d

                    ' This lookup sets hzfrecuencia, w and p once more, so the concert boxes
                    ' interpolate on the frequency axis of concert(1) while each box reads its own
                    ' reductor table.
                    For z = 1 To concert(1).reductor.numero_de_frecuencias - 1
                        If d > concert(1).reductor.frecuencia(z) And d <= concert(1).reductor.frecuencia(z + 1) Then
                            tempinicio = CInt(concert(1).reductor.frecuencia(z + 1))
                            tempfinal = CInt(concert(1).reductor.frecuencia(z))
                            hzfrecuencia = z
                        End If
                    Next

                    hz = hzfrecuencia
                    hz1 = hzfrecuencia + 1
                    w = tempfinal
                    p = tempinicio

                    valor = d

                    'modifico aqui el angulo ya interceptado por los ejes sobre la onda desde la frecuencia , las actualizo a las variables propias de cada caja

                    For z = 1 To numeromaximodecajasconcert
                        ' Same angle and interpolation routine as for the speakers, except that
                        ' db1 to db4 come from each box's own reductor.
                        If concert(z).estado = True Then
                            dxx = punt.x - concert(z).pr.x
                            dyy = punt.y - concert(z).pr.y
                            If dxx < 0 And dyy > 0 Then
                                concert(z).angulo = PI - Atan(Abs(dyy / dxx))
                            ElseIf dxx > 0 And dyy > 0 Then
                                concert(z).angulo = Atan(Abs(dyy / dxx))
                            ElseIf dxx > 0 And dyy < 0 Then
                                concert(z).angulo = 2 * PI - Atan(Abs(dyy / dxx))
                            ElseIf dxx < 0 And dyy < 0 Then
                                concert(z).angulo = PI + Atan(Abs(dyy / dxx))
                            ElseIf dxx = 0 And dyy > 0 Then
                                concert(z).angulo = PI / 2
                            ElseIf dxx = 0 And dyy < 0 Then
                                concert(z).angulo = PI / 2 * 3
                            ElseIf dxx > 0 And dyy = 0 Then
                                concert(z).angulo = 0
                            ElseIf dxx < 0 And dyy = 0 Then
                                concert(z).angulo = PI
                            ElseIf dxx = 0 And dyy = 0 Then
                                concert(z).angulo = 0
                            End If

                            concert(z).angulo = (concert(z).angulo * 180 / PI) + concert(z).rotacion

                            If concert(z).angulo > 360 Then
                                concert(z).angulo = concert(z).angulo - 360
                            End If

                            If concert(z).angulo < 0 Then
                                concert(z).angulo = 360 + concert(z).angulo
                            End If

                            concert(z).indicepolar = Math.Truncate(concert(z).angulo / 5) 'da la aproximacion del angulo normalizado por 5

                            pangulo1 = concert(z).indicepolar * 5
                            pangulo2 = pangulo1 + 5

                            'obtengo las reducciones para proceder con el calculo del valor intermedio
                            db1 = concert(z).reductor.reduccion(1, hzfrecuencia, concert(z).indicepolar)
                            db2 = concert(z).reductor.reduccion(1, hzfrecuencia + 1, concert(z).indicepolar)
                            db3 = concert(z).reductor.reduccion(1, hzfrecuencia, concert(z).indicepolar + 1)
                            db4 = concert(z).reductor.reduccion(1, hzfrecuencia + 1, concert(z).indicepolar + 1)

                            'calculo el valor final

                            concert(z).reduccion_angulo = (((valor - w) * db2) + ((p - valor) * db1)) * (pangulo2 - concert(z).angulo) + (((valor - w) * db4) + ((p - valor) * db3)) * (concert(z).angulo - pangulo1)
                            concert(z).reduccion_angulo = concert(z).reduccion_angulo / ((p - w) * (pangulo2 - pangulo1))

                        End If
                    Next

                    For z = 1 To subbajo(1).reductor.numero_de_frecuencias - 1
                        ' Re-selects the frequency interval on the frequency axis of subbajo(1),
                        ' so the subwoofers' reductions use their own interval.
                        If d > subbajo(1).reductor.frecuencia(z) And d <= subbajo(1).reductor.frecuencia(z + 1) Then
                            tempinicio = CInt(subbajo(1).reductor.frecuencia(z + 1))
                            tempfinal = CInt(subbajo(1).reductor.frecuencia(z))
                            hzfrecuencia = z
                        End If
                    Next

                    hz = hzfrecuencia
                    hz1 = hzfrecuencia + 1
                    w = tempfinal
                    p = tempinicio

                    valor = d

                    For z = 1 To numeromaximodesubbajos

                        If subbajo(z).estado = True Then
                            ' The angle is measured from imagen.p(1). subbajo(z).angulo stays in
                            ' radians, while imagen.angulo holds the degrees with rotation that
                            ' drive the interpolation.
                            dxx = punt.x - subbajo(z).imagen.p(1).X
                            dyy = punt.y - subbajo(z).imagen.p(1).Y


                            If dxx < 0 And dyy > 0 Then
                                subbajo(z).angulo = PI - Atan(Abs(dyy / dxx))
                            ElseIf dxx > 0 And dyy > 0 Then
                                subbajo(z).angulo = Atan(Abs(dyy / dxx))
                            ElseIf dxx > 0 And dyy < 0 Then
                                subbajo(z).angulo = 2 * PI - Atan(Abs(dyy / dxx))
                            ElseIf dxx < 0 And dyy < 0 Then
                                subbajo(z).angulo = PI + Atan(Abs(dyy / dxx))
                            ElseIf dxx = 0 And dyy > 0 Then
                                subbajo(z).angulo = PI / 2
                            ElseIf dxx = 0 And dyy < 0 Then
                                subbajo(z).angulo = PI / 2 * 3
                            ElseIf dxx > 0 And dyy = 0 Then
                                subbajo(z).angulo = 0
                            ElseIf dxx < 0 And dyy = 0 Then
                                subbajo(z).angulo = PI
                            ElseIf dxx = 0 And dyy = 0 Then
                                subbajo(z).angulo = 0
                            End If

                            subbajo(z).imagen.angulo = subbajo(z).angulo
                            subbajo(z).imagen.angulo = (subbajo(z).imagen.angulo * 180 / PI) + subbajo(z).imagen.rotacion

                            If subbajo(z).imagen.angulo > 360 Then
                                subbajo(z).imagen.angulo = subbajo(z).imagen.angulo - 360
                            End If

                            If subbajo(z).imagen.angulo < 0 Then
                                subbajo(z).imagen.angulo = 360 + subbajo(z).imagen.angulo
                            End If

                            subbajo(z).indicepolar = Math.Truncate(subbajo(z).imagen.angulo / 5) 'da la aproximacion del angulo normalizado por 5

                            pangulo1 = subbajo(z).indicepolar * 5
                            pangulo2 = pangulo1 + 5

                            'obtengo las reducciones para proceder con el calculo del valor intermedio
                            db1 = subbajo(z).reductor.reduccion(1, hzfrecuencia, subbajo(z).indicepolar)
                            db2 = subbajo(z).reductor.reduccion(1, hzfrecuencia + 1, subbajo(z).indicepolar)
                            db3 = subbajo(z).reductor.reduccion(1, hzfrecuencia, subbajo(z).indicepolar + 1)
                            db4 = subbajo(z).reductor.reduccion(1, hzfrecuencia + 1, subbajo(z).indicepolar + 1)

                            'calculo el valor final

                            subbajo(z).reduccion_angulo = (((valor - w) * db2) + ((p - valor) * db1)) * (pangulo2 - subbajo(z).imagen.angulo) + (((valor - w) * db4) + ((p - valor) * db3)) * (subbajo(z).imagen.angulo - pangulo1)
                            subbajo(z).reduccion_angulo = subbajo(z).reduccion_angulo / ((p - w) * (pangulo2 - pangulo1))

                        End If
                    Next

                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            ' Any enabled source closer than 0.5 world units sets
                            ' cerca_de_una_fuente, which later paints the block black in the
                            ' default palette.
                            speaker(z).distancia = Math.Sqrt((speaker(z).pr.x - punt.x) ^ 2 + (speaker(z).pr.y - punt.y) ^ 2)

                            If speaker(z).distancia < 0.5 Then
                                cerca_de_una_fuente = True
                            End If

                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            ' Subwoofer distance is taken from imagen.ubicacion, not from the
                            ' imagen.p(1) point used for its angle.
                            subbajo(z).distancia = Math.Sqrt((subbajo(z).imagen.ubicacion.X - punt.x) ^ 2 + (subbajo(z).imagen.ubicacion.Y - punt.y) ^ 2)
                            If subbajo(z).distancia < 0.5 Then
                                cerca_de_una_fuente = True
                            End If
                        End If
                    Next

                    For z = 1 To numeromaximodecajasconcert
                        If concert(z).estado = True Then
                            concert(z).distancia = Math.Sqrt((concert(z).pr.x - punt.x) ^ 2 + (concert(z).pr.y - punt.y) ^ 2)
                            If concert(z).distancia < 0.5 Then
                                cerca_de_una_fuente = True
                            End If
                        End If
                    Next

                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If d < fdecorterealsuperior Then
                            ' A slope of pendiente per octave below fdecorterealsuperior. With
                            ' pendiente 24, fdecorterealsuperior 100 and d = 50, log2(2) = 1 gives
                            ' −24. These loops fill every slot, but only enabled sources read the
                            ' value.
                            speaker(z).reduccion_crossover = -(pendiente * (Log(fdecorterealsuperior / d)) / Log(2))
                        Else
                            speaker(z).reduccion_crossover = 0
                        End If
                    Next

                    For z = 1 To numeromaximodecajasconcert
                        If d < fdecorterealsuperior Then
                            concert(z).reduccion_crossover = -(pendiente * (Log(fdecorterealsuperior / d)) / Log(2))
                        Else
                            concert(z).reduccion_crossover = 0
                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If d > fdecorterealinferior Then
                            ' The mirror of the rule above: subwoofers lose pendiente per octave
                            ' above fdecorterealinferior. d = 200 against 100 gives one octave of
                            ' cut.
                            subbajo(z).reduccion_crossover = -(pendiente * (Log(d / fdecorterealinferior)) / Log(2))
                        Else
                            subbajo(z).reduccion_crossover = 0
                        End If
                    Next

                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            ' A point exactly on a source gets a fixed amplitude of 100000, which
                            ' avoids Log10(0).
                            If speaker(z).distancia = 0 Then
                                speaker(z).amplitud = 100000 * speaker(z).mute
                            Else
                                ' The dB terms are summed, divided by 20 and reduced by
                                ' log10(distance), which gives 10^(dB/20) / distance. With a total
                                ' of 100 dB at distance 10 this is 10^5 / 10 = 10^4. mute then
                                ' scales the result.
                                speaker(z).amplitud = 10 ^ (((speaker(z).max_spl) + (speaker(z).gain) + (speaker(z).reduccion_angulo) + (speaker(z).reduccion_crossover) + (speaker(z).gain_master)) / 20 - Math.Log10(speaker(z).distancia))
                                speaker(z).amplitud = speaker(z).amplitud * speaker(z).mute

                            End If
                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            If subbajo(z).distancia = 0 Then
                                subbajo(z).amplitud = 100000 * subbajo(z).mute
                            Else
                                ' Only the subwoofers add reduccion_frecuencia; it is read here
                                ' and not set in this routine.
                                subbajo(z).amplitud = 10 ^ (((subbajo(z).max_spl) + (subbajo(z).gain) + (subbajo(z).reduccion_frecuencia) + (subbajo(z).reduccion_angulo) + (subbajo(z).reduccion_crossover) + (subbajo(z).gain_master)) / 20 - Math.Log10(subbajo(z).distancia))
                                subbajo(z).amplitud = subbajo(z).amplitud * subbajo(z).mute
                            End If
                        End If
                    Next

                    For z = 1 To numeromaximodecajasconcert
                        If concert(z).estado = True Then
                            If concert(z).distancia = 0 Then
                                concert(z).amplitud = 100000 * concert(z).mute
                            Else
                                concert(z).amplitud = 10 ^ (((concert(z).max_spl) + (concert(z).gain) + (concert(z).reduccion_angulo) + (concert(z).reduccion_crossover) + (concert(z).gain_master)) / 20 - Math.Log10(concert(z).distancia))
                                concert(z).amplitud = concert(z).amplitud * concert(z).mute
                            End If
                        End If
                    Next

                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            ' The path length plus delay converted to metres (340·ms/1000) is
                            ' divided by 340/d and scaled to radians. At d = 1000, 3.4 units gives
                            ' 20π and each 1 ms of delay adds another 2π.
                            speaker(z).angulodefase = ((speaker(z).distancia) + (340 * (speaker(z).delay + speaker(z).delay_master)) / 1000) * 2 * PI / (340 / d)
                            ' Above 1 kHz, and when speaker(1)'s flag is set, every speaker's
                            ' phase is divided by d/1000, so d = 2000 halves it.
                            If d > 1000 And speaker(1).reductor.correccion_guia_de_onda = True Then
                                speaker(z).angulodefase = speaker(z).angulodefase / (d / 1000)
                            End If
                            ' polaridad is added directly to the phase in radians.
                            speaker(z).angulodefase = speaker(z).angulodefase + speaker(z).polaridad
                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            ' Subwoofers and concert boxes use the same phase rule but get no
                            ' waveguide division.
                            subbajo(z).angulodefase = subbajo(z).polaridad + (((subbajo(z).distancia) + (340 * (subbajo(z).delay + subbajo(z).delay_master)) / 1000) * 2 * PI / (340 / d))
                        End If
                    Next

                    For z = 1 To numeromaximodecajasconcert
                        If concert(z).estado = True Then
                            concert(z).angulodefase = concert(z).polaridad + ((concert(z).distancia + (340 * (concert(z).delay + concert(z).delay_master)) / 1000) * 2 * PI / (340 / d))
                        End If
                    Next

                    ' tempa and tempo hold the real and imaginary parts of the phasor sum. Two
                    ' equal amplitudes A with phases 0 and π give 0, while equal phases give 2A.
                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            tempa = tempa + (((speaker(z).amplitud) * Cos(speaker(z).angulodefase)))
                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            tempa = tempa + ((subbajo(z).amplitud) * Cos(subbajo(z).angulodefase))
                        End If
                    Next

                    For z = 1 To numeromaximodecajasconcert
                        If concert(z).estado = True Then
                            tempa = tempa + ((concert(z).amplitud) * Cos(concert(z).angulodefase))
                        End If
                    Next

                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            tempo = tempo + ((speaker(z).amplitud) * Sin(speaker(z).angulodefase))
                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            tempo = tempo + ((subbajo(z).amplitud) * Sin(subbajo(z).angulodefase))
                        End If
                    Next

                    For z = 1 To numeromaximodecajasconcert
                        If concert(z).estado = True Then
                            tempo = tempo + ((concert(z).amplitud) * Sin(concert(z).angulodefase))
                        End If
                    Next

                    ' With the chamber on, the subwoofers' images behind the enabled walls add in too.
                    If camara_de_reflexiones.estado = True Then suma_subs_reflejados(punt, d, tempa, tempo)
                    ' t is the magnitude of the summed phasor for this one frequency.
                    t = Sqrt(tempo ^ 2 + tempa ^ 2)
                    suma_de_magnitudes = suma_de_magnitudes + t
                    ' Resetting per frequency keeps each band sample a separate sum; suma_de_magnitudes
                    ' collects their magnitudes.
                    tempo = 0
                    tempa = 0
                Next
                ' Averages the band magnitudes; with espacio = 2, five magnitudes are divided by
                ' 5.
                suma_de_magnitudes = suma_de_magnitudes / (2 * espacio + 1)
                ' This gives tenths of a dB above minimonps, used directly as a colour index. With
                ' suma_de_magnitudes = 1000 (60 dB) and minimonps = 40 it gives 200. suma_de_magnitudes = 0 gives -Infinity,
                ' which is painted colornpscero.
                ddbb = Math.Round(10 * ((20 * Math.Log10(suma_de_magnitudes)) - minimonps))
                ' Cleared here so the next block starts its band sum at zero.
                suma_de_magnitudes = 0

                'establezco el color
                If colores_cambiados = False Then
                    ' In the default palette, closeness to a source wins over any level. Then 0 to
                    ' 474 index colornps, negatives use colornpscero and anything higher uses
                    ' colorpotente.
                    If cerca_de_una_fuente = True Then
                        dib.Color = Color.Black
                    ElseIf ddbb < 475 And ddbb >= 0 Then
                        dib.Color = colornps(ddbb)
                    ElseIf ddbb < 0 Then
                        dib.Color = colornpscero
                    Else
                        dib.Color = colorpotente
                    End If
                Else
                    ' The changed palette buckets every 50 tenths of a dB, ignores closeness to a
                    ' source and is clamped to entries 1 to 9. ddbb = 200 gives 5, and 430 gives
                    ' 9.
                    derivada = Math.Truncate(ddbb / 50) + 1
                    If derivada > 9 Then derivada = 9
                    If derivada < 1 Then derivada = 1
                    dib.Color = colorescambiados(derivada)
                End If

                ' pr carries the world point, not the pixel, into the chamber test.
                pr.X = punt.x
                pr.Y = punt.y

                If camara_de_reflexiones.estado = False Then
                    For z1 = 1 To vel
                        For z = 1 To vel
                            ' Each block draws vel × vel short lines from (x, y) to end points
                            ' x+1..x+vel and y..y+vel−1.
                            image.DrawLine(dib, x, y, x + 1 + (z - 1), y + (z1 - 1))
                        Next z
                    Next z1
                Else
                    ' With the chamber on, only points inside it are painted; the rest keep the
                    ' image borrar_campo left.
                    If camara_de_reflexiones.dentro_de_camara_de_reflexiones(pr) Then
                        For z1 = 1 To vel
                            For z = 1 To vel
                                image.DrawLine(dib, x, y, x + 1 + (z - 1), y + (z1 - 1))
                            Next z
                        Next z1
                    End If
                End If

                ' Per-block state is cleared so the next block starts with no sums and no nearness
                ' flag.
                tempa = 0
                tempo = 0

                cerca_de_una_fuente = False

            Next x
        Next y
        ' The Graphics is released before the bitmap is reassigned, so the PictureBox shows the
        ' finished map.
        image.DrawImage(imagen_mapa, 0, 0)
        image.Dispose()
        dib.Dispose()
        PictureBox1.Image = imagen_mapa

        ' The grid is drawn over the finished map only when it was visible before.
        If grilladibujada = True Then
            dibujargrilla()
        End If

        ' With colour type 2, palette 1 is selected for dibujador and palette 2 is restored
        ' afterwards.
        If tipo_de_color_obvobex = 2 Then
            seleccionar_colores_dibujo(1)
            dibujador()
            seleccionar_colores_dibujo(2)
        Else
            dibujador()
        End If

    End Sub

    ''' <summary>
    ''' Runs GetMac.exe with "/fo list" and reads its standard output; UseShellExecute must be False
    ''' for the redirection to work.
    ''' </summary>
    Public Function GetMAC() As String
        Dim p As New Process, sMAC As String
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.FileName = "GetMac.exe"
        p.StartInfo.Arguments = "/fo list"
        p.Start()
        ' The first output line is read and discarded; only the second is kept.
        sMAC = p.StandardOutput.ReadLine()
        sMAC = p.StandardOutput.ReadLine()
        ' Waits after reading, so only the two lines consumed above matter.
        p.WaitForExit()
        ' Returns the second line from character 23 on. A missing second line (Nothing) or a
        ' shorter line throws instead of returning.
        Return sMAC.Substring(23)
    End Function

End Class
