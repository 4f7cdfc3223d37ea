' Keeps up to ten sub-bass units, held in obvobex.subbajo, in step with a grid of per-unit
' controls, and draws those units on the plan picture and on vista_aerea. array_Load first binds
' the numbered designer controls into shared arrays that every other method indexes by unit
' number, then copies model values into those controls. The ValueChanged and Click handlers work
' the other way: they write control values back into subbajo, call actualizarp to rebuild the
' unit's points, and then redraw or call variacion_respuesta_frecuencia. The shared flag
' esmiprimeravezsubbajo gates all of this, because while it is True the ValueChanged handlers
' return at once. The nuevosubbajo overloads also keep obvobex's own coordinate boxes and check
' box for the unit aligned.
Partial Public Class bajos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects esmiprimeravezsubbajo to be True on entry, which FormClosing sets. Every Value
    ''' assignment below then raises handlers that exit immediately, so loading writes nothing back
    ''' into the model. Clearing the flag as the last step turns the handlers on.
    ''' </summary>
    Private Sub array_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        '---button en el form---
        gain_master_bajos.Value = obvobex.subbajo(1).gain_master
        delay_master_bajos.Value = obvobex.subbajo(1).delay_master
        '------------------------------------ estos arrays los declaro publicos-------------
        borra(1) = borra1
        borra(2) = borra2
        borra(3) = borra3
        borra(4) = borra4
        borra(5) = borra5
        borra(6) = borra6
        borra(7) = borra7
        borra(8) = borra8
        borra(9) = borra9
        borra(10) = borra10
        sets(1) = set1
        sets(2) = set2
        sets(3) = set3
        sets(4) = set4
        sets(5) = set5
        sets(6) = set6
        sets(7) = set7
        sets(8) = set8
        sets(9) = set9
        sets(10) = set10
        delay(1) = delay1_bajos ' numerico
        delay(2) = delay2_bajos ' numerico
        delay(3) = delay3_bajos ' numerico
        delay(4) = delay4_bajos ' numerico
        delay(5) = delay5_bajos ' numerico
        delay(6) = delay6_bajos ' numerico
        delay(7) = delay7_bajos ' numerico
        delay(8) = delay8_bajos ' numerico
        delay(9) = delay9_bajos ' numerico
        delay(10) = delay10_bajos ' numerico

        gains(1) = gain1_bajos ' numerico
        gains(2) = gain2_bajos ' numerico
        gains(3) = gain3_bajos ' numerico
        gains(4) = gain4_bajos ' numerico
        gains(5) = gain5_bajos ' numerico
        gains(6) = gain6_bajos ' numerico
        gains(7) = gain7_bajos ' numerico
        gains(8) = gain8_bajos ' numerico
        gains(9) = gain9_bajos ' numerico
        gains(10) = gain10_bajos ' numerico

        fases(1) = fase1_bajos ' boton
        fases(2) = fase2_bajos ' boton
        fases(3) = fase3_bajos ' boton
        fases(4) = fase4_bajos ' boton
        fases(5) = fase5_bajos ' boton
        fases(6) = fase6_bajos ' boton
        fases(7) = fase7_bajos ' boton
        fases(8) = fase8_bajos ' boton
        fases(9) = fase9_bajos ' boton
        fases(10) = fase10_bajos ' boton

        mutes(1) = mute1_bajos ' boton
        mutes(2) = mute2_bajos ' boton
        mutes(3) = mute3_bajos ' boton
        mutes(4) = mute4_bajos ' boton
        mutes(5) = mute5_bajos ' boton
        mutes(6) = mute6_bajos ' boton
        mutes(7) = mute7_bajos ' boton
        mutes(8) = mute8_bajos ' boton
        mutes(9) = mute9_bajos ' boton
        mutes(10) = mute10_bajos ' boton


        rotaciones(1) = rotacion1_bajos ' numerico
        rotaciones(2) = rotacion2_bajos ' numerico
        rotaciones(3) = rotacion3_bajos ' numerico
        rotaciones(4) = rotacion4_bajos ' numerico
        rotaciones(5) = rotacion5_bajos ' numerico
        rotaciones(6) = rotacion6_bajos ' numerico
        rotaciones(7) = rotacion7_bajos ' numerico
        rotaciones(8) = rotacion8_bajos ' numerico
        rotaciones(9) = rotacion9_bajos ' numerico
        rotaciones(10) = rotacion10_bajos ' numerico


        coordenadax(1) = cajax1_bajos ' cuadro_numerico
        coordenadax(2) = cajax2_bajos ' cuadro_numerico
        coordenadax(3) = cajax3_bajos ' cuadro_numerico
        coordenadax(4) = cajax4_bajos ' cuadro_numerico
        coordenadax(5) = cajax5_bajos ' cuadro_numerico
        coordenadax(6) = cajax6_bajos ' cuadro_numerico
        coordenadax(7) = cajax7_bajos ' cuadro_numerico
        coordenadax(8) = cajax8_bajos ' cuadro_numerico
        coordenadax(9) = cajax9_bajos ' cuadro_numerico
        coordenadax(10) = cajax10_bajos ' cuadro_numerico

        coordenaday(1) = cajay1_bajos ' cuadro_numerico
        coordenaday(2) = cajay2_bajos ' cuadro_numerico
        coordenaday(3) = cajay3_bajos ' cuadro_numerico
        coordenaday(4) = cajay4_bajos ' cuadro_numerico
        coordenaday(5) = cajay5_bajos ' cuadro_numerico
        coordenaday(6) = cajay6_bajos ' cuadro_numerico
        coordenaday(7) = cajay7_bajos ' cuadro_numerico
        coordenaday(8) = cajay8_bajos ' cuadro_numerico
        coordenaday(9) = cajay9_bajos ' cuadro_numerico
        coordenaday(10) = cajay10_bajos ' cuadro_numerico
        ' Only active units get coordinates and enabled boxes. Inactive boxes keep the value and
        ' Enabled state given by the designer.
        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado = True Then
                coordenadax(i).Value = obvobex.subbajo(i).x
                coordenaday(i).Value = obvobex.subbajo(i).y
                coordenadax(i).Enabled = True
                coordenaday(i).Enabled = True
            End If
        Next i


        ' These are assigned whatever estado is. A NumericUpDown throws if a model value lies
        ' outside its Minimum..Maximum.
        For i = 1 To obvobex.numeromaximodesubbajos
            rotaciones(i).Value = obvobex.subbajo(i).rotacion
            gains(i).Value = obvobex.subbajo(i).gain
            delay(i).Value = obvobex.subbajo(i).delay
        Next i
        For i = 1 To obvobex.numeromaximodesubbajos
            ' mute 0 goes with the muteon image, the same pairing mute10_Click uses. Otherwise the
            ' designer image stays.
            If obvobex.subbajo(i).mute = 0 Then mutes(i).Image = bodega.muteon.Image
        Next
        For i = 1 To obvobex.numeromaximodesubbajos
            ' The exact comparison holds because cambiodefase only ever stores 0 or Math.PI.
            If obvobex.subbajo(i).polaridad = Math.PI Then fases(i).Image = bodega.faseinv.Image
        Next i
        obvobex.esmiprimeravezsubbajo = False
    End Sub
    'subrutina llamada------
    Private Sub cambioderotacion(ByVal sender As Object, ByVal e As System.EventArgs) Handles rotacion1_bajos.ValueChanged, rotacion2_bajos.ValueChanged, rotacion3_bajos.ValueChanged, rotacion4_bajos.ValueChanged, rotacion5_bajos.ValueChanged, rotacion6_bajos.ValueChanged, rotacion7_bajos.ValueChanged, rotacion8_bajos.ValueChanged, rotacion9_bajos.ValueChanged, rotacion10_bajos.ValueChanged
        If obvobex.esmiprimeravezsubbajo = True Then Exit Sub
        ' A change in any one rotation box copies every box, so all units' rotations match the
        ' controls. The Decimal value becomes a Double.
        For i = 1 To obvobex.numeromaximodesubbajos
            obvobex.subbajo(i).rotacion = Convert.ToDouble(rotaciones(i).Value)
        Next i

        ' Every unit's points are rebuilt before borrar_campo and dibujador run, since drawing
        ' reads those points.
        For i = 1 To obvobex.numeromaximodesubbajos
            obvobex.subbajo(i).actualizarp()
        Next i

        obvobex.borrar_campo()
        obvobex.dibujador()

    End Sub
    ''' <summary>
    ''' Re-syncs the boxes from the model. With the form open, each Value change raises the
    ''' coordinate handlers, which copy all boxes back into the model and recompute the response.
    ''' For an inactive unit, zeroing the box thus also sets its x or y to 0, and each box's range
    ''' must include 0.
    ''' </summary>
    Public Sub actualizarcoordenadas()
        Dim j As Integer
        For j = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(j).estado = True Then
                coordenadax(j).Enabled = True
                coordenaday(j).Enabled = True
                coordenadax(j).Value = obvobex.subbajo(j).x
                coordenaday(j).Value = obvobex.subbajo(j).y

            Else
                coordenadax(j).Value = 0
                coordenaday(j).Value = 0
                coordenadax(j).Enabled = False
                coordenaday(j).Enabled = False
            End If

        Next j


    End Sub

    ''' <summary>
    ''' From now until the next array_Load clears the flag, the ValueChanged handlers ignore any
    ''' value change.
    ''' </summary>
    Private Sub array_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        obvobex.esmiprimeravezsubbajo = True
    End Sub
    ''' <summary>
    ''' Draws every active unit's outline and number over the bitmap already in PictureBox1, without
    ''' clearing it. Model points p(j) are first converted to pixel points punto(j), and only then
    ''' are the line endpoints picked, so every line uses freshly converted points.
    ''' </summary>
    Public Sub dibujasubbajos()
        Dim cuadritos(obvobex.numeromaximodesubbajos, 6) As Point, i, j As Integer
        Dim mapa As Bitmap
        Dim dibujo As Graphics
        Dim colorlinea As Color
        mapa = obvobex.PictureBox1.Image
        dibujo = Graphics.FromImage(mapa)
        colorlinea = Color.White

        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado = True Then

                For j = 1 To obvobex.subbajo(i).imagen.numero_de_puntos
                    ' ordenada maps the model X and absisa maps the model Y.
                    obvobex.subbajo(i).imagen.punto(j).X = obvobex.ordenada(obvobex.subbajo(i).imagen.p(j).X)
                    obvobex.subbajo(i).imagen.punto(j).Y = obvobex.absisa(obvobex.subbajo(i).imagen.p(j).Y)
                Next j
                For j = 1 To obvobex.subbajo(i).imagen.numero_de_lineas
                    ' par_de_puntos(j) holds two indices into punto, so numero_1 and numero_2 must
                    ' lie within 1..numero_de_puntos.
                    obvobex.subbajo(i).imagen.linea(j).p(1) = obvobex.subbajo(i).imagen.punto(obvobex.subbajo(i).imagen.par_de_puntos(j).numero_1)
                    obvobex.subbajo(i).imagen.linea(j).p(2) = obvobex.subbajo(i).imagen.punto(obvobex.subbajo(i).imagen.par_de_puntos(j).numero_2)
                Next j
                For j = 1 To obvobex.subbajo(i).imagen.numero_de_lineas
                    dibujo.DrawLine(obvobex.lapiz_sub, obvobex.subbajo(i).imagen.linea(j).p(1), obvobex.subbajo(i).imagen.linea(j).p(2))
                Next j
            End If
        Next i
        ' The font size scales with zoom, so factorzoom 2 gives 10-point labels. factorzoom must
        ' be positive, because Font rejects a size of zero or less.
        Dim posiciones As New Font("arial", 5 * obvobex.factorzoom)
        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado = True Then
                ' The unit number i is drawn offset from the first outline point by lugarnumerox
                ' and lugarnumeroy scaled by zoom, so the label moves with the unit.
                dibujo.DrawString(i, posiciones, obvobex.pinta_color_texto, obvobex.subbajo(i).imagen.punto(1).X + obvobex.subbajo(i).lugarnumerox * obvobex.factorzoom, obvobex.subbajo(i).imagen.punto(1).Y + obvobex.subbajo(i).lugarnumeroy * obvobex.factorzoom)
            End If
        Next i

        dibujo.DrawImage(mapa, 0, 0)
        posiciones.Dispose()
        dibujo.Dispose()
        obvobex.PictureBox1.Image = mapa
    End Sub


    ''' <summary>
    ''' Draws each active unit on vista_aerea as a box centred on the fixed pixel row 150.
    ''' Horizontal positions come from the plan outline through ordenada, and heights are fixed
    ''' multiples of factorzoom.
    ''' </summary>
    Public Sub dibujasubbajos_aereo()
        Dim cuadritos(obvobex.numeromaximodesubbajos, 6) As Point, i, j As Integer
        Dim mapa As Bitmap
        Dim dibujo As Graphics
        Dim colorlinea As Color


        ' This loop runs for every unit, active or not, so each subbajo's imagen, p5 and p6 must
        ' be readable even when estado is False.
        For i = 1 To obvobex.numeromaximodesubbajos
            ' Math.Round rounds halves to even, so 2.5 gives 2 before the value is stored in the
            ' integer Point. The box spans the plan outline of the sub (imagen, where the plan and the
            ' level take it from): its corners 4 and 2 below, 3 and 5 above, back and front edges.
            cuadritos(i, 0).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).imagen.ubicacion.X))
            cuadritos(i, 0).Y = 150
            cuadritos(i, 1).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).imagen.p(4).X))
            ' With factorzoom 1.5, this gives 150 + 6 = 156 for corners 1 and 2 and 144 for
            ' corners 3 and 4. The box is then 12 pixels tall and centred on row 150.
            cuadritos(i, 1).Y = Math.Round(150 + 4 * obvobex.factorzoom) ' punto
            cuadritos(i, 2).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).imagen.p(2).X))
            cuadritos(i, 2).Y = Math.Round(150 + 4 * obvobex.factorzoom) ' punto
            cuadritos(i, 3).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).imagen.p(3).X))
            cuadritos(i, 3).Y = Math.Round(150 - 4 * obvobex.factorzoom) ' punto
            cuadritos(i, 4).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).imagen.p(5).X))
            cuadritos(i, 4).Y = Math.Round(150 - 4 * obvobex.factorzoom) ' punto
            'pa que la cajita me quede bonita-------------------------------------------
            cuadritos(i, 5).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).p5.x))
            cuadritos(i, 5).Y = Math.Round(150 + 5 * obvobex.factorzoom) ' punto
            cuadritos(i, 6).X = Math.Round(obvobex.ordenada(obvobex.subbajo(i).p6.x))
            cuadritos(i, 6).Y = Math.Round(150 + 5 * obvobex.factorzoom) ' punto
        Next i


        mapa = obvobex.vista_aerea.Image
        dibujo = Graphics.FromImage(mapa)
        colorlinea = Color.White

        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado = True Then
                ' The edges go 1→2→3→4→1: bottom, side, top, side.
                dibujo.DrawLine(obvobex.lapiz_blanco, cuadritos(i, 1).X, cuadritos(i, 1).Y, cuadritos(i, 2).X, cuadritos(i, 2).Y)
                dibujo.DrawLine(obvobex.lapiz_blanco, cuadritos(i, 2).X, cuadritos(i, 2).Y, cuadritos(i, 3).X, cuadritos(i, 3).Y)
                dibujo.DrawLine(obvobex.lapiz_blanco, cuadritos(i, 3).X, cuadritos(i, 3).Y, cuadritos(i, 4).X, cuadritos(i, 4).Y)
                dibujo.DrawLine(obvobex.lapiz_blanco, cuadritos(i, 4).X, cuadritos(i, 4).Y, cuadritos(i, 1).X, cuadritos(i, 1).Y)
            End If
        Next i
        Dim posiciones As New Font("arial", 5 * obvobex.factorzoom)
        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado = True Then
                ' The number sits at the unit's ubicacion X plus the scaled offset, on the fixed
                ' row 155 just below the centre line.
                dibujo.DrawString(i, posiciones, obvobex.pinta_color_texto, cuadritos(i, 0).X + obvobex.subbajo(i).lugarnumerox * obvobex.factorzoom, 155)
            End If
        Next i

        dibujo.DrawImage(mapa, 0, 0)
        posiciones.Dispose()
        dibujo.Dispose()
        obvobex.vista_aerea.Image = mapa
    End Sub
    ''' <summary>
    ''' Handles the Y boxes. Any Y box change copies each differing Y into the model, rebuilds the
    ''' points of every unit, and recomputes the response once per event.
    ''' </summary>
    Private Sub cajadelosx_valuechangued(ByVal sender As Object, ByVal e As System.EventArgs) Handles cajay1_bajos.ValueChanged, cajay2_bajos.ValueChanged, cajay3_bajos.ValueChanged, cajay4_bajos.ValueChanged, cajay5_bajos.ValueChanged, cajay6_bajos.ValueChanged, cajay7_bajos.ValueChanged, cajay8_bajos.ValueChanged, cajay9_bajos.ValueChanged, cajay10_bajos.ValueChanged
        If obvobex.esmiprimeravezsubbajo = True Then Exit Sub
        For i = 1 To obvobex.numeromaximodesubbajos
            ' The model's y is only written when it differs from the box, but actualizarp still
            ' runs for every unit.
            If obvobex.subbajo(i).y <> coordenaday(i).Value Then obvobex.subbajo(i).y = coordenaday(i).Value
            obvobex.subbajo(i).actualizarp()
        Next i

        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Works like the Y handler, for the X boxes.
    ''' </summary>
    Private Sub cajadelosx_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cajax1_bajos.ValueChanged, cajax2_bajos.ValueChanged, cajax3_bajos.ValueChanged, cajax4_bajos.ValueChanged, cajax5_bajos.ValueChanged, cajax6_bajos.ValueChanged, cajax7_bajos.ValueChanged, cajax8_bajos.ValueChanged, cajax9_bajos.ValueChanged, cajax10_bajos.ValueChanged
        If obvobex.esmiprimeravezsubbajo = True Then Exit Sub
        For i = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).x <> coordenadax(i).Value Then obvobex.subbajo(i).x = coordenadax(i).Value
            obvobex.subbajo(i).actualizarp()
        Next i
        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Activates slot cual at the current point xahora and yahora, pulled back inside the limits.
    ''' </summary>
    Public Sub nuevosubbajo(ByVal cual As Integer)
        obvobex.subbajo(cual).estado = True
        obvobex.subbajo(cual).x = obvobex.xahora
        obvobex.subbajo(cual).y = obvobex.yahora

        ' A coordinate beyond a limit is placed half a unit inside it. For example, xmaximo 10
        ' with xahora 12 gives 9.5. A value exactly on the limit is kept.
        If obvobex.subbajo(cual).x > obvobex.xmaximo Then obvobex.subbajo(cual).x = obvobex.xmaximo - 0.5
        If obvobex.subbajo(cual).x < obvobex.xminimo Then obvobex.subbajo(cual).x = obvobex.xminimo + 0.5
        If obvobex.subbajo(cual).y > obvobex.ymaximo Then obvobex.subbajo(cual).y = obvobex.ymaximo - 0.5
        If obvobex.subbajo(cual).y < obvobex.yminimo Then obvobex.subbajo(cual).y = obvobex.yminimo + 0.5

        ' Points are rebuilt before any box is written, since box changes raise handlers that also
        ' rebuild and recompute.
        obvobex.subbajo(cual).actualizarp()

        ' When this form isn't loaded (flag True), its boxes are skipped. array_Load later reads
        ' the active unit's coordinates from the model.
        If obvobex.esmiprimeravezsubbajo <> True Then
            ' With the form open, these assignments raise the coordinate handlers, so the response
            ' can be recomputed before the final call below.
            coordenadax(cual).Value = obvobex.subbajo(cual).x
            coordenaday(cual).Value = obvobex.subbajo(cual).y
            coordenadax(cual).Enabled = True
            coordenaday(cual).Enabled = True
        End If

        ' obvobex's own controls for the unit are updated whether or not this form is open.
        obvobex.coordenadax_bajos(cual).Value = obvobex.subbajo(cual).x
        obvobex.coordenaday_bajos(cual).Value = obvobex.subbajo(cual).y
        obvobex.coordenadax_bajos(cual).Enabled = True
        obvobex.coordenaday_bajos(cual).Enabled = True
        obvobex.check_bajos(cual).Checked = True


        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Does the same as the other overload, but takes the caller's coordinates as given, with no
    ''' clamping to the limits.
    ''' </summary>
    Public Sub nuevosubbajo(ByVal cual As Integer, ByVal x As Double, ByVal y As Double)
        obvobex.subbajo(cual).estado = True
        obvobex.subbajo(cual).x = x
        obvobex.subbajo(cual).y = y

        obvobex.subbajo(cual).actualizarp()

        If obvobex.esmiprimeravezsubbajo <> True Then
            coordenadax(cual).Value = obvobex.subbajo(cual).x
            coordenaday(cual).Value = obvobex.subbajo(cual).y
            coordenadax(cual).Enabled = True
            coordenaday(cual).Enabled = True
        End If

        obvobex.coordenadax_bajos(cual).Value = obvobex.subbajo(cual).x
        obvobex.coordenaday_bajos(cual).Value = obvobex.subbajo(cual).y
        obvobex.coordenadax_bajos(cual).Enabled = True
        obvobex.coordenaday_bajos(cual).Enabled = True
        obvobex.check_bajos(cual).Checked = True


        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Draws one white line from (10,10) to (100,100) on the PictureBox1 bitmap. A GDI+ pen of
    ''' width 0 draws one pixel wide.
    ''' </summary>
    Public Sub madness()
        Dim mapa As Bitmap
        Dim dibujo As Graphics
        Dim colorlinea As Color
        mapa = obvobex.PictureBox1.Image
        dibujo = Graphics.FromImage(mapa)
        colorlinea = Color.White
        Dim pluma As New Pen(colorlinea, 0)
        dibujo.DrawLine(pluma, 10, 10, 100, 100)
        dibujo.DrawImage(mapa, 0, 0)
        obvobex.PictureBox1.Image = mapa
    End Sub

    ''' <summary>
    ''' Finds the clicked button by comparing sender with each mutes slot, and the fixed range 1..10
    ''' matches the array size. mute flips between 1 and 0, the image follows, and the response is
    ''' recomputed.
    ''' </summary>
    Private Sub mute10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute1_bajos.Click, _
        mute2_bajos.Click, mute3_bajos.Click, mute4_bajos.Click, mute5_bajos.Click, mute6_bajos.Click, mute7_bajos.Click, _
        mute8_bajos.Click, mute9_bajos.Click, mute10_bajos.Click
        For i = 1 To 10
            If sender.Equals(mutes(i)) Then
                If obvobex.subbajo(i).mute = 1 Then
                    obvobex.subbajo(i).mute = 0
                    mutes(i).Image = bodega.muteon.Image
                Else
                    obvobex.subbajo(i).mute = 1
                    mutes(i).Image = bodega.muteoff.Image
                End If
            End If
        Next i
        obvobex.variacion_respuesta_frecuencia()
    End Sub
    ''' <summary>
    ''' Polarity flips between 0 and Math.PI, a phase of π radians, and the button image follows
    ''' before the response is recomputed.
    ''' </summary>
    Private Sub cambiodefase(ByVal sender As Object, ByVal e As System.EventArgs) Handles fase1_bajos.Click, fase2_bajos.Click, fase3_bajos.Click, _
        fase4_bajos.Click, fase5_bajos.Click, fase6_bajos.Click, fase7_bajos.Click, fase8_bajos.Click, fase9_bajos.Click, fase10_bajos.Click
        For i = 1 To 10
            If sender.Equals(fases(i)) Then
                If obvobex.subbajo(i).polaridad = 0 Then
                    obvobex.subbajo(i).polaridad = Math.PI
                    fases(i).Image = bodega.faseinv.Image
                Else
                    obvobex.subbajo(i).polaridad = 0
                    fases(i).Image = bodega.faseok.Image
                End If
            End If
        Next i


        obvobex.variacion_respuesta_frecuencia()

    End Sub


    Private Sub mute1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute1_bajos.MouseHover
        ToolTip1.Show("   Silencia el altavoz asociado.", mute1_bajos)
    End Sub

    ''' <summary>
    ''' Takes the index of the clicked set button and places that unit at the coordinates typed in
    ''' obvobex's memory boxes.
    ''' </summary>
    Private Sub set9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set8.Click, set7.Click, set6.Click, set5.Click, set4.Click, set3.Click, set2.Click, set10.Click, set9.Click, set1.Click
        Dim i, cual As Integer
        For i = 1 To 10
            If sender.Equals(sets(i)) Then cual = i
        Next
        ' Val reads the leading number with a period as the decimal sign, whatever the culture. So
        ' "2.5m" gives 2.5, and text with no leading number gives 0.
        nuevosubbajo(cual, Val(obvobex.xmemoria.Text), Val(obvobex.ymemoria.Text))
    End Sub
    ''' <summary>
    ''' Deactivates the clicked unit. With the form open, zeroing its boxes raises the coordinate
    ''' handlers, which copy 0 into the unit's x and y before the final recompute. A box already at
    ''' 0 raises no ValueChanged.
    ''' </summary>
    Private Sub borra10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borra1.Click, borra2.Click, _
borra3.Click, borra4.Click, borra5.Click, borra6.Click, borra7.Click, borra8.Click, borra9.Click, borra10.Click
        'cuando hago click en el boton borrar
        Dim i As Integer
        For i = 1 To 10
            If sender.Equals(borra(i)) Then 'ver cual boton des-ciono de cual pude haber venido
                obvobex.subbajo(i).estado = False
                coordenadax(i).Value = 0
                coordenaday(i).Value = 0
                coordenadax(i).Enabled = False
                coordenaday(i).Enabled = False
            End If
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub
End Class
