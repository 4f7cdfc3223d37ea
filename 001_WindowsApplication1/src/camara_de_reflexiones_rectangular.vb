' Describes a rectangle from corner p1 (low x and y) to corner p2 (high x and y), together with
' drawing pens and flags for each wall and for showing image sources. It also holds four arrays of
' subbajo objects, one for each wall. actualiza_valores_de_sub_bajo mirrors a source location
' across the four walls into one index of those arrays and copies the source's settings onto each
' image. Two helpers check whether the corners keep a minimum gap and whether a point lies inside
' the rectangle.
Option Strict Off
Option Explicit On
Public Class camara_de_reflexiones_rectangular
	Public estado As Boolean
	Public estado_izquierdo As Boolean = True
	Public estado_derecho As Boolean = True
	Public estado_abajo As Boolean = True
	Public estado_arriba As Boolean = True
	Public mostrar_fuentes_imaginarias As Boolean = True
	Public mostrar_lineas_de_fuentes_imaginarias As Boolean = True
	Public p1 As PointF
	Public p2 As PointF
	Public punto1 As Point
	Public punto2 As Point
	Public lapiz As System.Drawing.Pen
	Public lapiz_falso As System.Drawing.Pen
    Public lapiz_secundario As System.Drawing.Pen
    Public lapiz_fuentes_fantasmas As System.Drawing.Pen
	''' <summary>
	''' The minimum distance, in each axis, that p2 must keep above p1 for
	''' autorizacion_variacion_p1_p2 to allow the corners.
	''' </summary>
	Public minima_separacion_de_paredes_paralelas As Single = 2
	
	''' <summary>
	''' Each array has 21 slots, but New fills only 1 to 20, so slot 0 stays Nothing.
	''' </summary>
	Public subbajo_abajo(20) As subbajo
	Public subbajo_arriba(20) As subbajo
	Public subbajo_izquierdo(20) As subbajo
	Public subbajo_derecho(20) As subbajo
	
	Sub New()
		
        lapiz = New System.Drawing.Pen(Color.DarkGray, 5)
		lapiz_secundario = New System.Drawing.Pen(Color.Black, 1)
        lapiz_fuentes_fantasmas = New System.Drawing.Pen(Color.DarkGray, 4)
        lapiz_falso = New System.Drawing.Pen(Color.LightGray, 4)
		lapiz_falso.DashStyle = Drawing2D.DashStyle.Dot
		
		' The default rectangle runs from (0, 0) to (10, 10).
		p1.X = 0
		p1.Y = 0
		p2.X = 10
		p2.Y = 10
		
		Dim i AS Integer
		
		For i = 1 To 20
			subbajo_abajo(i) = New subbajo
			subbajo_arriba(i) = New subbajo
			subbajo_izquierdo(i) = New subbajo
			subbajo_derecho(i) = New subbajo
		Next
		
		For i = 1 To 20
			subbajo_abajo(i).max_spl = 130
			subbajo_arriba(i).max_spl = 130
			subbajo_izquierdo(i).max_spl = 130
			subbajo_derecho(i).max_spl = 130
		Next
		
	End Sub
	
	''' <summary>
	''' With no As clause this returns Object holding a Boolean. For example, p1 (0, 0) and p2 (10,
	''' 1) fail, because 1 - 2 leaves p1.Y above the limit.
	''' </summary>
	Function autorizacion_variacion_p1_p2()
		If p1.X <= p2.X - minima_separacion_de_paredes_paralelas And p1.Y <= p2.Y - minima_separacion_de_paredes_paralelas Then
			Return True
		Else
			Return False
		End If
	End Function
	
	Function dentro_de_camara_de_reflexiones(ByVal ubicacion As Drawing.PointF) As Boolean
		
		' Bounds are inclusive, so a point on a wall counts as inside: (10, 5) is inside the
		' default (0, 0)-(10, 10) box.
		If ubicacion.X >= p1.X And ubicacion.X <= p2.X And ubicacion.Y >= p1.Y And ubicacion.Y <= p2.Y Then
			Return True
		Else
			Return False
		End If
		
	End Function
	
	Function dentro_de_camara_de_reflexiones(ByVal ubicacion As punto) As Boolean
		
		' Same inclusive test for a punto, read through its lowercase x and y.
		If ubicacion.x >= p1.X And ubicacion.x <= p2.X And ubicacion.y >= p1.Y And ubicacion.y <= p2.Y Then
			Return True
		Else
			Return False
		End If
		
	End Function
	
	
	Sub actualiza_valores_de_sub_bajo(ByVal indice As Integer, ByVal ubicacion As PointF, ByVal sub_reflejado As subbajo)
		
		' Each image is the mirror across one wall: y' = 2·p1.Y − y below and 2·p2.Y − y above.
		' For example, with walls at y = 0 and y = 10, a source at y = 3 gives −3 and 17. indice
		' must be 1 to 20; 0 reaches a Nothing slot.
		subbajo_abajo(indice).imagen.ubicacion.X = ubicacion.X
		subbajo_abajo(indice).imagen.ubicacion.Y = p1.Y - (ubicacion.Y - p1.Y)
		subbajo_abajo(indice).imagen.actualizar_puntos()
		
		subbajo_arriba(indice).imagen.ubicacion.X = ubicacion.X
		subbajo_arriba(indice).imagen.ubicacion.Y = p2.Y + (p2.Y - ubicacion.Y)
		subbajo_arriba(indice).imagen.actualizar_puntos()
		
		subbajo_izquierdo(indice).imagen.ubicacion.X = p1.X - (ubicacion.X - p1.X)
		subbajo_izquierdo(indice).imagen.ubicacion.Y = ubicacion.Y
		subbajo_izquierdo(indice).imagen.actualizar_puntos()
		
		subbajo_derecho(indice).imagen.ubicacion.X = p2.X + (p2.X - ubicacion.X)
		subbajo_derecho(indice).imagen.ubicacion.Y = ubicacion.Y
		subbajo_derecho(indice).imagen.actualizar_puntos()
		
		' Every setting is copied, estado included, so the four images follow the source's
		' activation. The per-wall estado flags are not consulted here.
		subbajo_abajo(indice).max_spl = sub_reflejado.max_spl
		subbajo_arriba(indice).max_spl = sub_reflejado.max_spl
		subbajo_izquierdo(indice).max_spl = sub_reflejado.max_spl
		subbajo_derecho(indice).max_spl = sub_reflejado.max_spl
		
		subbajo_abajo(indice).gain = sub_reflejado.gain
		subbajo_arriba(indice).gain = sub_reflejado.gain
		subbajo_izquierdo(indice).gain = sub_reflejado.gain
		subbajo_derecho(indice).gain = sub_reflejado.gain
		
		subbajo_abajo(indice).mute = sub_reflejado.mute
		subbajo_arriba(indice).mute = sub_reflejado.mute
		subbajo_izquierdo(indice).mute = sub_reflejado.mute
		subbajo_derecho(indice).mute = sub_reflejado.mute
		
		subbajo_abajo(indice).polaridad = sub_reflejado.polaridad
		subbajo_arriba(indice).polaridad = sub_reflejado.polaridad
		subbajo_izquierdo(indice).polaridad = sub_reflejado.polaridad
		subbajo_derecho(indice).polaridad = sub_reflejado.polaridad
		
		subbajo_abajo(indice).delay = sub_reflejado.delay
		subbajo_arriba(indice).delay = sub_reflejado.delay
		subbajo_izquierdo(indice).delay = sub_reflejado.delay
		subbajo_derecho(indice).delay = sub_reflejado.delay
		
		subbajo_abajo(indice).gain_master = sub_reflejado.gain_master
		subbajo_arriba(indice).gain_master = sub_reflejado.gain_master
		subbajo_izquierdo(indice).gain_master = sub_reflejado.gain_master
		subbajo_derecho(indice).gain_master = sub_reflejado.gain_master
		
		subbajo_abajo(indice).delay_master = sub_reflejado.delay_master
		subbajo_arriba(indice).delay_master = sub_reflejado.delay_master
		subbajo_izquierdo(indice).delay_master = sub_reflejado.delay_master
		subbajo_derecho(indice).delay_master = sub_reflejado.delay_master
		
		subbajo_abajo(indice).estado = sub_reflejado.estado
		subbajo_arriba(indice).estado = sub_reflejado.estado
		subbajo_izquierdo(indice).estado = sub_reflejado.estado
        subbajo_derecho(indice).estado = sub_reflejado.estado
		
	End Sub
End Class
