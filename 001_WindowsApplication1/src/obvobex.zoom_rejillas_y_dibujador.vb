' Handles zooming and redrawing for the sound-field plan (PictureBox1) and the aerial view
' (vista_aerea) of this form. Both views share one state: ancho (visible width in world units),
' factorzoom, xizquierdo and the lower and upper bounds. The zoom routines change that state
' first, then the caller or the routine itself redraws the plan with variacion_dibujo_campo_sonoro
' and the graduated rulers with actualizarejillas or actualiza_rejillas_aereo. Each ruler routine
' draws on a fresh copy of a blank bitmap held by bodega. dibujador and
' dibujador_asociado_a_variacion_dibujo set the order in which plan layers are painted.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Serves both Button21 and Button31. FileName is cleared before the dialog opens so that a
    ''' cancelled or empty choice is caught by the test below. The whole file is read as text and
    ''' passed on with its path.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click, Button31.Click
        OpenFileDialog1.Filter = "Proyecto G.P.A. Elipsis |*.obvobex"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK And OpenFileDialog1.FileName <> "" Then
            abre_archivo_proyecto(IO.File.ReadAllText(OpenFileDialog1.FileName), OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Zooms the aerial view in by 5 world units, centred on the cursor coordinates in x3d and z3d.
    ''' The aerial scale is factorzoom = 50 / ancho, so ancho 50 becomes 45 and factorzoom becomes
    ''' 1.111. The height is then alto_aereo = 30 / 1.111 = 27 units. This writes the same ancho,
    ''' factorzoom, xizquierdo and xderecho that the plan uses, which is why the wheel handler
    ''' redraws the plan afterwards.
    ''' </summary>
    Private Sub zoomin_aereo()

        Dim xder As Double
        Dim xcentro As Double = Val(x3d.Text)
        Dim x As Double
        Dim y As Double
        Dim zarr As Double
        Dim ycentro As Double = Val(z3d.Text)

        ' The limit test is an exact equality, so the 5-unit steps must land on ancho_minimo_aereo
        ' for zooming to stop there.
        If ancho = ancho_minimo_aereo Then
            Exit Sub
        End If

        ancho = ancho - 5
        factorzoom = 50 / ancho
        alto_aereo = 30 / factorzoom

        ' The window is centred on the cursor. With xcentro 20 and ancho 45, the left edge is 20 -
        ' 22.5 = -2.5, and it is then clamped to xminimo_aereo.
        x = xcentro - ancho / 2

        If x < xminimo_aereo Then
            x = xminimo_aereo
        End If

        xder = x + ancho

        ' Clamping the right edge shifts the whole window left so that it keeps its full width
        ' ancho.
        If xder > xmaximo Then
            xder = xmaximo
            x = xmaximo - ancho
        End If

        ' The vertical window uses the same centre-then-clamp rule with alto_aereo. y is the
        ' bottom edge and zarr the top.
        y = ycentro - alto_aereo / 2

        If y < yminimo Then
            y = yminimo
        End If

        zarr = y + alto_aereo

        If zarr > ymaximo Then
            zarr = ymaximo
            y = ymaximo - alto_aereo

        End If

        xizquierdo = x
        xderecho = xder
        zarriba_aereo = zarr
        zabajo_aereo = y

        ' The aerial rulers are redrawn here. The aerial picture itself is not redrawn in this
        ' routine.
        actualiza_rejillas_aereo()

    End Sub

    ''' <summary>
    ''' Zooms the plan in by 5 units while keeping the world point under the cursor (xinmediato,
    ''' yinmediato) at the same pixel. With width 500, ancho 50, factorzoom 1, xizquierdo 0 and a
    ''' cursor at x 20, the cursor sits at pixel 200. After the zoom, ancho is 45 and factorzoom is
    ''' 1.111, so xizquierdo = 20 - 200 / 11.11 = 2 and xderecho = 47.
    ''' </summary>
    Private Sub zoomin()

        Dim x As Double
        Dim xcentro As Double = Val(xinmediato.Text)
        Dim y As Double
        Dim ycentro As Double = Val(yinmediato.Text)

        ' Converts the cursor to pixel coordinates using the scale before the zoom (10 *
        ' factorzoom pixels per unit). The y pixel is counted down from the top of PictureBox1.
        x = (xcentro - xizquierdo) * 10 * factorzoom
        y = PictureBox1.Height - (ycentro - yabajo) * factorzoom * 10


        If ancho = anchominimo Then
            Exit Sub
        End If

        ancho = ancho - 5
        ' factorzoom is defined so that ancho units fill PictureBox1.Width at 10 * factorzoom
        ' pixels per unit. For example, 500 / 10 / 45 = 1.111.
        factorzoom = PictureBox1.Width / 10 / ancho
        alto = 30 / factorzoom

        ' Solves for the left and bottom edges so that the saved pixel maps back to the same world
        ' point at the new scale.
        xizquierdo = xcentro - x / (10 * factorzoom)
        xderecho = xizquierdo + ancho

        yabajo = ycentro - (PictureBox1.Height - y) / (10 * factorzoom)
        yarriba = yabajo + alto

        ' The clamps move the window back inside xminimo to xmaximo and yminimo to ymaximo while
        ' keeping its width and height. After a clamp, the cursor pixel no longer points at
        ' xcentro.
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

        ' Stores the world coordinates now under the saved cursor pixel. These differ from the
        ' earlier values only when a clamp moved the window.
        xinmediato.Text = x / 10 / factorzoom + xizquierdo
        yinmediato.Text = (PictureBox1.Height - y) / (10 * factorzoom) + yabajo

        ' Ties the aerial view's bottom to the plan scale. factorzoom 1 gives -15, and 1.111 gives
        ' -13.5.
        zabajo_aereo = (-15) / factorzoom
        variacion_dibujo_campo_sonoro()

        actualizarejillas()

    End Sub

    ''' <summary>
    ''' Mirrors zoomin_aereo but widens the window by 5 units, up to ancho_maximo_aereo. The same
    ''' centring and clamping rules apply.
    ''' </summary>
    Private Sub zoomout_aereo()

        Dim xder As Double
        ' Centres on x3d and z3d, the cursor over the aerial view, as zoomin_aereo does.
        Dim xcentro As Double = Val(x3d.Text)
        Dim x As Double
        Dim y As Double
        Dim zarr As Double
        Dim ycentro As Double = Val(z3d.Text)

        If ancho = ancho_maximo_aereo Then
            Exit Sub
        End If

        ancho = ancho + 5
        factorzoom = 50 / ancho
        alto_aereo = 30 / factorzoom

        x = xcentro - ancho / 2

        If x < xminimo_aereo Then
            x = xminimo_aereo
        End If

        xder = x + ancho

        If xder > xmaximo Then
            xder = xmaximo
            x = xmaximo - ancho
        End If

        y = ycentro - alto_aereo / 2

        If y < yminimo Then
            y = yminimo
        End If

        zarr = y + alto_aereo

        If zarr > ymaximo Then
            zarr = ymaximo
            y = ymaximo - alto_aereo
        End If

        xizquierdo = x
        xderecho = xder
        zarriba_aereo = zarr
        zabajo_aereo = y

        actualiza_rejillas_aereo()

    End Sub

    ''' <summary>
    ''' Mirrors zoomin but widens the window by 5 units, up to anchomaximo. It keeps the world point
    ''' under the cursor fixed in the same way, then redraws the plan and its rulers.
    ''' </summary>
    Private Sub zoomout()

        Dim x As Double
        Dim xcentro As Double = Val(xinmediato.Text)

        Dim y As Double
        Dim ycentro As Double = Val(yinmediato.Text)

        x = (xcentro - xizquierdo) * 10 * factorzoom
        y = PictureBox1.Height - (ycentro - yabajo) * factorzoom * 10

        If ancho = anchomaximo Then
            Exit Sub
        End If

        ancho = ancho + 5
        factorzoom = PictureBox1.Width / 10 / ancho
        alto = 30 / factorzoom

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

        xinmediato.Text = x / 10 / factorzoom + xizquierdo
        yinmediato.Text = (PictureBox1.Height - y) / (10 * factorzoom) + yabajo

        zabajo_aereo = (-15) / factorzoom

        variacion_dibujo_campo_sonoro()
        actualizarejillas()

    End Sub

    ''' <summary>
    ''' Shows the current zoom state (factorzoom, left edge, width and right edge) in four text
    ''' boxes. dibujador calls this after each full redraw.
    ''' </summary>
    Public Sub actualiza_cositas()
        TextBox4.Text = factorzoom
        TextBox5.Text = xizquierdo
        TextBox7.Text = ancho
        TextBox8.Text = xderecho
    End Sub

    ''' <summary>
    ''' Draws the aerial rulers on copies of the blank bitmaps bodega.barrax_aereo_borrador and
    ''' bodega.barray_aereo_borrador, so the blanks themselves stay unmarked.
    ''' </summary>
    Private Sub actualiza_rejillas_aereo()

        ' This Sub draws the graduated axes of the aerial display of locations.

        ' El formato de lectura de bitmaps es (x,y) donde x aumenta hacia la derecha e y hacia abajo.
        ' La coordenada (0,0) se ubica en la esquina superior izquierda del bitmap en formato WYSIWYG.
        ' Por el contrario, nosotros utilizamos normalmente un formato en el que la coordenada (0,0)
        ' se ubica en el vértice inferior izquierdo de la pantalla que aguanta los ejes coordenados.

        Dim Image1 As System.Drawing.Image = bodega.barrax_aereo_borrador.Image
        Dim mapa1 As New Bitmap(Image1)

        barrax_aereo.Image = mapa1

        Dim Image3 As System.Drawing.Image = bodega.barray_aereo_borrador.Image
        Dim mapa3 As New Bitmap(Image3)

        barray_aereo.Image = mapa3


        Dim mapa2 As Bitmap
        Dim mapa4 As Bitmap

        mapa2 = CType(barrax_aereo.Image, Bitmap)

        mapa4 = CType(barray_aereo.Image, Bitmap)

        Dim g As Graphics = Graphics.FromImage(mapa2)
        Dim g2 As Graphics = Graphics.FromImage(mapa4)
        Dim mycolor As Color = Color.Black
        Dim mypen As New Pen(mycolor, 0)
        Dim myfont As New Font("arial", 10)
        Dim i As Integer
        Dim j As Double

        ' Rejillas: los ejes graduados dibujados sobre bitmaps.
        ' Reilla vertical:

        For i = 50 To vista_aerea.Height - 1 Step 50

            ' A tick every 50 pixels is labelled with its world height: pixels from the bottom,
            ' divided by 10 * factorzoom, plus zabajo_aereo. With height 300, i = 50 and
            ' factorzoom 1, the label is 250 / 10 + (-15) = 10.
            j = (vista_aerea.Height - i) / 10

            j = (j / factorzoom) + zabajo_aereo
            ' Multiplying by 100, rounding and dividing by 100 keeps two decimals. For example,
            ' 13.4567 becomes 13.46.
            j *= 100
            j = Math.Round(j)
            j /= 100

            g2.DrawString(j, myfont, Brushes.Black, 11, i - 8)
            g2.DrawLine(mypen, 45, i, 90, i)

        Next i

        ' Reilla horizontal:
        For i = 50 To 499 Step 50

            g.DrawLine(mypen, i, 0, i, 10)

            j = i / 10

            j = (j / factorzoom) + xizquierdo
            j *= 100
            j = Math.Round(j)
            j /= 100

            g.DrawString(j, myfont, Brushes.Black, i - 7, 10)

        Next i


        ' Dibujamos el bitmap resultante y manejamos los objetos.

        g2.DrawImage(mapa4, 0, 0)
        barray_aereo.Image = mapa4

        g.DrawImage(mapa2, 0, 0)
        barrax_aereo.Image = mapa2

        ' Only the drawing tools are disposed here. The bitmaps stay in use as the images of the
        ' ruler boxes.
        myfont.Dispose()
        mypen.Dispose()
        g2.Dispose()
        g.Dispose()

    End Sub

    ''' <summary>
    ''' Switches between the large layout (PictureBox1 at 1000x600) and the small one (500x200),
    ''' driven by cambio_visual. It swaps the blank ruler and erase bitmaps that the ruler and erase
    ''' routines copy from, and repositions the controls under the plan.
    ''' </summary>
    Private Sub cambio_de_visualizacion()

        ' Esta subrutina se encarga de dibujar las rejillas según el formato
        ' de la pantalla (visualización pequeña o grande). Cuando se cambia de
        ' visualización grande a pequeña o viceversa, se llama a la subrutina.

        ' Variables visuales dependientes:

        Dim vis2 As Drawing.Point ' posición de panelrespuesta cuando visualización grande
        vis2.X = 5
        vis2.Y = 370
        Dim vis3 As Drawing.Point ' posición de panelrespuesta cuando visualización chica
        vis3.X = 25
        vis3.Y = 373

        If cambio_visual Then
            'Cambio a visualización grande:

            bodega.barrayrespaldo.Image = bodega.barray_grande.Image
            bodega.barraxrespaldo.Image = bodega.barrax_grande.Image
            bodega.borra.Image = bodega.borra_grande.Image

            ' The tab height is saved only when it is above 50. A repeated switch to the large
            ' layout, where the height is 25, therefore does not overwrite the saved height with
            ' 25.
            If TabControl1.Height > 50 Then tabcontrol1_alto = TabControl1.Height
            TabControl1.Height = 25

            panelrespuesta.Parent = panelmicrofonos
            panelrespuesta.Location = vis2

            Panel1.Height = 705
            Panel1.Width = 1200

            PictureBox1.Height = 600
            PictureBox1.Width = 1000

            ' Each control below the plan is placed relative to PictureBox1 and barrax, so it
            ' follows the new plan size.
            barrax.Top = PictureBox1.Location.Y + PictureBox1.Height
            xinmediato.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            yinmediato.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            ProgressBar1.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            xmemoria.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            ymemoria.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            label_instantaneo.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height + xmemoria.Height
            label_memoria.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height + xmemoria.Height

            guarda_campo.Top = PictureBox1.Location.Y + PictureBox1.Height
            guarda_campo.Left = PictureBox1.Location.X + PictureBox1.Width - guarda_campo.Width

            barray.Height = PictureBox1.Height
            barrax.Width = PictureBox1.Width

            ' Recomputes the scale so the same ancho fills the new width. With ancho 50,
            ' factorzoom is 2 in the large layout and 1 in the small one.
            factorzoom = PictureBox1.Width / 10 / ancho

        Else
            'Cambio a visualización pequeña:

            bodega.barrayrespaldo.Image = bodega.barray_chica.Image
            bodega.barraxrespaldo.Image = bodega.barrax_chica.Image
            bodega.borra.Image = bodega.borra_chico.Image

            ' panelrespuesta is hidden while it moves back onto the form, then shown again at its
            ' small-layout position.
            panelrespuesta.Visible = False

            TabControl1.Height = tabcontrol1_alto

            panelrespuesta.Parent = Me
            panelrespuesta.Location = vis3
            panelrespuesta.Visible = True

            Panel1.Height = 323
            Panel1.Width = 570

            PictureBox1.Height = 200
            PictureBox1.Width = 500

            barrax.Top = PictureBox1.Location.Y + PictureBox1.Height
            xinmediato.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            yinmediato.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            ProgressBar1.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            xmemoria.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            ymemoria.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height
            label_instantaneo.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height + xmemoria.Height
            label_memoria.Top = PictureBox1.Location.Y + PictureBox1.Height + barrax.Height + xmemoria.Height

            guarda_campo.Top = PictureBox1.Location.Y + PictureBox1.Height
            guarda_campo.Left = PictureBox1.Location.X + PictureBox1.Width - guarda_campo.Width

            barray.Height = PictureBox1.Height
            barrax.Width = PictureBox1.Width

            factorzoom = PictureBox1.Width / 10 / ancho
        End If

        ' The rulers are redrawn last so that they use the factorzoom set above.
        variacion_respuesta_frecuencia()
        actualizarejillas()

    End Sub

    ''' <summary>
    ''' Draws the plan's rulers on copies of bodega.barraxrespaldo and bodega.barrayrespaldo, which
    ''' cambio_de_visualizacion sets to the large or small blanks. The labels use the same mapping
    ''' that absisa and ordenada invert.
    ''' </summary>
    Private Sub actualizarejillas()

        ' This Sub draws the graduated axes of the sound-field display of the obvobex window.

        ' El PictureBox1.Image, se transforma en Image2 y luego en mapa2 que son ambas
        ' variables en donde trabajo (Image2 de tipo IMAGE y mapa2 de tipo BITMAP).

        ' El formato de lectura de bitmaps es (x,y) donde x aumenta hacia la derecha e y hacia abajo.
        ' La coordenada (0,0) se ubica en la esquina superior izquierda del bitmap en formato WYSIWYG.
        ' Por el contrario, nosotros utilizamos normalmente un formato en el que la coordenada (0,0)
        ' se ubica en el vértice inferior izquierdo de la pantalla que aguanta los ejes coordenados.

        Dim Image1 As System.Drawing.Image = bodega.barraxrespaldo.Image
        Dim mapa1 As New Bitmap(Image1)

        barrax.Image = mapa1

        Dim Image3 As System.Drawing.Image = bodega.barrayrespaldo.Image
        Dim mapa3 As New Bitmap(Image3)

        barray.Image = mapa3

        Dim Image2 As System.Drawing.Image
        Dim mapa2 As Bitmap

        Dim Image4 As System.Drawing.Image
        Dim mapa4 As Bitmap

        Image2 = barrax.Image
        mapa2 = CType(Image2, Bitmap)

        Image4 = barray.Image
        mapa4 = CType(Image4, Bitmap)

        Dim g As Graphics = Graphics.FromImage(mapa2)
        Dim g2 As Graphics = Graphics.FromImage(mapa4)

        Dim mycolor0 As Color = Color.Black
        Dim mycolor1 As Color = Color.Gray
        Dim mypen As New Pen(mycolor0, 0)
        Dim myfont As New Font("arial", 9)
        Dim i As Integer
        Dim j As Double

        ' Rejillas: los ejes graduados en el obvobex mismo.
        ' Rejilla vertical:
        For i = 50 To PictureBox1.Height - 1 Step 50

            ' In the small layout (height 200, factorzoom 1, yabajo 0), tick i = 50 is labelled
            ' (200 - 50) / 10 = 15m. absisa(15) gives back 200 - 10 * 15 = 50.
            j = (PictureBox1.Height - i) / 10

            j = (j / factorzoom) + yabajo
            j *= 100
            j = Math.Round(j)
            j /= 100

            g2.DrawString(j & "m", myfont, Brushes.Black, 2, i - 8)
            g2.DrawLine(mypen, 45, i, 90, i)

        Next i

        For i = 50 To PictureBox1.Height - 1 Step 50
        Next i


        ' Reilla horizontal:
        For i = 50 To PictureBox1.Width - 1 Step 50

            g.DrawLine(mypen, i, 0, i, 10)

            j = i / 10

            j = (j / factorzoom) + xizquierdo
            j *= 100
            j = Math.Round(j)
            j /= 100

            g.DrawString(j & "m", myfont, Brushes.Black, i - 14, 10)


        Next i

        g2.DrawImage(mapa4, 0, 0)
        barray.Image = mapa4

        g.DrawImage(mapa2, 0, 0)
        barrax.Image = mapa2

        myfont.Dispose()
        mypen.Dispose()
        g2.Dispose()
        g.Dispose()


    End Sub

    ''' <summary>
    ''' Draws the frequency-axis labels on a copy of bodega.respaldofrecuencias, with a tick every
    ''' 100 pixels from 50 up to respfrecuencia.Width - 50.
    ''' </summary>
    Public Sub actualiza_rejilla_frecuencia()

        Dim Image3 As System.Drawing.Image = bodega.respaldofrecuencias.Image
        Dim mapa3 As New Bitmap(Image3)

        rejilla_frecuencias.Image = mapa3

        Dim Image2 As System.Drawing.Image
        Dim mapa2 As Bitmap

        Image2 = rejilla_frecuencias.Image
        mapa2 = CType(Image2, Bitmap)

        Dim g As Graphics = Graphics.FromImage(mapa2)

        Dim mycolor0 As Color = Color.Black

        Dim mypen As New Pen(mycolor0, 0)
        Dim myfont As New Font("arial", 10)
        Dim i As Integer
        Dim j As Double

        ' Reilla horizontal:

        For i = 50 To respfrecuencia.Width - 50 Step 100

            g.DrawLine(mypen, i, 0, i, 10)

            ' The label grows geometrically with the pixel position: frecuencia_izquierda *
            ' raiz_n_de_2 ^ i. Each 100-pixel step multiplies it by raiz_n_de_2 ^ 100, and the
            ' first tick at i = 50 is already above frecuencia_izquierda. Labels are rounded to
            ' whole numbers.
            j = frecuencia_izquierda * (raiz_n_de_2 ^ i)
            j = Math.Round(j)
            g.DrawString(j, myfont, Brushes.Black, i - 7, 10)

        Next i

        g.DrawImage(mapa2, 0, 0)

        rejilla_frecuencias.Image = mapa2

        myfont.Dispose()
        mypen.Dispose()
        g.Dispose()

    End Sub

    ''' <summary>
    ''' Converts a world x to a horizontal pixel of PictureBox1. With factorzoom 1 and xizquierdo 0,
    ''' x = 5 maps to pixel 50.
    ''' </summary>
    Public Function ordenada(ByVal x As Double)
        x = factorzoom * 10 * (x - xizquierdo)
        Return x
    End Function

    ''' <summary>
    ''' Converts a world y to a pixel row. The row is flipped because bitmap rows grow downward.
    ''' With height 200, factorzoom 1 and yabajo 0, y = 15 maps to row 50.
    ''' </summary>
    Public Function absisa(ByVal y As Double)
        y = PictureBox1.Height - 10 * factorzoom * (y - yabajo)
        Return y
    End Function

    Private Sub SCROLLL()
    End Sub

    ''' <summary>
    ''' Sends each wheel notch to every view whose mouse flag is set. A negative Delta zooms in, a
    ''' positive one zooms out, and a Delta of 0 does nothing. The flags are tested independently,
    ''' so if several are set, several views zoom at once.
    ''' </summary>
    Private Sub supermousewheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

        If mouse_campo = True Then
            ' Turning off AutoScroll keeps the wheel from also scrolling the form while the plan
            ' is being zoomed.
            Me.AutoScroll = False
            If e.Delta < 0 Then zoomin()
            If e.Delta > 0 Then zoomout()
        End If

        If mouse_aereo = True Then
            ' The aerial zoom moves the plan's scale too, so the plan and its rulers are redrawn.
            If e.Delta < 0 Then zoomin_aereo()
            If e.Delta > 0 Then zoomout_aereo()
            variacion_dibujo_campo_sonoro()
            actualizarejillas()
        End If

        If mouse_frecuencia = True Then
            Me.AutoScroll = False
            If e.Delta < 0 Then zoomin_frecuencia()
            If e.Delta > 0 Then zoomout_frecuencia()
        End If

        If mouse_rejilla_db = True Then

            If e.Delta < 0 Then zoomin_rejilla_db()
            If e.Delta > 0 Then zoomout_rejilla_db()

        End If

        ' The installation view is redrawn after every notch while its flag is set, even when
        ' Delta is 0.
        If mouse_instalacion = True Then

            If e.Delta < 0 Then zoomin_instalacion()
            If e.Delta > 0 Then zoomout_instalacion()

            actualizaydibuja_instalacion()

        End If

    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subs.Click
    End Sub

    ''' <summary>
    ''' Paints the full plan in layer order, each call drawing over the ones before it. Rays are
    ''' recalculated here only when encender_proyecto_rayos is set.
    ''' </summary>
    Public Sub dibujador()

        ' Draw all the features of obvobex.

        If dibujar_rejillas_campo_sonoro Then dibuja_rejilla_campo_sonoro()
        If camara_de_reflexiones.estado = True Then dibuja_camara_de_reflexiones()
        If encender_proyecto_rayos Then
            calcula_trazos_de_rayos()
            dibuja_trazos_de_rayos()
        End If

        dibuja_circulos()
        arrayelipsis.dibujaarray()
        bajos.dibujasubbajos()

        If camara_de_reflexiones.estado = True Then dibuja_subs_reflejados()

        cajas_concert.dibuja_cajas_concert()

        ' Panel1 is taller than 400 only in the large layout (705 against 323), so the aerial
        ' drawings are made only there.
        If Panel1.Height > 400 Then
            arrayelipsis.dibujaarray_aereo()
            bajos.dibujasubbajos_aereo()
        End If

        ' memoriavisual receives the plan as it stands after the sources are drawn but before the
        ' surfaces, microphones and overlay lines. memoria2 receives it after everything has been
        ' drawn.
        bodega.memoriavisual.Image = PictureBox1.Image

        dibuja_superficies()

        dibujamicrofonos()
        dibuja_lineas_humanos_y_palabras()

        actualiza_cositas()
        bodega.memoria2.Image = PictureBox1.Image

    End Sub

    ''' <summary>
    ''' The drawings that go over the microphones: lines, listeners, the measuring line, the texts
    ''' and the selection box. dibujador, dibujador_asociado_a_variacion_dibujo and the plan's
    ''' MouseMove draw them.
    ''' </summary>
    Public Sub dibuja_lineas_humanos_y_palabras()
        dibuja_lineas()
        dibuja_humanos()
        dibuja_linea_medicion()
        dibuja_palabras()

        ' The selection box is drawn only while erasing with the left button held, and only when
        ' the drag has moved in both x and y.
        If borrando = True And boton_izquierdo_apretado = True And (xahora <> xapreta) And (yahora <> yapreta) Then
            dibuja_cuadradito_seleccion()
        End If
    End Sub

    ''' <summary>
    ''' Repaints the plan for a view change. Unlike dibujador, it redraws the existing ray traces
    ''' without recalculating them or checking encender_proyecto_rayos, draws the circles after the
    ''' sources, and skips actualiza_cositas.
    ''' </summary>
    Public Sub dibujador_asociado_a_variacion_dibujo()

        If dibujar_rejillas_campo_sonoro Then dibuja_rejilla_campo_sonoro()
        If camara_de_reflexiones.estado = True Then dibuja_camara_de_reflexiones()
        dibuja_trazos_de_rayos()
        arrayelipsis.dibujaarray()
        bajos.dibujasubbajos()
        If camara_de_reflexiones.estado = True Then dibuja_subs_reflejados()

        dibuja_circulos()
        cajas_concert.dibuja_cajas_concert()
        If Panel1.Height > 400 Then
            arrayelipsis.dibujaarray_aereo()
            bajos.dibujasubbajos_aereo()
        End If
        bodega.memoriavisual.Image = PictureBox1.Image
        dibuja_superficies()
        dibujamicrofonos()
        dibuja_lineas_humanos_y_palabras()

        bodega.memoria2.Image = PictureBox1.Image

    End Sub

    ''' <summary>
    ''' Snaps the frequency box onto the one-third-octave centre series from 20 to 20000. Going up
    ''' one from a member jumps to the next one: 25 + 1 = 26 becomes 31. Going down one jumps to the
    ''' previous member: 31 - 1 = 30 becomes 25. The new Value raises this event again, but series
    ''' members match no case, so it stops there. Other typed values are left unchanged.
    ''' </summary>
    Private Sub cajafrecuencia_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajafrecuencia.ValueChanged

        ' Caja de frecuencia.

        If Me.cajafrecuencia.Value = 21 Then
            Me.cajafrecuencia.Value = 25
        ElseIf Me.cajafrecuencia.Value = 26 Then
            Me.cajafrecuencia.Value = 31
        ElseIf Me.cajafrecuencia.Value = 32 Then
            Me.cajafrecuencia.Value = 40
        ElseIf Me.cajafrecuencia.Value = 41 Then
            Me.cajafrecuencia.Value = 50
        ElseIf Me.cajafrecuencia.Value = 51 Then
            Me.cajafrecuencia.Value = 63
        ElseIf Me.cajafrecuencia.Value = 64 Then
            Me.cajafrecuencia.Value = 80
        ElseIf Me.cajafrecuencia.Value = 81 Then
            Me.cajafrecuencia.Value = 100
        ElseIf Me.cajafrecuencia.Value = 101 Then
            Me.cajafrecuencia.Value = 125
        ElseIf Me.cajafrecuencia.Value = 126 Then
            Me.cajafrecuencia.Value = 160
        ElseIf Me.cajafrecuencia.Value = 161 Then
            Me.cajafrecuencia.Value = 200
        ElseIf Me.cajafrecuencia.Value = 201 Then
            Me.cajafrecuencia.Value = 250
        ElseIf Me.cajafrecuencia.Value = 251 Then
            Me.cajafrecuencia.Value = 315
        ElseIf Me.cajafrecuencia.Value = 316 Then
            Me.cajafrecuencia.Value = 400
        ElseIf Me.cajafrecuencia.Value = 401 Then
            Me.cajafrecuencia.Value = 500
        ElseIf Me.cajafrecuencia.Value = 501 Then
            Me.cajafrecuencia.Value = 630
        ElseIf Me.cajafrecuencia.Value = 631 Then
            Me.cajafrecuencia.Value = 800
        ElseIf Me.cajafrecuencia.Value = 801 Then
            Me.cajafrecuencia.Value = 1000
        ElseIf Me.cajafrecuencia.Value = 1001 Then
            Me.cajafrecuencia.Value = 1250
        ElseIf Me.cajafrecuencia.Value = 1251 Then
            Me.cajafrecuencia.Value = 1600
        ElseIf Me.cajafrecuencia.Value = 1601 Then
            Me.cajafrecuencia.Value = 2000
        ElseIf Me.cajafrecuencia.Value = 2001 Then
            Me.cajafrecuencia.Value = 2500
        ElseIf Me.cajafrecuencia.Value = 2501 Then
            Me.cajafrecuencia.Value = 3150
        ElseIf Me.cajafrecuencia.Value = 3151 Then
            Me.cajafrecuencia.Value = 4000
        ElseIf Me.cajafrecuencia.Value = 4001 Then
            Me.cajafrecuencia.Value = 5000
        ElseIf Me.cajafrecuencia.Value = 5001 Then
            Me.cajafrecuencia.Value = 6300
        ElseIf Me.cajafrecuencia.Value = 6301 Then
            Me.cajafrecuencia.Value = 8000
        ElseIf Me.cajafrecuencia.Value = 8001 Then
            Me.cajafrecuencia.Value = 10000
        ElseIf Me.cajafrecuencia.Value = 10001 Then
            Me.cajafrecuencia.Value = 12500
        ElseIf Me.cajafrecuencia.Value = 12501 Then
            Me.cajafrecuencia.Value = 16000
        ElseIf Me.cajafrecuencia.Value = 16001 Then
            Me.cajafrecuencia.Value = 20000

        ElseIf Me.cajafrecuencia.Value = 24 Then
            Me.cajafrecuencia.Value = 20
        ElseIf Me.cajafrecuencia.Value = 30 Then
            Me.cajafrecuencia.Value = 25
        ElseIf Me.cajafrecuencia.Value = 39 Then
            Me.cajafrecuencia.Value = 31
        ElseIf Me.cajafrecuencia.Value = 49 Then
            Me.cajafrecuencia.Value = 40
        ElseIf Me.cajafrecuencia.Value = 62 Then
            Me.cajafrecuencia.Value = 50
        ElseIf Me.cajafrecuencia.Value = 79 Then
            Me.cajafrecuencia.Value = 63
        ElseIf Me.cajafrecuencia.Value = 99 Then
            Me.cajafrecuencia.Value = 80
        ElseIf Me.cajafrecuencia.Value = 124 Then
            Me.cajafrecuencia.Value = 100
        ElseIf Me.cajafrecuencia.Value = 159 Then
            Me.cajafrecuencia.Value = 125
        ElseIf Me.cajafrecuencia.Value = 199 Then
            Me.cajafrecuencia.Value = 160
        ElseIf Me.cajafrecuencia.Value = 249 Then
            Me.cajafrecuencia.Value = 200
        ElseIf Me.cajafrecuencia.Value = 314 Then
            Me.cajafrecuencia.Value = 250
        ElseIf Me.cajafrecuencia.Value = 399 Then
            Me.cajafrecuencia.Value = 315
        ElseIf Me.cajafrecuencia.Value = 499 Then
            Me.cajafrecuencia.Value = 400
        ElseIf Me.cajafrecuencia.Value = 629 Then
            Me.cajafrecuencia.Value = 500
        ElseIf Me.cajafrecuencia.Value = 799 Then
            Me.cajafrecuencia.Value = 630
        ElseIf Me.cajafrecuencia.Value = 999 Then
            Me.cajafrecuencia.Value = 800
        ElseIf Me.cajafrecuencia.Value = 1249 Then
            Me.cajafrecuencia.Value = 1000
        ElseIf Me.cajafrecuencia.Value = 1599 Then
            Me.cajafrecuencia.Value = 1250
        ElseIf Me.cajafrecuencia.Value = 1999 Then
            Me.cajafrecuencia.Value = 1600
        ElseIf Me.cajafrecuencia.Value = 2499 Then
            Me.cajafrecuencia.Value = 2000
        ElseIf Me.cajafrecuencia.Value = 3149 Then
            Me.cajafrecuencia.Value = 2500
        ElseIf Me.cajafrecuencia.Value = 3999 Then
            Me.cajafrecuencia.Value = 3150
        ElseIf Me.cajafrecuencia.Value = 4999 Then
            Me.cajafrecuencia.Value = 4000
        ElseIf Me.cajafrecuencia.Value = 6299 Then
            Me.cajafrecuencia.Value = 5000
        ElseIf Me.cajafrecuencia.Value = 7999 Then
            Me.cajafrecuencia.Value = 6300
        ElseIf Me.cajafrecuencia.Value = 9999 Then
            Me.cajafrecuencia.Value = 8000
        ElseIf Me.cajafrecuencia.Value = 12499 Then
            Me.cajafrecuencia.Value = 10000
        ElseIf Me.cajafrecuencia.Value = 15999 Then
            Me.cajafrecuencia.Value = 12500
        ElseIf Me.cajafrecuencia.Value = 19999 Then
            Me.cajafrecuencia.Value = 16000

        End If

    End Sub

    ''' <summary>
    ''' Converts degrees to radians. For example, 180 gives π and 90 gives π / 2.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)
        Return (angulo * Math.PI / 180)
    End Function

    ''' <summary>
    ''' Clears the plan and the aerial view by giving each a fresh copy of its blank bitmap. Because
    ''' copies are used, later drawing never marks bodega.borra or bodega.borra_aereo, and the size
    ''' of bodega.borra follows the layout chosen in cambio_de_visualizacion.
    ''' </summary>
    Public Sub borrar_campo()

        ' This Sub erases the sound-field and aerial displays, but nothing else is erased.

        Dim Image1 As System.Drawing.Image = bodega.borra.Image
        Dim mapa1 As New Bitmap(Image1)

        PictureBox1.Image = mapa1

        Dim Image2 As System.Drawing.Image = bodega.borra_aereo.Image
        Dim mapa2 As New Bitmap(Image2)

        vista_aerea.Image = mapa2

    End Sub

    ''' <summary>
    ''' Clears the frequency-response display in the same way, from a copy of
    ''' bodega.respaldo_resp_frecuencia.
    ''' </summary>
    Public Sub borrar_respfrecuencia()

        Dim Image1 As System.Drawing.Image = bodega.respaldo_resp_frecuencia.Image
        Dim mapa1 As New Bitmap(Image1)

        respfrecuencia.Image = mapa1

    End Sub

End Class
