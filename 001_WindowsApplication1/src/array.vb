' Form for editing a speaker array: it loads each speaker's gain, delay, mute, polarity, rotation
' and position from the shared obvobex.speaker entries into indexed control arrays, and writes
' control changes back. Every edit handler finds the speaker by matching the sender against those
' arrays, updates obvobex.speaker, then calls obvobex.variacion_respuesta_frecuencia to recompute
' the response. Rotation edits rebuild the chain: each speaker's angle is summed onto the previous
' one, and its position is taken from the previous speaker's p4 after that speaker is updated. The
' obvobex.esmiprimeravez flag makes the rotation handlers ignore events until loading has
' finished.
Partial Public Class array
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cajax14 As System.Windows.Forms.TextBox
    Friend WithEvents cajay15 As System.Windows.Forms.TextBox
    Friend WithEvents cajax15 As System.Windows.Forms.TextBox
    Friend WithEvents cajay14 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' These rotation, delay and coordinate controls for speakers 13 to 15 get their slots in the
    ''' index arrays in array_Load, so the shared handlers can reach them by position.
    ''' </summary>
    Friend WithEvents rotacion13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' End stops the whole application at once, not just this form, and no further cleanup code
    ''' runs.
    ''' </summary>
    Public Sub exito()
        End
    End Sub
    Private Sub array_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Master gain, master delay and the array origin are read from speaker 1 only, so speaker
        ' 1 is the array's reference element.
        gain_master.Value = obvobex.speaker(1).gain_master
        delay_master.Value = obvobex.speaker(1).delay_master
     
        ' Controls are indexed from 1 to 16 to match obvobex.speaker. Every loop here runs to
        ' numeromaximodealtavoces, which assumes that value is at most 16.
        fases(1) = fase1
        fases(2) = fase2
        fases(3) = fase3
        fases(4) = fase4
        fases(5) = fase5
        fases(6) = fase6
        fases(7) = fase7
        fases(8) = fase8
        fases(9) = fase9
        fases(10) = fase10
        fases(11) = fase11
        fases(12) = fase12
        fases(13) = fase13
        fases(14) = fase14
        fases(15) = fase15
        fases(16) = fase16

        mutes(1) = mute1
        mutes(2) = mute2
        mutes(3) = mute3
        mutes(4) = mute4
        mutes(5) = mute5
        mutes(6) = mute6
        mutes(7) = mute7
        mutes(8) = mute8
        mutes(9) = mute9
        mutes(10) = mute10
        mutes(11) = mute11
        mutes(12) = mute12
        mutes(13) = mute13
        mutes(14) = mute14
        mutes(15) = mute15
        mutes(16) = mute16

        delay(1) = delay1
        delay(2) = delay2
        delay(3) = delay3
        delay(4) = delay4
        delay(5) = delay5
        delay(6) = delay6
        delay(7) = delay7
        delay(8) = delay8
        delay(9) = delay9
        delay(10) = delay10
        delay(11) = delay11
        delay(12) = delay12
        delay(13) = delay13
        delay(14) = delay14
        delay(15) = delay15
        delay(16) = delay16


        ganancia(1) = gain1
        ganancia(2) = gain2
        ganancia(3) = gain3
        ganancia(4) = gain4
        ganancia(5) = gain5
        ganancia(6) = gain6
        ganancia(7) = gain7
        ganancia(8) = gain8
        ganancia(9) = gain9
        ganancia(10) = gain10
        ganancia(11) = gain11
        ganancia(12) = gain12
        ganancia(13) = gain13
        ganancia(14) = gain14
        ganancia(15) = gain15
        ganancia(16) = gain16

        rotaciones(1) = rotacion1
        rotaciones(2) = rotacion2
        rotaciones(3) = rotacion3
        rotaciones(4) = rotacion4
        rotaciones(5) = rotacion5
        rotaciones(6) = rotacion6
        rotaciones(7) = rotacion7
        rotaciones(8) = rotacion8
        rotaciones(9) = rotacion9
        rotaciones(10) = rotacion10
        rotaciones(11) = rotacion11
        rotaciones(12) = rotacion12
        rotaciones(13) = rotacion13
        rotaciones(14) = rotacion14
        rotaciones(15) = rotacion15
        rotaciones(16) = rotacion16


        coordenadax(1) = cajax1
        coordenadax(2) = cajax2
        coordenadax(3) = cajax3
        coordenadax(4) = cajax4
        coordenadax(5) = cajax5
        coordenadax(6) = cajax6
        coordenadax(7) = cajax7
        coordenadax(8) = cajax8
        coordenadax(9) = cajax9
        coordenadax(10) = cajax10
        coordenadax(11) = cajax11
        coordenadax(12) = cajax12
        coordenadax(13) = cajax13
        coordenadax(14) = cajax14
        coordenadax(15) = cajax15
        coordenadax(16) = cajax16

        coordenaday(1) = cajay1
        coordenaday(2) = cajay2
        coordenaday(3) = cajay3
        coordenaday(4) = cajay4
        coordenaday(5) = cajay5
        coordenaday(6) = cajay6
        coordenaday(7) = cajay7
        coordenaday(8) = cajay8
        coordenaday(9) = cajay9
        coordenaday(10) = cajay10
        coordenaday(11) = cajay11
        coordenaday(12) = cajay12
        coordenaday(13) = cajay13
        coordenaday(14) = cajay14
        coordenaday(15) = cajay15
        coordenaday(16) = cajay16


        xsuperior.Value = obvobex.speaker(1).x
        ysuperior.Value = obvobex.speaker(1).y

        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

            ' A mute value of 0 means the speaker is silenced, so it shows the muteon image; other
            ' values leave the designer's image.
            If obvobex.speaker(i).mute = 0 Then
                mutes(i).Image = bodega.muteon.Image
            End If

            ' Only an exact Math.PI counts as inverted. The polarity handler only ever stores 0 or
            ' Math.PI, so the check holds for values it sets.
            If obvobex.speaker(i).polaridad = Math.PI Then
                fases(i).Image = bodega.faseinv.Image
            End If

            ganancia(i).Value = obvobex.speaker(i).gain
            delay(i).Value = obvobex.speaker(i).delay


        Next

        'y ahora coordenadas altavoces

        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' Boxes for inactive speakers are left untouched here, unlike actualizarcoordenadas,
            ' which blanks them.
            If obvobex.speaker(i).estado Then
                coordenadax(i).Text = obvobex.speaker(i).x
                coordenaday(i).Text = obvobex.speaker(i).y
            End If
        Next

        numerodeclusters.Value = obvobex.arrayelipsis.numerodealtavoces

        For i = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' rotacionmostrable holds each speaker's own angle, before chaining, so the controls
            ' show relative values rather than the summed rotacion.
            rotaciones(i).Value = obvobex.speaker(i).rotacionmostrable
        Next

        rotaciontotal.Value = obvobex.arrayelipsis.rotaciontotal

        ' Clearing the flag last means rotation events raised while the controls were filled above
        ' were ignored, so loading does not rebuild the chain.
        obvobex.esmiprimeravez = False

    End Sub

    Private Sub ActualizarAltavocesArray()

    End Sub

    Private Sub xsuperior_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles xsuperior.ValueChanged

        ' The equality guard skips the move when the box already matches speaker 1, for example
        ' when the value is set during loading. Both boxes are passed, so a change to one axis
        ' keeps the other.
        If Convert.ToDouble(xsuperior.Value) = obvobex.speaker(1).x Then
            Exit Sub
        End If
        Call obvobex.arrayelipsis.moverelarray(Convert.ToDouble(xsuperior.Value), Convert.ToDouble(ysuperior.Value))

        ' This is the arrayelipsis routine, not the form's own actualizarcoordenadas, so the text
        ' boxes here are not refreshed by this call.
        Call obvobex.arrayelipsis.actualizarcoordenadas()

    End Sub

    Private Sub ysuperior_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ysuperior.ValueChanged

        If Convert.ToDouble(ysuperior.Value) = obvobex.speaker(1).y Then
            Exit Sub
        End If

        Call obvobex.arrayelipsis.moverelarray(Convert.ToDouble(xsuperior.Value), Convert.ToDouble(ysuperior.Value))

        Call obvobex.arrayelipsis.actualizarcoordenadas()
    End Sub

    Private Sub actualizararray(ByVal parametro1 As Double, ByVal quedatocambia As Integer)
        If quedatocambia = 1 Then
            'es coordenadas de la primera caja de cordenadas

        End If
    End Sub

    Private Sub numerodeclusters_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numerodeclusters.ValueChanged

        Dim indice2 As Integer
        ' The count is captured before the range check, so the clamp below must also set indice2.
        indice2 = Convert.ToInt32(numerodeclusters.Value)
        ' This compares the count and returns early if nothing changed, which also stops a repeat
        ' run when the value is written back below.
        If numerodeclusters.Value = obvobex.arrayelipsis.numerodealtavoces Then Exit Sub
        If numerodeclusters.Value < 1 Then
            indice2 = 1
            numerodeclusters.Value = 1
        End If

        ' Order matters: speakers 1..n are enabled before calculaarray lays them out from speaker
        ' 1's position, and the rest are disabled only after the layout.
        obvobex.arrayelipsis.numerodealtavoces = indice2

        For indice = 1 To indice2
            obvobex.speaker(indice).estado = True
        Next

        Call obvobex.arrayelipsis.calculaarray(obvobex.speaker(1).x, obvobex.speaker(1).y)
        For indice = indice2 + 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(indice).estado = False
        Next


        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' Every slot is refreshed, including disabled ones, so their derived points stay
            ' consistent with their stored state.
            obvobex.speaker(indice).actualizarp()

        Next

        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If obvobex.speaker(indice).estado Then
                coordenadax(indice).Text = obvobex.speaker(indice).x
                coordenaday(indice).Text = obvobex.speaker(indice).y
            Else
                coordenadax(indice).Text = ""
                coordenaday(indice).Text = ""
            End If
        Next

        obvobex.variacion_respuesta_frecuencia()

        If obvobex.panelinstalacion.Visible Then
            ' Zoom grows with the speaker count and never drops below 1. With 16 speakers, 16 /
            ' 5.3 ≈ 3.02, while 4 speakers give 0.75, which is raised to 1.
            obvobex.zoom_actual_instalacion = (obvobex.arrayelipsis.numerodealtavoces / 5.3)

            If obvobex.zoom_actual_instalacion < 1 Then
                obvobex.zoom_actual_instalacion = 1
            End If

            obvobex.factorzoom_instalacion = obvobex.zoom_actual_instalacion

            ' The horizontal origin moves 20 units per speaker beyond six. With 16 speakers it is
            ' 100 + 10 × 20 = 300; with 4 speakers it is 60, which is raised to 100.
            obvobex.superx_instalacion = 100 + ((obvobex.arrayelipsis.numerodealtavoces - 6) * 20)


            If obvobex.superx_instalacion < 100 Then
                obvobex.superx_instalacion = 100
            End If

            obvobex.actualizaydibuja_instalacion()

            obvobex.actualizarejillas_instalacion()

        End If


    End Sub


    Private Sub cambioderotacion(ByVal sender As Object, ByVal e As System.EventArgs) Handles rotacion9.ValueChanged, rotacion8.ValueChanged, rotacion7.ValueChanged, rotacion6.ValueChanged, rotacion5.ValueChanged, rotacion4.ValueChanged, rotacion3.ValueChanged, rotacion2.ValueChanged, rotacion16.ValueChanged, rotacion15.ValueChanged, rotacion14.ValueChanged, rotacion13.ValueChanged, rotacion12.ValueChanged, rotacion11.ValueChanged, rotacion10.ValueChanged, rotacion1.ValueChanged
        ' The flag blocks the rebuild while array_Load fills the rotation controls one by one.
        If obvobex.esmiprimeravez Then Exit Sub
        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' Each call resets every speaker from all the controls, so the chain is rebuilt from
            ' scratch rather than adjusted from the previous sum.
            obvobex.speaker(indice).rotacion = Convert.ToDouble(rotaciones(indice).Value)
            obvobex.speaker(indice).rotacionmostrable = Convert.ToDouble(rotaciones(indice).Value)
        Next
        ' The cumulative sum starts with the global rotation on speaker 1. With a total of 20 and
        ' per-speaker values 10, 5 and 5, speakers 1 to 3 end at 30, 35 and 40.
        obvobex.speaker(1).rotacion = obvobex.speaker(1).rotacion + Convert.ToDouble(rotaciontotal.Value)
        For indice = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(indice).rotacion = obvobex.speaker(indice).rotacion + obvobex.speaker(indice - 1).rotacion
        Next
        ' Speaker 1 is recomputed first because the loop below reads p4 from each previous
        ' speaker. That speaker must already be updated, so the loop must stay in ascending order.
        obvobex.speaker(1).actualizarp()

        For indice = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' Each speaker is placed at the previous speaker's p4 point, so moving or rotating one
            ' speaker shifts every speaker after it.
            obvobex.speaker(indice).x = obvobex.speaker(indice - 1).p4.x
            obvobex.speaker(indice).y = obvobex.speaker(indice - 1).p4.y
            obvobex.speaker(indice).actualizarp()
        Next
        ' The form's own routine runs after the whole chain is placed, so the boxes show the final
        ' positions.
        actualizarcoordenadas()

        obvobex.variacion_respuesta_frecuencia()

        If obvobex.panelinstalacion.Visible Then
            obvobex.actualizaydibuja_instalacion()
        End If
    End Sub

    Public Sub rotaciontotal_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rotaciontotal.ValueChanged

        If obvobex.esmiprimeravez Then Exit Sub
        ' Convert.ToInt32 rounds a Decimal to the nearest integer, with halves going to the even
        ' neighbour, so a fractional total is stored rounded. The chain below still uses the
        ' unrounded control value.
        obvobex.arrayelipsis.rotaciontotal = Convert.ToInt32(rotaciontotal.Value)
        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(indice).rotacion = Convert.ToDouble(rotaciones(indice).Value)
        Next

        ' The two Decimal control values are added before conversion. Otherwise this mirrors
        ' cambioderotacion, except that rotacionmostrable is left as it was.
        obvobex.speaker(1).rotacion = Convert.ToDouble(rotaciones(1).Value + rotaciontotal.Value)
        For indice = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(indice).rotacion = obvobex.speaker(indice).rotacion + obvobex.speaker(indice - 1).rotacion
        Next
        obvobex.speaker(1).actualizarp()

        For indice = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(indice).x = obvobex.speaker(indice - 1).p4.x
            obvobex.speaker(indice).y = obvobex.speaker(indice - 1).p4.y
            obvobex.speaker(indice).actualizarp()
        Next

        actualizarcoordenadas()

        obvobex.variacion_respuesta_frecuencia()

        If obvobex.panelinstalacion.Visible Then
            obvobex.actualizaydibuja_instalacion()
        End If
    End Sub

    Public Sub cambioderotaciontotal()

        ' This uses the stored arrayelipsis.rotaciontotal instead of the control. The loop assumes
        ' rotacion for speakers 2 onward still holds each speaker's own angle, because only
        ' speaker 1 is reset from the controls here before the sums are added.
        obvobex.speaker(1).rotacion = Convert.ToDouble(rotaciones(1).Value + obvobex.arrayelipsis.rotaciontotal)
        For indice = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(indice).rotacion = obvobex.speaker(indice).rotacion + obvobex.speaker(indice - 1).rotacion
        Next
        obvobex.speaker(1).actualizarp()

        For indice = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(indice).x = obvobex.speaker(indice - 1).p4.x
            obvobex.speaker(indice).y = obvobex.speaker(indice - 1).p4.y
            obvobex.speaker(indice).actualizarp()
        Next

    End Sub

    Public Sub actualizarcoordenadas()
        'actualiza las coordenadas al numero actual de altavoces

    
        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If obvobex.speaker(indice).estado Then
                ' Assigning a Double to Text converts it with the current culture, so the decimal
                ' separator follows the system settings.
                coordenadax(indice).Text = obvobex.speaker(indice).x
                coordenaday(indice).Text = obvobex.speaker(indice).y
            Else
                coordenadax(indice).Text = ""
                coordenaday(indice).Text = ""
            End If
        Next
    End Sub

    Private Sub array_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' Setting the flag back to True makes the rotation handlers ignore events again until the
        ' next load clears it.
        obvobex.esmiprimeravez = True
    End Sub

    Private Sub vScroll_change()
        MsgBox("hola")
    End Sub

    Private Sub cambia_ganancia_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) Handles gain9.ValueChanged, gain8.ValueChanged, gain7.ValueChanged, gain6.ValueChanged, gain5.ValueChanged, gain4.ValueChanged, gain3.ValueChanged, gain2.ValueChanged, gain16.ValueChanged, gain15.ValueChanged, gain14.ValueChanged, gain13.ValueChanged, gain12.ValueChanged, gain11.ValueChanged, gain10.ValueChanged, gain1.ValueChanged

        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' The loop stops at numeromaximodealtavoces, so a control beyond that count changes
            ' nothing, though the response is still recomputed.
            If sender.Equals(ganancia(indice)) Then
                obvobex.speaker(indice).gain = Convert.ToDouble(ganancia(indice).Value)
            End If
        Next


        obvobex.variacion_respuesta_frecuencia()

    End Sub

    Private Sub cambia_delay_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) Handles delay9.ValueChanged, delay8.ValueChanged, delay7.ValueChanged, delay6.ValueChanged, delay5.ValueChanged, delay4.ValueChanged, delay3.ValueChanged, delay2.ValueChanged, delay16.ValueChanged, delay15.ValueChanged, delay14.ValueChanged, delay13.ValueChanged, delay12.ValueChanged, delay11.ValueChanged, delay10.ValueChanged, delay1.ValueChanged

        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' The speaker is matched by reference equality against the delay array, the same way
            ' the gain handler finds its speaker.
            If sender.Equals(delay(indice)) Then

                obvobex.speaker(indice).delay = Convert.ToDouble(delay(indice).Value)
            End If
        Next

        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub mute_array(ByVal sender As Object, ByVal e As System.EventArgs) Handles mute9.Click, mute8.Click, mute7.Click, mute6.Click, mute5.Click, mute4.Click, mute3.Click, mute2.Click, mute16.Click, mute15.Click, mute14.Click, mute13.Click, mute12.Click, mute11.Click, mute10.Click, mute1.Click
        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If sender.Equals(mutes(indice)) Then
                ' This toggles between 1 and 0. Any value other than 1 becomes 1 and shows
                ' muteoff, so an unexpected value ends up unmuted.
                If obvobex.speaker(indice).mute = 1 Then
                    obvobex.speaker(indice).mute = 0
                    mutes(indice).Image = bodega.muteon.Image
                Else
                    obvobex.speaker(indice).mute = 1
                    mutes(indice).Image = bodega.muteoff.Image
                End If
            End If
        Next


        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub cambiodepolaridad_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) Handles fase9.Click, fase8.Click, fase7.Click, fase6.Click, fase5.Click, fase4.Click, fase3.Click, fase2.Click, fase16.Click, fase15.Click, fase14.Click, fase13.Click, fase12.Click, fase11.Click, fase10.Click, fase1.Click
        For indice = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If sender.Equals(fases(indice)) Then
                ' Only 0 switches to Math.PI. Any other stored value, such as a value that is
                ' nearly π, is reset to 0 with the normal-phase image.
                If obvobex.speaker(indice).polaridad = 0 Then
                    obvobex.speaker(indice).polaridad = Math.PI
                    fases(indice).Image = bodega.faseinv.Image
                Else
                    obvobex.speaker(indice).polaridad = 0
                    fases(indice).Image = bodega.faseok.Image
                End If
            End If
        Next


        ' The response is recomputed after every click, even one that matched no speaker within
        ' the active range.
        obvobex.variacion_respuesta_frecuencia()

    End Sub


End Class
