' Loads a saved project from its text form into the form's model and controls, starts a new empty
' project, prepares the save dialog, and handles a few layout toggles. Loading and resetting both
' set controles_deshabilitados True while they work: they clear the speaker, sub, box, mic, line,
' person and floor arrays, fill the model objects, and only then copy values into the on-screen
' controls. Derived geometry is recomputed (actualizarp, configura_puntos, actualizar_valores)
' before the controls read it. Both paths end with guarda_variable_proyecto, so the project text
' matches what was just loaded or cleared.
Option Strict Off
Imports System.IO.Ports
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Parses texto as a sequence of tags, each followed by its value, and rebuilds the whole scene
    ''' from it. ruta becomes the saved path and the window title. Each tag is expected to be
    ''' present: IndexOf is not checked for -1. Fixed-width flag strings are read by tag length plus
    ''' offset, colon-ended values are read up to the next ':', and numeric keys are read through
    ''' brasafen.
    ''' </summary>
    Public Sub abre_archivo_proyecto_235(ByVal texto As String, ByVal ruta As String)
        ' Stays True until the model and controls are filled, then is cleared further down.
        controles_deshabilitados = True

        Dim veces As Integer
        Dim i As Integer = 7
        Dim punt As Integer
        Dim cadena As String
        Dim index As Integer
        Dim veces2 As Integer = 0
        Dim versiondelarchivo As String

        ' This value is read but not used anywhere in this method.
        versiondelarchivo = brasafen_string("versionactualdegpa", texto)


        '-----------------------------------------'
        '-----------------------------------------'

        For veces = 1 To arrayelipsis.numeromaximodealtavoces
            ' The reset makes every element muted (1), in phase (0) and inactive. The flag strings
            ' below then only switch on what the file marks.
            speaker(veces).mute = 1
            mutes(veces).Image = bodega.muteoff.Image
            speaker(veces).polaridad = 0.0
            fases(veces).Image = bodega.faseok.Image
            speaker(veces).estado = 0
        Next
        For veces = 1 To 16

            subbajo(veces).mute = 1
            mutes_bajos(veces).Image = bodega.muteoff.Image
            check_bajos(veces).Checked = 0
            subbajo(veces).polaridad = 0.0
            fases_bajos(veces).Image = bodega.faseok.Image
            subbajo(veces).estado = 0
        Next


        For veces = 1 To numeromaximodecajasconcert
            concert(veces).mute = 1
            mute_bafle(veces).Image = bodega.muteoff.Image
            check_bafle(veces).Checked = 0

            concert(veces).polaridad = 0.0
            polaridad_bafle(veces).Image = bodega.faseok.Image

            concert(veces).estado = 0
        Next


        For veces = 1 To 10

            mic(veces).estado = 0
            check_mic(veces).Checked = 0
        Next

        For veces = 1 To 1000
            linea(veces).estado = 0
        Next

        For veces = 1 To 50

            humano(veces).estado = 0
        Next
        numero_de_humanos = 0


        For veces = 1 To 5
            piso(veces).estado = 0

        Next
        numerodelineas = 0
        colores_cambiados = 0
        blocdenotas.Text = ""

        '-----------------------------------------'
        '-----------------------------------------'

        punt = texto.IndexOf("existe_un_array", veces2)
        ' "existe_un_array" is 15 characters long, so punt + 15 is the first character after the
        ' tag, a single '1' or '0' flag.
        cadena = texto.Substring(punt + 15, 1)
        If cadena = "1" Then
            arrayelipsis.estado = 1
            Panelcreararray.Visible = 0
            Panelarray.Visible = 1
        Else
            arrayelipsis.estado = 0
            Panelcreararray.Visible = 1
            Panelarray.Visible = 0

        End If

        punt = texto.IndexOf("mute_array", veces2)
        ' One character per speaker follows the 10-character tag. For "mute_array0110", speakers 1
        ' and 4 become unmuted; any character other than '0' leaves the speaker muted.
        cadena = texto.Substring(punt + 10, arrayelipsis.numeromaximodealtavoces)
        For veces = 1 To arrayelipsis.numeromaximodealtavoces
            If cadena.Substring(veces - 1, 1) = "0" Then
                speaker(veces).mute = 0
            End If
        Next


        punt = texto.IndexOf("mic_estado", veces2)
        ' Ten characters, one per microphone; a '1' turns that mic on and ticks its checkbox.
        cadena = texto.Substring(punt + 10, 10)
        For veces = 1 To 10
            If cadena.Substring(veces - 1, 1) = "1" Then
                mic(veces).estado = 1
                check_mic(veces).Checked = 1
            End If
        Next

        punt = texto.IndexOf("mute_sub", veces2)
        cadena = texto.Substring(punt + 8, 16)
        For veces = 1 To 16
            If cadena.Substring(veces - 1, 1) = "0" Then
                subbajo(veces).mute = 0
            End If
        Next


        punt = texto.IndexOf("mute_bafles", veces2)
        ' The offset is taken from the tag's own length, which is the same as a literal 11.
        cadena = texto.Substring(punt + "mute_bafles".Length, 16)
        For veces = 1 To numeromaximodecajasconcert
            If cadena.Substring(veces - 1, 1) = "0" Then
                concert(veces).mute = 0
            End If
        Next

        punt = texto.IndexOf("fase_array", veces2)
        cadena = texto.Substring(punt + 10, arrayelipsis.numeromaximodealtavoces)
        For veces = 1 To arrayelipsis.numeromaximodealtavoces
            ' Each digit times π gives the polarity: '1' gives π (inverted) and '0' gives 0. The
            ' icons later compare against exactly Math.PI, so only digit 1 shows the inverted
            ' image.
            speaker(veces).polaridad = Math.PI * Val(cadena.Substring(veces - 1, 1))
        Next

        punt = texto.IndexOf("fase_sub", veces2)
        cadena = texto.Substring(punt + 8, 16)
        For veces = 1 To 16
            subbajo(veces).polaridad = Math.PI * Val(cadena.Substring(veces - 1, 1))
        Next


        punt = texto.IndexOf("fase_bafles", veces2)
        cadena = texto.Substring(punt + "fase_bafles".Length, numeromaximodecajasconcert)
        For veces = 1 To numeromaximodecajasconcert
            concert(veces).polaridad = Math.PI * Val(cadena.Substring(veces - 1, 1))
        Next



        punt = texto.IndexOf("estado_array", veces2)
        ' '1' marks the speaker active; other characters leave the estado of 0 set by the reset.
        cadena = texto.Substring(punt + 12, arrayelipsis.numeromaximodealtavoces)
        For veces = 1 To arrayelipsis.numeromaximodealtavoces
            If cadena.Substring(veces - 1, 1) = "1" Then
                speaker(veces).estado = 1
            End If
        Next

        punt = texto.IndexOf("estado_sub", veces2)
        cadena = texto.Substring(punt + 10, 16)
        For veces = 1 To 16
            If cadena.Substring(veces - 1, 1) = "1" Then
                subbajo(veces).estado = 1
            End If
        Next

        punt = texto.IndexOf("estado_bafles", veces2)
        cadena = texto.Substring(punt + "estado_bafles".Length, numeromaximodecajasconcert)
        For veces = 1 To numeromaximodecajasconcert
            If cadena.Substring(veces - 1, 1) = "1" Then
                concert(veces).estado = 1
            End If
        Next



        punt = texto.IndexOf("numerodealtavoces_array", veces2)
        index = texto.IndexOf(":", punt)
        ' For "numerodealtavoces_array12:", the tag is 23 characters long. The substring runs from
        ' punt + 23 up to the colon, giving "12", so Val returns 12.
        cadena = texto.Substring(punt + 23, index - punt - 23)
        arrayelipsis.numerodealtavoces = Val(cadena)

        punt = texto.IndexOf("rotaciontotal_array", veces2)
        index = texto.IndexOf(":", punt)
        cadena = texto.Substring(punt + 19, index - punt - 19)
        arrayelipsis.rotaciontotal = Val(cadena)
        For veces = 1 To arrayelipsis.numeromaximodealtavoces
            ' The index is closed with "_" so that the key for speaker 1 ("xspeaker1_") is not
            ' also a prefix of speaker 10's key ("xspeaker10_").
            speaker(veces).x = brasafen("xspeaker" & veces & "_", texto)
            speaker(veces).y = brasafen("yspeaker" & veces & "_", texto)
            speaker(veces).rotacion = brasafen("rotacionspeaker" & veces & "_", texto)
            speaker(veces).rotacionmostrable = brasafen("rotacionspeakermostrable" & veces & "_", texto)
            speaker(veces).gain = brasafen("gainspeaker" & veces & "_", texto)
            speaker(veces).delay = brasafen("delayspeaker" & veces & "_", texto)
            ' Every speaker receives the same master gain and delay. The master controls are later
            ' filled from speaker(1) alone.
            speaker(veces).gain_master = brasafen("gain_master_array", texto)
            speaker(veces).delay_master = brasafen("delay_master_array", texto)

        Next

        For veces = 1 To 16
            subbajo(veces).imagen.ubicacion.X = brasafen("ubicacionsubx" & veces & "_", texto)
            subbajo(veces).imagen.ubicacion.Y = brasafen("ubicacionsuby" & veces & "_", texto)
            subbajo(veces).imagen.rotacion = brasafen("rotacionsub" & veces, texto)
            subbajo(veces).rotacionmostrable = brasafen("rotacionsubmostrable" & veces, texto)
            subbajo(veces).gain = brasafen("gainsub" & veces, texto)
            subbajo(veces).delay = brasafen("delaysub" & veces, texto)
            subbajo(veces).gain_master = brasafen("gain_master_sub", texto)
            subbajo(veces).delay_master = brasafen("delay_master_sub", texto)

        Next


        For veces = 1 To numeromaximodecajasconcert
            concert(veces).x = brasafen("ubicacionbaflesx" & veces & "_", texto)
            concert(veces).y = brasafen("ubicacionbaflesy" & veces & "_", texto)
            concert(veces).rotacion = brasafen("rotacionbafles" & veces, texto)
            concert(veces).rotacionmostrable = brasafen("rotacionbaflesmostrable" & veces, texto)
            concert(veces).gain = brasafen("gainbafles" & veces, texto)
            concert(veces).delay = brasafen("delaybafles" & veces, texto)
            concert(veces).gain_master = brasafen("gain_master_bafles", texto)
            concert(veces).delay_master = brasafen("delay_master_bafles", texto)

        Next

        For veces = 1 To 10
            ' The stored coordinates are shifted by these fixed offsets on load, and the shifted
            ' values are what mxx/myy display.
            mic(veces).x = brasafen("ubicacionmicx" & veces & "_", texto) - 0.73
            mic(veces).y = brasafen("ubicacionmicy" & veces & "_", texto) + 1.61
            mxx(veces).Value = mic(veces).x
            myy(veces).Value = mic(veces).y
        Next


        cajafrecuencia.Value = brasafen("frecuencia", texto)

        '-----------------------------------------'
        '-----------------------------------------'

        punt = texto.IndexOf("colores", veces2)
        ' One character after the 7-character tag; only '1' marks the colour table as changed,
        ' otherwise it stays at 0.
        cadena = texto.Substring(punt + 7, 1)
        If cadena.Substring(0, 1) = "1" Then
            colores_cambiados = 1
        End If

        punt = texto.IndexOf("ancho_de_banda", 0)
        index = texto.IndexOf(":", punt)
        ' The bandwidth is kept as raw text, from the end of the tag up to the next colon.
        cadena = texto.Substring(punt + "ancho_de_banda".Length, index - punt - "ancho_de_banda".Length)
        anchobanda.Text = cadena


        '---------------------------------------------'
        '---------------------------------------------'
        punt = texto.IndexOf("blocdenotas", 0)
        ' "blocdenotasfin" itself starts with "blocdenotas", so the opening tag must appear before
        ' the closing one. An empty note gives a length of 0 and an empty text.
        index = texto.IndexOf("blocdenotasfin")
        cadena = texto.Substring(punt + "blocdenotas".Length, index - punt - "blocdenotas".Length)
        blocdenotas.Text = cadena

        numerodelineas = brasafen("numero_de_lineas", texto)
        ' Only the first numerodelineas lines are read and updated. The rest keep the estado of 0
        ' set by the 1000-line reset.
        For veces = 1 To numerodelineas
            linea(veces).x1 = brasafen("lineasx1_" & veces & "_", texto)
            linea(veces).y1 = brasafen("lineasy1_" & veces & "_", texto)
            linea(veces).x2 = brasafen("lineasx2_" & veces & "_", texto)
            linea(veces).y2 = brasafen("lineasy2_" & veces & "_", texto)
            linea(veces).estado = brasafen("lineaestado" & veces, texto)
            linea(veces).actualizar_valores()
        Next

        ' All 50 person slots are read regardless of the count, which is read afterwards.
        For veces = 1 To 50

            humano(veces).x = brasafen("humanosx" & veces & "_", texto)
            humano(veces).y = brasafen("humanosy" & veces & "_", texto)
            humano(veces).estado = brasafen("humanosestado" & veces, texto)

        Next
        numero_de_humanos = brasafen("numero_de_humanos", texto)
        '-----------------------------------------'
        '-----------------------------------------'

        For veces = 1 To 5
            piso(veces).p1.x = brasafen("ubicacionpisox1_" & veces & "_", texto)
            piso(veces).p1.y = brasafen("ubicacionpisoy1_" & veces & "_", texto)
            piso(veces).p2.x = brasafen("ubicacionpisox2_" & veces & "_", texto)
            piso(veces).p2.y = brasafen("ubicacionpisoy2_" & veces & "_", texto)
            piso(veces).estado = brasafen("estadopiso" & veces, texto)
        Next
        numerodesuperficies = brasafen("numerodesuperficies", texto)

        ' Only floor 1 gets actualizar_valores here; the other floors keep just their raw points
        ' and estado.
        piso(1).actualizar_valores()
        maneja_valores_versus_colores_tabla_nps()



        ' Derived shapes are rebuilt only after every position and rotation is loaded, since they
        ' read those fields.
        For veces = 1 To 50

            humano(veces).configura_puntos()

        Next

        For veces = 1 To arrayelipsis.numeromaximodealtavoces

            speaker(veces).actualizarp()
        Next

        For veces = 1 To 16
            subbajo(veces).actualizarp()
        Next

        For veces = 1 To numeromaximodecajasconcert

            concert(veces).actualizarp()
        Next
        ' Runs after every speaker, sub and box has recomputed its geometry.
        variacion_respuesta_frecuencia()


        ' Coordinate text boxes are filled only for the active speaker count. The other controls
        ' below cover the full maximum.
        For veces = 1 To arrayelipsis.numerodealtavoces
            coordenadax(veces).Text = speaker(veces).x
            coordenaday(veces).Text = speaker(veces).y
        Next
        For veces = 1 To arrayelipsis.numeromaximodealtavoces
            If speaker(veces).mute = 0 Then
                mutes(veces).Image = bodega.muteon.Image
            End If
            If speaker(veces).polaridad = Math.PI Then
                fases(veces).Image = bodega.faseinv.Image
            End If
            rotaciones(veces).Value = speaker(veces).rotacionmostrable
            ganancia(veces).Value = speaker(veces).gain
            delay(veces).Value = speaker(veces).delay

        Next
        xsuperior.Value = speaker(1).x
        ysuperior.Value = speaker(1).y
        numerodeclusters.Value = arrayelipsis.numerodealtavoces
        rotaciontotal.Value = arrayelipsis.rotaciontotal
        gain_master.Value = speaker(1).gain_master
        delay_master.Value = speaker(1).delay_master

        '------SUBBAJOS----'
        For veces = 1 To 16
            ' estado is numeric; any nonzero value is treated as True and ticks the box.
            If subbajo(veces).estado Then
                check_bajos(veces).Checked = 1
            End If

            coordenadax_bajos(veces).Value = subbajo(veces).imagen.ubicacion.X
            coordenaday_bajos(veces).Value = subbajo(veces).imagen.ubicacion.Y
            If subbajo(veces).mute = 0 Then
                mutes_bajos(veces).Image = bodega.muteon.Image
            End If
            If subbajo(veces).polaridad = Math.PI Then
                fases_bajos(veces).Image = bodega.faseinv.Image
            End If

            gains_bajos(veces).Value = subbajo(veces).gain
            delay_bajos(veces).Value = subbajo(veces).delay
            rotaciones_bajos(veces).Value = subbajo(veces).imagen.rotacion

        Next
        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master


        '----bafles-----'

        For veces = 1 To numeromaximodecajasconcert
            If concert(veces).estado Then
                check_bafle(veces).Checked = 1
            End If

            baflex(veces).Value = concert(veces).x
            bafley(veces).Value = concert(veces).y
            If concert(veces).mute = 0 Then
                mute_bafle(veces).Image = bodega.muteon.Image
            End If
            If concert(veces).polaridad = Math.PI Then
                polaridad_bafle(veces).Image = bodega.faseinv.Image
            End If

            gain_bafle(veces).Value = concert(veces).gain
            delay_bafle(veces).Value = concert(veces).delay
            rotacion_bafle(veces).Value = concert(veces).rotacion

        Next

        ' Like the array and sub masters, the box master controls are taken from element 1.
        gain_master_bafles.Value = concert(1).gain_master
        delay_master_bafles.Value = concert(1).delay_master

        ' Cleared before the array type text and panel height are set, so those two changes happen
        ' with the flag already False.
        controles_deshabilitados = False



        elige_tipo_de_array.Text = brasafen_string("tipo_de_array", texto)
        ' The panel height is computed after the array type is chosen, since the two lines run in
        ' that order.
        Panelarray.Height = tamaño_adecuado_panelarray()

        ' Rebuilds the project text from the just-loaded state, then records the path and marks
        ' the project saved.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True

        Me.Text = version & " - " & ruta
    End Sub
    ''' <summary>
    ''' Appends the Left, Top and Height of each layout panel to TextBox1, in three blocks, one line
    ''' per panel.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim cuantos As Integer
        ' Slots 2, 6, 7 and 13 are left Nothing; the loops run 1 to 12 and skip empty slots.
        Dim paneles(13) As Panel
        paneles(1) = panelcrossover
        paneles(3) = panelmicrofonos
        paneles(4) = paneldibuja
        paneles(5) = panelopciones
        paneles(8) = panelrespuesta
        paneles(9) = panelsuperficies
        paneles(10) = panelbafles
        paneles(12) = panel_vista_aerea
        ' Slot 11 holds whichever array panel is relevant, based on whether an array exists.
        If arrayelipsis.estado Then
            paneles(11) = Panelarray
        Else
            paneles(11) = Panelcreararray
        End If

        For cuantos = 1 To 12
            If paneles(cuantos) IsNot Nothing Then
                TextBox1.Text = TextBox1.Text & " panelin(" & cuantos & ").left = " & paneles(cuantos).Left & vbCr
            End If
        Next
        TextBox1.Text = TextBox1.Text & "                " & vbCr & vbCr
        For cuantos = 1 To 12
            If paneles(cuantos) IsNot Nothing Then
                TextBox1.Text = TextBox1.Text & " panelin(" & cuantos & ").top = " & paneles(cuantos).Top & vbCr
            End If
        Next
        TextBox1.Text = TextBox1.Text & "                 " & vbCr & vbCr

        For cuantos = 1 To 12
            If paneles(cuantos) IsNot Nothing Then
                TextBox1.Text = TextBox1.Text & " panelin(" & cuantos & ").height = " & paneles(cuantos).Height & vbCr
            End If
        Next


    End Sub

    Private Sub onoffvistaaerea_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles onoffvistaaerea.CheckedChanged
        ' sender is used late-bound (Option Strict Off), so .checked is resolved at run time on
        ' the checkbox.
        panelvistaaerea.Visible = sender.checked
        If sender.checked Then
            ' Fixed expanded height while the aerial view is on. When it is off, the height comes
            ' from tamaño_adecuado. The view lies under the plan, below the colour legend.
            panelvistaaerea.BringToFront()
            colores.BringToFront()
            Panel1.Height = 737
        Else
            Panel1.Height = tamaño_adecuado(Panel1)
        End If

    End Sub

    ''' <summary>
    ''' Shared by two buttons; resets the form to an empty project.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click, Button22.Click

        ' Called before anything is cleared, while the current project state is still intact.
        cuidado_con_los_cambios()
        Me.Text = version

        controles_deshabilitados = True
        proyecto = ""
        ' Assigning 0 here marks the project unsaved, the opposite of True at the end of loading.
        proyecto_guardado = 0
        '-----------------------------------------'
        '-----------------------------------------'

        Dim veces As Integer

        For veces = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(veces).mute = 1
            mutes(veces).Image = bodega.muteoff.Image
            speaker(veces).polaridad = 0.0
            fases(veces).Image = bodega.faseok.Image
            speaker(veces).estado = 0
        Next


        ' Unlike loading, this loop runs to numeromaximodesubbajos and also zeroes every sub
        ' control, not just the model flags.
        For veces = 1 To numeromaximodesubbajos

            subbajo(veces).mute = 1
            mutes_bajos(veces).Image = bodega.muteoff.Image
            check_bajos(veces).Checked = 0
            subbajo(veces).polaridad = 0.0
            fases_bajos(veces).Image = bodega.faseok.Image
            subbajo(veces).estado = 0
            subbajo(veces).rotacion = 0
            subbajo(veces).rotacionmostrable = 0
            check_bajos(veces).Checked = 0
            coordenadax_bajos(veces).Value = 0
            coordenaday_bajos(veces).Value = 0
            gains_bajos(veces).Value = 0
            delay_bajos(veces).Value = 0
            rotaciones_bajos(veces).Value = 0
            subbajo(veces).gain_master = 0
            subbajo(veces).delay_master = 0
        Next
        gain_master_bajos.Value = 0
        delay_master_bajos.Value = 0
        mute_master_bajos.Image = bodega.muteoff.Image


        For veces = 1 To numeromaximodecajasconcert
            concert(veces).mute = 1
            mute_bafle(veces).Image = bodega.muteoff.Image
            check_bafle(veces).Checked = 0

            concert(veces).polaridad = 0.0
            polaridad_bafle(veces).Image = bodega.faseok.Image

            concert(veces).estado = 0
            concert(veces).rotacion = 0
            concert(veces).rotacionmostrable = 0
            baflex(veces).Value = 0
            bafley(veces).Value = 0
            rotacion_bafle(veces).Value = 0
            delay_bafle(veces).Value = 0
            gain_bafle(veces).Value = 0
            concert(veces).gain_master = 0
            concert(veces).delay_master = 0
        Next
        gain_master_bafles.Value = 0
        delay_master_bafles.Value = 0
        mute_master_bafles.Image = bodega.muteoff.Image


        For veces = 1 To 10

            mic(veces).estado = 0
            check_mic(veces).Checked = 0
            mxx(veces).Value = 0
            myy(veces).Value = 0
        Next

        For veces = 1 To 1000
            linea(veces).estado = 0
        Next

        For veces = 1 To 50

            humano(veces).estado = 0
        Next
        numero_de_humanos = 0


        For veces = 1 To 5
            piso(veces).estado = 0

        Next
        numerodelineas = 0
        ' Clears the four group memberships of each sub, in both the model array and its
        ' checkboxes.
        For veces = 1 To numeromaximodesubbajos
            For grupo_n As Integer = 1 To 4
                grupo(grupo_n, veces) = False
                grupo_check(grupo_n, veces).Checked = False
            Next
        Next
        For veces = 1 To numero_maximo_de_circulos
            circulo(veces).estado = False
            estado_circulo(veces).Checked = False
        Next
        For veces = 1 To numero_maximo_de_palabras
            palabra(veces).estado = False
            check_palabra(veces).Checked = False
        Next
        camara_de_reflexiones.estado = False
        CheckBox3.Checked = False
        colores_cambiados = 0
        blocdenotas.Text = ""
        arrayelipsis.estado = 0

        Panelarray.Visible = 0
        Panelcreararray.Visible = 1


        ' The field is cleared and redrawn only after every element is deactivated.
        borrar_campo()
        dibujador()


        controles_deshabilitados = False
        ' The serialized text of the empty state is kept in proyecto_vacio_para_comparacion, and
        ' proyecto is then emptied again.
        guarda_variable_proyecto()
        proyecto_vacio_para_comparacion = proyecto
        proyecto = ""

        ' An empty path means the new project has no file yet.
        ruta_proyecto_guardado = ""
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' proyecto is refreshed from the current state before the dialog opens.
        guarda_variable_proyecto()
        ' Files are filtered to the .obvobex extension.
        SaveFileDialog1.Filter = "Guardar Proyecto G.P.A. 2.2 |*.obvobex"
        SaveFileDialog1.Title = "Guarda un Proyecto G.P.A. 2.2"
        SaveFileDialog1.FileName = ""
        ' RestoreDirectory returns the working directory to its previous value after the dialog
        ' closes.
        SaveFileDialog1.RestoreDirectory = True
        ' The dialog result is not examined here, and this method itself writes no file.
        SaveFileDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Double-clicking toggles the tab control between a 25-pixel collapsed strip and its previous
    ''' height.
    ''' </summary>
    Private Sub TabControl1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseDoubleClick

        Dim arriba, abajo As New Point(0, 0)
        arriba.Y = 300
        arriba.X = 5

        abajo.Y = 345
        abajo.X = 25
        ' Any height above 50 counts as expanded, and that height is stored before collapsing.
        ' Restoring reuses the stored value, so collapsing twice in a row cannot happen.
        If TabControl1.Height > 50 Then
            tabcontrol1_alto = TabControl1.Height
            TabControl1.Height = 25

        Else
            Refresh()
            TabControl1.Height = tabcontrol1_alto
        End If
    End Sub
End Class
