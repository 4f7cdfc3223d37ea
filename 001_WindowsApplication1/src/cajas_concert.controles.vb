' Keeps the boxes in obvobex.concert in step with rows of controls. Each row has x and y spin
' boxes, gain and delay spinners, mute, polarity and set buttons, and orientation and model lists,
' and the form also has master mute, gain and delay controls. Each row handler finds which row
' fired by comparing the sender with the control arrays, then writes into the matching concert
' entry. Most handlers then call obvobex.variacion_respuesta_frecuencia to recompute. The shared
' flag obvobex.controles_deshabilitados silences the coordinate handlers while code writes the
' spin boxes. apunta_a_obvobex swaps the arrays and masters over to obvobex's own controls, and
' dibuja_cajas_concert paints the boxes onto obvobex.PictureBox1's bitmap.
Option Strict Off
Option Explicit On
Partial Public Class cajas_concert
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Copies each box's position from obvobex.concert into the spin boxes. Inactive boxes show 0.
	''' Setting Value raises the ValueChanged handlers below, and they write the spin values back
	''' into obvobex.concert unless obvobex.controles_deshabilitados is set.
	''' </summary>
	Public Sub actualizarcoordenadas()
		
		Dim i As Integer
		
		For i = 1 To numeromaximodecajasconcert
			
			If obvobex.concert(i).estado Then
				coordenadax(i).Enabled = True
				coordenaday(i).Enabled = True
				' Assigning Value converts the stored coordinate to the control's type, and the
				' value must fall inside the control's Minimum..Maximum range or the assignment
				' throws.
				coordenadax(i).Value = obvobex.concert(i).x
				coordenaday(i).Value = obvobex.concert(i).y
			Else
				' For an inactive box the zeros are written while the controls are still enabled.
				coordenadax(i).Value = 0
				coordenaday(i).Value = 0
				coordenadax(i).Enabled = False
				coordenaday(i).Enabled = False
			End If
			
		Next
		
	End Sub
	
	''' <summary>
	''' Runs on every close attempt and sets the flag whether or not the close is later cancelled.
	''' </summary>
	Private Sub array_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

		obvobex.esmiprimeravezsubbajo = True
		
	End Sub
	
	''' <summary>
	''' Draws each active box straight onto the bitmap that obvobex.PictureBox1 already holds. Points 1
	''' to 4 are joined as a closed outline, and points 5 and 6 add a second path 5→6→3.
	''' </summary>
	Public Sub dibuja_cajas_concert()
		
		' Rows and columns are used from 1, so row 0 and column 0 stay empty, and a box count
		' above 10 would run past the first dimension.
		Dim puntos_concert(10, 6) As Point
		Dim cuadro As Graphics
		Dim bm As Bitmap
		Dim i As Integer
		Dim cajita As System.Drawing.Font
		
		' Points are converted for every box, active or not; only the drawing loops below filter
		' on estado.
		For i = 1 To numeromaximodecajasconcert
			' obvobex.ordenada maps x and obvobex.absisa maps y into pixels. Rounding gives whole-pixel
			' Point coordinates.
			puntos_concert(i, 1).X = Math.Round(obvobex.ordenada(obvobex.concert(i).p1.x))
			puntos_concert(i, 1).Y = Math.Round(obvobex.absisa(obvobex.concert(i).p1.y))
			puntos_concert(i, 2).X = Math.Round(obvobex.ordenada(obvobex.concert(i).p2.x))
			puntos_concert(i, 2).Y = Math.Round(obvobex.absisa(obvobex.concert(i).p2.y))
			puntos_concert(i, 3).X = Math.Round(obvobex.ordenada(obvobex.concert(i).p3.x))
			puntos_concert(i, 3).Y = Math.Round(obvobex.absisa(obvobex.concert(i).p3.y))
			puntos_concert(i, 4).X = Math.Round(obvobex.ordenada(obvobex.concert(i).p4.x))
			puntos_concert(i, 4).Y = Math.Round(obvobex.absisa(obvobex.concert(i).p4.y))
			puntos_concert(i, 5).X = Math.Round(obvobex.ordenada(obvobex.concert(i).p5.x))
			puntos_concert(i, 5).Y = Math.Round(obvobex.absisa(obvobex.concert(i).p5.y))
			puntos_concert(i, 6).X = Math.Round(obvobex.ordenada(obvobex.concert(i).p6.x))
			puntos_concert(i, 6).Y = Math.Round(obvobex.absisa(obvobex.concert(i).p6.y))
		Next
		
		
		' Drawing goes onto the image object the picture box already holds, so it must be a
		' Bitmap; Nothing makes Graphics.FromImage throw.
		bm = obvobex.PictureBox1.Image
		
		cuadro = Graphics.FromImage(bm)
		
		For i = 1 To numeromaximodecajasconcert
			If obvobex.concert(i).estado Then
				cuadro.DrawLine(obvobex.lapiz_concert, puntos_concert(i, 1).X, puntos_concert(i, 1).Y, puntos_concert(i, 2).X, puntos_concert(i, 2).Y)
				cuadro.DrawLine(obvobex.lapiz_concert, puntos_concert(i, 2).X, puntos_concert(i, 2).Y, puntos_concert(i, 3).X, puntos_concert(i, 3).Y)
				cuadro.DrawLine(obvobex.lapiz_concert, puntos_concert(i, 3).X, puntos_concert(i, 3).Y, puntos_concert(i, 4).X, puntos_concert(i, 4).Y)
				cuadro.DrawLine(obvobex.lapiz_concert, puntos_concert(i, 4).X, puntos_concert(i, 4).Y, puntos_concert(i, 1).X, puntos_concert(i, 1).Y)
				
				cuadro.DrawLine(obvobex.lapiz_concert, puntos_concert(i, 5).X, puntos_concert(i, 5).Y, puntos_concert(i, 6).X, puntos_concert(i, 6).Y)
				cuadro.DrawLine(obvobex.lapiz_concert, puntos_concert(i, 6).X, puntos_concert(i, 6).Y, puntos_concert(i, 3).X, puntos_concert(i, 3).Y)
			End If
		Next
		
		' The label size scales with zoom: factorzoom 2 gives a 10 point font, and factorzoom 1
		' gives 5 points.
		cajita = New System.Drawing.Font("arial", 5 * obvobex.factorzoom)
		

		For i = 1 To numeromaximodecajasconcert
			If obvobex.concert(i).estado Then
				' The box number is drawn at point 1 plus a per-box offset scaled by zoom. For
				' example, with point 1 at (100, 50), lugarnumerox 3 and factorzoom 2, the text
				' starts at x = 106.
				cuadro.DrawString(i, cajita, obvobex.pinta_color_texto, puntos_concert(i, 1).X + obvobex.concert(i).lugarnumerox * obvobex.factorzoom, puntos_concert(i, 1).Y + obvobex.concert(i).lugarnumeroy * obvobex.factorzoom)
			End If
		Next
		
		cuadro.DrawImage(bm, 0, 0)
		' Only the Graphics and Font made here are disposed; the pen and brush are taken from
		' obvobex and left alone.
		cuadro.Dispose()
		cajita.Dispose()
		obvobex.PictureBox1.Image = bm
		
	End Sub
	
	Private Sub cajadelosx_valuechangued(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajay1.ValueChanged, cajay2.ValueChanged, cajay3.ValueChanged, cajay4.ValueChanged, cajay5.ValueChanged, cajay6.ValueChanged, cajay7.ValueChanged, cajay8.ValueChanged, cajay9.ValueChanged, cajay10.ValueChanged
		
		Dim i As Integer
		
		' Skipped while obvobex.controles_deshabilitados is set, as nuevosubbajo does during its own
		' control updates.
		If obvobex.controles_deshabilitados Then
			Exit Sub
		End If
		
		
		' Every box is synced, not only the sender, so an inactive box whose spin box reads 0 gets
		' its stored y set to 0 on any y change.
		For i = 1 To numeromaximodecajasconcert
			If obvobex.concert(i).y <> coordenaday(i).Value Then
				obvobex.concert(i).y = coordenaday(i).Value
			End If

			' actualizarp is called for each box on every change, even where no value moved.
			obvobex.concert(i).actualizarp()
		Next
		
		' The recompute runs once, after all boxes are synced.
		obvobex.variacion_respuesta_frecuencia()
	End Sub

	Private Sub cajadelosx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajax1.ValueChanged, cajax2.ValueChanged, cajax3.ValueChanged, cajax4.ValueChanged, cajax5.ValueChanged, cajax6.ValueChanged, cajax7.ValueChanged, cajax8.ValueChanged, cajax9.ValueChanged, cajax10.ValueChanged
		
		Dim i As Integer
		
		If obvobex.controles_deshabilitados Then
			Exit Sub
		End If

		For i = 1 To numeromaximodecajasconcert
			' Same sync on x: any x change copies each spin box into its box, zeros included for
			' inactive rows.
			If obvobex.concert(i).x <> coordenadax(i).Value Then
				obvobex.concert(i).x = coordenadax(i).Value
			End If
			
			obvobex.concert(i).actualizarp()
		Next
		
		obvobex.variacion_respuesta_frecuencia()
	End Sub
	
	''' <summary>
	''' Places box cual at obvobex.xahora/yahora, then mirrors it into obvobex's position fields and check
	''' box. The flag stays raised across these writes so the coordinate handlers above do not run
	''' in the middle.
	''' </summary>
	Sub nuevosubbajo(ByVal cual As Integer)
		
		obvobex.controles_deshabilitados = True
		
		obvobex.concert(cual).x = obvobex.xahora
		obvobex.concert(cual).y = obvobex.yahora
		obvobex.concert(cual).actualizarp()
		obvobex.concert(cual).estado = True
		obvobex.variacion_respuesta_frecuencia()
		' The spin boxes are filled from the text of xinmediato and yinmediato, not from xahora
		' and yahora, so the controls match the stored position only when those agree; Val turns
		' unparsable text into 0.
		obvobex.baflex(cual).Value = Val(obvobex.xinmediato.Text)
		obvobex.bafley(cual).Value = Val(obvobex.yinmediato.Text)
		obvobex.check_bafle(cual).Checked = True

		' No Try/Finally wraps these steps, so an exception before this line leaves the flag
		' raised and the coordinate handlers keep skipping until it is cleared.
		obvobex.controles_deshabilitados = False
		
	End Sub
	
	''' <summary>
	''' Unlike the one-argument form, this does not raise obvobex.controles_deshabilitados, so handlers
	''' guarded by it still run during these writes.
	''' </summary>
	Sub nuevosubbajo(ByVal cual As Integer, ByVal x As Double, ByVal y As Double)
		obvobex.concert(cual).estado = True
		obvobex.concert(cual).x = x
		obvobex.concert(cual).y = y
		obvobex.concert(cual).actualizarp()
		' x and y are stored before baflex and bafley change, so the coordinate handlers fired by
		' these writes find this box's values already equal, unless the control rounds them.
		obvobex.baflex(cual).Value = Val(obvobex.concert(cual).x)
		obvobex.bafley(cual).Value = Val(obvobex.concert(cual).y)
		obvobex.check_bafle(cual).Checked = True
		' The recompute can run several times per call: once in each coordinate handler fired
		' above, and once here.
		obvobex.variacion_respuesta_frecuencia()
	End Sub
	
	
	''' <summary>
	''' Draws a zero-width white line from (10, 10) to (100, 100) on obvobex.PictureBox1's bitmap
	''' and hands the bitmap back to the picture box.
	''' </summary>
	Sub madness()
		
		Dim cuadroaaux As Graphics
		Dim bm As Bitmap
		Dim colors As Color
		
		bm = obvobex.PictureBox1.Image
		cuadroaaux = Graphics.FromImage(bm)
		colors = Color.White
		
		Dim lapiz_falso As Pen
		
		
		lapiz_falso = New Pen(colors, 0)
		
		cuadroaaux.DrawLine(lapiz_falso, 10, 10, 100, 100)
		
		cuadroaaux.DrawImage(bm, 0, 0)
		cuadroaaux.Dispose()
		lapiz_falso.Dispose()

		obvobex.PictureBox1.Image = bm
	End Sub
	
	
	Private Sub mute10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute1.Click, mute2.Click, mute3.Click, mute4.Click, mute5.Click, mute6.Click, mute7.Click, mute8.Click, mute9.Click, mute10.Click
		
		Dim i As Integer
		
		' The row is found by identity against mutes. A mute of 1 turns into 0 with the muteon
		' image, and any other value becomes 1 with muteoff.
		For i = 1 To 10
			If sender.Equals(mutes(i)) Then
				If obvobex.concert(i).mute = 1 Then
					obvobex.concert(i).mute = 0
					mutes(i).Image = bodega.muteon.Image
				Else
					obvobex.concert(i).mute = 1
					mutes(i).Image = bodega.muteoff.Image
				End If
			End If
		Next
		
		obvobex.variacion_respuesta_frecuencia()
		
	End Sub
	
	Private Sub cambiodefase(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fase10.Click, fase9.Click, fase8.Click, fase7.Click, fase6.Click, fase5.Click, fase4.Click, fase3.Click, fase2.Click, fase1.Click
		
		Dim i As Integer
		
		For i = 1 To 10
			If sender.Equals(fases(i)) Then
				' A polaridad of 0 becomes π and shows faseinv; any other value returns to 0 with
				' faseok.
				If obvobex.concert(i).polaridad = 0 Then
					obvobex.concert(i).polaridad = Math.PI
					fases(i).Image = bodega.faseinv.Image
				Else
					obvobex.concert(i).polaridad = 0
					fases(i).Image = bodega.faseok.Image
				End If
			End If
		Next
		
		obvobex.variacion_respuesta_frecuencia()
	End Sub
	
	Private Sub set9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set1.Click, set2.Click, set3.Click, set4.Click, set5.Click, set6.Click, set7.Click, set8.Click, set9.Click, set10.Click
		
		Dim i As Integer
		Dim cualdato As Integer
		
		' If the sender matches none of the sets, cualdato stays 0 and index 0 is passed to
		' nuevosubbajo.
		For i = 1 To 10
			If sender.Equals(sets(i)) Then
				cualdato = i
			End If
		Next
		' The position comes from obvobex.xmemoria and obvobex.ymemoria through Val, so unparsable text
		' places the box at 0.
		nuevosubbajo(cualdato, Val(obvobex.xmemoria.Text), Val(obvobex.ymemoria.Text))
    End Sub

	Private Sub borra10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borra1.Click, borra2.Click, borra3.Click, borra4.Click, borra5.Click, borra6.Click, borra7.Click, borra8.Click, borra9.Click, borra10.Click
		
		Dim i As Integer
		
		For i = 1 To 10
            If sender.Equals(borra(i)) Then
                ' estado is cleared first. The zero writes that follow fire the coordinate
                ' handlers, which copy 0 into the stored x and y of every box whose spin box reads
                ' 0.
                obvobex.concert(i).estado = False
				coordenadax(i).Value = 0
				coordenaday(i).Value = 0
				coordenadax(i).Enabled = False
				coordenaday(i).Enabled = False
            End If
		Next

        obvobex.variacion_respuesta_frecuencia()
    End Sub
	

	Private Sub delay9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay1.ValueChanged, delay2.ValueChanged, delay3.ValueChanged, delay4.ValueChanged, delay5.ValueChanged, delay6.ValueChanged, delay7.ValueChanged, delay8.ValueChanged, delay9.ValueChanged, delay10.ValueChanged
		
		Dim i As Integer
		
		' Only the row whose control fired is copied; the other boxes keep their delay.
		For i = 1 To 10
			If sender.Equals(delay(i)) Then
				obvobex.concert(i).delay = delay(i).Value
			End If
		Next

        obvobex.variacion_respuesta_frecuencia()
    End Sub
	
	Private Sub gain1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain1.ValueChanged, gain2.ValueChanged, gain3.ValueChanged, gain4.ValueChanged, gain5.ValueChanged, gain6.ValueChanged, gain7.ValueChanged, gain8.ValueChanged, gain9.ValueChanged, gain10.ValueChanged
		
		Dim i As Integer
		
		' Only the sender's row changes gain; the other boxes are untouched.
		For i = 1 To 10
			If sender.Equals(gains(i)) Then
				obvobex.concert(i).gain = gains(i).Value
			End If
		Next

        obvobex.variacion_respuesta_frecuencia()
    End Sub

	Private Sub subs_destruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subs_destruction.Click
		Dim i AS Integer
		
		' All ten rows are cleared with a fixed count, and each zero write fires the coordinate
		' handlers as in borra10_Click.
		For i = 1 To 10
			obvobex.concert(i).estado = False
			coordenadax(i).Value = 0
			coordenaday(i).Value = 0
			coordenadax(i).Enabled = False
			coordenaday(i).Enabled = False
		next
		
		obvobex.variacion_respuesta_frecuencia()

	End Sub

	Private Sub mute_master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master.Click
		Dim i As Integer
		Dim mute_a As Boolean

		' mute_a is set if any box is unmuted. For example, with boxes 1 to 9 at 1 and box 10 at
		' 0, everything is muted; only when no box reads 0 does the click unmute all ten.
		For i = 1 To 10
			If obvobex.concert(i).mute = 0 Then
				mute_a = True
			End If
		Next
		
		If mute_a Then
			mute_master.Image = bodega.muteoff.Image
			
			For i = 1 To 10
				mutes(i).Image = bodega.muteoff.Image
				obvobex.concert(i).mute = 1
			Next
			
		Else
			mute_master.Image = bodega.muteon.Image
			
			For i = 1 To 10
				mutes(i).Image = bodega.muteon.Image
				obvobex.concert(i).mute = 0
			Next
			
		End If
		
		obvobex.variacion_respuesta_frecuencia()
	End Sub

	Private Sub gain_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master.ValueChanged
		
		Dim i As Integer
		
		' The same master value goes into each of the ten boxes; their own gain values stay as
		' they are.
		For i = 1 To 10
			obvobex.concert(i).gain_master = gain_master.Value
		Next
		
		obvobex.variacion_respuesta_frecuencia()
	End Sub

	Private Sub delay_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master.ValueChanged
		
		Dim i As Integer
		
		For i = 1 To 10
			obvobex.concert(i).delay_master = delay_master.Value
		Next
		
		obvobex.variacion_respuesta_frecuencia()
	End Sub
	
	Private Sub cambio_de_orientacion(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles orientacion1.SelectedIndexChanged, orientacion2.SelectedIndexChanged, orientacion3.SelectedIndexChanged, orientacion4.SelectedIndexChanged, orientacion5.SelectedIndexChanged, orientacion6.SelectedIndexChanged, orientacion7.SelectedIndexChanged, orientacion8.SelectedIndexChanged, orientacion9.SelectedIndexChanged, orientacion10.SelectedIndexChanged
		

		Dim i As Integer
		Dim cuela As Integer

		For i = 1 To obvobex.numeromaximodecajasconcert
			If sender.Equals(orientacion(i)) Then
				' Any text other than "Vertical", including empty text, gives orientation 2.
				If orientacion(i).Text = "Vertical" Then
					cuela = 1
				Else
					cuela = 2
				End If
				' No recompute is called here; only the box's points are refreshed.
				obvobex.concert(i).orientacion = cuela
				obvobex.concert(i).actualizarp()
			End If
		Next
		
		
	End Sub
	
	Private Sub cambio_de_modelo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eligemodelo1.SelectedValueChanged, eligemodelo2.SelectedValueChanged, eligemodelo3.SelectedValueChanged, eligemodelo4.SelectedValueChanged, eligemodelo5.SelectedValueChanged, eligemodelo6.SelectedValueChanged, eligemodelo7.SelectedValueChanged, eligemodelo8.SelectedValueChanged, eligemodelo9.SelectedValueChanged, eligemodelo10.SelectedValueChanged
		
		Dim i As Integer
		Dim cuela As Integer
		
		For i = 1 To obvobex.numeromaximodecajasconcert
			If sender.Equals(eligemodelo(i)) Then
				' Text matching none of the three literals leaves cuela at 0, so tipo becomes 0.
				If eligemodelo(i).Text = "90x50" Then
					cuela = 1
				End If
				If eligemodelo(i).Text = "60x40" Then
					cuela = 2
				End If
				If eligemodelo(i).Text = "40x30" Then
					cuela = 3
				End If
                obvobex.concert(i).tipo = cuela

                obvobex.concert(i).actualizarp()
			End If
		Next

        
	End Sub
	
	
	''' <summary>
	''' This handler has no body; model changes are handled by cambio_de_modelo through
	''' SelectedValueChanged.
	''' </summary>
	Private Sub eligemodelo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eligemodelo1.SelectedIndexChanged
		
        

	End Sub


	''' <summary>
	''' Points the twins above at obvobex's Bafles tab: its rows take the place of this form's own
	''' controls in the arrays, and these handlers answer their events and those of its masters.
	''' </summary>
	Sub apunta_a_obvobex()
		Dim i As Integer
		Dim ventana As Control = obvobex
		For i = 1 To numeromaximodecajasconcert
			' Find searches nested containers; if no control has the name, indexing with (0)
			' throws.
			coordenadax(i) = ventana.Controls.Find("baflex" & i, True)(0)
			coordenaday(i) = ventana.Controls.Find("bafley" & i, True)(0)
			rotaciones(i) = ventana.Controls.Find("rotacion_bafle" & i, True)(0)
			gains(i) = ventana.Controls.Find("gain_bafle" & i, True)(0)
			delay(i) = ventana.Controls.Find("delay_bafle" & i, True)(0)
			mutes(i) = ventana.Controls.Find("mute_bafle" & i, True)(0)
			fases(i) = ventana.Controls.Find("polaridad_bafle" & i, True)(0)
			sets(i) = ventana.Controls.Find("set_bafle" & i, True)(0)
			' Array elements cannot use Handles, so the bindings are added here. This form's own
			' controls keep their Handles bindings, but their clicks then match no array entry, so
			' those handlers only recompute.
			AddHandler coordenadax(i).ValueChanged, AddressOf cajadelosx_ValueChanged
			AddHandler coordenaday(i).ValueChanged, AddressOf cajadelosx_valuechangued
			AddHandler rotaciones(i).ValueChanged, AddressOf cambioderotacion
			AddHandler gains(i).ValueChanged, AddressOf gain1_ValueChanged
			AddHandler delay(i).ValueChanged, AddressOf delay9_ValueChanged
			AddHandler mutes(i).Click, AddressOf mute10_Click
			AddHandler fases(i).Click, AddressOf cambiodefase
			AddHandler sets(i).Click, AddressOf set9_Click
		Next
		' Assigning a WithEvents field moves its Handles bindings from this form's control to
		' obvobex's one, so the master handlers now answer obvobex's controls.
		mute_master = obvobex.mute_master_bafles
		gain_master = obvobex.gain_master_bafles
		delay_master = obvobex.delay_master_bafles
	End Sub

End Class
