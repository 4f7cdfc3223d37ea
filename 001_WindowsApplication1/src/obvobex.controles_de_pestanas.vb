' Event handlers that turn edits on the form's controls into changes to shared state, then redraw
' or call variacion_respuesta_frecuencia. There are three groups of state: the speakers of the
' main array (speaker, arrayelipsis), the sub-bass units (subbajo), and the drawn scene (linea,
' humano, piso, mic). Array geometry is chained, so each speaker's position and rotation build on
' the one before it, and the installation view (parlant) is rebuilt from speaker rotations by the
' same kind of chain. The flags controles_deshabilitados and OBVOBEX_ESTA_ENCENDIDO make handlers
' return early when set or cleared, so control values can be filled in by code without triggering
' a recompute. Crossover handlers share fdecorte, pendiente and atenuacionpuntodecorte, and each
' derives the two band edges from all three.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region "---------------------LOGICA DE CONTROLES-------------------"

    ''' <summary>
    ''' One handler serves all sixteen phase buttons. It finds the clicked button by comparing
    ''' sender with each fases(i), then flips that speaker's polarity between 0 and pi radians and
    ''' swaps the button image to match.
    ''' </summary>
    Private Sub cambiodepolaridad_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) Handles fase1.Click, fase2.Click, fase3.Click, fase4.Click, fase5.Click, fase6.Click, fase7.Click, fase8.Click, fase9.Click, fase10.Click, fase11.Click, fase12.Click, fase13.Click, fase14.Click, fase15.Click, fase16.Click
        Dim i As Integer
        ' The loop runs to the maximum speaker count, not the active count, so inactive speakers
        ' can also have their polarity toggled.
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If sender.equals(fases(i)) Then
                If speaker(i).polaridad = 0 Then
                    speaker(i).polaridad = Math.PI
                    fases(i).Image = bodega.faseinv.Image
                Else
                    speaker(i).polaridad = 0
                    fases(i).Image = bodega.faseok.Image
                End If
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' tipo_de_auto_angulamiento chooses the angling routine: 1 calls auto_ajuste, 2 calls
    ''' auto_ajuste_geometrico, and any other value does nothing.
    ''' </summary>
    Private Sub autoangulamiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles autoangulamiento.Click
        If tipo_de_auto_angulamiento = 1 Then
            auto_ajuste()
        ElseIf tipo_de_auto_angulamiento = 2 Then
            auto_ajuste_geometrico()
        End If
    End Sub

    ''' <summary>
    ''' Resizes the array to the spinner's value. It turns speakers 1..k on and the rest off,
    ''' recomputes every speaker's points and fills or blanks the coordinate boxes. It then sets a
    ''' starting zoom and offset for the installation view before redrawing it.
    ''' </summary>
    Private Sub numerodeclusters_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numerodeclusters.ValueChanged
        Dim j As Integer
        Dim k As Integer

        k = Convert.ToInt32(numerodeclusters.Value)

        ' This early return stops the handler from rebuilding when code sets the spinner to the
        ' count already stored, as calculararrayinicial_creararray does.
        If numerodeclusters.Value = arrayelipsis.numerodealtavoces Then
            Return
        End If

        ' k has already been read from the spinner, so the clamp must also overwrite k; otherwise
        ' a zero would pass through as the new count.
        If numerodeclusters.Value < 1 Then
            k = 1
            numerodeclusters.Value = 1
        End If

        arrayelipsis.numerodealtavoces = k

        For j = 1 To k
            speaker(j).estado = True
        Next
        ' The array is recomputed from speaker 1's current position after the active flags are set
        ' and before inactive speakers are switched off.
        arrayelipsis.calculaarray(speaker(1).x, speaker(1).y)

        For j = k + 1 To arrayelipsis.numeromaximodealtavoces
            speaker(j).estado = False
        Next
        For j = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(j).actualizarp()
        Next
        ' Only active speakers show coordinates. Boxes for inactive ones are blanked, so stale
        ' positions from a larger array are not left on screen.
        For j = 1 To arrayelipsis.numeromaximodealtavoces
            If speaker(j).estado = True Then
                coordenadax(j).Text = speaker(j).x
                coordenaday(j).Text = speaker(j).y
            Else
                coordenadax(j).Text = ""
                coordenaday(j).Text = ""
            End If
        Next
        variacion_respuesta_frecuencia()

        ' Zoom grows with the box count. For example, 8 boxes give 8/5.3 ≈ 1.51, while 4 boxes
        ' give about 0.75, which is clamped to 1 so small arrays are never drawn larger than scale
        ' 1.
        zoom_actual_instalacion = (arrayelipsis.numerodealtavoces) / 5.3
        If zoom_actual_instalacion < 1 Then
            zoom_actual_instalacion = 1
        End If
        factorzoom_instalacion = zoom_actual_instalacion
        ' The horizontal start shifts right by 20 per box above six. For example, 8 boxes give
        ' 100+2*20 = 140, and 4 boxes give 60, which is raised to the floor of 100.
        superx_instalacion = 100 + (arrayelipsis.numerodealtavoces - 6) * 20
        If superx_instalacion < 100 Then
            superx_instalacion = 100
        End If
        actualizaydibuja_instalacion()
        actualizarejillas_instalacion()
    End Sub

    ''' <summary>
    ''' Rotations accumulate down the array. Speaker 1 gets its own angle plus the total, and each
    ''' later speaker adds its own angle to the previous speaker's result. For example, with a total
    ''' of 2 and angles 1, 3, 4, the speakers end at 3, 6 and 10.
    ''' </summary>
    Public Sub rotaciontotal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotaciontotal.ValueChanged
        arrayelipsis.rotaciontotal = Convert.ToInt32(rotaciontotal.Value)

        Dim f As Integer

        For f = 1 To arrayelipsis.numeromaximodealtavoces
            ' Every speaker first takes its own box value. The two loops below then turn these
            ' into running sums, so this reset keeps sums from piling up over repeated events.
            speaker(f).rotacion = Convert.ToDouble(rotaciones(f).Value)
        Next
        speaker(1).rotacion = Convert.ToDouble(rotaciones(1).Value + rotaciontotal.Value)

        For f = 2 To arrayelipsis.numeromaximodealtavoces
            speaker(f).rotacion = speaker(f).rotacion + speaker(f - 1).rotacion
        Next

        ' Positions are chained as well: speaker 1 is recomputed in place, and each later speaker
        ' starts at the previous one's p4. This step must follow the rotation pass, because p4
        ' depends on the angle just set.
        speaker(1).actualizarp()
        For f = 2 To arrayelipsis.numeromaximodealtavoces
            speaker(f).x = speaker(f - 1).p4.x
            speaker(f).y = speaker(f - 1).p4.y
            speaker(f).actualizarp()
        Next

        actualizarcoordenadas_array()

        variacion_respuesta_frecuencia()
        ' The installation view is redrawn only when its panel is visible. A hidden panel is
        ' rebuilt by the other callers of actualizaydibuja_instalacion.
        If panelinstalacion.Visible Then actualizaydibuja_instalacion()
    End Sub

    ''' <summary>
    ''' Moves the whole array so that speaker 1's x matches the box. Returning when the value
    ''' already equals speaker(1).x stops a loop when calculararrayinicial_creararray or
    ''' actualizarcoordenadas_array writes the box from code.
    ''' </summary>
    Private Sub xsuperior_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xsuperior.ValueChanged
        If controles_deshabilitados Then
            Return
        End If
        If Convert.ToDouble(xsuperior.Value) = speaker(1).x Then
            Return
        End If
        arrayelipsis.moverelarray(Convert.ToDouble(xsuperior.Value), speaker(1).y)
        actualizarcoordenadas_array()
    End Sub

    ''' <summary>
    ''' This handler mirrors xsuperior_ValueChanged for y: it keeps speaker 1's x and moves only
    ''' vertically.
    ''' </summary>
    Private Sub ysuperior_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ysuperior.ValueChanged
        If controles_deshabilitados Then
            Return
        End If
        If (Convert.ToDouble(ysuperior.Value) = speaker(1).y) Then
            Return
        End If
        arrayelipsis.moverelarray(speaker(1).x, Convert.ToDouble(ysuperior.Value))
        actualizarcoordenadas_array()
    End Sub

    ''' <summary>
    ''' Master mute flips arrayelipsis.mute_master and then forces every speaker to match,
    ''' overwriting any individual mute. Note the stored value: mute_master False sets speaker mute
    ''' to 1, and True sets it to 0.
    ''' </summary>
    Private Sub mute_master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master.Click
        Dim i As Integer
        If arrayelipsis.mute_master = True Then
            arrayelipsis.mute_master = False
            mute_master.Image = bodega.muteoff.Image
            For i = 1 To arrayelipsis.numeromaximodealtavoces
                mutes(i).Image = bodega.muteoff.Image
                speaker(i).mute = 1
            Next
        Else
            arrayelipsis.mute_master = True
            mute_master.Image = bodega.muteon.Image
            For i = 1 To arrayelipsis.numeromaximodealtavoces
                mutes(i).Image = bodega.muteon.Image
                speaker(i).mute = 0
            Next
        End If
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' The master gain is copied into every speaker slot, inactive ones included, so a speaker that
    ''' is switched on later already carries it.
    ''' </summary>
    Private Sub gain_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master.ValueChanged
        Dim i As Integer
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(i).gain_master = Convert.ToDouble(gain_master.Value)
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Same pattern as the master gain: one value is pushed to every speaker's delay_master.
    ''' </summary>
    Private Sub delay_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master.ValueChanged
        Dim i As Integer
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(i).delay_master = Convert.ToDouble(delay_master.Value)
        Next
        variacion_respuesta_frecuencia()
    End Sub


    ''' <summary>
    ''' This works like the main-array phase toggle but over the twenty sub-bass units. It flips
    ''' subbajo(i).polaridad between 0 and pi and updates the matching fases_bajos image.
    ''' </summary>
    Private Sub cambiodefase(ByVal sender As Object, ByVal e As System.EventArgs) Handles fase1_bajos.Click, fase2_bajos.Click, fase3_bajos.Click, fase4_bajos.Click, fase5_bajos.Click, fase6_bajos.Click, fase7_bajos.Click, fase8_bajos.Click, fase9_bajos.Click, fase10_bajos.Click, fase11_bajos.Click, fase12_bajos.Click, fase13_bajos.Click, fase14_bajos.Click, fase15_bajos.Click, fase16_bajos.Click, fase17_bajos.Click, fase18_bajos.Click, fase19_bajos.Click, fase20_bajos.Click
        For i As Int32 = 1 To numeromaximodesubbajos
            If sender.equals(fases_bajos(i)) Then
                If subbajo(i).polaridad = 0 Then
                    subbajo(i).polaridad = Math.PI
                    fases_bajos(i).Image = bodega.faseinv.Image
                Else
                    subbajo(i).polaridad = 0
                    fases_bajos(i).Image = bodega.faseok.Image
                End If
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' The sub-bass index comes from the sending box's Tag, read through late binding, so each
    ''' box's Tag must hold its 1-based unit number. actualizar_puntos is called after the move so
    ''' the unit's drawn shape follows its new location.
    ''' </summary>
    Private Sub cajadelosx_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cajax1_bajos.ValueChanged, cajax2_bajos.ValueChanged, cajax3_bajos.ValueChanged, cajax4_bajos.ValueChanged, cajax5_bajos.ValueChanged, cajax6_bajos.ValueChanged, cajax7_bajos.ValueChanged, cajax8_bajos.ValueChanged, cajax9_bajos.ValueChanged, cajax10_bajos.ValueChanged, cajax11_bajos.ValueChanged, cajax12_bajos.ValueChanged, cajax13_bajos.ValueChanged, cajax14_bajos.ValueChanged, cajax15_bajos.ValueChanged, cajax16_bajos.ValueChanged, cajax17_bajos.ValueChanged, cajax18_bajos.ValueChanged, cajax19_bajos.ValueChanged, cajax20_bajos.ValueChanged
        If controles_deshabilitados Then
            Return
        End If
        Dim y As Integer
        ' Assigning the Tag to an Integer converts it. A Tag that is missing or not numeric would
        ' make this conversion fail.
        y = sender.tag
        subbajo(y).imagen.ubicacion.X = sender.value
        subbajo(y).imagen.actualizar_puntos()
        variacion_respuesta_frecuencia()

    End Sub

    ''' <summary>
    ''' The y counterpart of cajadelosx_ValueChanged. It uses the same Tag-as-index rule and the
    ''' same guard on controles_deshabilitados.
    ''' </summary>
    Private Sub cajadelosy_valuechanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cajay1_bajos.ValueChanged, cajay2_bajos.ValueChanged, cajay3_bajos.ValueChanged, cajay4_bajos.ValueChanged, cajay5_bajos.ValueChanged, cajay6_bajos.ValueChanged, cajay7_bajos.ValueChanged, cajay8_bajos.ValueChanged, cajay9_bajos.ValueChanged, cajay10_bajos.ValueChanged, cajay11_bajos.ValueChanged, cajay12_bajos.ValueChanged, cajay13_bajos.ValueChanged, cajay14_bajos.ValueChanged, cajay15_bajos.ValueChanged, cajay16_bajos.ValueChanged, cajay17_bajos.ValueChanged, cajay18_bajos.ValueChanged, cajay19_bajos.ValueChanged, cajay20_bajos.ValueChanged
        If controles_deshabilitados Then
            Return
        End If
        Dim oy As Integer
        oy = sender.tag
        subbajo(oy).imagen.ubicacion.Y = sender.value
        subbajo(oy).imagen.actualizar_puntos()
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Unlike the position boxes, gain boxes are matched by comparing sender with gains_bajos(u),
    ''' so they need no Tag.
    ''' </summary>
    Private Sub gain1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gain1_bajos.ValueChanged, gain2_bajos.ValueChanged, gain3_bajos.ValueChanged, gain4_bajos.ValueChanged, gain5_bajos.ValueChanged, gain6_bajos.ValueChanged, gain7_bajos.ValueChanged, gain8_bajos.ValueChanged, gain9_bajos.ValueChanged, gain10_bajos.ValueChanged, gain11_bajos.ValueChanged, gain12_bajos.ValueChanged, gain13_bajos.ValueChanged, gain14_bajos.ValueChanged, gain15_bajos.ValueChanged, gain16_bajos.ValueChanged, gain17_bajos.ValueChanged, gain18_bajos.ValueChanged, gain19_bajos.ValueChanged, gain20_bajos.ValueChanged
        For u As Int32 = 1 To numeromaximodesubbajos
            If sender.equals(gains_bajos(u)) Then
                subbajo(u).gain = Convert.ToDouble(gains_bajos(u).Value)
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Each unit's own delay is set from its box; delay_master_bajos sets the shared offset
    ''' separately.
    ''' </summary>
    Private Sub delay9_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles delay1_bajos.ValueChanged, delay2_bajos.ValueChanged, delay3_bajos.ValueChanged, delay4_bajos.ValueChanged, delay5_bajos.ValueChanged, delay6_bajos.ValueChanged, delay7_bajos.ValueChanged, delay8_bajos.ValueChanged, delay9_bajos.ValueChanged, delay10_bajos.ValueChanged, delay11_bajos.ValueChanged, delay12_bajos.ValueChanged, delay13_bajos.ValueChanged, delay14_bajos.ValueChanged, delay15_bajos.ValueChanged, delay16_bajos.ValueChanged, delay17_bajos.ValueChanged, delay18_bajos.ValueChanged, delay19_bajos.ValueChanged, delay20_bajos.ValueChanged
        For u As Int32 = 1 To numeromaximodesubbajos
            If sender.equals(delay_bajos(u)) Then
                subbajo(u).delay = Convert.ToDouble(delay_bajos(u).Value)
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Rotating a sub-bass unit only redraws the field with borrar_campo and dibujador. Unlike a
    ''' move, it does not call variacion_respuesta_frecuencia.
    ''' </summary>
    Private Sub cambioderotacion(ByVal sender As Object, ByVal e As System.EventArgs) Handles rotacion1_bajos.ValueChanged, rotacion2_bajos.ValueChanged, rotacion3_bajos.ValueChanged, rotacion4_bajos.ValueChanged, rotacion5_bajos.ValueChanged, rotacion6_bajos.ValueChanged, rotacion7_bajos.ValueChanged, rotacion8_bajos.ValueChanged, rotacion9_bajos.ValueChanged, rotacion10_bajos.ValueChanged, rotacion11_bajos.ValueChanged, rotacion12_bajos.ValueChanged, rotacion13_bajos.ValueChanged, rotacion14_bajos.ValueChanged, rotacion15_bajos.ValueChanged, rotacion16_bajos.ValueChanged, rotacion17_bajos.ValueChanged, rotacion18_bajos.ValueChanged, rotacion19_bajos.ValueChanged, rotacion20_bajos.ValueChanged
        If controles_deshabilitados Then
            Return
        End If
        Dim y As Integer
        y = sender.tag
        subbajo(y).imagen.rotacion = sender.value
        subbajo(y).imagen.actualizar_puntos()
        borrar_campo()
        dibujador()
    End Sub

    ''' <summary>
    ''' Zoom steps by 0.1 and is capped at 50. For example, 49.95 rounds up to 50.
    ''' </summary>
    Private Sub zoomin_instalacion()
        factorzoom_instalacion += 0.1
        If factorzoom_instalacion > 50 Then
            factorzoom_instalacion = 50
        End If
        zoom_actual_instalacion = factorzoom_instalacion
        actualizarejillas_instalacion()
    End Sub

    ''' <summary>
    ''' The lower bound of 1 matches the floor used when the cluster count changes, so zooming out
    ''' never goes below scale 1.
    ''' </summary>
    Private Sub zoomout_instalacion()
        factorzoom_instalacion -= 0.1
        If factorzoom_instalacion < 1 Then
            factorzoom_instalacion = 1
        End If
        zoom_actual_instalacion = factorzoom_instalacion
        actualizarejillas_instalacion()
    End Sub

    ''' <summary>
    ''' Focusing the picture box on hover lets it receive keyboard and wheel input without being
    ''' clicked first. mouse_instalacion records whether the pointer is over it.
    ''' </summary>
    Private Sub recipiente_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles recipiente.MouseEnter
        mouse_instalacion = True
        recipiente.Focus()
    End Sub

    Private Sub recipiente_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles recipiente.MouseLeave
        mouse_instalacion = False
    End Sub

    ''' <summary>
    ''' Redraws the two ruler images. Each shows a length label equal to a base span times
    ''' factorzoom_instalacion divided by 1.132075, rounded to two decimals.
    ''' </summary>
    Public Sub actualizarejillas_instalacion()
        Dim x As System.Drawing.Graphics
        Dim y As System.Drawing.Graphics


        ' Fresh copies of the blank rulers of this view (the images the designer gives the two
        ' boxes) are drawn on each time. Without them, new labels would be drawn over the old ones.
        Dim Barrax As System.Drawing.Image = My.Resources.Resources.barray_instalacion_clara
        Dim Barrax2 As New Bitmap(Barrax)
        barrax_instalacion.Image = Barrax2

        Dim Barray As System.Drawing.Image = My.Resources.Resources.barrax_instalacion_clara
        Dim Barray2 As New Bitmap(Barray)
        barray_instalacion.Image = Barray2

        ' These locals point at the new bitmaps, so the Graphics objects below draw on the images
        ' the boxes show.
        Dim image_barrax As Bitmap = barrax_instalacion.Image
        Dim image_barray As Bitmap = barray_instalacion.Image



        x = Graphics.FromImage(image_barrax)
        y = Graphics.FromImage(image_barray)

        Dim c As Color = Color.Black
        Dim pen As New Pen(c, 0)

        Dim font1 As New Font("arial", 11)

        ' Rounding to two decimals works by scaling, rounding and scaling back. For example,
        ' 1.8564 becomes 185.64, then 186, then 1.86. Math.Round here uses the .NET default of
        ' rounding halves to even.
        Dim contenidoy As Double = 2.101527232 * factorzoom_instalacion / 1.132075
        contenidoy = Math.Round(contenidoy * 100)
        contenidoy = contenidoy / 100
        Dim distancia As String = contenidoy & "mts.2"

        ' The vertical label is placed halfway down its box. The two lines below leave a gap
        ' between 260 and 320 for the text.
        Dim lejo2 As Int32 = barray_instalacion.Height / 2

        y.DrawString(contenidoy & "mts.", font1, Brushes.Black, 0, lejo2)
        y.DrawLine(pen, 20, 0, 20, 260)
        y.DrawLine(pen, 20, 320, 20, 600)

        Dim contenidox As Double = 1.2609163392 * factorzoom_instalacion / 1.132075
        contenidox = Math.Round(contenidox * 100)
        contenidox = contenidox / 100
        distancia = contenidox

        ' The horizontal label is centred by moving back 5 pixels per character. For example,
        ' "1.11" has 4 characters, so it starts 20 pixels left of the middle.
        Dim lejo1 As Int32 = barrax_instalacion.Width / 2 - 5 * distancia.Length

        x.DrawString(contenidox & "mts.", font1, Brushes.Black, lejo1, 5)
        ' The ruler line is split around the label, from 0 to 130 and from 220 to 400, leaving
        ' room for the text in between.
        x.DrawLine(pen, 0, 15, 130, 15)
        x.DrawLine(pen, 220, 15, 400, 15)

        y.DrawImage(image_barray, 0, 0)
        barray_instalacion.Image = image_barray

        x.DrawImage(image_barrax, 0, 0)
        barrax_instalacion.Image = image_barrax

    End Sub

    ''' <summary>
    ''' Draws each visible box of the installation view onto a copy of the background image.
    ''' DrawImage with three points maps the box image's upper-left, upper-right and lower-left
    ''' corners onto p1, p2 and p3, so each box appears rotated and scaled.
    ''' </summary>
    Private Sub dibujaaltavocetes_instalacion()
        Dim point() As Point
        Dim image1 As Bitmap = New Bitmap(wea_instalacion)
        Dim image2 As Bitmap = New Bitmap(altavocete_instalacion)
        Dim x As Graphics = Graphics.FromImage(image1)
        ' ReDim with upper bound 2 gives the three points that this DrawImage overload needs.
        ReDim Preserve point(2)

        Dim i As Int32
        ' Only the first numerodealtavocetes entries are drawn. That count is set by
        ' actualizaydibuja_instalacion before this method runs.
        For i = 1 To numerodealtavocetes
            point(0).X = parlant(i).p1.x
            point(0).Y = parlant(i).p1.y
            point(1).X = parlant(i).p2.x
            point(1).Y = parlant(i).p2.y
            point(2).X = parlant(i).p3.x
            point(2).Y = parlant(i).p3.y
            x.DrawImage(image2, point)
        Next
        recipiente.Image = image1
    End Sub

    ''' <summary>
    ''' Rebuilds the installation view. It scales the box shapes, redraws the rulers, chains each
    ''' box under the previous one and repaints, then fills the count, weight and length labels.
    ''' With no boxes it returns before touching anything.
    ''' </summary>
    Public Sub actualizaydibuja_instalacion()
        If arrayelipsis.numerodealtavoces < 1 Then
            Return
        End If
        ' Sizes must be scaled by the zoom before the chain below computes positions, because each
        ' box's pabajo depends on its scaled size.
        cambiodezoom_instalacion()
        superx_instalacion = 100 + (arrayelipsis.numerodealtavoces - 6) * 20
        If superx_instalacion < 100 Then
            superx_instalacion = 100
        End If
        actualizarejillas_instalacion()

        Dim i As Int32
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Each box in the view takes its angle from the cumulative speaker rotation built in
            ' rotaciontotal_ValueChanged.
            parlant(i).angulo = speaker(i).rotacion
        Next
        numerodealtavocetes = (arrayelipsis.numerodealtavoces)
        parlant(1).parriba.X = superx_instalacion
        parlant(1).parriba.Y = supery_instalacion
        parlant(1).actualizarp()

        ' Every box from the second on hangs from the previous box's pabajo, so moving box 1 to
        ' (superx, supery) moves the whole column.
        For i = 2 To arrayelipsis.numeromaximodealtavoces
            parlant(i).parriba = (parlant(i - 1).pabajo)
            parlant(i).actualizarp()
        Next
        dibujaaltavocetes_instalacion()
        numerodecajas_instalacion.Text = arrayelipsis.numerodealtavoces
        ' Weight and length multiply speaker 1's values by the count, so every box is treated as
        ' the same model. For example, 8 boxes of 50 Kg show "400 Kg.".
        pesodelsistema_instalacion.Text = arrayelipsis.numerodealtavoces * speaker(1).peso & " Kg."
        longituddelsistema_instalacion.Text = arrayelipsis.numerodealtavoces * speaker(1).largo_vertical & " m."
    End Sub

    ''' <summary>
    ''' Divides each box's original sizes by the zoom factor. A factor of 2 halves every size, so a
    ''' larger factor draws a smaller, wider-view picture.
    ''' </summary>
    Private Sub cambiodezoom_instalacion()
        Dim i As Integer
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            parlant(i).largoarriba = parlant(i).largoarriba_original / factorzoom_instalacion
            parlant(i).largoabajo = parlant(i).largoabajo_original / factorzoom_instalacion
            parlant(i).ancho = parlant(i).ancho_original / factorzoom_instalacion
            parlant(i).alto = parlant(i).alto_original / factorzoom_instalacion
        Next
        alto_original_instalacion = alto / factorzoom_instalacion
        ancho_original_instalacion = ancho / factorzoom_instalacion
    End Sub


    ''' <summary>
    ''' Reads the count and the top position from the create-array panel and builds the array from
    ''' them.
    ''' </summary>
    Private Sub aceptar_creararray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aceptar_creararray.Click
        Dim cuantos As Int32 = Convert.ToInt32(numerodeclusters_creararray.value)
        Dim xx As Double = Convert.ToDouble(Me.x.value)
        Dim yy As Double = Convert.ToDouble(Me.y.value)
        calculararrayinicial_creararray(xx, yy, cuantos)
    End Sub

    ''' <summary>
    ''' Stacks cuantos speakers straight down from (xx, yy), spaced by speaker 1's p1p4 length. For
    ''' example, with y of 10 and p1p4 of 0.5, the speakers sit at 10, 9.5 and 9.
    ''' </summary>
    Private Sub calculararrayinicial_creararray(ByVal xx As Double, ByVal yy As Double, ByVal cuantos As Int32)
        arrayelipsis.x = xx
        arrayelipsis.y = yy
        Dim j As Int32
        For j = 1 To cuantos
            speaker(j).x = xx
            speaker(j).y = yy - speaker(1).p1p4 * (j - 1)
            speaker(j).actualizarp()
            speaker(j).estado = True
        Next

        ' The count is stored before the spinners are set below, so numerodeclusters_ValueChanged
        ' sees a matching value and returns without rebuilding.
        arrayelipsis.estado = True
        arrayelipsis.numerodealtavoces = cuantos

        ' The three top-level controls are written again on each pass. This has no extra effect
        ' after the first pass, because their handlers return when the value is unchanged.
        For j = 1 To arrayelipsis.numerodealtavoces
            Me.coordenadax(j).Text = speaker(j).x
            Me.coordenaday(j).Text = speaker(j).y
            Me.xsuperior.Value = speaker(1).x
            Me.ysuperior.Value = speaker(1).y
            Me.numerodeclusters.Value = arrayelipsis.numerodealtavoces
        Next

        ' The array panel takes the creation panel's place on screen.
        Panelcreararray.Visible = False
        Panelarray.Location = Panelcreararray.Location
        Panelarray.Visible = True

        variacion_respuesta_frecuencia()
        ' Unlike numerodeclusters_ValueChanged, this zoom is not clamped to 1, so arrays of fewer
        ' than 6 boxes start below scale 1.
        zoom_actual_instalacion = (arrayelipsis.numerodealtavoces) / 5.3
        factorzoom_instalacion = zoom_actual_instalacion

    End Sub


    Private Sub cambiodefiltro_crossover(ByVal sender As Object, ByVal e As System.EventArgs) Handles bessel.CheckedChanged, butterworth.CheckedChanged, linkwitz.CheckedChanged
        ' Events raised before OBVOBEX_ESTA_ENCENDIDO is set are ignored, so filter values aren't
        ' computed from half-built state.
        If OBVOBEX_ESTA_ENCENDIDO = False Then
            Return
        End If

        ' The filter type sets the attenuation at the cutoff: 6 for Linkwitz, 3 for Butterworth
        ' and 8 for Bessel. If no option is checked, the previous value is kept.
        If linkwitz.Checked = True Then
            atenuacionpuntodecorte = 6
        ElseIf butterworth.Checked = True Then
            atenuacionpuntodecorte = 3
        ElseIf bessel.Checked = True Then
            atenuacionpuntodecorte = 8
        End If

        ' The band edges are spread from the cutoff by 2^(attenuation/slope). For example,
        ' Butterworth (3) at order 2 (slope 12) gives 2^0.25 ≈ 1.189, so a 1000 Hz cutoff yields
        ' edges of about 1189 and 841 Hz.
        fdecorterealsuperior = ((2 ^ (atenuacionpuntodecorte / pendiente)) * fdecorte)
        fdecorterealinferior = fdecorte / ((2 ^ (atenuacionpuntodecorte / pendiente)))

        variacion_respuesta_frecuencia()
    End Sub

    Private Sub cambiodeorden_crossover(ByVal sender As Object, ByVal e As System.EventArgs) Handles orden1.CheckedChanged, orden2.CheckedChanged, orden3.CheckedChanged, orden4.CheckedChanged
        If OBVOBEX_ESTA_ENCENDIDO = False Then
            Return
        End If
        Dim pendientedefine As Int32
        If orden1.Checked = True Then
            pendientedefine = 1
        ElseIf orden2.Checked = True Then
            pendientedefine = 2
        ElseIf orden3.Checked = True Then
            pendientedefine = 3
        ElseIf orden4.Checked = True Then
            pendientedefine = 4
        End If
        ' Each filter order adds 6 dB per octave, so order 3 gives 18. The filter-type handler
        ' then spreads the band edges over the new slope and redraws the response.
        pendiente = (6 * pendientedefine)
        cambiodefiltro_crossover(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The cutoff itself changed, so the edges are recomputed with the same formula from the new
    ''' value. The type and order stay as stored.
    ''' </summary>
    Private Sub cambiodefrecuenciadecorte_crossover(ByVal sender As Object, ByVal e As System.EventArgs) Handles frecorte.ValueChanged
        If OBVOBEX_ESTA_ENCENDIDO = False Then
            Return
        End If
        fdecorte = Convert.ToDouble(frecorte.Value)
        fdecorterealsuperior = Convert.ToDouble(frecorte.Value) * ((2 ^ (atenuacionpuntodecorte / pendiente)))
        fdecorterealinferior = Convert.ToDouble(frecorte.Value) / ((2 ^ (atenuacionpuntodecorte / pendiente)))
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Drawing mode is one of several exclusive tools. Turning it on clears measuring, people,
    ''' surface and erase modes. Turning it off only clears itself, and only turning it on redraws
    ''' the field.
    ''' </summary>
    Private Sub dibujoactivado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        midiendo = False
        medirdistancia.BackColor = Color.LightGray

        dibujando_humanos = False
        dibujahumano.BackColor = Color.LightGray

        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray

        If dibujando = True Then
            dibujoactivado_.BackColor = Color.LightGray
            dibujando = False
        Else
            dibujando = True
            dibujoactivado_.BackColor = Color.Red
            borrar.BackColor = Color.LightGray
            borrar2.BackColor = Color.LightGray
            borrando = False
            borrar_campo()
            dibujador()
        End If
    End Sub
    ''' <summary>
    ''' Hides the newest line and shrinks the count. Lines are numbered from 1, so a count of 0
    ''' means there is nothing to remove.
    ''' </summary>
    Private Sub borrar_ultima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar_ultima.Click
        If (numerodelineas = 0) Then
            Return
        End If
        linea(numerodelineas).estado = False
        numerodelineas = numerodelineas - 1
        borrar_campo()
        dibujador()
    End Sub
    ''' <summary>
    ''' Toggles erase mode. Both erase buttons share one state and colour, and the field is redrawn
    ''' only when leaving the mode.
    ''' </summary>
    Private Sub borrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        midiendo = False
        medirdistancia.BackColor = Color.LightGray

        dibujando = False
        dibujoactivado_.BackColor = Color.LightGray

        dibujando_humanos = False
        dibujahumano.BackColor = Color.LightGray

        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray


        If borrando = True Then
            borrar.BackColor = Color.LightGray
            borrar2.BackColor = Color.LightGray
            borrando = False
            borrar_campo()
            dibujador()
        Else
            borrar.BackColor = Color.Red
            borrar2.BackColor = Color.Red
            borrando = True

        End If

    End Sub
    ''' <summary>
    ''' Clears every slot of the line table, 1 to 1000, not just the used ones, and then resets the
    ''' count.
    ''' </summary>
    Private Sub borrar_todo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar_todas_lineas.Click, borrar_todas_lineas_boton.Click
        Dim b As Integer
        For b = 1 To 1000
            linea(b).estado = False
        Next
        numerodelineas = 0
        borrar_campo()
        dibujador()
    End Sub
    ''' <summary>
    ''' Same pattern for the 50 person slots.
    ''' </summary>
    Private Sub borrartodosloshumanos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borra_todos_humanos.Click, borra_todos_humanos_boton.Click
        Dim b As Integer
        For b = 1 To 50
            humano(b).estado = False
        Next
        numero_de_humanos = 0
        borrar_campo()
        dibujador()
    End Sub
    ''' <summary>
    ''' Appends a line at the next index from the four coordinate boxes. The values are stored
    ''' before actualizar_valores, and the line is marked active only after that.
    ''' </summary>
    Private Sub ingresalinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ingresalinea.Click
        numerodelineas = numerodelineas + 1
        linea(numerodelineas).x1 = Convert.ToDouble(x1.Value)
        linea(numerodelineas).x2 = Convert.ToDouble(x2.Value)
        linea(numerodelineas).y1 = Convert.ToDouble(y1.Value)
        linea(numerodelineas).y2 = Convert.ToDouble(y2.Value)
        linea(numerodelineas).actualizar_valores()
        linea(numerodelineas).estado = True
        borrar_campo()
        dibujador()
    End Sub
    ''' <summary>
    ''' Toggles person-placing mode and clears the other drawing tools first, keeping the tools
    ''' exclusive.
    ''' </summary>
    Private Sub dibujahumano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        midiendo = False
        medirdistancia.BackColor = Color.LightGray

        dibujando = False
        borrando = False
        dibujoactivado_.BackColor = Color.LightGray
        borrar.BackColor = Color.LightGray
        borrar2.BackColor = Color.LightGray


        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray

        If dibujando_humanos = True Then
            dibujando_humanos = False
            dibujahumano.BackColor = Color.LightGray
        Else
            dibujando_humanos = True
            dibujahumano.BackColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Toggles surface mode. It also switches off drawing, erasing and person modes.
    ''' </summary>
    Private Sub dibujasuperficie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        midiendo = False
        medirdistancia.BackColor = Color.LightGray

        dibujando = False
        borrando = False
        dibujando_humanos = False
        dibujoactivado_.BackColor = Color.LightGray
        borrar.BackColor = Color.LightGray
        borrar2.BackColor = Color.LightGray
        dibujahumano.BackColor = Color.LightGray
        If dibujando_superficie = True Then
            dibujando_superficie = False
            dibujasuperficie.BackColor = Color.LightGray
        Else
            dibujando_superficie = True
            dibujasuperficie.BackColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' At most five surfaces exist; once the count reaches 5, new ones are ignored. This matches
    ''' the 1-to-5 range cleared by Button4_Click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If numerodesuperficies >= 5 Then
            Return
        End If
        numerodesuperficies = numerodesuperficies + 1
        piso(numerodesuperficies).p1.x = Convert.ToDouble(Me.x1_superficie.Value)
        piso(numerodesuperficies).p2.x = Convert.ToDouble(Me.x2_superficie.Value)
        piso(numerodesuperficies).p1.y = Convert.ToDouble(Me.y1_superficie.Value)
        piso(numerodesuperficies).p2.y = Convert.ToDouble(Me.y2_superficie.Value)
        piso(numerodesuperficies).estado = True
        piso(numerodesuperficies).actualizar_valores()
        borrar_campo()
        dibujador()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borra_todas_sup.Click
        Dim b As Integer
        For b = 1 To 5
            piso(b).estado = False
        Next
        numerodesuperficies = 0
        borrar_campo()
        dibujador()
    End Sub
    ''' <summary>
    ''' In automatic mode the manual update button is hidden; automaticamente holds the choice for
    ''' other code to read.
    ''' </summary>
    Private Sub automaticamente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check_automaticamente.CheckedChanged
        If check_automaticamente.Checked = True Then
            actualiza_resp_frecuencia.Visible = False
            automaticamente = True

        Else
            actualiza_resp_frecuencia.Visible = True
            automaticamente = False
        End If
    End Sub
    ''' <summary>
    ''' Stores the slider value in vel and redraws the field.
    ''' </summary>
    Private Sub presicionvelocidad_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presicionvelocidad.Scroll
        vel = Me.presicionvelocidad.Value
        borrar_campo()
        dibujador()
    End Sub
    ''' <summary>
    ''' Finds which delete button was pressed by comparing sender with each of the ten entries in
    ''' borramic. It then disables that microphone, zeroes its coordinates and unchecks it.
    ''' </summary>
    Private Sub borramic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borramic1.Click, borramic10.Click, borramic2.Click, borramic3.Click, borramic4.Click, borramic5.Click, borramic6.Click, borramic7.Click, borramic8.Click, borramic9.Click
        Dim t As Integer
        Dim i As Integer
        For t = 1 To 10
            If sender.Equals(borramic(t)) Then
                i = t
            End If
        Next
        mic(i).estado = False
        mxx(i).Value = 0
        myy(i).Value = 0
        check_mic(i).Checked = False
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' If any unit has mute 0, every unit is set to 1; only when all are already 1 does the button
    ''' set every unit to 0. A mixed state therefore always resolves to 1.
    ''' </summary>
    Private Sub mute_master_bajos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master_bajos.Click
        Dim i As Integer
        Dim poneroneroff As Boolean
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).mute = 0 Then
                poneroneroff = True
            End If
        Next
        If poneroneroff = True Then

            mute_master_bajos.Image = bodega.muteoff.Image
            For i = 1 To numeromaximodesubbajos
                mutes_bajos(i).Image = bodega.muteoff.Image
                subbajo(i).mute = 1
            Next

        Else

            mute_master_bajos.Image = bodega.muteon.Image
            For i = 1 To numeromaximodesubbajos
                mutes_bajos(i).Image = bodega.muteon.Image
                subbajo(i).mute = 0
            Next

        End If
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' While controles_deshabilitados is set, the master gain box can be written without pushing
    ''' the value into every unit.
    ''' </summary>
    Private Sub gain_master_bajos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master_bajos.ValueChanged
        If controles_deshabilitados Then
            Return
        End If
        Dim i As Integer
        For i = 1 To numeromaximodesubbajos
            subbajo(i).gain_master = Convert.ToDouble(gain_master_bajos.Value)
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' This has no controles_deshabilitados guard, unlike the gain handler above, so any change to
    ''' this box, including one made by code, is pushed to every unit.
    ''' </summary>
    Private Sub delay_master_bajos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master_bajos.ValueChanged
        Dim i As Integer
        For i = 1 To numeromaximodesubbajos
            subbajo(i).delay_master = Convert.ToDouble(delay_master_bajos.Value)
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Unchecks every sub-bass check box, then calls variacion_respuesta_frecuencia once after the
    ''' loop.
    ''' </summary>
    Private Sub subs_destruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subs_destruction.Click
        Dim c As Integer 'paso el estado de las entradas a falso
        For c = 1 To numeromaximodesubbajos
            check_bajos(c).Checked = False
        Next
        variacion_respuesta_frecuencia()
    End Sub

#End Region

End Class
