' Renders a top-down sound-level map of the loudspeakers and subwoofers into the bitmap held by
' vista_aerea, one block of vel by vel pixels at a time. Each block's pixel position is mapped to
' a world coordinate. For each frequency in the chosen band, every active source gets a distance,
' a directivity and crossover reduction, an amplitude and a phase, and all are summed as phasors.
' The magnitudes are averaged over the band's frequencies, turned into a level in tenths of a
' decibel and mapped to a colour. The per-source fields such as distancia, angulo, amplitud and
' angulodefase are overwritten at every point, so afterwards they hold the values of the last
' point computed. Once the map is painted, the grid, subwoofer and array overlays are redrawn on
' top.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class obvobex
	Inherits System.Windows.Forms.Form
	
	
	Private Sub generadorfantastico_aereo()
		
		Dim angulohorizontal, angulovertical As Integer
		
		Dim y, z As Integer
		
		Dim amplitudtotal As Double
		
		Dim frec_min, frecuencia As Double
		
		Dim frec_max, frec_base As Integer
		
		Dim bandadesubbajos As Integer
		
		Dim bande, siguientebande As Integer
		
		Dim superior, inferior As Double
		
		Dim coordenada As New punto3d
		
		Dim grafico As Graphics
		
		Dim imagen As Bitmap
		
		Dim peine As Pen
		
		Dim amplitudaereo As Double
		
		Dim color_linea_aerea As Color
		
		Dim angularray_aereo() As Double
		
		Dim amplitud() As Double
		
		Dim angulodefase(), angulodefasex(), angulodefasey() As Double
		
		Dim distanciax, distanciay As Double
		
		Dim indice_espectro As Integer
		
		Dim indice_reductor As Integer
		
		Dim suma_amplitud_total As Single
		
		' The bar's Maximum is the image height, its Step is vel, and each row of blocks calls
		' PerformStep once, so the bar fills as the rows finish.
		ProgressBar2.Visible = True
		ProgressBar2.Minimum = 1
		ProgressBar2.Maximum = vista_aerea.Height
		ProgressBar2.Value = 1
		ProgressBar2.Step = 1 * vel
		
		Dim ancho_de_banda(20) As Double
		
		Dim minimodistancia As Double = 0.00000000001
		
		Dim i As Integer
		
		For i = 1 To 20
			ancho_de_banda(i) = 1
		Next 
		
		
		' Drawing goes straight into the bitmap already shown by vista_aerea. Graphics.FromImage
		' throws if the control has no image yet.
		imagen = vista_aerea.Image
		grafico = Graphics.FromImage(imagen)
		
		
		color_linea_aerea = Color.White
		
		peine = New Pen(color_linea_aerea, 1)
		
		
		ReDim angularray_aereo(20)
		
		ReDim amplitud(20)
		
		z = 1
		y = 1
		amplitudtotal = 0
		Dim amplitudtotal2 As Double = 0
		
		Dim cerca_de_una_fuente As Boolean = False
		
		angulohorizontal = 0
		
		frec_min = Val(cajafrecuencia.Text)
		
		ReDim angulodefase(20)
		ReDim angulodefasex(20)
		ReDim angulodefasey(20)
		
		' bandadesubbajos (k) is how many semitone steps are taken each side of the centre
		' frequency, and the spectrum loop reads entries 0 to 2k. For example, k=1 gives ±1
		' semitone, a 2-semitone span, or 1/6 octave, and k=6 gives ±6 semitones, one octave.
		' Unrecognised text gives k=0, so only the centre frequency is used.
		If anchobanda.Text = "1/6 Octava" Then
			bandadesubbajos = 1
		ElseIf anchobanda.Text = "1/3 Octava" Then 
			
			bandadesubbajos = 2
			
		ElseIf anchobanda.Text = "1/2 Octava" Then 
			
			bandadesubbajos = 3
			
		ElseIf anchobanda.Text = "1 Octava" Then 
			
			bandadesubbajos = 6
			
		ElseIf anchobanda.Text = "2 Octavas" Then 
			
			bandadesubbajos = 12
			
		ElseIf anchobanda.Text = "Banda Ancha" Then 
			
			bandadesubbajos = 12
			
		Else 
			
			bandadesubbajos = 0
			
		End If
		
		frec_min = Val(cajafrecuencia.Text)
		
		
		
		Dim frec_min_entero As Integer
		frec_min_entero = Math.Round(frec_min)
		
		Dim frecuencias(24) As Single
		
		' The factor is about the twelfth root of two, so twelve steps double the frequency.
		' Entries alternate above and below the centre, so the first 2k+1 entries always form a
		' symmetric set. For example, at 1000 Hz with k=1 the entries are 1000, about 1059.5 and
		' about 943.9.
		Dim factor As Single = 1.0594631
		
		
		
		frecuencias(0) = frec_min
		frecuencias(1) = frec_min * factor
		frecuencias(2) = frec_min / factor
		
		frecuencias(3) = frec_min * (factor ^ 2)
		frecuencias(4) = frec_min / (factor ^ 2)
		
		frecuencias(5) = frec_min * (factor ^ 3)
		frecuencias(6) = frec_min / (factor ^ 3)
		
		frecuencias(7) = frec_min * (factor ^ 4)
		frecuencias(8) = frec_min / (factor ^ 4)
		
		frecuencias(9) = frec_min * (factor ^ 5)
		frecuencias(10) = frec_min / (factor ^ 5)
		
		frecuencias(11) = frec_min * (factor ^ 6)
		frecuencias(12) = frec_min / (factor ^ 6)
		
		frecuencias(13) = frec_min * (factor ^ 7)
		frecuencias(14) = frec_min / (factor ^ 7)
		
		frecuencias(15) = frec_min * (factor ^ 8)
		frecuencias(16) = frec_min / (factor ^ 8)
		
		frecuencias(17) = frec_min * (factor ^ 9)
		frecuencias(18) = frec_min / (factor ^ 9)
		
		frecuencias(19) = frec_min * (factor ^ 10)
		frecuencias(20) = frec_min / (factor ^ 10)
		
		frecuencias(21) = frec_min * (factor ^ 11)
		frecuencias(22) = frec_min / (factor ^ 11)
		
		frecuencias(23) = frec_min * (factor ^ 12)
		frecuencias(24) = frec_min / (factor ^ 12)
		
		
		
		' "Banda Ancha" uses this fixed list instead, one entry per band from 40 to 12500 Hz, and
		' k = 12 reads all 25 entries.
		If anchobanda.Text = "Banda Ancha" Then
			
			frecuencias(0) = 40
			frecuencias(1) = 80
			frecuencias(2) = 100
			frecuencias(3) = 125
			frecuencias(4) = 160
			frecuencias(5) = 200
			frecuencias(6) = 250
			frecuencias(7) = 315
			frecuencias(8) = 400
			frecuencias(9) = 630
			frecuencias(10) = 800
			frecuencias(11) = 1000
			frecuencias(12) = 1250
			
			frecuencias(13) = 1600
			frecuencias(14) = 2000
			
			frecuencias(15) = 2500
			frecuencias(16) = 3150
			frecuencias(17) = 4000
			frecuencias(18) = 5000
			frecuencias(19) = 500
			frecuencias(20) = 63
			
			frecuencias(21) = 6300
			frecuencias(22) = 8000
			frecuencias(23) = 10000
			frecuencias(24) = 12500
			
		End If
		
		
		Dim amplitudes_banda(20) As Single
		
		suma_amplitud_total = 0
		
		
		' Each computed point stands for a vel-by-vel block that is painted further down. The
		' accumulators and the near-source flag are reset after that block is drawn.
		For angulovertical = 0 To vista_aerea.Height Step vel
			
			ProgressBar2.PerformStep()
			
			For angulohorizontal = 0 To vista_aerea.Width Step vel
				
				' Runs one pass per band frequency. The coordinate is recomputed on each pass,
				' although it depends only on the pixel.
				For indice_espectro = 0 To bandadesubbajos * 2
					
					
					frec_min = frecuencias(indice_espectro)
					
					' At factorzoom 1 there are 10 pixels per world unit, and the result is offset
					' by xizquierdo and zabajo_aereo. The vertical axis is flipped so that z grows
					' upward. For example, pixel 250 at zoom 2 with xizquierdo -5 gives x = 25/2 -
					' 5 = 7.5.
					coordenada.x = angulohorizontal / 10
					coordenada.z = (vista_aerea.Height - angulovertical) / 10
					
					coordenada.x = coordenada.x / factorzoom + xizquierdo
					coordenada.z = coordenada.z / factorzoom + zabajo_aereo
					coordenada.y = altura.Value
					
					
					
					
					' Finds the band bracket that holds the frequency, excluding its lower edge
					' and including its upper one. indice_reductor (1 to 30) selects the table
					' column, and the next column is indice_reductor+1. For example, 1100 Hz falls
					' in 1000–1250 and gives column 18. A frequency outside 20–20000 Hz matches no
					' branch, so the previous pass's values stay in effect, or zero on the first
					' pass.
					If frec_min >= 20L And frec_min <= 25L Then
						frec_max = 25
						frec_base = 20
						indice_reductor = 1
						
					ElseIf frec_min > 25L And frec_min <= 31L Then 
						frec_max = 31
						frec_base = 25
						indice_reductor = 2
						
					ElseIf frec_min > 31L And frec_min <= 40L Then 
						frec_max = 40
						frec_base = 31
						indice_reductor = 3
						
					ElseIf frec_min > 40L And frec_min <= 50L Then 
						frec_max = 50
						frec_base = 40
						indice_reductor = 4
						
					ElseIf frec_min > 50L And frec_min <= 63L Then 
						frec_max = 63
						frec_base = 50
						indice_reductor = 5
						
					ElseIf frec_min > 63L And frec_min <= 80L Then 
						frec_max = 80
						frec_base = 63
						indice_reductor = 6
						
					ElseIf frec_min > 80L And frec_min <= 100L Then 
						frec_max = 100
						frec_base = 80
						indice_reductor = 7
						
					ElseIf frec_min > 100L And frec_min <= 125L Then 
						frec_max = 125
						frec_base = 100
						indice_reductor = 8
						
					ElseIf frec_min > 125L And frec_min <= 160L Then 
						frec_max = 160
						frec_base = 125
						indice_reductor = 9
						
					ElseIf frec_min > 160L And frec_min <= 200L Then 
						frec_max = 200
						frec_base = 160
						indice_reductor = 10
						
					ElseIf frec_min > 200L And frec_min <= 250L Then 
						frec_max = 250
						frec_base = 200
						indice_reductor = 11
						
					ElseIf frec_min > 250L And frec_min <= 315L Then 
						frec_max = 315
						frec_base = 250
						indice_reductor = 12
						
					ElseIf frec_min > 315L And frec_min <= 400L Then 
						frec_max = 400
						frec_base = 315
						indice_reductor = 13
						
					ElseIf frec_min > 400L And frec_min <= 500L Then 
						frec_max = 500
						frec_base = 400
						indice_reductor = 14
						
					ElseIf frec_min > 500L And frec_min <= 630L Then 
						frec_max = 630
						frec_base = 500
						indice_reductor = 15
						
					ElseIf frec_min > 630L And frec_min <= 800L Then 
						frec_max = 800
						frec_base = 630
						indice_reductor = 16
					ElseIf frec_min > 800L And frec_min <= 1000L Then 
						frec_max = 1000
						frec_base = 800
						indice_reductor = 17
						
					ElseIf frec_min > 1000L And frec_min <= 1250L Then 
						frec_max = 1250
						frec_base = 1000
						indice_reductor = 18
						
					ElseIf frec_min > 1250L And frec_min <= 1600L Then 
						frec_max = 1600
						frec_base = 1250
						indice_reductor = 19
						
					ElseIf frec_min > 1600L And frec_min <= 2000L Then 
						frec_max = 2000
						frec_base = 1600
						indice_reductor = 20
						
					ElseIf frec_min > 2000L And frec_min <= 2500L Then 
						frec_max = 2500
						frec_base = 2000
						indice_reductor = 21
						
					ElseIf frec_min > 2500L And frec_min <= 3150L Then 
						frec_max = 3150
						frec_base = 2500
						indice_reductor = 22
						
					ElseIf frec_min > 3150L And frec_min <= 4000L Then 
						frec_max = 4000
						frec_base = 3150
						indice_reductor = 23
						
					ElseIf frec_min > 4000L And frec_min <= 5000L Then 
						frec_max = 5000
						frec_base = 4000
						indice_reductor = 24
						
					ElseIf frec_min > 5000L And frec_min <= 6300L Then 
						frec_max = 6300
						frec_base = 5000
						indice_reductor = 25
						
					ElseIf frec_min > 6300L And frec_min <= 8000L Then 
						frec_max = 8000
						frec_base = 6300
						indice_reductor = 26
						
					ElseIf frec_min > 8000L And frec_min <= 10000L Then 
						frec_max = 10000
						frec_base = 8000
						indice_reductor = 27
						
					ElseIf frec_min > 10000L And frec_min <= 12500L Then 
						frec_max = 12500
						frec_base = 10000
						indice_reductor = 28
						
					ElseIf frec_min > 12500L And frec_min <= 16000L Then 
						frec_max = 16000
						frec_base = 12500
						indice_reductor = 29
						
					ElseIf frec_min > 16000L And frec_min <= 20000L Then 
						frec_max = 20000
						frec_base = 16000
						indice_reductor = 30
						
					End If
					
					bande = indice_reductor
					siguientebande = indice_reductor + 1
					inferior = frec_base
					superior = frec_max
					frecuencia = frec_min
					
					
					
					For z = 1 To arrayelipsis.numeromaximodealtavoces
						
						If speaker(z).estado = True Then
							
							' The distance combines the x and y differences to the source with the
							' whole z coordinate. A source closer than 0.5 marks the point, and
							' the flag stays set through the remaining frequencies until the block
							' is drawn.
							speaker(z).distancia = Math.Sqrt(((speaker(z).pr.x - coordenada.x) ^ 2) + ((speaker(z).pr.y - coordenada.y) ^ 2) + ((coordenada.z) ^ 2))
							
							If speaker(z).distancia < 0.5 Then
								cerca_de_una_fuente = True
							End If
							
						End If
						
					Next 
					
					For z = 1 To numeromaximodesubbajos
						
						If subbajo(z).estado = True Then
							
							subbajo(z).distancia = Math.Sqrt(((subbajo(z).imagen.ubicacion.X - coordenada.x) ^ 2) + ((subbajo(z).imagen.ubicacion.Y - coordenada.y) ^ 2) + ((coordenada.z) ^ 2))
							
							If subbajo(z).distancia < 0.5 Then
								cerca_de_una_fuente = True
							End If
							
						End If
						
					Next 
					
					
					inferior = frec_base
					superior = frec_max
					frecuencia = frec_min
					
					For z = 1 To arrayelipsis.numeromaximodealtavoces
						
						If speaker(z).estado = True Then
							
							distanciax = coordenada.x - speaker(z).pr.x
							distanciay = coordenada.y - speaker(z).pr.y
							
							' A quadrant-aware arctangent gives the direction from the speaker to
							' the point in radians, from 0 to 2π. The cases on an axis are handled
							' separately so the division never has a zero denominator, and a point
							' at the speaker itself gets 0.
							If distanciax < 0 And distanciay > 0 Then
								speaker(z).angulo = 180 / 180 * Math.PI - Math.Atan(Math.Abs(distanciay / distanciax))
							ElseIf distanciax > 0 And distanciay > 0 Then 
								speaker(z).angulo = Math.Atan(Math.Abs(distanciay / distanciax))
							ElseIf distanciax > 0 And distanciay < 0 Then 
								speaker(z).angulo = 360 / 180 * Math.PI - Math.Atan(Math.Abs(distanciay / distanciax))
							ElseIf distanciax < 0 And distanciay < 0 Then 
								speaker(z).angulo = 180 / 180 * Math.PI + Math.Atan(Math.Abs(distanciay / distanciax))
							ElseIf distanciax = 0 And distanciay > 0 Then 
								speaker(z).angulo = 90 / 180 * Math.PI
							ElseIf distanciax = 0 And distanciay < 0 Then 
								speaker(z).angulo = 270 / 180 * Math.PI
							ElseIf distanciax > 0 And distanciay = 0 Then 
								speaker(z).angulo = 0
							ElseIf distanciax < 0 And distanciay = 0 Then 
								speaker(z).angulo = 180 / 180 * Math.PI
							ElseIf distanciax = 0 And distanciay = 0 Then 
								speaker(z).angulo = 0
							End If
							
							
							' The direction is converted to degrees and the speaker's rotation is
							' added. A single wrap in either direction brings the result into
							' 0–360 as long as the rotation stays within one turn.
							speaker(z).angulo = speaker(z).angulo * 180 / Math.PI + speaker(z).rotacion
							
							
							If speaker(z).angulo > 360 Then
								speaker(z).angulo = speaker(z).angulo - 360
							End If
							
							If speaker(z).angulo < 0 Then
								speaker(z).angulo = 360 + speaker(z).angulo
							End If
							
							' Angles fall into 5-degree bins. For example, 37° gives bin 7, with
							' bin edges 35° and 40°.
							speaker(z).indicepolar = Fix(speaker(z).angulo / 5)
							
							
							Dim angulointerno As Double
							
							angulointerno = speaker(z).indicepolar * 5
							
							Dim angulointernosuma As Double
							
							angulointernosuma = angulointerno + 5
							
							
							Dim punto1general, punto2general, punto3general, punto4general As Double
							
							' The four corners come from speaker(1)'s table for every speaker.
							' They are the current and next frequency columns at the current and
							' next angle bins.
							punto1general = speaker(1).reductor.reduccion(1, indice_reductor, speaker(z).indicepolar)
							punto2general = speaker(1).reductor.reduccion(1, indice_reductor + 1, speaker(z).indicepolar)
							
							punto3general = speaker(1).reductor.reduccion(1, indice_reductor, speaker(z).indicepolar + 1)
							punto4general = speaker(1).reductor.reduccion(1, indice_reductor + 1, speaker(z).indicepolar + 1)
							
							' Interpolates bilinearly in frequency and angle, and the next line
							' divides by the cell's area. For example, at 1100 Hz in 1000–1250 the
							' upper column gets weight 100/250 = 0.4. At 37° the 35° bin gets 3/5
							' = 0.6 and the 40° bin gets 0.4.
							speaker(z).reduccion_angulo = (((frecuencia - inferior) * punto2general + (superior - frecuencia) * punto1general) * (angulointernosuma - speaker(z).angulo) + ((frecuencia - inferior) * punto4general + (superior - frecuencia) * punto3general) * (speaker(z).angulo - angulointerno))
							
							speaker(z).reduccion_angulo = speaker(z).reduccion_angulo / ((superior - inferior) * (angulointernosuma - angulointerno))
							
						End If
						
					Next 
					
					For z = 1 To arrayelipsis.numeromaximodealtavoces
						
						' Speakers roll off below fdecorterealsuperior by pendiente dB per octave,
						' with the log ratio divided by log 2 counting the octaves. For example, a
						' 100 Hz cutoff with f = 50 Hz and pendiente 24 gives -24 dB. This runs
						' for every index, whether the speaker is active or not.
						If frec_min < fdecorterealsuperior Then
							
							speaker(z).reduccion_crossover = -(pendiente * Math.Log(fdecorterealsuperior / frec_min) / Math.Log(2))
							
						Else
							
							speaker(z).reduccion_crossover = 0
							
						End If
						
					Next 
					
					For z = 1 To numeromaximodesubbajos
						
						' Subwoofers mirror this and roll off above fdecorterealinferior.
						If frec_min > fdecorterealinferior Then
							
							subbajo(z).reduccion_crossover = -(pendiente * Math.Log(frec_min / fdecorterealinferior) / Math.Log(2))
							
						Else
							
							subbajo(z).reduccion_crossover = 0
							
						End If
						
					Next 
					
					
					For z = 1 To arrayelipsis.numeromaximodealtavoces
						
						If speaker(z).estado = True Then
							
							' A zero distance takes a fixed 100000 because log10(0) would be
							' negative infinity.
							If speaker(z).distancia = 0 Then
								
								speaker(z).amplitud = 100000 * speaker(z).mute
								
							Else
								
								' The decibel sum is divided by 20 to get linear pressure, and
								' subtracting log10 of the distance divides by the distance, which
								' is 6 dB per doubling. For example, 100 dB at distance 2 gives
								' 10^(5 - 0.301) = 50000. mute scales the result afterwards.
								speaker(z).amplitud = 10 ^ ((speaker(z).max_spl + speaker(z).gain + speaker(z).reduccion_angulo + speaker(z).reduccion_crossover + speaker(z).gain_master) / 20 - Math.Log10(speaker(z).distancia))
								
								speaker(z).amplitud = speaker(z).amplitud * speaker(z).mute
								
							End If
							
						End If
						
					Next 
					
					For z = 1 To numeromaximodesubbajos
						
						If subbajo(z).estado = True Then
							
							If subbajo(z).distancia = 0 Then
								
								subbajo(z).amplitud = 100000 * subbajo(z).mute
								
							Else
								
								' Subwoofers use reduccion_frecuencia, which this routine does not
								' set, in place of the angle-based reduction.
								subbajo(z).amplitud = 10 ^ ((subbajo(z).max_spl + subbajo(z).gain + subbajo(z).reduccion_frecuencia + subbajo(z).reduccion_crossover + subbajo(z).gain_master) / 20 - Math.Log10(subbajo(z).distancia))
								subbajo(z).amplitud = subbajo(z).amplitud * subbajo(z).mute
								
							End If
							
						End If
						
					Next 
					
					For z = 1 To arrayelipsis.numeromaximodealtavoces
						
						If speaker(z).estado = True Then
							
							' The phase is the path length divided by the wavelength 340/f, times
							' 2π, where the path is the distance plus the delay in milliseconds
							' converted to metres at 340 m/s. For example, at 170 Hz the
							' wavelength is 2 m. A distance of 3 with 1 ms of delay gives 3.34 m,
							' which is 1.67 cycles or about 10.5 rad.
							speaker(z).angulodefase = (speaker(z).distancia + 340 * (speaker(z).delay + speaker(z).delay_master) / 1000) * 2 * Math.PI / (340 / frec_min)
							
							
							' The waveguide flag is read from speaker(1)'s table. Above 1 kHz it
							' divides the phase by f/1000, so at 2000 Hz the phase is halved.
							If frec_min > 1000 And speaker(1).reductor.correccion_guia_de_onda = True Then
								speaker(z).angulodefase = speaker(z).angulodefase / (frec_min / 1000)
							End If
							
							
						End If
						
					Next 
					
					For z = 1 To numeromaximodesubbajos
						
						If subbajo(z).estado = True Then
							
							' Polarity is added directly to the phase in radians.
							subbajo(z).angulodefase = subbajo(z).polaridad + (subbajo(z).distancia + 340 * (subbajo(z).delay + subbajo(z).delay_master) / 1000) * 2 * Math.PI / (340 / frec_min)
							
						End If
						
					Next 
					
					' Speakers enter the sum only when speaker(1) uses the same table as
					' obvobex_true_omni. Otherwise only subwoofers contribute to the map.
					If speaker(1).reductor.Equals(obvobex_true_omni.reductor) = True Then
						
						' The cosine terms build the real part and the sine terms the imaginary
						' part of a coherent sum, so sources in opposite phase can cancel each
						' other.
						For z = 1 To arrayelipsis.numeromaximodealtavoces
							If speaker(z).estado = True Then
								amplitudtotal2 = amplitudtotal2 + speaker(z).amplitud * Math.Cos(speaker(z).angulodefase)
							End If
						Next 
						
						
						For z = 1 To arrayelipsis.numeromaximodealtavoces
							If speaker(z).estado = True Then
								amplitudtotal = amplitudtotal + speaker(z).amplitud * Math.Sin(speaker(z).angulodefase)
							End If
						Next 
						
					End If
					
					
					
					For z = 1 To numeromaximodesubbajos
						
						If subbajo(z).estado = True Then
							
							amplitudtotal2 = amplitudtotal2 + subbajo(z).amplitud * Math.Cos(subbajo(z).angulodefase)
							
						End If
						
					Next 
					
					For z = 1 To numeromaximodesubbajos
						
						If subbajo(z).estado = True Then
							
							amplitudtotal = amplitudtotal + subbajo(z).amplitud * Math.Sin(subbajo(z).angulodefase)
							
						End If
						
					Next 
					
					' Takes the magnitude of the phasor sum for this frequency and adds it to the
					' band total. The parts are then cleared for the next frequency.
					amplitudaereo = Math.Sqrt((amplitudtotal ^ 2) + ((amplitudtotal2) ^ 2))
					
					suma_amplitud_total = suma_amplitud_total + amplitudaereo
					
					
					amplitudtotal = 0
					amplitudtotal2 = 0
					
				Next 
				
				' Gives the mean magnitude over the 2k+1 frequencies. With k=0 this divides by 1.
				suma_amplitud_total = suma_amplitud_total / (2 * bandadesubbajos + 1)
				
				Dim transicionnps As Double
				
				' Converts to decibels, subtracts 96 and expresses the result in tenths of a dB.
				' For example, a mean of 10^5 is 100 dB, which gives 40. A zero sum makes log10
				' negative infinity, which falls into the below-zero colour cases.
				transicionnps = Math.Round(10 * (20 * Math.Log10(suma_amplitud_total) - 96))
				
				suma_amplitud_total = 0
				
				' With the default palette, the near-source black takes priority. colornps indices
				' 0–399 cover 96 to just under 136 dB in 0.1 dB steps. Values below that use
				' colornpscero, and 400 or more use colorpotente.
				If colores_cambiados = False Then
					
					
					
					If cerca_de_una_fuente = True Then
						
						peine.Color = Color.Black
						
					ElseIf transicionnps < 400 And transicionnps >= 0 Then 
						
						peine.Color = colornps(transicionnps)
						
					ElseIf transicionnps < 0 Then 
						
						peine.Color = colornpscero
						
					Else
						
						peine.Color = colorpotente
						
					End If
					
				Else
					
					Dim indice_color As Double
					
					' The alternate palette steps every 5 dB (50 tenths) and is clamped to entries
					' 1–9. It ignores the near-source flag. For example, 130 gives Fix(2.6)+1 = 3.
					indice_color = Fix(transicionnps / 50) + 1
					
					If indice_color > 9 Then
						indice_color = 9
					End If
					
					If indice_color < 1 Then
						indice_color = 1
					End If
					
					peine.Color = colorescambiados(indice_color)
					
					
					
				End If
				
				' Draws vel×vel short lines fanning out from the block's corner, so the skipped
				' pixels take the same colour. With vel=1 this draws a single short segment.
				For y = 1 To vel
					For z = 1 To vel
						grafico.DrawLine(peine, angulohorizontal, angulovertical, angulohorizontal + 1 + z - 1, angulovertical + y - 1)
					Next 
				Next 
				
				amplitudtotal = 0
				amplitudtotal2 = 0
				cerca_de_una_fuente = False
				
			Next 
			
		Next 
		
		
		' The modified bitmap is assigned back to the control before the pen and the Graphics
		' object are disposed.
		grafico.DrawImage(imagen, 0, 0)
		vista_aerea.Image = imagen
		
		peine.Dispose()
		grafico.Dispose()
		
		' The overlays are drawn after the map so they sit on top of it: first the grid if it is
		' enabled, then the subwoofer and array symbols.
		If grilladibujada = True Then
			
			dibujargrilla()
			
		End If
		
		bajos.dibujasubbajos_aereo()
		arrayelipsis.dibujaarray_aereo()
		
	End Sub
End Class
