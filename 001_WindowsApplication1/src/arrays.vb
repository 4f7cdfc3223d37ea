Partial Public Class array
    Inherits System.Windows.Forms.Form

    Public mutes() As Button
    Public coordenadax(), coordenaday() As TextBox
    Public rotaciones(), ganancia(), delay() As NumericUpDown, fases() As Button
    Friend WithEvents gain_master As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay_master As System.Windows.Forms.NumericUpDown
    Friend WithEvents mute_master As System.Windows.Forms.Button

    ''' <summary>
    ''' Toggles the shared mute_master flag and applies it to slots 1 to numeromaximodealtavoces:
    ''' when the flag was True it becomes False, every button gets the muteoff image and each
    ''' speaker's mute is set to 1; otherwise the flag becomes True, the muteon image is shown and
    ''' mute is set to 0.
    ''' </summary>
    Private Sub mute_master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master.Click
        Dim x As Integer
        If obvobex.arrayelipsis.mute_master Then
            obvobex.arrayelipsis.mute_master = False
            mute_master.Image = bodega.muteoff.Image
            ' Indexing starts at 1, so mutes and speaker must hold entries up to
            ' numeromaximodealtavoces (16 by default).
            For x = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
                mutes(x).Image = bodega.muteoff.Image
                obvobex.speaker(x).mute = 1
            Next

        Else
            obvobex.arrayelipsis.mute_master = True
            mute_master.Image = bodega.muteon.Image
            For x = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
                mutes(x).Image = bodega.muteon.Image
                obvobex.speaker(x).mute = 0
            Next

        End If
        ' The response is recalculated after every speaker's mute value has been written, so it
        ' sees the new state of all slots at once.
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub gain_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master.ValueChanged
        Dim x As Integer
        ' Every slot from 1 to the maximum is written, whether its speaker is active or not.
        For x = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            obvobex.speaker(x).gain_master = Convert.ToDouble(gain_master.Value)
        Next
        ' As with mute, the recalculation runs once, after the loop has finished.
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub delay_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master.ValueChanged
        Dim x As Integer
        For x = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' Each speaker gets the same delay_master value; any per-speaker delay is held in that
            ' speaker's own fields.
            obvobex.speaker(x).delay_master = Convert.ToDouble(delay_master.Value)
        Next
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        obvobex.auto_ajuste()
    End Sub
End Class


''' <summary>
''' Shared state for the chain of speakers: position, an on/off flag, the master controls and the
''' slot count used by every loop in these classes.
''' </summary>
Public Class arreglo
    Public x As Double
    Public y As Double
    Public estado As Boolean
    Public numerodealtavoces As Integer
    Public rotaciontotal As Integer
    Public numeromaximodealtavoces As Integer
    Public mute_master As Boolean
    Public gain_master As Double
    Public delay_master As Double

    Public Sub New()
        ' Sets the slot count to 16; all loops in these classes run from 1 to this value.
        numeromaximodealtavoces = 16
    End Sub
    ''' <summary>
    ''' Places the chain at (xx, yy) by putting speaker 1 there and attaching each later active
    ''' speaker to the p4 point of the one before it.
    ''' </summary>
    Public Sub calculaarray(ByVal xx As Double, ByVal yy As Double)


        obvobex.arrayelipsis.x = xx
        obvobex.arrayelipsis.y = yy
        obvobex.speaker(1).x = xx
        obvobex.speaker(1).y = yy

        ' Speaker 1's points must be recomputed before the loop, because speaker 2 reads its p4.
        obvobex.speaker(1).actualizarp()

        ' The order is ascending so that speaker x-1 is already updated when speaker x reads its
        ' p4.
        For x As Integer = 2 To obvobex.arrayelipsis.numeromaximodealtavoces
            ' An inactive speaker is skipped and keeps its previous points, so a later active
            ' speaker chains from that slot's existing p4.
            If obvobex.speaker(x).estado Then
                obvobex.speaker(x).x = obvobex.speaker(x - 1).p4.x
                obvobex.speaker(x).y = obvobex.speaker(x - 1).p4.y

                obvobex.speaker(x).actualizarp()

            End If
        Next


    End Sub


    Sub actualizarcoordenadas()

        ' Nothing is written while the form is hidden.
        If Not array.Visible Then Exit Sub
        For x As Integer = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If obvobex.speaker(x).estado Then
                ' Each coordinate is converted to text implicitly, and inactive slots are shown as
                ' empty boxes.
                array.coordenadax(x).Text = obvobex.speaker(x).x
                array.coordenaday(x).Text = obvobex.speaker(x).y
            Else
                array.coordenadax(x).Text = ""
                array.coordenaday(x).Text = ""
            End If
        Next


    End Sub


    ''' <summary>
    ''' Moves the chain and then refreshes the response, the same sequence the master controls
    ''' follow.
    ''' </summary>
    Sub moverelarray(ByVal x As Double, ByVal y As Double)
        calculaarray(x, y)
        obvobex.variacion_respuesta_frecuencia()
    End Sub


    ''' <summary>
    ''' Draws each active speaker's outline onto PictureBox1's current bitmap, plus optional rays.
    ''' </summary>
    Sub dibujaarray()


        ' When the arreglo is off, nothing is drawn.
        If Not Me.estado Then Exit Sub

        ' Row 0 and column 0 are left unused; columns 1 to 6 hold the outline, 7 holds pr and 8
        ' holds p_lejos.
        Dim punto(obvobex.arrayelipsis.numeromaximodealtavoces, 8) As Point
        Dim Display As Graphics
        Dim ColorFondo As Color
        Dim bm As Bitmap
        Dim x As Integer


        For x = 1 To obvobex.arrayelipsis.numeromaximodealtavoces

            ' Every point passes through ordenada for x and absisa for y, then is rounded to whole
            ' pixels.
            punto(x, 1).X = Math.Round(obvobex.ordenada(obvobex.speaker(x).p1.x))
            punto(x, 1).Y = Math.Round(obvobex.absisa(obvobex.speaker(x).p1.y))
            punto(x, 2).X = Math.Round(obvobex.ordenada(obvobex.speaker(x).p2.x))
            punto(x, 2).Y = Math.Round(obvobex.absisa(obvobex.speaker(x).p2.y))
            punto(x, 3).X = Math.Round(obvobex.ordenada(obvobex.speaker(x).p3.x))
            punto(x, 3).Y = Math.Round(obvobex.absisa(obvobex.speaker(x).p3.y))
            punto(x, 4).X = Math.Round(obvobex.ordenada(obvobex.speaker(x).p4.x))
            punto(x, 4).Y = Math.Round(obvobex.absisa(obvobex.speaker(x).p4.y))
            punto(x, 5).X = Math.Round(obvobex.ordenada(obvobex.speaker(x).p5.x))
            punto(x, 5).Y = Math.Round(obvobex.absisa(obvobex.speaker(x).p5.y))
            punto(x, 6).X = Math.Round(obvobex.ordenada(obvobex.speaker(x).p6.x))
            punto(x, 6).Y = Math.Round(obvobex.absisa(obvobex.speaker(x).p6.y))
            punto(x, 7).X = Math.Round(obvobex.ordenada(obvobex.speaker(x).pr.x))
            punto(x, 7).Y = Math.Round(obvobex.absisa(obvobex.speaker(x).pr.y))
            punto(x, 8).X = Math.Round(obvobex.ordenada(obvobex.speaker(x).p_lejos.x))
            punto(x, 8).Y = Math.Round(obvobex.absisa(obvobex.speaker(x).p_lejos.y))

        Next


        ' colocar bitmap (hoja de dibujo) 
        bm = CType(obvobex.PictureBox1.Image, Bitmap)
        ' asignar display
        Display = Graphics.FromImage(bm)
        ColorFondo = Color.White

        For x = 1 To obvobex.arrayelipsis.numeromaximodealtavoces
            If obvobex.speaker(x).estado Then
                Display.DrawLine(obvobex.lapiz_array, punto(x, 1).X, punto(x, 1).Y, punto(x, 2).X, punto(x, 2).Y)
                Display.DrawLine(obvobex.lapiz_array, punto(x, 2).X, punto(x, 2).Y, punto(x, 3).X, punto(x, 3).Y)
                Display.DrawLine(obvobex.lapiz_array, punto(x, 3).X, punto(x, 3).Y, punto(x, 4).X, punto(x, 4).Y)
                Display.DrawLine(obvobex.lapiz_array, punto(x, 4).X, punto(x, 4).Y, punto(x, 5).X, punto(x, 5).Y)
                Display.DrawLine(obvobex.lapiz_array, punto(x, 5).X, punto(x, 5).Y, punto(x, 6).X, punto(x, 6).Y)
                ' The sixth segment joins point 6 back to point 1, which closes the six-sided
                ' outline.
                Display.DrawLine(obvobex.lapiz_array, punto(x, 6).X, punto(x, 6).Y, punto(x, 1).X, punto(x, 1).Y)
            End If

        Next


        If obvobex.dibujar_rayos_array Then
            ' This loop runs to numerodealtavoces rather than the maximum and does not check
            ' estado.
            For x = 1 To obvobex.arrayelipsis.numerodealtavoces
                Display.DrawLine(obvobex.lapiz_array, punto(x, 7).X, punto(x, 7).Y, punto(x, 8).X, punto(x, 8).Y)

            Next
        End If


        Display.DrawImage(bm, 0, 0)
        ' The bitmap is assigned back to the picture box so the new lines are displayed.
        obvobex.PictureBox1.Image = bm
        Display.Dispose()
    End Sub

    ''' <summary>
    ''' Draws speaker 1 in the aerial view as a box with its two diagonals.
    ''' </summary>
    Sub dibujaarray_aereo()

        Dim punto(obvobex.numeromaximodesubbajos, 6) As Point
        Dim Display As Graphics
        Dim ColorFondo As Color

        Dim bm As Bitmap
        Dim x As Integer

        ' Every row gets speaker 1's values, but only row 1 is drawn.
        For x = 1 To obvobex.numeromaximodesubbajos

            punto(x, 1).X = Math.Round(obvobex.ordenada(obvobex.speaker(1).p1.x))
            ' The vertical position is fixed around 150 and scaled by factorzoom; for factorzoom 2
            ' the edges fall at y = 158 and y = 142.
            punto(x, 1).Y = Math.Round(150 + 4 * obvobex.factorzoom)
            punto(x, 2).X = Math.Round(obvobex.ordenada(obvobex.speaker(1).p6.x))
            punto(x, 2).Y = Math.Round(150 + 4 * obvobex.factorzoom)

            punto(x, 3).X = Math.Round(obvobex.ordenada(obvobex.speaker(1).p4.x))
            punto(x, 3).Y = Math.Round(150 - 4 * obvobex.factorzoom)
            punto(x, 4).X = Math.Round(obvobex.ordenada(obvobex.speaker(1).p5.x))
            punto(x, 4).Y = Math.Round(150 - 4 * obvobex.factorzoom)


        Next



        ' colocar bitmap (hoja de dibujo) 
        bm = CType(obvobex.vista_aerea.Image, Bitmap)
        ' asignar display
        Display = Graphics.FromImage(bm)
        ColorFondo = Color.White

        x = 1

        If obvobex.speaker(1).estado Then
            Display.DrawLine(obvobex.lapiz_blanco, punto(x, 1).X, punto(x, 1).Y, punto(x, 2).X, punto(x, 2).Y)
            Display.DrawLine(obvobex.lapiz_blanco, punto(x, 2).X, punto(x, 2).Y, punto(x, 3).X, punto(x, 3).Y)
            Display.DrawLine(obvobex.lapiz_blanco, punto(x, 3).X, punto(x, 3).Y, punto(x, 4).X, punto(x, 4).Y)
            Display.DrawLine(obvobex.lapiz_blanco, punto(x, 4).X, punto(x, 4).Y, punto(x, 1).X, punto(x, 1).Y)
            ' The last two lines join opposite corners, 2 to 4 and 1 to 3, which draws an X inside
            ' the box.
            Display.DrawLine(obvobex.lapiz_blanco, punto(x, 2).X, punto(x, 2).Y, punto(x, 4).X, punto(x, 4).Y)
            Display.DrawLine(obvobex.lapiz_blanco, punto(x, 1).X, punto(x, 1).Y, punto(x, 3).X, punto(x, 3).Y)

        End If



        Display.DrawImage(bm, 0, 0)
        ' As in the main view, the bitmap is drawn on in place and then assigned back so the
        ' picture box shows it.
        obvobex.vista_aerea.Image = bm
        Display.Dispose()


    End Sub


End Class
