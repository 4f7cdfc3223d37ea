Partial Public Class planner
    Inherits System.Windows.Forms.Form

#Region "Plano: escala, zoom y tabla de colores"

    Public Function ordenada(ByVal x As Double) As Single
        ' World x to pixel column. Example: factorzoom 1, xizquierdo 0, x 5 gives 50.
        Return factorzoom * 10 * (x - xizquierdo)
    End Function

    Public Function absisa(ByVal y As Double) As Single
        ' World y to pixel row, flipped because rows grow downward. Example: height 400, yabajo 0,
        ' factorzoom 1, y 5 gives 350.
        Return PictureBox1.Height - 10 * factorzoom * (y - yabajo)
    End Function

    ''' <summary>
    ''' Narrows the view by 5 m, keeping the point under xinmediato/yinmediato at the same pixel,
    ''' then keeps the window inside xminimo..xmaximo and yminimo..ymaximo.
    ''' </summary>
    Private Sub zoomin()
        If ancho = anchominimo Then Exit Sub
        cambia_zoom(ancho - 5)
    End Sub

    Private Sub zoomout()
        If ancho = anchomaximo Then Exit Sub
        cambia_zoom(ancho + 5)
    End Sub

    Private Sub cambia_zoom(ByVal nuevo_ancho As Double)
        Dim xcentro As Double = Val(xinmediato.Text)
        Dim ycentro As Double = Val(yinmediato.Text)
        ' Pixel of the centre point, taken with the old factorzoom.
        Dim x As Double = (xcentro - xizquierdo) * 10 * factorzoom
        Dim y As Double = PictureBox1.Height - (ycentro - yabajo) * factorzoom * 10

        ancho = nuevo_ancho
        factorzoom = PictureBox1.Width / 10 / ancho
        alto = PictureBox1.Height / 10 / factorzoom

        xizquierdo = xcentro - x / (10 * factorzoom)
        xderecho = xizquierdo + ancho
        yabajo = ycentro - (PictureBox1.Height - y) / (10 * factorzoom)
        yarriba = yabajo + alto

        If xizquierdo < xminimo Then
            xizquierdo = xminimo
            xderecho = xminimo + ancho
        End If
        If xderecho > xmaximo Then
            xderecho = xmaximo
            xizquierdo = xmaximo - ancho
        End If
        If yabajo < yminimo Then
            yabajo = yminimo
            yarriba = yabajo + alto
        End If
        If yarriba > ymaximo Then
            yarriba = ymaximo
            yabajo = ymaximo - alto
        End If

        ' The world point now under the same pixel; it differs only when a clamp moved the window.
        xinmediato.Text = x / 10 / factorzoom + xizquierdo
        yinmediato.Text = (PictureBox1.Height - y) / (10 * factorzoom) + yabajo

        variacion_respuesta_frecuencia()
        actualizarejillas()
    End Sub

    ''' <summary>
    ''' Paints the colores strip on a new bitmap: row fila stands for maximonps - (fila - 50) / 10
    ''' dB, the scale that maneja_valores_versus_colores_tabla_nps writes on it (maximonps at row
    ''' 50, 6 dB lower every 60 rows), in the colour color_spl gives that level on the SPL map.
    ''' </summary>
    Public Sub pinta_colores_tabla_nps()
        Dim bmp As New Bitmap(colores.Width, colores.Height)
        Dim juego As Graphics = Graphics.FromImage(bmp)
        Dim lapiz As New Pen(Color.Black, 1)
        Dim fila As Integer
        For fila = 0 To colores.Height - 1
            lapiz.Color = color_spl(maximonps - (fila - 50) / 10)
            juego.DrawLine(lapiz, 0, fila, colores.Width, fila)
        Next
        colores.Image = bmp
    End Sub

    ''' <summary>
    ''' Writes the level scale on the colores strip: maximonps at row 50, then 6 dB lower every
    ''' 60 rows. Call it after pinta_colores_tabla_nps, which gives a clean strip.
    ''' </summary>
    Public Sub maneja_valores_versus_colores_tabla_nps()
        Dim bmp As New Bitmap(colores.Image)
        Dim juego As Graphics = Graphics.FromImage(bmp)
        Dim fuentecita As New Font("arial", 10)
        Dim i As Integer = 1
        Dim j As Integer
        For j = 50 To colores.Height - 1 Step 60
            juego.DrawString(maximonps + 6 - i * 6, fuentecita, Brushes.Black, 0, j - 5)
            i = i + 1
        Next
        colores.Image = bmp
    End Sub

    ''' <summary>
    ''' While measuring with the left button held, draws the green line from the start of
    ''' linea_utilitaria to the cursor and shows its length and the time sound takes over it
    ''' (340 m/s), copying the time in ms to the clipboard. With the button up both labels hide.
    ''' </summary>
    Public Sub dibuja_linea_medicion()
        Dim bmp As Bitmap = PictureBox1.Image
        Dim juego As Graphics = Graphics.FromImage(bmp)
        Dim lapizunolarguito As New Pen(Color.Green, 2)
        Dim distancia, distanciasegundo As Double
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            If midiendo Then
                juego.DrawLine(lapizunolarguito, ordenada(linea_utilitaria.x1), absisa(linea_utilitaria.y1), ordenada(xahora), absisa(yahora))
                distancia = Math.Sqrt((yahora - linea_utilitaria.y1) ^ 2 + (xahora - linea_utilitaria.x1) ^ 2)
                ' Seconds at 340 m/s, shown in whole tenths of a millisecond (truncated).
                distanciasegundo = Math.Truncate(distancia / 340 * 10000) / 10
                ' Truncated to four decimals: 1.23456 m shows as 1.2345 m.
                distancia = Math.Truncate(distancia * 10000) / 10000
                distancia_2.Text = distancia.ToString() + " m."
                distancia_2.Visible = True
                Clipboard.SetText(distanciasegundo.ToString)
                If idioma = "español" Then
                    tiempo.Text = distanciasegundo.ToString + " ms. (tiempo copiado al portapapeles)"
                Else
                    tiempo.Text = distanciasegundo.ToString + " ms. (time copied to clipboard)"
                End If
                tiempo.Visible = True
            End If
        Else
            distancia_2.Visible = False
            tiempo.Visible = False
        End If
        PictureBox1.Image = bmp
    End Sub

#End Region

#Region "Proyecto"

    ''' <summary>
    ''' Builds the whole project as one text in proyecto, in a fixed order of fields, as 001 does:
    ''' most fields are a tag, an index, "_", the value and ":" (e.g. "gainbafles3_-2:"); the
    ''' mute, polarity, state and omni flags are bare strings of "0"/"1", box 1 first, each after
    ''' a bare label; the notes lie between "blocdenotas" and "blocdenotasfin".
    ''' </summary>
    Public Sub guarda_variable_proyecto()
        Dim i As Integer
        Dim mute_concert, fase_concert, estado_concert, omni_concert, colores_texto As String
        Dim ubicacionbaflesx, ubicacionbaflesy, rotacionbafles, rotacionbaflesmostrable, gainbafles, delaybafles, coberturabafles As String
        Dim lineax1, lineax2, lineay1, lineay2, posicionlineas As String

        proyecto = ""
        For i = 1 To numeromaximodecajasconcert
            If concert(i).mute = 0 Then
                mute_concert &= "0"
            Else
                mute_concert &= "1"
            End If
            If concert(i).polaridad = Math.PI Then
                fase_concert &= "1"
            Else
                fase_concert &= "0"
            End If
            If concert(i).estado Then
                estado_concert &= "1"
            Else
                estado_concert &= "0"
            End If
            If concert(i).tipo = "omni" Then
                omni_concert &= "1"
            Else
                omni_concert &= "0"
            End If
            ubicacionbaflesx &= "ubicacionbaflesx" & i & "_" & concert(i).x & ":"
            ubicacionbaflesy &= "ubicacionbaflesy" & i & "_" & concert(i).y & ":"
            rotacionbafles &= "rotacionbafles" & i & "_" & concert(i).rotacion & ":"
            rotacionbaflesmostrable &= "rotacionbaflesmostrable" & i & "_" & concert(i).rotacionmostrable & ":"
            gainbafles &= "gainbafles" & i & "_" & concert(i).gain & ":"
            delaybafles &= "delaybafles" & i & "_" & concert(i).delay & ":"
            coberturabafles &= "coberturabafles" & i & "_" & concert(i).cobertura & ":"
        Next
        ' Only the lines in use are written; the count follows them.
        For i = 1 To numerodelineas
            lineax1 &= "lineasx1_" & i & "_" & linea(i).x1 & ":"
            lineax2 &= "lineasx2_" & i & "_" & linea(i).x2 & ":"
            lineay1 &= "lineasy1_" & i & "_" & linea(i).y1 & ":"
            lineay2 &= "lineasy2_" & i & "_" & linea(i).y2 & ":"
            posicionlineas &= "lineaestado" & i & linea(i).estado & ":"
        Next
        If colores_cambiados Then
            colores_texto = "1:"
        Else
            colores_texto = "0:"
        End If

        agrega_a_proyecto("versionactualdegpa" & version & ":")
        agrega_a_proyecto("gain_master_bafles" & concert(1).gain_master & ":")
        agrega_a_proyecto("delay_master_bafles" & concert(1).delay_master & ":")
        agrega_a_proyecto("colores")
        agrega_a_proyecto(colores_texto)
        agrega_a_proyecto("mute_bafles")
        agrega_a_proyecto(mute_concert)
        agrega_a_proyecto("fase_bafles")
        agrega_a_proyecto(fase_concert)
        agrega_a_proyecto("estado_bafles")
        agrega_a_proyecto(estado_concert)
        agrega_a_proyecto("omni_bafles")
        agrega_a_proyecto(omni_concert)
        agrega_a_proyecto(ubicacionbaflesx)
        agrega_a_proyecto(ubicacionbaflesy)
        agrega_a_proyecto(rotacionbafles)
        agrega_a_proyecto(rotacionbaflesmostrable)
        agrega_a_proyecto(gainbafles)
        agrega_a_proyecto(delaybafles)
        agrega_a_proyecto(coberturabafles)
        agrega_a_proyecto(lineax1)
        agrega_a_proyecto(lineax2)
        agrega_a_proyecto(lineay1)
        agrega_a_proyecto(lineay2)
        agrega_a_proyecto(posicionlineas)
        agrega_a_proyecto("numero_de_lineas")
        agrega_a_proyecto(numerodelineas & ":")
        agrega_a_proyecto("blocdenotas" & blocdenotas.Text & "blocdenotasfin")
    End Sub

    Private Sub agrega_a_proyecto(ByVal texto As String)
        proyecto = proyecto & texto
    End Sub

#End Region

End Class
