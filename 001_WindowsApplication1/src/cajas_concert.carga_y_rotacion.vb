' A form for up to ten concert boxes: on load, it copies each saved box from obvobex.concert into
' numbered controls and gathers those controls into index arrays. When any rotation control
' changes, it writes every rotation back, repositions every box and recalculates the response
' once. The two methods share the obvobex.controles_deshabilitados flag. The load method clears
' that flag only after all control values are set.
Partial Public Class cajas_concert
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the saved cabinet state into the form's controls. Setting a control's Value here
    ''' raises ValueChanged, so cambioderotacion relies on obvobex.controles_deshabilitados to ignore
    ''' those events until loading is done.
    ''' </summary>
    Private Sub array_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        gain_master.Value = obvobex.concert(1).gain_master
        delay_master.Value = obvobex.concert(1).delay_master
        Dim contador As Integer

        ' Only slots 1 to 10 are filled in each array below. The loops later in this method, and
        ' in cambioderotacion, index up to the box count, so they depend on that count being at
        ' most 10.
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

        eligemodelo(1) = eligemodelo1
        eligemodelo(2) = eligemodelo2
        eligemodelo(3) = eligemodelo3
        eligemodelo(4) = eligemodelo4
        eligemodelo(5) = eligemodelo5
        eligemodelo(6) = eligemodelo6
        eligemodelo(7) = eligemodelo7
        eligemodelo(8) = eligemodelo8
        eligemodelo(9) = eligemodelo9
        eligemodelo(10) = eligemodelo10

        orientacion(1) = orientacion1
        orientacion(2) = orientacion2
        orientacion(3) = orientacion3
        orientacion(4) = orientacion4
        orientacion(5) = orientacion5
        orientacion(6) = orientacion6
        orientacion(7) = orientacion7
        orientacion(8) = orientacion8
        orientacion(9) = orientacion9
        orientacion(10) = orientacion10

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

        gains(1) = gain1
        gains(2) = gain2
        gains(3) = gain3
        gains(4) = gain4
        gains(5) = gain5
        gains(6) = gain6
        gains(7) = gain7
        gains(8) = gain8
        gains(9) = gain9
        gains(10) = gain10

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
        ' Coordinates are copied and their controls enabled only for boxes whose estado is True.
        ' For any other box, the x and y controls keep whatever value and enabled state they
        ' already had.
        For contador = 1 To numeromaximodecajasconcert
            If obvobex.concert(contador).estado = True Then
                coordenadax(contador).Value = obvobex.concert(contador).x
                coordenaday(contador).Value = obvobex.concert(contador).y

                coordenadax(contador).Enabled = True
                coordenaday(contador).Enabled = True

            End If
        Next contador


        ' Rotation, gain and delay are copied for every box, whatever its estado. Each assignment
        ' can raise ValueChanged, and cambioderotacion ignores it while the flag is still set.
        For contador = 1 To numeromaximodecajasconcert
            rotaciones(contador).Value = obvobex.concert(contador).rotacion
            gains(contador).Value = obvobex.concert(contador).gain
            delay(contador).Value = obvobex.concert(contador).delay
        Next contador


        For contador = 1 To numeromaximodecajasconcert
            ' Only a stored mute of exactly 0 swaps the button image to bodega.muteon. Any other
            ' value leaves the default image in place.
            If obvobex.concert(contador).mute = 0 Then
                mutes(contador).Image = bodega.muteon.Image
            End If
        Next contador

        ' see if you wanted polarity invert, then change the graphic.
        For contador = 1 To obvobex.numeromaximodecajasconcert
            ' This is an exact floating-point comparison with Math.PI. A stored polarity of 3.14
            ' would not match, so the normal phase image would stay.
            If obvobex.concert(contador).polaridad = Math.PI Then
                fases(contador).Image = bodega.faseinv.Image

            End If
        Next contador


        For contador = 1 To obvobex.numeromaximodecajasconcert

            ' Only the value 2 changes the text, here to "Horizontal". Any other orientation keeps
            ' the control's existing text.
            If obvobex.concert(contador).orientacion = 2 Then
                orientacion(contador).Text = "Horizontal"

            End If

            ' For example, tipo 3 shows "40x30". A tipo other than 2 or 3 leaves the model
            ' selector's text unchanged.
            If obvobex.concert(contador).tipo = 2 Then
                eligemodelo(contador).Text = "60x40"
            ElseIf obvobex.concert(contador).tipo = 3 Then
                eligemodelo(contador).Text = "40x30"
            End If


        Next contador
        ' This must stay the last step. Clearing the flag earlier would let the rotation
        ' assignments above trigger cambioderotacion partway through loading.
        obvobex.controles_deshabilitados = False

    End Sub

    Private Sub cambioderotacion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotacion10.ValueChanged, rotacion9.ValueChanged, rotacion8.ValueChanged, rotacion7.ValueChanged, rotacion6.ValueChanged, rotacion5.ValueChanged, rotacion4.ValueChanged, rotacion3.ValueChanged, rotacion2.ValueChanged, rotacion1.ValueChanged
        ' Without this guard, every rotation value set during loading would repeat the full
        ' reposition and recalculation.
        If obvobex.controles_deshabilitados = True Then
            Exit Sub
        End If
        Dim contador As Integer
        ' All rotations are copied, not just the sender's. One handler therefore serves all ten
        ' controls without having to find which one fired.
        For contador = 1 To numeromaximodecajasconcert

            obvobex.concert(contador).rotacion = rotaciones(contador).Value
        Next contador

        ' these place the speakers in the real world after moving, rotating, changing sets, etc.
        For contador = 1 To numeromaximodecajasconcert
            ' Every box is repositioned, even those whose rotation did not change.
            obvobex.concert(contador).actualizarp()

        Next

        ' This runs once, after all boxes are placed, so the response is computed from the
        ' complete new layout.
        obvobex.variacion_respuesta_frecuencia()

    End Sub

End Class
