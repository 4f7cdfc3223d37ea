Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region "archivo de proyecto"

    Public Sub agrega_a_proyecto(ByVal texto As String)
        proyecto = proyecto & texto
    End Sub

    ''' <summary>
    ''' The text after the first occurrence of tag up to the next ":". An absent tag gives "".
    ''' </summary>
    Public Function brasafen_string(ByVal tag As String, ByVal texto As String) As String
        Dim b As Integer = texto.IndexOf(tag, StringComparison.Ordinal)
        If b < 0 Then Return ""
        b = b + tag.Length
        Return texto.Substring(b, texto.IndexOf(":", b, StringComparison.Ordinal) - b)
    End Function

    ''' <summary>
    ''' The value of tag as a number when it reads as one (written by CStr, so in the current
    ''' culture), 0 when empty or absent, else the text itself ("True", "False" for Booleans).
    ''' </summary>
    Public Function brasafen(ByVal tag As String, ByVal texto As String) As Object
        Dim d As String = brasafen_string(tag, texto)
        If IsNumeric(d) Then Return CDbl(d)
        If d = "" Then Return 0
        Return d
    End Function

    ''' <summary>
    ''' Picks the reader for the program version that wrote the text: the digits of the
    ''' versionactualdegpa record ("OBVOBEX 2.49" gives 249) choose the newest reader not newer
    ''' than the file. A record without digits is read as the current format.
    ''' </summary>
    Public Sub abre_archivo_proyecto(ByVal texto As String, ByVal ruta As String)
        Dim cifras As String = ""
        For Each c As Char In brasafen_string("versionactualdegpa", texto)
            If Char.IsDigit(c) Then cifras = cifras & c
        Next
        Select Case Val(cifras)
            Case 0, Is >= 249
                abre_archivo_proyecto_249(texto, ruta)
            Case Is >= 245
                abre_archivo_proyecto_245(texto, ruta)
            Case Is >= 241
                abre_archivo_proyecto_241(texto, ruta)
            Case Is >= 240
                abre_archivo_proyecto_240(texto, ruta)
            Case Is >= 237
                abre_archivo_proyecto_237(texto, ruta)
            Case Is >= 236
                abre_archivo_proyecto_236(texto, ruta)
            Case Else
                abre_archivo_proyecto_235(texto, ruta)
        End Select
    End Sub

    ''' <summary>
    ''' Export icons: the plan's (right button: a capture of the window) and the response's. The
    ''' file type follows the filter chosen in the dialog.
    ''' </summary>
    Private Sub guarda_campo_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles guarda_campo.MouseClick
        If e.Button = MouseButtons.Right Then
            Dim pantalla As New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
            Graphics.FromImage(pantalla).CopyFromScreen(0, 0, 0, 0, pantalla.Size)
            exporta(exporta_pantallazo, recortaImagen(pantalla, New Point(0, 0), Me.Size, Me.Location))
        Else
            exporta(exporta_imagen, PictureBox1.Image)
        End If
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox5.Click
        exporta(exporta_respuesta, respfrecuencia.Image)
    End Sub

    Private Sub exporta(ByVal dialogo As SaveFileDialog, ByVal imagen As Image)
        dialogo.Filter = "PNG|*.png|JPEG|*.jpg|BMP|*.bmp"
        dialogo.FileName = ""
        If dialogo.ShowDialog() = DialogResult.OK And dialogo.FileName <> "" Then
            Dim formatos() As Imaging.ImageFormat = {Imaging.ImageFormat.Png, Imaging.ImageFormat.Jpeg, Imaging.ImageFormat.Bmp}
            imagen.Save(dialogo.FileName, formatos(dialogo.FilterIndex - 1))
        End If
    End Sub

#End Region

#Region "idioma y opciones"

    ''' <summary>
    ''' Shows the panels and tool tips of one language: "español" or anything else for English.
    ''' </summary>
    Public Sub cambio_de_idioma(ByVal idioma As String)
        Me.idioma = idioma
        Dim es As Boolean = (idioma = "español")
        atajos_es.Visible = es
        atajos_en.Visible = Not es
        atajos_en.Location = atajos_es.Location
        indicacion_reflexiones_es.Visible = es
        indicacion_reflexiones_en.Visible = Not es
        indicacion_reflexiones_en.Location = indicacion_reflexiones_es.Location
        castellano.Active = es
        englisshh.Active = Not es
    End Sub

    Public Sub guardar_settings()
        My.Settings.idioma = idioma
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Applies the language kept from the last run; on the first run asks for it.
    ''' </summary>
    Public Sub revision_de_settings()
        If My.Settings.idioma = "" Then
            elije_lenguaje.Show()
        Else
            cambio_de_idioma(My.Settings.idioma)
        End If
    End Sub

    Private Sub english_Click(ByVal sender As Object, ByVal e As EventArgs) Handles english.Click, español.Click
        If sender Is english Then
            cambio_de_idioma("ingles")
        Else
            cambio_de_idioma("español")
        End If
        guardar_settings()
    End Sub

    ''' <summary>
    ''' Reloads the news page; offline the browser shows its own error page, nothing stops.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        explorador_es.Refresh()
    End Sub

#End Region

#Region "calculador"

    ' The calculator's speed of sound, as its label "t = d / 344" and its limits (L at 20 Hz and
    ' 20 kHz, t for the largest d) are drawn up.
    Const velocidad_calculador As Decimal = 344
    ' True while one calculator field writes the others, so their ValueChanged do not answer.
    Dim calculando As Boolean

    Private Sub distancia_calculador_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles distancia_calculador.ValueChanged, tiempo_calculador.ValueChanged
        If calculando Then Exit Sub
        calculando = True
        If sender Is distancia_calculador Then
            tiempo_calculador.Value = distancia_calculador.Value / velocidad_calculador * 1000
        Else
            distancia_calculador.Value = tiempo_calculador.Value * velocidad_calculador / 1000
        End If
        calculando = False
    End Sub

    Private Sub frecuencia_calculador_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles frecuencia_calculador.ValueChanged, lambda_calculador.ValueChanged, periodo_calculador.ValueChanged
        If calculando Then Exit Sub
        calculando = True
        Dim f As Decimal = frecuencia_calculador.Value
        If sender Is lambda_calculador Then f = velocidad_calculador / lambda_calculador.Value
        If sender Is periodo_calculador Then f = 1000 / periodo_calculador.Value
        frecuencia_calculador.Value = f
        lambda_calculador.Value = velocidad_calculador / f
        periodo_calculador.Value = 1000 / f
        calculando = False
    End Sub

    ''' <summary>
    ''' 20 log (a / b) and 10 log (a / b); a zero in either gives no logarithm and is left alone.
    ''' </summary>
    Private Sub logaritmos_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown14.ValueChanged, NumericUpDown15.ValueChanged, NumericUpDown17.ValueChanged, NumericUpDown18.ValueChanged
        If NumericUpDown14.Value > 0 And NumericUpDown15.Value > 0 Then
            NumericUpDown16.Value = CDec(20 * Math.Log10(NumericUpDown14.Value / NumericUpDown15.Value))
        End If
        If NumericUpDown17.Value > 0 And NumericUpDown18.Value > 0 Then
            NumericUpDown19.Value = CDec(10 * Math.Log10(NumericUpDown17.Value / NumericUpDown18.Value))
        End If
    End Sub

    ''' <summary>
    ''' Sum of two levels: coherent (TrackBar1 left) adds pressures, incoherent adds powers.
    ''' </summary>
    Private Sub suma_db_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown23.ValueChanged, NumericUpDown24.ValueChanged, TrackBar1.ValueChanged
        Dim factor As Double = 20
        If TrackBar1.Value = 1 Then factor = 10
        NumericUpDown25.Value = CDec(factor * Math.Log10(10 ^ (NumericUpDown23.Value / factor) + 10 ^ (NumericUpDown24.Value / factor)))
    End Sub

#End Region

End Class
