' Fills two form-level configuration objects, sub_true_omni and sub_wea118s_horizontal, each with
' a display name, a max_spl of 134 and a 25-entry ascending frequency table on its reductor
' member. Only the True-omni routine also builds an outline drawing on imagen: it stores vertex
' coordinates and index pairs joining them, then calls actualizar_puntos. The horizontal routine
' ends its table at 16000 instead of 20000 and turns on correccion_guia_de_onda, which the
' True-omni routine leaves as it was. Neither routine reads earlier state, but both assume the
' objects and their indexed arrays already exist and hold at least the indices written.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form
    Sub zzzzzz_configuracion_sub_true_omni()
        sub_true_omni.name = "True-omni"

        sub_true_omni.max_spl = 134

        Dim y, hx As Single
        ' hx is the full width of the box and y is half its height, so the outline spans x from
        ' -0.8 to 0 and y from -0.25 to 0.25.
        hx = 0.8
        y = 0.25
        ' The counts are set first and match the indices written below, 1 to 6 and 1 to 5.
        sub_true_omni.imagen.numero_de_puntos = 6
        sub_true_omni.imagen.numero_de_lineas = 5
        ' Vertex 1 is the origin, vertices 2 and 3 end the edge at x = 0, 4 and 5 end the edge at
        ' x = -0.8, and vertex 6 is (-0.4, 0).
        sub_true_omni.imagen.vertice(1).X = 0
        sub_true_omni.imagen.vertice(1).Y = 0
        sub_true_omni.imagen.vertice(2).X = 0
        sub_true_omni.imagen.vertice(2).Y = -y
        sub_true_omni.imagen.vertice(3).X = 0
        sub_true_omni.imagen.vertice(3).Y = +y
        sub_true_omni.imagen.vertice(4).X = -hx
        sub_true_omni.imagen.vertice(4).Y = -y
        sub_true_omni.imagen.vertice(5).X = -hx
        sub_true_omni.imagen.vertice(5).Y = y
        sub_true_omni.imagen.vertice(6).X = -hx / 2
        sub_true_omni.imagen.vertice(6).Y = 0
        ' Each pair names two vertex indices to join. Pairs 1 to 4 trace a rectangle 0.8 wide by
        ' 0.5 tall to the left of the origin: 2–3 is the right edge, 5–3 the top, 5–4 the left and
        ' 2–4 the bottom.
        sub_true_omni.imagen.par_de_puntos(1).numero_1 = 2
        sub_true_omni.imagen.par_de_puntos(1).numero_2 = 3
        sub_true_omni.imagen.par_de_puntos(2).numero_1 = 5
        sub_true_omni.imagen.par_de_puntos(2).numero_2 = 3
        sub_true_omni.imagen.par_de_puntos(3).numero_1 = 5
        sub_true_omni.imagen.par_de_puntos(3).numero_2 = 4
        sub_true_omni.imagen.par_de_puntos(4).numero_1 = 2
        sub_true_omni.imagen.par_de_puntos(4).numero_2 = 4
        ' Pair 5 draws a horizontal stroke from the origin to vertex 6, halfway across the box.
        sub_true_omni.imagen.par_de_puntos(5).numero_1 = 1
        sub_true_omni.imagen.par_de_puntos(5).numero_2 = 6
        ' Called only once every vertex and pair has been filled in.
        sub_true_omni.imagen.actualizar_puntos()

        ' Entries are indexed 1 to 25 to match numero_de_frecuencias, and the values rise with the
        ' index.
        sub_true_omni.reductor.numero_de_frecuencias = 25
        sub_true_omni.reductor.frecuencia(1) = 15
        sub_true_omni.reductor.frecuencia(2) = 25
        sub_true_omni.reductor.frecuencia(3) = 31
        sub_true_omni.reductor.frecuencia(4) = 40
        sub_true_omni.reductor.frecuencia(5) = 50
        sub_true_omni.reductor.frecuencia(6) = 63
        sub_true_omni.reductor.frecuencia(7) = 80
        sub_true_omni.reductor.frecuencia(8) = 100
        sub_true_omni.reductor.frecuencia(9) = 125
        sub_true_omni.reductor.frecuencia(10) = 160
        sub_true_omni.reductor.frecuencia(11) = 200
        sub_true_omni.reductor.frecuencia(12) = 250
        sub_true_omni.reductor.frecuencia(13) = 315
        sub_true_omni.reductor.frecuencia(14) = 400
        sub_true_omni.reductor.frecuencia(15) = 500
        sub_true_omni.reductor.frecuencia(16) = 630
        sub_true_omni.reductor.frecuencia(17) = 800
        sub_true_omni.reductor.frecuencia(18) = 1000
        sub_true_omni.reductor.frecuencia(19) = 1250
        sub_true_omni.reductor.frecuencia(20) = 1600
        sub_true_omni.reductor.frecuencia(21) = 6300
        sub_true_omni.reductor.frecuencia(22) = 8000
        sub_true_omni.reductor.frecuencia(23) = 10000
        sub_true_omni.reductor.frecuencia(24) = 12500
        sub_true_omni.reductor.frecuencia(25) = 20000


    End Sub
    ''' <summary>
    ''' Sets no imagen geometry, unlike the True-omni routine.
    ''' </summary>
    Sub zzzzzz_configuracion_sub_wea118s_horizontal()
        sub_wea118s_horizontal.name = "Sub Obvobex 1"
        sub_wea118s_horizontal.max_spl = 134
        sub_wea118s_horizontal.reductor.numero_de_frecuencias = 25
        sub_wea118s_horizontal.reductor.frecuencia(1) = 15
        sub_wea118s_horizontal.reductor.frecuencia(2) = 25
        sub_wea118s_horizontal.reductor.frecuencia(3) = 31
        sub_wea118s_horizontal.reductor.frecuencia(4) = 40
        sub_wea118s_horizontal.reductor.frecuencia(5) = 50
        sub_wea118s_horizontal.reductor.frecuencia(6) = 63
        sub_wea118s_horizontal.reductor.frecuencia(7) = 80
        sub_wea118s_horizontal.reductor.frecuencia(8) = 100
        sub_wea118s_horizontal.reductor.frecuencia(9) = 125
        sub_wea118s_horizontal.reductor.frecuencia(10) = 160
        sub_wea118s_horizontal.reductor.frecuencia(11) = 200
        sub_wea118s_horizontal.reductor.frecuencia(12) = 250
        sub_wea118s_horizontal.reductor.frecuencia(13) = 315
        sub_wea118s_horizontal.reductor.frecuencia(14) = 400
        sub_wea118s_horizontal.reductor.frecuencia(15) = 500
        sub_wea118s_horizontal.reductor.frecuencia(16) = 630
        sub_wea118s_horizontal.reductor.frecuencia(17) = 800
        sub_wea118s_horizontal.reductor.frecuencia(18) = 1000
        sub_wea118s_horizontal.reductor.frecuencia(19) = 1250
        sub_wea118s_horizontal.reductor.frecuencia(20) = 1600
        sub_wea118s_horizontal.reductor.frecuencia(21) = 6300
        sub_wea118s_horizontal.reductor.frecuencia(22) = 8000
        sub_wea118s_horizontal.reductor.frecuencia(23) = 10000
        sub_wea118s_horizontal.reductor.frecuencia(24) = 12500
        ' This table tops out at 16000, where the True-omni one ends at 20000.
        sub_wea118s_horizontal.reductor.frecuencia(25) = 16000
        sub_wea118s_horizontal.reductor.correccion_guia_de_onda = True

    End Sub

End Class
