' Paints a sound pressure level map of the loudspeaker layout onto PictureBox1's bitmap, one block
' of vel by vel pixels at a time, and can lay a silver grid over it. For each block,
' generadorfantastico_respaldo maps the pixel to field coordinates. For each frequency of the
' chosen band it computes every active speaker, subbajo and concert source's polar, crossover and
' distance attenuation and its phase, adds them as phasors and keeps the magnitude. The magnitudes
' are averaged, turned into a level above minimonps and mapped to a pen colour. It depends on form
' state kept elsewhere, such as the source arrays, the reductor tables, vel, factorzoom and the
' colour tables. After the field it calls dibujargrilla when grilladibujada is set, then
' dibujador.
Imports System.Math
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Draws a silver grid with 10 pixel spacing straight into the bitmap with SetPixel. At
    ''' factorzoom 1 that spacing is one field unit, because the map divides pixel positions by 10.
    ''' </summary>
    Private Sub dibujargrilla()


        Dim im As Bitmap
        ' Writes into the same image the picture box shows, so the grid is not drawn on a copy.
        im = PictureBox1.Image


        Dim i As Integer, j As Integer


        'dibujar lineas para cada dependencia

        For i = 0 To 499 Step 10

            ' The bounds are fixed at 500 by 300 whatever the box size, so the bitmap must be at
            ' least that large or SetPixel throws ArgumentOutOfRangeException. Columns 0, 10 … 490
            ' give 50 vertical lines.
            For j = 0 To 299
                im.SetPixel(i, j, Color.Silver)

            Next j

        Next i

        'dibujar lineas para cada independencia
        For j = 0 To 299 Step 10


            ' Rows 0, 10 … 290 give 30 horizontal lines across the full 500 pixel width.
            For i = 0 To 499
                im.SetPixel(i, j, Color.Silver)

            Next i

        Next j

    End Sub


    ''' <summary>
    ''' Builds the whole map in one pass: rows of blocks, then columns, then the frequency
    ''' components of the band. All per-source state (angulo, distancia, amplitud, angulodefase) is
    ''' rewritten for each component, so a source's fields only hold the last pixel's values when
    ''' the method returns.
    ''' </summary>
    Private Sub generadorfantastico_respaldo()
        ' esta es la mega functión de calculo, básicamente suma los vectores de presión (con sus amplitudes de frecuencia y fases)
        ' se recalcula para cada punto del campo ya que distancia, gain, delay, reduccion_angular, etc, cambian.
        ' cada cosa es calculada previamente luego de ajustar los parámetros

        Call borrar_campo()

        Dim cuenta, cuenta2, cuenta3, columna As Integer
        Dim timo_crossover(), frac(), dma, v, vv, pp As Double
        Dim anchod As Integer
        Dim punto1 As New punto()

        ' The bar advances one PerformStep of vel per row of blocks, so it ends close to Maximum,
        ' which is the box height in pixels.
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = PictureBox1.Height
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1 * vel


        Dim amt(20) As Double
        Dim anti, aula As Double
        Dim conta As Integer
        Dim ab, sumaps() As Double
        Dim vz, semitono As Single
        Dim di, frecuenciamauro As Integer
        Dim dmin As Double

        Dim que24 As Double
        Dim indice_frec, indice_frec2 As Integer
        Dim frec_inferior, frec_superior, frec_actual As Double

        dmin = 10 ^ -11
        'inicialización necesaria del arreglo para la señal que pasa por el altavoz (por acumulación)
        For cuenta = 1 To 20
            amt(cuenta) = 1
        Next


        Dim imagenpicture As Bitmap

        imagenpicture = PictureBox1.Image

        Dim ciz As Graphics
        ' All block drawing goes through this Graphics object on the box's own bitmap. It is
        ' disposed at the end together with the pen.
        ciz = Graphics.FromImage(imagenpicture)


        Dim colorpluma As Color
        colorpluma = Color.White

        Dim pluma As New Pen(colorpluma, 1)


        Dim ab1, ab1h As Double

        Dim dBfrente(20) As Double
        Dim dbcostado(20) As Double

        Dim yo, fre As Double
        Dim numerofrecuencia As Integer
        Dim suma_y As Double
        Dim suma_x As Double
        Dim cerca_de_una_fuente As Boolean

        cuenta = 1
        conta = 1

        suma_x = 0
        suma_y = 0
        cerca_de_una_fuente = False

        columna = 0


        'frecuencia a ser calculada

        fre = Val(cajafrecuencia.Text)

        ReDim timo_crossover(20)
        ReDim frac(20)
        ReDim sumaps(20)

        ' anchod is the number of semitone steps taken on each side of the centre frequency, and
        ' 2*anchod+1 components are averaged. For example "1/3 oct." gives 2, so 5 components span
        ' four semitones, and "1 oct." gives 6, so 13 components span twelve.
        If (anchobanda.Text = "1/6 oct." Or anchobanda.Text = "1/6 Octava") Then
            anchod = 1
        ElseIf (anchobanda.Text = "1/3 oct." Or anchobanda.Text = "1/3 Octava") Then
            anchod = 2
        ElseIf (anchobanda.Text = "1/2 oct." Or anchobanda.Text = "1/2 Octava") Then
            anchod = 3
        ElseIf (anchobanda.Text = "1 oct." Or anchobanda.Text = "1 Octava") Then
            anchod = 6
        ElseIf (anchobanda.Text = "2 oct." Or anchobanda.Text = "2 Octavas") Then
            anchod = 12
        ElseIf (anchobanda.Text = "10 oct." Or anchobanda.Text = "Banda Ancha") Then
            ' Broadband also uses the semitone table, with 7 steps each side, which is 15
            ' components.
            anchod = 7
        Else
            ' Any other text gives 0, so only the centre frequency is computed.
            anchod = 0
        End If


        fre = Val(cajafrecuencia.Text)

        Dim f As Integer
        f = fre

        Dim anchob(24) As Single

        ' semitono is the twelfth root of two. Odd entries 2k-1 hold fre multiplied by semitono^k
        ' and even entries 2k hold fre divided by it, so reading indices 0 to 2*anchod gives a
        ' symmetric set. For fre 1000 and anchod 2 the set is about 1000, 1059.5, 943.9, 1122.5
        ' and 890.9 Hz.
        semitono = 1.0594631F

        anchob(0) = fre

        anchob(1) = fre * semitono
        anchob(2) = fre / semitono

        anchob(3) = fre * semitono ^ 2
        anchob(4) = fre / semitono ^ 2

        anchob(5) = fre * semitono ^ 3
        anchob(6) = fre / semitono ^ 3

        anchob(7) = fre * semitono ^ 4
        anchob(8) = fre / semitono ^ 4

        anchob(9) = fre * semitono ^ 5
        anchob(10) = fre / semitono ^ 5

        anchob(11) = fre * semitono ^ 6
        anchob(12) = fre / semitono ^ 6

        anchob(13) = fre * semitono ^ 7
        anchob(14) = fre / semitono ^ 7

        anchob(15) = fre * semitono ^ 8
        anchob(16) = fre / semitono ^ 8

        anchob(17) = fre * semitono ^ 9
        anchob(18) = fre / semitono ^ 9

        anchob(19) = fre * semitono ^ 10
        anchob(20) = fre / semitono ^ 10

        anchob(21) = fre * semitono ^ 11
        anchob(22) = fre / semitono ^ 11

        anchob(23) = fre * semitono ^ 12
        anchob(24) = fre / semitono ^ 12

        ' Only the text "10 oct." replaces the table; "Banda Ancha" keeps the semitone spacing.
        ' The table holds one entry per band from 40 to 12500 Hz, and anchod 12 reads all 25.
        If anchobanda.Text = "10 oct." Then
            ' The entries are not in ascending order. That is harmless because every component
            ' carries equal weight in the average.
            anchod = 12
            anchob(0) = 40
            anchob(1) = 80
            anchob(2) = 100
            anchob(3) = 125
            anchob(4) = 160
            anchob(5) = 200
            anchob(6) = 250
            anchob(7) = 315
            anchob(8) = 400
            anchob(9) = 630
            anchob(10) = 800
            anchob(11) = 1000
            anchob(12) = 1250
            anchob(13) = 1600
            anchob(14) = 2000
            anchob(15) = 2500
            anchob(16) = 3150
            anchob(17) = 4000
            anchob(18) = 5000
            anchob(19) = 500
            anchob(20) = 63
            anchob(21) = 6300
            anchob(22) = 8000
            anchob(23) = 10000
            anchob(24) = 12500
        End If

        Dim nps(20) As Single
        vz = 0


        ' cuenta2 is the pixel row of the block's top edge. With a height of 300 and vel 2 there
        ' are 150 rows of blocks.
        For cuenta2 = 0 To PictureBox1.Height - 1 Step vel


            ProgressBar1.PerformStep()

            For columna = 0 To PictureBox1.Width - 1 Step vel

                ' Runs the per-pixel physics once per band component. The phasor sums are cleared
                ' after each component, while vz gathers the magnitudes.
                For cuenta3 = 0 To anchod * 2

                    fre = anchob(cuenta3)

                    ' Ten pixels make one field unit before zoom, and y is flipped so that field y
                    ' grows upward. For example, height 300, row 0, column 50, factorzoom 2,
                    ' xizquierdo 1 and yabajo 0 give the point (3.5, 15).
                    punto1.x = (columna / 10)
                    punto1.y = ((PictureBox1.Height - (cuenta2)) / 10)
                    punto1.x = punto1.x / factorzoom + xizquierdo
                    punto1.y = punto1.y / factorzoom + yabajo

                    ' This fixed third-octave table is the fallback used when the reductor tables
                    ' below don't bracket fre. For a frequency outside 20 to 20000 Hz no branch
                    ' matches, and di, frecuenciamauro and numerofrecuencia keep the values left
                    ' by the previous component or pixel.
                    If fre >= 20 And fre <= 25 Then
                        frecuenciamauro = 25
                        di = 20
                        numerofrecuencia = 1
                    ElseIf fre > 25 And fre <= 31 Then
                        frecuenciamauro = 31
                        di = 25
                        numerofrecuencia = 2

                    ElseIf fre > 31 And fre <= 40 Then
                        frecuenciamauro = 40
                        di = 31
                        numerofrecuencia = 3

                    ElseIf fre > 40 And fre <= 50 Then
                        frecuenciamauro = 50
                        di = 40
                        numerofrecuencia = 4

                    ElseIf fre > 50 And fre <= 63 Then
                        frecuenciamauro = 63
                        di = 50
                        numerofrecuencia = 5

                    ElseIf fre > 63 And fre <= 80 Then
                        frecuenciamauro = 80
                        di = 63
                        numerofrecuencia = 6

                    ElseIf fre > 80 And fre <= 100 Then
                        frecuenciamauro = 100
                        di = 80
                        numerofrecuencia = 7

                    ElseIf fre > 100 And fre <= 125 Then
                        frecuenciamauro = 125
                        di = 100
                        numerofrecuencia = 8

                    ElseIf fre > 125 And fre <= 160 Then
                        frecuenciamauro = 160
                        di = 125
                        numerofrecuencia = 9

                    ElseIf fre > 160 And fre <= 200 Then
                        frecuenciamauro = 200
                        di = 160
                        numerofrecuencia = 10

                    ElseIf fre > 200 And fre <= 250 Then
                        frecuenciamauro = 250
                        di = 200
                        numerofrecuencia = 11

                    ElseIf fre > 250 And fre <= 315 Then
                        frecuenciamauro = 315
                        di = 250
                        numerofrecuencia = 12

                    ElseIf fre > 315 And fre <= 400 Then
                        frecuenciamauro = 400
                        di = 315
                        numerofrecuencia = 13

                    ElseIf fre > 400 And fre <= 500 Then
                        frecuenciamauro = 500
                        di = 400
                        numerofrecuencia = 14

                    ElseIf fre > 500 And fre <= 630 Then
                        frecuenciamauro = 630
                        di = 500
                        numerofrecuencia = 15

                    ElseIf fre > 630 And fre <= 800 Then
                        frecuenciamauro = 800
                        di = 630
                        numerofrecuencia = 16

                    ElseIf fre > 800 And fre <= 1000 Then
                        frecuenciamauro = 1000
                        di = 800
                        numerofrecuencia = 17

                    ElseIf fre > 1000 And fre <= 1250 Then
                        frecuenciamauro = 1250
                        di = 1000
                        numerofrecuencia = 18

                    ElseIf fre > 1250 And fre <= 1600 Then
                        frecuenciamauro = 1600
                        di = 1250
                        numerofrecuencia = 19

                    ElseIf fre > 1600 And fre <= 2000 Then
                        frecuenciamauro = 2000
                        di = 1600
                        numerofrecuencia = 20

                    ElseIf fre > 2000 And fre <= 2500 Then
                        frecuenciamauro = 2500
                        di = 2000
                        numerofrecuencia = 21

                    ElseIf fre > 2500 And fre <= 3150 Then
                        frecuenciamauro = 3150
                        di = 2500
                        numerofrecuencia = 22

                    ElseIf fre > 3150 And fre <= 4000 Then
                        frecuenciamauro = 4000
                        di = 3150
                        numerofrecuencia = 23

                    ElseIf fre > 4000 And fre <= 5000 Then
                        frecuenciamauro = 5000
                        di = 4000
                        numerofrecuencia = 24

                    ElseIf fre > 5000 And fre <= 6300 Then
                        frecuenciamauro = 6300
                        di = 5000
                        numerofrecuencia = 25

                    ElseIf fre > 6300 And fre <= 8000 Then
                        frecuenciamauro = 8000
                        di = 6300
                        numerofrecuencia = 26

                    ElseIf fre > 8000 And fre <= 10000 Then
                        frecuenciamauro = 10000
                        di = 8000
                        numerofrecuencia = 27

                    ElseIf fre > 10000 And fre <= 12500 Then
                        frecuenciamauro = 12500
                        di = 10000
                        numerofrecuencia = 28

                    ElseIf fre > 12500 And fre <= 16000 Then
                        frecuenciamauro = 16000
                        di = 12500
                        numerofrecuencia = 29

                    ElseIf fre > 16000 And fre <= 20000 Then
                        frecuenciamauro = 20000
                        di = 16000
                        numerofrecuencia = 30

                    End If

                    indice_frec = numerofrecuencia
                    indice_frec2 = numerofrecuencia + 1
                    frec_inferior = di
                    frec_superior = frecuenciamauro
                    frec_actual = fre


                    ' usar las componentes mas cercanas segun el reductor polar del altavoz 1
                    ' esto asume que se va a mover el altavoz 1 a posiciones distantes que requieran una mirada de bajas frecuencias.

                    For cuenta = 1 To speaker(1).reductor.numero_de_frecuencias - 1

                        ' An interval matches when fre is strictly above its lower frequency and
                        ' at most its upper one. If more than one interval matches, the last one
                        ' wins. For example, with frequencies 1000 and 1250 and fre 1100, di
                        ' becomes 1000, frecuenciamauro 1250 and numerofrecuencia the index of
                        ' 1000.
                        If fre > speaker(1).reductor.frecuencia(cuenta) And fre <= speaker(1).reductor.frecuencia(cuenta + 1) Then
                            frecuenciamauro = speaker(1).reductor.frecuencia(cuenta + 1)
                            di = speaker(1).reductor.frecuencia(cuenta)
                            numerofrecuencia = cuenta
                        End If

                    Next cuenta

                    ' These limits are the frequency axis for interpolating every speaker's polar
                    ' reduction.
                    indice_frec = numerofrecuencia
                    indice_frec2 = numerofrecuencia + 1
                    frec_inferior = di
                    frec_superior = frecuenciamauro
                    frec_actual = fre

                    ' For each active speaker the code finds the direction from the speaker to the
                    ' field point, measured counterclockwise from +x. The eight sign cases give
                    ' the same result as Atan2 mapped into [0, 2π). A point exactly on the speaker
                    ' takes angle 0.
                    For cuenta = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(cuenta).estado = True Then
                            v = punto1.x - speaker(cuenta).pr.x
                            vv = punto1.y - speaker(cuenta).pr.y

                            ' 4 CUADRANTES!
                            ' 2 y 3 cuadrante

                            If v < 0 And vv > 0 Then
                                speaker(cuenta).angulo = Math.PI - Math.Atan(Math.Abs(vv / v))


                            ElseIf v > 0 And vv > 0 Then
                                speaker(cuenta).angulo = Math.Atan(Math.Abs(vv / v))

                                '3 y 4 cuadrante

                            ElseIf v > 0 And vv < 0 Then
                                speaker(cuenta).angulo = 2 * Math.PI - Math.Atan(Math.Abs(vv / v))

                                '2 y 3 cuadrante

                            ElseIf v < 0 And vv < 0 Then
                                speaker(cuenta).angulo = Math.PI + Math.Atan(Math.Abs(vv / v))

                                ' ahora los ejes
                            ElseIf v = 0 And vv > 0 Then
                                speaker(cuenta).angulo = Math.PI / 2

                            ElseIf v = 0 And vv < 0 Then
                                speaker(cuenta).angulo = 3 * Math.PI / 2

                            ElseIf v > 0 And vv = 0 Then
                                speaker(cuenta).angulo = 0

                            ElseIf v < 0 And vv = 0 Then
                                speaker(cuenta).angulo = Math.PI
                            ElseIf v = 0 And vv = 0 Then
                                speaker(cuenta).angulo = 0
                            End If

                            ' convertir a degrees
                            speaker(cuenta).angulo = ((speaker(cuenta).angulo * 180) / (Math.PI)) + speaker(cuenta).rotacion
                            ' Only one correction is applied, so a rotacion beyond ±360 degrees
                            ' can leave the angle out of range. An angle of exactly 360 is kept,
                            ' which gives indicepolar 72 and reads column 73.
                            If speaker(cuenta).angulo > 360 Then
                                speaker(cuenta).angulo = speaker(cuenta).angulo - 360
                            End If
                            If speaker(cuenta).angulo < 0 Then
                                speaker(cuenta).angulo = 360 + speaker(cuenta).angulo
                            End If

                            'buscar en tabla de gain respecto al angulo, tomando un dato cada
                            'cinco grados
                            speaker(cuenta).indicepolar = Truncate(speaker(cuenta).angulo / 5)

                            ' anti and aula are the 5 degree table angles that bracket the angle.
                            ' For example, 47.3 degrees gives indicepolar 9, anti 45 and aula 50.
                            anti = speaker(cuenta).indicepolar * 5
                            aula = anti + 5

                            ' Every speaker reads speaker(1)'s table with orientation 1. The four
                            ' values are the grid corners: dma is (low frequency, low angle), ab1
                            ' is (high frequency, low angle), ab1h is (low frequency, high angle)
                            ' and que24 is (high frequency, high angle).
                            dma = speaker(1).reductor.reduccion(1, numerofrecuencia, speaker(cuenta).indicepolar)


                            ab1 = speaker(1).reductor.reduccion(1, numerofrecuencia + 1, speaker(cuenta).indicepolar)


                            ab1h = speaker(1).reductor.reduccion(1, numerofrecuencia, speaker(cuenta).indicepolar + 1)

                            ' la tabla esta en x y Y, por
                            'lo que en realidad la interpolacion es BILINEAL
                            'extraida de "METODOS NUMERICOS PARA INGENIEROS, Chapra y Canale, tercera edicion" pag 569

                            que24 = speaker(1).reductor.reduccion(1, numerofrecuencia + 1, speaker(cuenta).indicepolar + 1)

                            ' Each frequency weight is the distance to the opposite bracket, and
                            ' each angle weight works the same way. For example, fre 1100 between
                            ' 1000 and 1250 at 47 degrees gives
                            ' (100*ab1+150*dma)*3+(100*que24+150*ab1h)*2 over 1250. With dma 0,
                            ' ab1 -2, ab1h -4 and que24 -6 the result is -2.4 dB.
                            speaker(cuenta).reduccion_angulo = ((frec_actual - frec_inferior) * ab1 + (frec_superior - frec_actual) * dma) * (aula - speaker(cuenta).angulo) + ((frec_actual - frec_inferior) * que24 + (frec_superior - frec_actual) * ab1h) * (speaker(cuenta).angulo - anti)
                            ' When the frequency limits are equal, for instance both still zero
                            ' because nothing matched, this divisor is zero.
                            speaker(cuenta).reduccion_angulo = speaker(cuenta).reduccion_angulo / ((frec_superior - frec_inferior) * (aula - anti))
                        End If
                    Next

                    'parte viene de interpolador polar
                    'bilinear interpolation

                    For cuenta = 1 To reductor(1).numero_de_frecuencias - 1

                        ' determina entre cual y cual intervalo de freecuencia esta la frecuencia
                        ' en la cual se calcula el angulo
                        If fre > reductor(1).frecuencia(cuenta) And fre <= reductor(1).frecuencia(cuenta + 1) Then
                            ' Concert boxes take their frequency brackets from reductor(1) for
                            ' every box, while the values below come from each box's own tipo and
                            ' orientacion.
                            frecuenciamauro = reductor(1).frecuencia(cuenta + 1)
                            di = reductor(1).frecuencia(cuenta)
                            numerofrecuencia = cuenta
                        End If

                    Next cuenta

                    indice_frec = numerofrecuencia
                    indice_frec2 = numerofrecuencia + 1
                    frec_inferior = di
                    frec_superior = frecuenciamauro
                    frec_actual = fre

                    For cuenta = 1 To numeromaximodecajasconcert


                        ' The angle and 5 degree bracket follow the same steps as for speakers, so
                        ' the same wrap and boundary rules apply.
                        If concert(cuenta).estado = True Then
                            v = punto1.x - concert(cuenta).pr.x
                            vv = punto1.y - concert(cuenta).pr.y

                            ' 4 CUADRANTES!
                            ' 2 y 3 cuadrante

                            If v < 0 And vv > 0 Then
                                concert(cuenta).angulo = Math.PI - Math.Atan(Math.Abs(vv / v))


                            ElseIf v > 0 And vv > 0 Then
                                concert(cuenta).angulo = Math.Atan(Math.Abs(vv / v))

                                '3 y 4 cuadrante

                            ElseIf v > 0 And vv < 0 Then
                                concert(cuenta).angulo = 2 * Math.PI - Math.Atan(Math.Abs(vv / v))

                                '2 y 3 cuadrante

                            ElseIf v < 0 And vv < 0 Then
                                concert(cuenta).angulo = Math.PI + Math.Atan(Math.Abs(vv / v))

                                ' ahora los ejes
                            ElseIf v = 0 And vv > 0 Then
                                concert(cuenta).angulo = Math.PI / 2

                            ElseIf v = 0 And vv < 0 Then
                                concert(cuenta).angulo = 3 * Math.PI / 2

                            ElseIf v > 0 And vv = 0 Then
                                concert(cuenta).angulo = 0

                            ElseIf v < 0 And vv = 0 Then
                                concert(cuenta).angulo = Math.PI
                            ElseIf v = 0 And vv = 0 Then
                                concert(cuenta).angulo = 0
                            End If

                            ' convertir a degrees
                            concert(cuenta).angulo = ((concert(cuenta).angulo * 180) / (Math.PI)) + concert(cuenta).rotacion
                            If concert(cuenta).angulo > 360 Then
                                concert(cuenta).angulo = concert(cuenta).angulo - 360
                            End If
                            If concert(cuenta).angulo < 0 Then
                                concert(cuenta).angulo = 360 + concert(cuenta).angulo
                            End If

                            'buscar en tabla de gain respecto al angulo, tomando un dato cada
                            'cinco grados
                            concert(cuenta).indicepolar = Truncate(concert(cuenta).angulo / 5)

                            anti = concert(cuenta).indicepolar * 5
                            aula = anti + 5

                            ' The table is indexed by orientation, then frequency index, then
                            ' polar index, so a box's tipo and orientacion choose both the table
                            ' and its slice.
                            dma = reductor(concert(cuenta).tipo).reduccion(concert(cuenta).orientacion, numerofrecuencia, concert(cuenta).indicepolar)


                            ab1 = reductor(concert(cuenta).tipo).reduccion(concert(cuenta).orientacion, numerofrecuencia + 1, concert(cuenta).indicepolar)


                            ab1h = reductor(concert(cuenta).tipo).reduccion(concert(cuenta).orientacion, numerofrecuencia, concert(cuenta).indicepolar + 1)

                            ' la tabla esta en x y Y, por
                            'lo que en realidad la interpolacion es BILINEAL
                            'extraida de "METODOS NUMERICOS PARA INGENIEROS, Chapra y Canale, tercera edicion" pag 569

                            que24 = reductor(concert(cuenta).tipo).reduccion(concert(cuenta).orientacion, numerofrecuencia + 1, concert(cuenta).indicepolar + 1)

                            ' This is the same bilinear weighting as for speakers, with this box's
                            ' own table values.
                            concert(cuenta).reduccion_angulo = ((frec_actual - frec_inferior) * ab1 + (frec_superior - frec_actual) * dma) * (aula - concert(cuenta).angulo) + ((frec_actual - frec_inferior) * que24 + (frec_superior - frec_actual) * ab1h) * (concert(cuenta).angulo - anti)
                            concert(cuenta).reduccion_angulo = concert(cuenta).reduccion_angulo / ((frec_superior - frec_inferior) * (aula - anti))
                        End If

                    Next cuenta

                    'Determinacion de las amplitudes:



                    For cuenta = 1 To arrayelipsis.numeromaximodealtavoces

                        If speaker(cuenta).estado = True Then

                            ' The distance is in field units and feeds both the inverse distance
                            ' loss and the phase below.
                            speaker(cuenta).distancia = Math.Sqrt((speaker(cuenta).pr.x - punto1.x) ^ 2 + (speaker(cuenta).pr.y - punto1.y) ^ 2)
                            ' Any active source nearer than 0.5 units, for any component, marks
                            ' the whole block to be painted black. The flag is cleared only after
                            ' the block is drawn.
                            If speaker(cuenta).distancia < 0.5 Then cerca_de_una_fuente = True

                        End If

                    Next

                    ' Esto es para subbajos

                    For cuenta = 1 To numeromaximodesubbajos

                        If Me.subbajo(cuenta).estado = True Then

                            ' Subwoofers get a distance but no polar angle, so their level has no
                            ' angular reduction.
                            Me.subbajo(cuenta).distancia = Math.Sqrt((Me.subbajo(cuenta).pr.x - punto1.x) ^ 2 + (Me.subbajo(cuenta).pr.y - punto1.y) ^ 2)
                            If Me.subbajo(cuenta).distancia < 0.5 Then cerca_de_una_fuente = True

                        End If

                    Next

                    For cuenta = 1 To numeromaximodecajasconcert

                        If concert(cuenta).estado = True Then

                            concert(cuenta).distancia = Math.Sqrt((concert(cuenta).pr.x - punto1.x) ^ 2 + (concert(cuenta).pr.y - punto1.y) ^ 2)
                            If concert(cuenta).distancia < 0.5 Then cerca_de_una_fuente = True

                        End If

                    Next


                    For cuenta = 1 To arrayelipsis.numeromaximodealtavoces

                        If fre < fdecorterealsuperior Then
                            ' This is a high-pass slope of pendiente dB per octave below the
                            ' cutoff, since the ratio of natural logs gives log base 2. For
                            ' example, a cutoff of 100 Hz, fre 50 and pendiente 24 give -24 dB. It
                            ' is computed for every slot, active or not.
                            speaker(cuenta).reduccion_crossover = -(pendiente * Log(fdecorterealsuperior / fre)) / Log(2)
                        Else
                            speaker(cuenta).reduccion_crossover = 0
                        End If
                    Next

                    For cuenta = 1 To numeromaximodecajasconcert

                        If fre < fdecorterealsuperior Then
                            concert(cuenta).reduccion_crossover = -(pendiente * Log(fdecorterealsuperior / fre)) / Log(2)
                        Else
                            concert(cuenta).reduccion_crossover = 0
                        End If
                    Next


                    For cuenta = 1 To numeromaximodesubbajos


                        If fre > fdecorterealinferior Then
                            ' Subwoofers get the mirror-image low-pass slope above
                            ' fdecorterealinferior. For example, a cutoff of 100 Hz, fre 400 and
                            ' pendiente 24 give -48 dB.
                            subbajo(cuenta).reduccion_crossover = -(pendiente * Log(fre / fdecorterealinferior)) / Log(2)
                        Else
                            subbajo(cuenta).reduccion_crossover = 0
                        End If
                    Next cuenta


                    For cuenta = 1 To arrayelipsis.numeromaximodealtavoces

                        If speaker(cuenta).estado = True Then

                            ' A distance of exactly zero would make Log10 infinite, so a fixed
                            ' amplitude of 100000 is used instead.
                            If speaker(cuenta).distancia = 0 Then
                                speaker(cuenta).amplitud = 100000 * speaker(cuenta).mute
                            Else
                                ' The summed dB terms become a pressure ratio, divided by the
                                ' distance, which gives 6 dB less for each doubling of distance.
                                ' For example, a total of 100 dB at 2 units gives 10^(5-0.301),
                                ' about 50000. A mute of 0 silences the source.
                                speaker(cuenta).amplitud = 10 ^ ((speaker(cuenta).max_spl + speaker(cuenta).gain + speaker(cuenta).reduccion_angulo + speaker(cuenta).reduccion_crossover + speaker(cuenta).gain_master) / 20 - Math.Log10(speaker(cuenta).distancia))
                                speaker(cuenta).amplitud = speaker(cuenta).amplitud * speaker(cuenta).mute
                            End If
                        End If
                    Next

                    For cuenta = 1 To numeromaximodesubbajos
                        If subbajo(cuenta).estado = True Then
                            If subbajo(cuenta).distancia = 0 Then
                                subbajo(cuenta).amplitud = 100000 * subbajo(cuenta).mute
                            Else
                                ' Subwoofers add reduccion_frecuencia where the other source types
                                ' add reduccion_angulo.
                                subbajo(cuenta).amplitud = 10 ^ ((subbajo(cuenta).max_spl + subbajo(cuenta).gain + subbajo(cuenta).reduccion_frecuencia + subbajo(cuenta).reduccion_crossover + subbajo(cuenta).gain_master) / 20 - Math.Log10(subbajo(cuenta).distancia))
                                subbajo(cuenta).amplitud = subbajo(cuenta).amplitud * subbajo(cuenta).mute
                            End If
                        End If
                    Next

                    For cuenta = 1 To numeromaximodecajasconcert

                        If concert(cuenta).estado = True Then

                            If concert(cuenta).distancia = 0 Then
                                concert(cuenta).amplitud = 100000 * concert(cuenta).mute
                            Else
                                concert(cuenta).amplitud = 10 ^ ((concert(cuenta).max_spl + concert(cuenta).gain + concert(cuenta).reduccion_angulo + concert(cuenta).reduccion_crossover + concert(cuenta).gain_master) / 20 - Math.Log10(concert(cuenta).distancia))
                                concert(cuenta).amplitud = concert(cuenta).amplitud * concert(cuenta).mute
                            End If
                        End If
                    Next


                    ' revision y calculo de la fase de la señal
                    For cuenta = 1 To arrayelipsis.numeromaximodealtavoces

                        If speaker(cuenta).estado = True Then
                            ' Delay in milliseconds becomes extra path in metres at 340 m/s. The
                            ' phase is 2π times the path divided by the wavelength 340/fre. For
                            ' example, 3.4 units at 100 Hz with no delay gives 2π, and a 10 ms
                            ' delay adds another 2π.
                            speaker(cuenta).angulodefase = ((speaker(cuenta).distancia + 340 * (speaker(cuenta).delay + speaker(cuenta).delay_master) / 1000) * 2 * (Math.PI)) / (340 / fre)


                            ' Above 1000 Hz, when speaker(1)'s table has correccion_guia_de_onda
                            ' set, every speaker's phase is scaled by 1000/fre before polarity is
                            ' added. For example, at 2000 Hz the phase is halved.
                            If fre > 1000 And speaker(1).reductor.correccion_guia_de_onda = True Then
                                speaker(cuenta).angulodefase = speaker(cuenta).angulodefase / (fre / 1000)

                            End If

                            speaker(cuenta).angulodefase = speaker(cuenta).angulodefase + speaker(cuenta).polaridad

                        End If

                    Next


                    For cuenta = 1 To numeromaximodesubbajos
                        If subbajo(cuenta).estado = True Then
                            ' Subwoofers and concert boxes add polaridad with no waveguide
                            ' scaling.
                            subbajo(cuenta).angulodefase = subbajo(cuenta).polaridad + (subbajo(cuenta).distancia + 340 * (subbajo(cuenta).delay + subbajo(cuenta).delay_master) / 1000) * 2 * (Math.PI) / (340 / fre)
                        End If
                    Next

                    For cuenta = 1 To numeromaximodecajasconcert

                        If concert(cuenta).estado = True Then
                            concert(cuenta).angulodefase = concert(cuenta).polaridad + (concert(cuenta).distancia + 340 * (concert(cuenta).delay + concert(cuenta).delay_master) / 1000) * 2 * (Math.PI) / (340 / fre)
                        End If

                    Next

                    ' sumando los vectores en X
                    For cuenta = 1 To arrayelipsis.numeromaximodealtavoces

                        If speaker(cuenta).estado = True Then
                            ' Each active source adds its amplitud as a vector at its phase angle.
                            ' The X and Y sums across all three source types give the complex
                            ' pressure at the point.
                            suma_x = suma_x + speaker(cuenta).amplitud * Math.Cos(speaker(cuenta).angulodefase)
                        End If

                    Next

                    For cuenta = 1 To numeromaximodesubbajos
                        If subbajo(cuenta).estado = True Then
                            suma_x = suma_x + subbajo(cuenta).amplitud * Math.Cos(subbajo(cuenta).angulodefase)
                        End If

                    Next

                    For cuenta = 1 To numeromaximodecajasconcert

                        If concert(cuenta).estado = True Then
                            suma_x = suma_x + concert(cuenta).amplitud * Math.Cos(concert(cuenta).angulodefase)
                        End If

                    Next

                    ' sumando vectroes en Y
                    For cuenta = 1 To arrayelipsis.numeromaximodealtavoces

                        If speaker(cuenta).estado = True Then
                            suma_y = suma_y + speaker(cuenta).amplitud * Math.Sin(speaker(cuenta).angulodefase)
                        End If

                    Next

                    For cuenta = 1 To numeromaximodesubbajos

                        If subbajo(cuenta).estado = True Then
                            suma_y = suma_y + subbajo(cuenta).amplitud * Math.Sin(subbajo(cuenta).angulodefase)
                        End If

                    Next

                    For cuenta = 1 To numeromaximodecajasconcert

                        If concert(cuenta).estado = True Then
                            suma_y = suma_y + concert(cuenta).amplitud * Math.Sin(concert(cuenta).angulodefase)
                        End If

                    Next

                    'obtención del modulo resultante
                    yo = System.Math.Sqrt(suma_y ^ 2 + suma_x ^ 2)
                    ' vz gathers one magnitude per band component before the average is taken.
                    vz = vz + yo

                    ' The sums must be cleared here, or the next component would also carry this
                    ' component's phasors.
                    suma_y = 0
                    suma_x = 0

                Next
                ' This divides by the number of cuenta3 iterations, so the result is the plain
                ' mean of pressure magnitudes, not of energy.
                vz = vz / (2 * anchod + 1)


                ' ab is the level above minimonps in tenths of a dB. For example, vz 50000 gives
                ' 93.98 dB, and with minimonps 50 that makes ab 440. If vz is zero, Log10 gives
                ' negative infinity and ab falls into the below-zero case.
                ab = System.Math.Round(10 * (20 * Log10(vz) - minimonps)) 'Asignación de nivel del NPS level componente en el diagrama

                ' vz is cleared so the next block starts its average from zero.
                vz = 0

                ' ahora a dibujar!


                If colores_cambiados = False Then
                    ' un poco de intercambio de colores:

                    If cerca_de_una_fuente = True Then
                        ' The near-source marker overrides every level colour, but only in the
                        ' normal palette.
                        pluma.Color = Color.Black
                    ElseIf ab < 475 And ab >= 0 Then
                        ' colornps is indexed by tenths of a dB from 0 to 474. Levels 47.5 dB or
                        ' more above minimonps take colorpotente, and levels below minimonps take
                        ' colornpscero.
                        pluma.Color = colornps(ab)
                    ElseIf ab < 0 Then

                        pluma.Color = colornpscero
                    Else
                        pluma.Color = colorpotente
                    End If
                Else

                    ' The alternate palette uses one colour per 5 dB, clamped to entries 1 to 9.
                    ' For example, ab 440 gives 9, ab 120 gives 3 and a negative ab gives 1.
                    pp = Truncate(ab / 50) + 1
                    If pp > 9 Then
                        pp = 9
                    End If
                    If pp < 1 Then
                        pp = 1
                    End If
                    pluma.Color = colorescambiados(pp)
                End If


                For conta = 1 To vel

                    For cuenta = 1 To vel
                        ' Lines are fanned from the block's top-left pixel to points across the
                        ' block, so the vel by vel square is covered with one colour.
                        ciz.DrawLine(pluma, columna, cuenta2, columna + 1 + cuenta - 1, cuenta2 + conta - 1)
                    Next

                Next

                ' The block's state is reset so the next block starts with empty sums and no
                ' near-source flag.
                suma_y = 0
                suma_x = 0
                cerca_de_una_fuente = False

            Next


        Next

        ' The finished bitmap is drawn onto its own Graphics and then reassigned to the box before
        ' the Graphics and pen are disposed.
        ciz.DrawImage(imagenpicture, 0, 0)
        PictureBox1.Image = imagenpicture
        ciz.Dispose()
        pluma.Dispose()

        ' The grid is drawn after the field, so its silver lines sit on top of the colours.
        If grilladibujada = True Then
            dibujargrilla()
        End If

        ' When colour scheme 2 is active, dibujador runs with seleccionar_colores_dibujo(1)
        ' selected, and selection 2 is restored afterwards.
        If tipo_de_color_obvobex = 2 Then


            seleccionar_colores_dibujo(1)

            dibujador()

            seleccionar_colores_dibujo(2)
        Else
            ' llamar a la subrutina que dibuja las elipses y demes componentes.
            dibujador()
        End If

    End Sub
End Class
