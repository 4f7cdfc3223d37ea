' Sets up all the in-memory state the main form needs, once, when the form loads. It fixes the
' limits and starting zoom of the plan, aerial and frequency-response views and sizes the shared
' arrays. It creates the model objects and fills index tables that tie numbered designer controls
' (subwoofer rows, concert rows, array speakers, microphones, plan labels, reduction circles) to
' row numbers, so other routines can loop over them. It then configures the speaker, subwoofer and
' concert models, gives each row a default model, stacks the row controls at a fixed pitch and
' snapshots the initialised project text as a comparison baseline. When the program was started
' with exactly one argument, it opens that path as a project. Order matters: objects are created
' before they go into tables, obvobex_1 is configured before its geometry reaches the speakers,
' and the baseline is taken before any file is loaded.
Imports System.IO

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once, through Handles MyBase.Load, before the form is first shown. The routines it
    ''' calls work on form-level fields, so their relative order in this method is part of how the
    ''' form works.
    ''' </summary>
    Private Sub obvobex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'incializa los contadores


        Dim i As Integer
        ' dsubbajo, dlinea and dlinea_grupo hold layout values in pixels and are used twice: first
        ' for the 20 subwoofer rows, then again for the 10 concert rows near the end.
        Dim dsubbajo As Integer
        Dim dlinea As Integer
        Dim dlinea_grupo As Integer

        ' The window title is set from this string near the end of the method, after the project
        ' baseline has been captured.
        version = "OBVOBEX 2.49"
        ' Only numero_maximo_de_circulos, numeromaximodesubbajos and numeromaximodecajasconcert
        ' bound loops in this method. The palabras, superficies and humanos limits only size their
        ' arrays; their fill loops use the literals 5, 5 and 50, which equal these constants.
        numero_maximo_de_circulos = 3
        numero_maximo_de_palabras = 5
        numero_maximo_de_humanos = 50
        numero_maximo_de_superficies = 5
        numeromaximodesubbajos = 20
        numeromaximodecajasconcert = 10
        arrayelipsis = New arreglo
        linea_utilitaria = New linea

        ' vista inicial del plano (los mismos limites que el planificador) y de la respuesta de frecuencia
        anchomaximo = 150
        ' Plan-view bounds: widths from 5 to 150, heights from 15 to 90, x from -50 to 150 and y
        ' from -50 to 90.
        anchominimo = 5
        altomaximo = 90
        altominimo = 15
        xmaximo = 150
        xminimo = -50
        ymaximo = 90
        yminimo = -50
        ' The aerial view starts from the plan view's limits. Its z range takes the plan's y
        ' range, so z runs from -50 to 90 here.
        ancho_maximo_aereo = anchomaximo
        ancho_minimo_aereo = anchominimo
        xmaximo_aereo = xmaximo
        xminimo_aereo = xminimo
        zmaximo_aereo = ymaximo
        zminimo_aereo = yminimo
        ' The first window on the plan has its corner at (0, 0) and is 50 units wide. Its height
        ' is not set directly; it is derived below from the shape of PictureBox1.
        xizquierdo = 0
        yabajo = 0
        ancho = 50
        ' With a 500-pixel-wide PictureBox1, factorzoom is 500 / 10 / 50 = 1. alto reuses that
        ' factor, so a 400-pixel-high box gives 400 / 10 / 1 = 40 units, and both axes keep the
        ' same scale.
        factorzoom = PictureBox1.Width / 10 / ancho
        alto = PictureBox1.Height / 10 / factorzoom
        ' The right and top edges are the origin plus the size. With the example above, the
        ' visible plan runs from x 0 to 50 and from y 0 to 40.
        xderecho = xizquierdo + ancho
        yarriba = yabajo + alto
        ' The aerial floor is -15 divided by the zoom: -15 with factorzoom 1, and -7.5 with
        ' factorzoom 2. A larger zoom moves it closer to zero.
        zabajo_aereo = (-15) / factorzoom
        maximonps = 112
        minimonps = 78
        frecuencia_izquierda = 20
        octavas = 10
        ' The right edge of the frequency axis is ten octaves above 20: 20 * 2^10 = 20480.
        frecuencia_derecha = frecuencia_izquierda * 2 ^ octavas
        nivel_db_abajo = 40
        rango_dinamico_db = 100
        ' The level axis runs from 40 up to 40 + 100 = 140.
        nivel_db_arriba = nivel_db_abajo + rango_dinamico_db
        ' Decibels per vertical pixel of respfrecuencia: a 400-pixel-high chart gives 100 / 400 =
        ' 0.25.
        factorzoom_db = rango_dinamico_db / respfrecuencia.Height
        ' Takes whatever value the presicionvelocidad control carries at this moment, which is its
        ' designer value, since nothing in this method has touched it yet.
        vel = presicionvelocidad.Value

        ' ReDim takes upper bounds, so each array has slots 0 to n, and most fills below start at
        ' 1. circulo is sized by numero_maximo_de_circulos, but the circle control arrays beside
        ' it use a literal 3. The loops below index both with the same i up to that constant.
        ReDim circulo(numero_maximo_de_circulos), ubicacion_circulo_x(3), ubicacion_circulo_y(3), radio_circulo(3), estado_circulo(3), boton_set_circulo(3)
        ' palabra follows numero_maximo_de_palabras, while the label control arrays use a literal
        ' 5; all of them are filled for indices 1 to 5.
        ReDim palabra(numero_maximo_de_palabras), check_palabra(5), x_palabra(5), y_palabra(5), set_palabra(5), size_palabra(5), vertical_palabra(5), frase(5)
        ' grupo and grupo_check are indexed by group (1 to 4) and subwoofer row (1 to 20).
        ReDim grupo(4, 20), grupo_check(4, 20)
        ' The concert-row arrays have a bound of 10, matching numeromaximodecajasconcert. The
        ' subwoofer-row arrays on the next line have a bound of 20, matching
        ' numeromaximodesubbajos. The layout loops near the end index both up to those constants.
        ReDim check_bafle(10), baflex(10), bafley(10), set_bafle(10), mute_bafle(10), polaridad_bafle(10), gain_bafle(10), delay_bafle(10), rotacion_bafle(10), modelo_cajas_concert(10)
        ReDim check_bajos(20), set_bajos(20), modelo_bajos(20), coordenadax_bajos(20), coordenaday_bajos(20), rotaciones_bajos(20), mutes_bajos(20), fases_bajos(20), delay_bajos(20), gains_bajos(20)
        ' There are sixteen slots per control type for the array speakers, matching the 16
        ' altavozarray and altavocete objects below and the 16-step geometry loop.
        ReDim coordenadax(16), coordenaday(16), rotaciones(16), ganancia(16), delay(16), mutes(16), fases(16), parlant(16)
        ReDim mic(10), micro(10), mxx(10), myy(10), check_mic(10), borramic(10), nps_inmediato(10)
        ReDim speaker(16), subbajo(20), concert(numeromaximodecajasconcert)
        ' linea gets 1001 slots, 0 to 1000, and every one of them is filled further down.
        ReDim piso(numero_maximo_de_superficies), reductor(10), humano(numero_maximo_de_humanos), linea(1000)
        ReDim Reduccion_polar(31, 72), reduccion_frecuencia_bajos(31), colornps(475), colorescambiados(9)

        ' The microphone, array-speaker, subwoofer and altavocete objects are created here because
        ' the tables mic, speaker, subbajo and parlant are filled from these fields later in the
        ' method. A field assigned before it is created would put Nothing into its table.
        mic1 = New microfono
        mic2 = New microfono
        mic3 = New microfono
        mic4 = New microfono
        mic5 = New microfono
        mic6 = New microfono
        mic7 = New microfono
        mic8 = New microfono
        mic9 = New microfono
        mic10 = New microfono
        altavozarray1 = New altavozarray
        altavozarray2 = New altavozarray
        altavozarray3 = New altavozarray
        altavozarray4 = New altavozarray
        altavozarray5 = New altavozarray
        altavozarray6 = New altavozarray
        altavozarray7 = New altavozarray
        altavozarray8 = New altavozarray
        altavozarray9 = New altavozarray
        altavozarray10 = New altavozarray
        altavozarray11 = New altavozarray
        altavozarray12 = New altavozarray
        altavozarray13 = New altavozarray
        altavozarray14 = New altavozarray
        altavozarray15 = New altavozarray
        altavozarray16 = New altavozarray
        subbajo1 = New subbajo
        subbajo2 = New subbajo
        subbajo3 = New subbajo
        subbajo4 = New subbajo
        subbajo5 = New subbajo
        subbajo6 = New subbajo
        subbajo7 = New subbajo
        subbajo8 = New subbajo
        subbajo9 = New subbajo
        subbajo10 = New subbajo
        subbajo11 = New subbajo
        subbajo12 = New subbajo
        subbajo13 = New subbajo
        subbajo14 = New subbajo
        subbajo15 = New subbajo
        subbajo16 = New subbajo
        subbajo17 = New subbajo
        subbajo18 = New subbajo
        subbajo19 = New subbajo
        subbajo20 = New subbajo
        altavocete1 = New altavocete
        altavocete2 = New altavocete
        altavocete3 = New altavocete
        altavocete4 = New altavocete
        altavocete5 = New altavocete
        altavocete6 = New altavocete
        altavocete7 = New altavocete
        altavocete8 = New altavocete
        altavocete9 = New altavocete
        altavocete10 = New altavocete
        altavocete11 = New altavocete
        altavocete12 = New altavocete
        altavocete13 = New altavocete
        altavocete14 = New altavocete
        altavocete15 = New altavocete
        altavocete16 = New altavocete

        ' Every pen starts white and one pixel wide.
        lapiz_array = New Pen(Color.White, 1)
        lapiz_sub = New Pen(Color.White, 1)
        lapiz_concert = New Pen(Color.White, 1)
        lapiz_superficies = New Pen(Color.White, 1)
        lapiz_humanos = New Pen(Color.White, 1)
        lapiz_microfonos = New Pen(Color.White, 1)
        lapiz_cuadradito_seleccion = New Pen(Color.White, 1)
        lapiz_blanco = New Pen(Color.White, 1)

        ' Each circle object has to exist before the loop further down sets its radio.
        For i = 1 To numero_maximo_de_circulos
            circulo(i) = New circulo
        Next i

        'incializa las direcciones de los circulos de reduccion

        ubicacion_circulo_x(1) = NumericUpDown39
        ' These tables tie circle numbers 1 to 3 to their x, y and radius NumericUpDown controls.
        ' Each circle's three controls carry consecutive designer numbers in the order radius, y,
        ' x (37/38/39, 40/41/42, 43/44/45).
        ubicacion_circulo_x(2) = NumericUpDown42
        ubicacion_circulo_x(3) = NumericUpDown45

        ubicacion_circulo_y(1) = NumericUpDown38
        ubicacion_circulo_y(2) = NumericUpDown41
        ubicacion_circulo_y(3) = NumericUpDown44


        radio_circulo(1) = NumericUpDown37
        radio_circulo(2) = NumericUpDown40
        radio_circulo(3) = NumericUpDown43
        ' Each circle starts with the radius its control shows, which a project file also carries.
        For i = 1 To numero_maximo_de_circulos
            circulo(i).radio = radio_circulo(i).Value
        Next i

        ' Each circle's check box and set button use the same circle index as its position
        ' controls above.
        estado_circulo(1) = CheckBox13
        estado_circulo(2) = CheckBox14
        estado_circulo(3) = CheckBox15

        boton_set_circulo(1) = Button23
        boton_set_circulo(2) = Button24
        boton_set_circulo(3) = Button25

        'incializa las direcciones de las camaras de reflexiones

        camara_de_reflexiones = New camara_de_reflexiones_rectangular

        'incializa las direcciones del reductor polar

        For i = 0 To 10

            ' The loop fills all eleven reductor slots, 0 to 10, before
            ' configuradordereduccionpolar_cajas_concert runs on the next step.
            reductor(i) = New reductor_polar

        Next i

        configuradordereduccionpolar_cajas_concert()

        'incializa las direcciones de las palabras del plano

        For i = 1 To 5

            palabra(i) = New palabras

        Next i

        ' Each of the five plan labels gets one control of every kind, indexed 1 to 5 to match
        ' palabra.
        check_palabra(1) = check_palabra1
        check_palabra(2) = check_palabra2
        check_palabra(3) = check_palabra3
        check_palabra(4) = check_palabra4
        check_palabra(5) = check_palabra5

        check_palabra(1) = check_palabra1
        check_palabra(2) = check_palabra2
        check_palabra(3) = check_palabra3
        check_palabra(4) = check_palabra4
        check_palabra(5) = check_palabra5

        x_palabra(1) = x_palabra1
        x_palabra(2) = x_palabra2
        x_palabra(3) = x_palabra3
        x_palabra(4) = x_palabra4
        x_palabra(5) = x_palabra5

        y_palabra(1) = y_palabra1
        y_palabra(2) = y_palabra2
        y_palabra(3) = y_palabra3
        y_palabra(4) = y_palabra4
        y_palabra(5) = y_palabra5

        set_palabra(1) = set_palabra1
        set_palabra(2) = set_palabra2
        set_palabra(3) = set_palabra3
        set_palabra(4) = set_palabra4
        set_palabra(5) = set_palabra5

        size_palabra(1) = size_palabra1
        size_palabra(2) = size_palabra2
        size_palabra(3) = size_palabra3
        size_palabra(4) = size_palabra4
        size_palabra(5) = size_palabra5

        vertical_palabra(1) = vertical_palabra1
        vertical_palabra(2) = vertical_palabra2
        vertical_palabra(3) = vertical_palabra3
        vertical_palabra(4) = vertical_palabra4
        vertical_palabra(5) = vertical_palabra5

        frase(1) = frase1
        frase(2) = frase2
        frase(3) = frase3
        frase(4) = frase4
        frase(5) = frase5

        'incializa las direcciones del array de bafles (en la ventana solo aparece una columna
        'los controles son 4 veces mas y se unen en un array, para que en la ventana parezcan 4
        'y en la lógica funcionen como 1 sola, es decir se elige entre 4 la que se quiere aparezcan
        'en la ventana. Es un truco para simplificar el software y mantener la compatibilidad
        'con las librerias antiguas de configuraciones de componentes

        grupo_check(1, 1) = grupo1_1
        ' The first index is the group and the second the subwoofer row. Groups 1 and 2 use named
        ' controls in row order.
        grupo_check(1, 2) = grupo1_2
        grupo_check(1, 3) = grupo1_3
        grupo_check(1, 4) = grupo1_4
        grupo_check(1, 5) = grupo1_5
        grupo_check(1, 6) = grupo1_6
        grupo_check(1, 7) = grupo1_7
        grupo_check(1, 8) = grupo1_8
        grupo_check(1, 9) = grupo1_9
        grupo_check(1, 10) = grupo1_10
        grupo_check(1, 11) = grupo1_11
        grupo_check(1, 12) = grupo1_12
        grupo_check(1, 13) = grupo1_13
        grupo_check(1, 14) = grupo1_14
        grupo_check(1, 15) = grupo1_15
        grupo_check(1, 16) = grupo1_16
        grupo_check(1, 17) = grupo1_17
        grupo_check(1, 18) = grupo1_18
        grupo_check(1, 19) = grupo1_19
        grupo_check(1, 20) = grupo1_20


        grupo_check(2, 1) = grupo2_1
        grupo_check(2, 2) = grupo2_2
        grupo_check(2, 3) = grupo2_3
        grupo_check(2, 4) = grupo2_4
        grupo_check(2, 5) = grupo2_5
        grupo_check(2, 6) = grupo2_6
        grupo_check(2, 7) = grupo2_7
        grupo_check(2, 8) = grupo2_8
        grupo_check(2, 9) = grupo2_9
        grupo_check(2, 10) = grupo2_10
        grupo_check(2, 11) = grupo2_11
        grupo_check(2, 12) = grupo2_12
        grupo_check(2, 13) = grupo2_13
        grupo_check(2, 14) = grupo2_14
        grupo_check(2, 15) = grupo2_15
        grupo_check(2, 16) = grupo2_16
        grupo_check(2, 17) = grupo2_17
        grupo_check(2, 18) = grupo2_18
        grupo_check(2, 19) = grupo2_19
        grupo_check(2, 20) = grupo2_20


        ' Groups 3 and 4 use designer-numbered check boxes in descending order. For group 3, row 1
        ' is CheckBox62 and row 20 is CheckBox43; for group 4 they run from CheckBox82 down to
        ' CheckBox63. Renumbering these controls in the designer changes which row each box
        ' belongs to.
        grupo_check(3, 1) = CheckBox62
        grupo_check(3, 2) = CheckBox61
        grupo_check(3, 3) = CheckBox60
        grupo_check(3, 4) = CheckBox59
        grupo_check(3, 5) = CheckBox58
        grupo_check(3, 6) = CheckBox57
        grupo_check(3, 7) = CheckBox56
        grupo_check(3, 8) = CheckBox55
        grupo_check(3, 9) = CheckBox54
        grupo_check(3, 10) = CheckBox53
        grupo_check(3, 11) = CheckBox52
        grupo_check(3, 12) = CheckBox51
        grupo_check(3, 13) = CheckBox50
        grupo_check(3, 14) = CheckBox49
        grupo_check(3, 15) = CheckBox48
        grupo_check(3, 16) = CheckBox47
        grupo_check(3, 17) = CheckBox46
        grupo_check(3, 18) = CheckBox45
        grupo_check(3, 19) = CheckBox44
        grupo_check(3, 20) = CheckBox43


        grupo_check(4, 1) = CheckBox82
        grupo_check(4, 2) = CheckBox81
        grupo_check(4, 3) = CheckBox80
        grupo_check(4, 4) = CheckBox79
        grupo_check(4, 5) = CheckBox78
        grupo_check(4, 6) = CheckBox77
        grupo_check(4, 7) = CheckBox76
        grupo_check(4, 8) = CheckBox75
        grupo_check(4, 9) = CheckBox74
        grupo_check(4, 10) = CheckBox73
        grupo_check(4, 11) = CheckBox72
        grupo_check(4, 12) = CheckBox71
        grupo_check(4, 13) = CheckBox70
        grupo_check(4, 14) = CheckBox69
        grupo_check(4, 15) = CheckBox68
        grupo_check(4, 16) = CheckBox67
        grupo_check(4, 17) = CheckBox66
        grupo_check(4, 18) = CheckBox65
        grupo_check(4, 19) = CheckBox64
        grupo_check(4, 20) = CheckBox63


        'incializa las direcciones del array de bafles

        check_bafle(1) = check_bafle_1
        ' These are the per-row controls for the ten concert boxes, indexed 1 to 10 like
        ' concert(). The layout loop near the end moves them by the same index.
        check_bafle(2) = check_bafle_2
        check_bafle(3) = check_bafle_3
        check_bafle(4) = check_bafle_4
        check_bafle(5) = check_bafle_5
        check_bafle(6) = check_bafle_6
        check_bafle(7) = check_bafle_7
        check_bafle(8) = check_bafle_8
        check_bafle(9) = check_bafle_9
        check_bafle(10) = check_bafle_10

        baflex(1) = baflex1
        baflex(2) = baflex2
        baflex(3) = baflex3
        baflex(4) = baflex4
        baflex(5) = baflex5
        baflex(6) = baflex6
        baflex(7) = baflex7
        baflex(8) = baflex8
        baflex(9) = baflex9
        baflex(10) = baflex10

        bafley(1) = bafley1
        bafley(2) = bafley2
        bafley(3) = bafley3
        bafley(4) = bafley4
        bafley(5) = bafley5
        bafley(6) = bafley6
        bafley(7) = bafley7
        bafley(8) = bafley8
        bafley(9) = bafley9
        bafley(10) = bafley10

        set_bafle(1) = set_bafle1
        set_bafle(2) = set_bafle2
        set_bafle(3) = set_bafle3
        set_bafle(4) = set_bafle4
        set_bafle(5) = set_bafle5
        set_bafle(6) = set_bafle6
        set_bafle(7) = set_bafle7
        set_bafle(8) = set_bafle8
        set_bafle(9) = set_bafle9
        set_bafle(10) = set_bafle10

        mute_bafle(1) = mute_bafle1
        mute_bafle(2) = mute_bafle2
        mute_bafle(3) = mute_bafle3
        mute_bafle(4) = mute_bafle4
        mute_bafle(5) = mute_bafle5
        mute_bafle(6) = mute_bafle6
        mute_bafle(7) = mute_bafle7
        mute_bafle(8) = mute_bafle8
        mute_bafle(9) = mute_bafle9
        mute_bafle(10) = mute_bafle10

        polaridad_bafle(1) = polaridad_bafle1
        polaridad_bafle(2) = polaridad_bafle2
        polaridad_bafle(3) = polaridad_bafle3
        polaridad_bafle(4) = polaridad_bafle4
        polaridad_bafle(5) = polaridad_bafle5
        polaridad_bafle(6) = polaridad_bafle6
        polaridad_bafle(7) = polaridad_bafle7
        polaridad_bafle(8) = polaridad_bafle8
        polaridad_bafle(9) = polaridad_bafle9
        polaridad_bafle(10) = polaridad_bafle10

        gain_bafle(1) = gain_bafle1
        gain_bafle(2) = gain_bafle2
        gain_bafle(3) = gain_bafle3
        gain_bafle(4) = gain_bafle4
        gain_bafle(5) = gain_bafle5
        gain_bafle(6) = gain_bafle6
        gain_bafle(7) = gain_bafle7
        gain_bafle(8) = gain_bafle8
        gain_bafle(9) = gain_bafle9
        gain_bafle(10) = gain_bafle10

        delay_bafle(1) = delay_bafle1
        delay_bafle(2) = delay_bafle2
        delay_bafle(3) = delay_bafle3
        delay_bafle(4) = delay_bafle4
        delay_bafle(5) = delay_bafle5
        delay_bafle(6) = delay_bafle6
        delay_bafle(7) = delay_bafle7
        delay_bafle(8) = delay_bafle8
        delay_bafle(9) = delay_bafle9
        delay_bafle(10) = delay_bafle10

        rotacion_bafle(1) = rotacion_bafle1
        rotacion_bafle(2) = rotacion_bafle2
        rotacion_bafle(3) = rotacion_bafle3
        rotacion_bafle(4) = rotacion_bafle4
        rotacion_bafle(5) = rotacion_bafle5
        rotacion_bafle(6) = rotacion_bafle6
        rotacion_bafle(7) = rotacion_bafle7
        rotacion_bafle(8) = rotacion_bafle8
        rotacion_bafle(9) = rotacion_bafle9
        rotacion_bafle(10) = rotacion_bafle10


        ' The concert model pickers are ComboBox21 to ComboBox30. The subwoofer model pickers
        ' further down are ComboBox1 to ComboBox20.
        modelo_cajas_concert(1) = ComboBox21
        modelo_cajas_concert(2) = ComboBox22
        modelo_cajas_concert(3) = ComboBox23
        modelo_cajas_concert(4) = ComboBox24
        modelo_cajas_concert(5) = ComboBox25
        modelo_cajas_concert(6) = ComboBox26
        modelo_cajas_concert(7) = ComboBox27
        modelo_cajas_concert(8) = ComboBox28
        modelo_cajas_concert(9) = ComboBox29
        modelo_cajas_concert(10) = ComboBox30

        ' The tables from here through coordenaday_bajos all use the subwoofer row number as their
        ' index. A row's check box, set button, model, delay, gain, phase, mute, rotation and
        ' position controls therefore share the same i.
        check_bajos(1) = check_bajos1
        check_bajos(2) = check_bajos2
        check_bajos(3) = check_bajos3
        check_bajos(4) = check_bajos4
        check_bajos(5) = check_bajos5
        check_bajos(6) = check_bajos6
        check_bajos(7) = check_bajos7
        check_bajos(8) = check_bajos8
        check_bajos(9) = check_bajos9
        check_bajos(10) = check_bajos10
        check_bajos(11) = check_bajos11
        check_bajos(12) = check_bajos12
        check_bajos(13) = check_bajos13
        check_bajos(14) = check_bajos14
        check_bajos(15) = check_bajos15
        check_bajos(16) = check_bajos16
        check_bajos(17) = check_bajos17
        check_bajos(18) = check_bajos18
        check_bajos(19) = check_bajos19
        check_bajos(20) = check_bajos20


        set_bajos(1) = set_bajos1
        set_bajos(2) = set_bajos2
        set_bajos(3) = set_bajos3
        set_bajos(4) = set_bajos4
        set_bajos(5) = set_bajos5
        set_bajos(6) = set_bajos6
        set_bajos(7) = set_bajos7
        set_bajos(8) = set_bajos8
        set_bajos(9) = set_bajos9
        set_bajos(10) = set_bajos10
        set_bajos(11) = set_bajos11
        set_bajos(12) = set_bajos12
        set_bajos(13) = set_bajos13
        set_bajos(14) = set_bajos14
        set_bajos(15) = set_bajos15
        set_bajos(16) = set_bajos16
        set_bajos(17) = set_bajos17
        set_bajos(18) = set_bajos18
        set_bajos(19) = set_bajos19
        set_bajos(20) = set_bajos20

        modelo_bajos(1) = ComboBox1
        modelo_bajos(2) = ComboBox2
        modelo_bajos(3) = ComboBox3
        modelo_bajos(4) = ComboBox4
        modelo_bajos(5) = ComboBox5
        modelo_bajos(6) = ComboBox6
        modelo_bajos(7) = ComboBox7
        modelo_bajos(8) = ComboBox8
        modelo_bajos(9) = ComboBox9
        modelo_bajos(10) = ComboBox10
        modelo_bajos(11) = ComboBox11
        modelo_bajos(12) = ComboBox12
        modelo_bajos(13) = ComboBox13
        modelo_bajos(14) = ComboBox14
        modelo_bajos(15) = ComboBox15
        modelo_bajos(16) = ComboBox16
        modelo_bajos(17) = ComboBox17
        modelo_bajos(18) = ComboBox18
        modelo_bajos(19) = ComboBox19
        modelo_bajos(20) = ComboBox20


        ' borramic follows the microphone numbering 1 to 10, the same order as check_mic, mxx, myy
        ' and micro below.
        borramic(1) = borramic1
        borramic(2) = borramic2
        borramic(3) = borramic3
        borramic(4) = borramic4
        borramic(5) = borramic5
        borramic(6) = borramic6
        borramic(7) = borramic7
        borramic(8) = borramic8
        borramic(9) = borramic9
        borramic(10) = borramic10

        ' Minimum and Maximum are set before Value, so 110 already lies inside 70 to 500 when it
        ' is assigned and the control accepts it.
        frecorte.Minimum = 70
        frecorte.Maximum = 500
        frecorte.Value = 110

        ' parlant receives the 16 altavocete objects created above, in number order.
        parlant(1) = altavocete1
        parlant(2) = altavocete2
        parlant(3) = altavocete3
        parlant(4) = altavocete4
        parlant(5) = altavocete5
        parlant(6) = altavocete6
        parlant(7) = altavocete7
        parlant(8) = altavocete8
        parlant(9) = altavocete9
        parlant(10) = altavocete10
        parlant(11) = altavocete11
        parlant(12) = altavocete12
        parlant(13) = altavocete13
        parlant(14) = altavocete14
        parlant(15) = altavocete15
        parlant(16) = altavocete16

        ' The subwoofer delay, gain, phase, mute, rotation and position tables are written as rows
        ' 1-10 and 11-20. Both halves go into the same 21-slot arrays sized by the ReDim above.
        delay_bajos(1) = delay1_bajos
        delay_bajos(2) = delay2_bajos
        delay_bajos(3) = delay3_bajos
        delay_bajos(4) = delay4_bajos
        delay_bajos(5) = delay5_bajos
        delay_bajos(6) = delay6_bajos
        delay_bajos(7) = delay7_bajos
        delay_bajos(8) = delay8_bajos
        delay_bajos(9) = delay9_bajos
        delay_bajos(10) = delay10_bajos

        delay_bajos(11) = delay11_bajos
        delay_bajos(12) = delay12_bajos
        delay_bajos(13) = delay13_bajos
        delay_bajos(14) = delay14_bajos
        delay_bajos(15) = delay15_bajos
        delay_bajos(16) = delay16_bajos
        delay_bajos(17) = delay17_bajos
        delay_bajos(18) = delay18_bajos
        delay_bajos(19) = delay19_bajos
        delay_bajos(20) = delay20_bajos


        gains_bajos(1) = gain1_bajos
        gains_bajos(2) = gain2_bajos
        gains_bajos(3) = gain3_bajos
        gains_bajos(4) = gain4_bajos
        gains_bajos(5) = gain5_bajos
        gains_bajos(6) = gain6_bajos
        gains_bajos(7) = gain7_bajos
        gains_bajos(8) = gain8_bajos
        gains_bajos(9) = gain9_bajos
        gains_bajos(10) = gain10_bajos

        gains_bajos(11) = gain11_bajos
        gains_bajos(12) = gain12_bajos
        gains_bajos(13) = gain13_bajos
        gains_bajos(14) = gain14_bajos
        gains_bajos(15) = gain15_bajos
        gains_bajos(16) = gain16_bajos
        gains_bajos(17) = gain17_bajos
        gains_bajos(18) = gain18_bajos
        gains_bajos(19) = gain19_bajos
        gains_bajos(20) = gain20_bajos

        fases_bajos(1) = fase1_bajos
        fases_bajos(2) = fase2_bajos
        fases_bajos(3) = fase3_bajos
        fases_bajos(4) = fase4_bajos
        fases_bajos(5) = fase5_bajos
        fases_bajos(6) = fase6_bajos
        fases_bajos(7) = fase7_bajos
        fases_bajos(8) = fase8_bajos
        fases_bajos(9) = fase9_bajos
        fases_bajos(10) = fase10_bajos

        fases_bajos(11) = fase11_bajos
        fases_bajos(12) = fase12_bajos
        fases_bajos(13) = fase13_bajos
        fases_bajos(14) = fase14_bajos
        fases_bajos(15) = fase15_bajos
        fases_bajos(16) = fase16_bajos
        fases_bajos(17) = fase17_bajos
        fases_bajos(18) = fase18_bajos
        fases_bajos(19) = fase19_bajos
        fases_bajos(20) = fase20_bajos

        mutes_bajos(1) = mute1_bajos
        mutes_bajos(2) = mute2_bajos
        mutes_bajos(3) = mute3_bajos
        mutes_bajos(4) = mute4_bajos
        mutes_bajos(5) = mute5_bajos
        mutes_bajos(6) = mute6_bajos
        mutes_bajos(7) = mute7_bajos
        mutes_bajos(8) = mute8_bajos
        mutes_bajos(9) = mute9_bajos
        mutes_bajos(10) = mute10_bajos

        mutes_bajos(11) = mute11_bajos
        mutes_bajos(12) = mute12_bajos
        mutes_bajos(13) = mute13_bajos
        mutes_bajos(14) = mute14_bajos
        mutes_bajos(15) = mute15_bajos
        mutes_bajos(16) = mute16_bajos
        mutes_bajos(17) = mute17_bajos
        mutes_bajos(18) = mute18_bajos
        mutes_bajos(19) = mute19_bajos
        mutes_bajos(20) = mute20_bajos


        rotaciones_bajos(1) = rotacion1_bajos
        rotaciones_bajos(2) = rotacion2_bajos
        rotaciones_bajos(3) = rotacion3_bajos
        rotaciones_bajos(4) = rotacion4_bajos
        rotaciones_bajos(5) = rotacion5_bajos
        rotaciones_bajos(6) = rotacion6_bajos
        rotaciones_bajos(7) = rotacion7_bajos
        rotaciones_bajos(8) = rotacion8_bajos
        rotaciones_bajos(9) = rotacion9_bajos
        rotaciones_bajos(10) = rotacion10_bajos

        rotaciones_bajos(11) = rotacion11_bajos
        rotaciones_bajos(12) = rotacion12_bajos
        rotaciones_bajos(13) = rotacion13_bajos
        rotaciones_bajos(14) = rotacion14_bajos
        rotaciones_bajos(15) = rotacion15_bajos
        rotaciones_bajos(16) = rotacion16_bajos
        rotaciones_bajos(17) = rotacion17_bajos
        rotaciones_bajos(18) = rotacion18_bajos
        rotaciones_bajos(19) = rotacion19_bajos
        rotaciones_bajos(20) = rotacion20_bajos

        coordenadax_bajos(1) = cajax1_bajos
        coordenadax_bajos(2) = cajax2_bajos
        coordenadax_bajos(3) = cajax3_bajos
        coordenadax_bajos(4) = cajax4_bajos
        coordenadax_bajos(5) = cajax5_bajos
        coordenadax_bajos(6) = cajax6_bajos
        coordenadax_bajos(7) = cajax7_bajos
        coordenadax_bajos(8) = cajax8_bajos
        coordenadax_bajos(9) = cajax9_bajos
        coordenadax_bajos(10) = cajax10_bajos

        coordenadax_bajos(11) = cajax11_bajos
        coordenadax_bajos(12) = cajax12_bajos
        coordenadax_bajos(13) = cajax13_bajos
        coordenadax_bajos(14) = cajax14_bajos
        coordenadax_bajos(15) = cajax15_bajos
        coordenadax_bajos(16) = cajax16_bajos
        coordenadax_bajos(17) = cajax17_bajos
        coordenadax_bajos(18) = cajax18_bajos
        coordenadax_bajos(19) = cajax19_bajos
        coordenadax_bajos(20) = cajax20_bajos

        coordenaday_bajos(1) = cajay1_bajos
        coordenaday_bajos(2) = cajay2_bajos
        coordenaday_bajos(3) = cajay3_bajos
        coordenaday_bajos(4) = cajay4_bajos
        coordenaday_bajos(5) = cajay5_bajos
        coordenaday_bajos(6) = cajay6_bajos
        coordenaday_bajos(7) = cajay7_bajos
        coordenaday_bajos(8) = cajay8_bajos
        coordenaday_bajos(9) = cajay9_bajos
        coordenaday_bajos(10) = cajay10_bajos

        coordenaday_bajos(11) = cajay11_bajos
        coordenaday_bajos(12) = cajay12_bajos
        coordenaday_bajos(13) = cajay13_bajos
        coordenaday_bajos(14) = cajay14_bajos
        coordenaday_bajos(15) = cajay15_bajos
        coordenaday_bajos(16) = cajay16_bajos
        coordenaday_bajos(17) = cajay17_bajos
        coordenaday_bajos(18) = cajay18_bajos
        coordenaday_bajos(19) = cajay19_bajos
        coordenaday_bajos(20) = cajay20_bajos

        ' These are the per-row controls for the 16 array speakers, indexed 1 to 16 like speaker()
        ' and parlant().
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
        fases(11) = fase11
        fases(12) = fase12
        fases(13) = fase13
        fases(14) = fase14
        fases(15) = fase15
        fases(16) = fase16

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
        mutes(11) = mute11
        mutes(12) = mute12
        mutes(13) = mute13
        mutes(14) = mute14
        mutes(15) = mute15
        mutes(16) = mute16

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
        delay(11) = delay11
        delay(12) = delay12
        delay(13) = delay13
        delay(14) = delay14
        delay(15) = delay15
        delay(16) = delay16

        ganancia(1) = gain1
        ganancia(2) = gain2
        ganancia(3) = gain3
        ganancia(4) = gain4
        ganancia(5) = gain5
        ganancia(6) = gain6
        ganancia(7) = gain7
        ganancia(8) = gain8
        ganancia(9) = gain9
        ganancia(10) = gain10
        ganancia(11) = gain11
        ganancia(12) = gain12
        ganancia(13) = gain13
        ganancia(14) = gain14
        ganancia(15) = gain15
        ganancia(16) = gain16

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
        rotaciones(11) = rotacion11
        rotaciones(12) = rotacion12
        rotaciones(13) = rotacion13
        rotaciones(14) = rotacion14
        rotaciones(15) = rotacion15
        rotaciones(16) = rotacion16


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
        coordenadax(11) = cajax11
        coordenadax(12) = cajax12
        coordenadax(13) = cajax13
        coordenadax(14) = cajax14
        coordenadax(15) = cajax15
        coordenadax(16) = cajax16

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
        coordenaday(11) = cajay11
        coordenaday(12) = cajay12
        coordenaday(13) = cajay13
        coordenaday(14) = cajay14
        coordenaday(15) = cajay15
        coordenaday(16) = cajay16

        definicion_colores_spl()
        ' raiz_n_de_2 is the per-step ratio that climbs one octave in Width / 10 steps. For a
        ' 500-pixel-wide respfrecuencia it is 2^(1/50), about 1.0140. Raised to the power Width it
        ' gives 2^10 = 1024, the same ratio as frecuencia_derecha over frecuencia_izquierda,
        ' because the divisor 10 and octavas are both 10.
        raiz_n_de_2 = System.Math.Pow(2, 1 / (CDbl(respfrecuencia.Width) / 10))


        ' The dB, frequency and aerial grids are drawn only after the axis limits, factorzoom_db
        ' and raiz_n_de_2 have been set above.
        actualiza_rejilla_db()
        actualiza_rejilla_frecuencia()
        actualiza_rejillas_aereo()

        'inicializa las cajas del piso
        For i = 1 To 5
            ' Only slots 1 to 5 get a superficie; piso(0) stays Nothing.
            piso(i) = New superficie
        Next

        ' por seguridad evita el error de GLAX
        For i = 1 To 10

            ' Each check_mic slot from 1 to 10 first gets a new CheckBox. The block below replaces
            ' every one of them with its designer control, and slot 0 stays Nothing.
            check_mic(i) = New CheckBox

        Next


        check_mic(1) = check_mic1
        check_mic(2) = check_mic2
        check_mic(3) = check_mic3
        check_mic(4) = check_mic4
        check_mic(5) = check_mic5
        check_mic(6) = check_mic6
        check_mic(7) = check_mic7
        check_mic(8) = check_mic8
        check_mic(9) = check_mic9
        check_mic(10) = check_mic10

        ' nps_inmediato follows the microphone numbering. The control for microphone 1 is
        ' npsfinmediato, which has no numeric suffix.
        nps_inmediato(1) = npsfinmediato
        nps_inmediato(2) = npsfinmediato2
        nps_inmediato(3) = npsfinmediato3
        nps_inmediato(4) = npsfinmediato4
        nps_inmediato(5) = npsfinmediato5
        nps_inmediato(6) = npsfinmediato6
        nps_inmediato(7) = npsfinmediato7
        nps_inmediato(8) = npsfinmediato8
        nps_inmediato(9) = npsfinmediato9
        nps_inmediato(10) = npsfinmediato10

        ' inicializa las lineas
        linea(0) = New linea
        ' All 1001 linea slots, including slot 0, are created up front, while numerodelineas
        ' starts at zero.
        For i = 1 To 1000
            linea(i) = New linea
        Next i
        numerodelineas = 0

        ' inicializa los humanos
        humano(0) = New humano
        ' humano is filled from 0 to 50. The literal 50 equals numero_maximo_de_humanos, which
        ' sized the array, so the two bounds move together.
        For i = 1 To 50
            humano(i) = New humano
        Next i

        ' numero_de_humanos starts at zero even though all 51 humano objects already exist.
        numero_de_humanos = 0

        ' The polar and subwoofer frequency reduction setups run after their arrays were sized by
        ' the ReDim above and before any speaker or subwoofer model is configured.
        configuradordereduccionpolar()

        configurador_reduccionfrecuencia_subbajos()

        'microfonos de medida

        mxx(1) = mx1
        ' mxx, myy and micro tie the designer controls mx, my and mico 1 to 10 to microphone
        ' numbers, the same index used by mic and check_mic.
        mxx(2) = mx2
        mxx(3) = mx3
        mxx(4) = mx4
        mxx(5) = mx5
        mxx(6) = mx6
        mxx(7) = mx7
        mxx(8) = mx8
        mxx(9) = mx9
        mxx(10) = mx10

        myy(1) = my1
        myy(2) = my2
        myy(3) = my3
        myy(4) = my4
        myy(5) = my5
        myy(6) = my6
        myy(7) = my7
        myy(8) = my8
        myy(9) = my9
        myy(10) = my10

        micro(1) = mico1
        micro(2) = mico2
        micro(3) = mico3
        micro(4) = mico4
        micro(5) = mico5
        micro(6) = mico6
        micro(7) = mico7
        micro(8) = mico8
        micro(9) = mico9
        micro(10) = mico10

        ' mic() receives the ten microfono objects created at the top of the method.
        mic(1) = mic1
        mic(2) = mic2
        mic(3) = mic3
        mic(4) = mic4
        mic(5) = mic5
        mic(6) = mic6
        mic(7) = mic7
        mic(8) = mic8
        mic(9) = mic9
        mic(10) = mic10

        ' Only microphone 10 gets lugarnumerox and lugarnumeroy here, set to 0 and 1.
        mic(10).lugarnumeroy = 1
        mic(10).lugarnumerox = 0

        ' Each microphone is given a different colour, so no two of them share one.
        mic(1).color = Color.Red
        mic(2).color = Color.Green
        mic(3).color = Color.Yellow
        mic(4).color = Color.OrangeRed
        mic(5).color = Color.Cyan
        mic(6).color = Color.Pink
        mic(7).color = Color.Fuchsia
        mic(8).color = Color.CadetBlue
        mic(9).color = Color.White
        mic(10).color = Color.Lime

        ' speaker() receives the 16 altavozarray objects created at the top. The geometry loop
        ' after the model setup writes into these entries.
        speaker(1) = altavozarray1
        speaker(2) = altavozarray2
        speaker(3) = altavozarray3
        speaker(4) = altavozarray4
        speaker(5) = altavozarray5
        speaker(6) = altavozarray6
        speaker(7) = altavozarray7
        speaker(8) = altavozarray8
        speaker(9) = altavozarray9
        speaker(10) = altavozarray10
        speaker(11) = altavozarray11
        speaker(12) = altavozarray12
        speaker(13) = altavozarray13
        speaker(14) = altavozarray14
        speaker(15) = altavozarray15
        speaker(16) = altavozarray16


        ' base keeps the image PictureBox1 holds at load time, or Nothing if no image was assigned
        ' to it.
        base = PictureBox1.Image


        ' subbajo() receives the twenty subbajo objects. asigna_sub is later called for each of
        ' these indices 1 to 20.
        subbajo(1) = subbajo1
        subbajo(2) = subbajo2
        subbajo(3) = subbajo3
        subbajo(4) = subbajo4
        subbajo(5) = subbajo5
        subbajo(6) = subbajo6
        subbajo(7) = subbajo7
        subbajo(8) = subbajo8
        subbajo(9) = subbajo9
        subbajo(10) = subbajo10
        subbajo(11) = subbajo11
        subbajo(12) = subbajo12
        subbajo(13) = subbajo13
        subbajo(14) = subbajo14
        subbajo(15) = subbajo15
        subbajo(16) = subbajo16
        subbajo(17) = subbajo17
        subbajo(18) = subbajo18
        subbajo(19) = subbajo19
        subbajo(20) = subbajo20

        ' concert(1) to concert(10) are created here so asigna_concert and actualizarp below have
        ' objects to work on. The literal 10 equals numeromaximodecajasconcert.
        For i = 1 To 10
            concert(i) = New caja_concert
        Next i

        ' The grid refresh runs after every speaker, subwoofer and concert slot above has been
        ' created.
        actualizarejillas()

        ' This is a nine-step colour scale from dark blue through cyan, lime and yellow to dark
        ' red. Slot 0 keeps the default Color.Empty.
        colorescambiados(1) = Color.DarkBlue
        colorescambiados(2) = Color.Blue
        colorescambiados(3) = Color.RoyalBlue
        colorescambiados(4) = Color.Cyan
        colorescambiados(5) = Color.Lime
        colorescambiados(6) = Color.Yellow
        colorescambiados(7) = Color.Orange
        colorescambiados(8) = Color.Red
        colorescambiados(9) = Color.DarkRed

        ' The level colour table is painted and then tied to values, both after colorescambiados
        ' has been filled.
        pinta_colores_tabla_nps()
        maneja_valores_versus_colores_tabla_nps()

        'configuro las cajas de sonido disponibles

        obvobex_1 = New altavozarray

        ' Each model object is created right before its configuration routine. obvobex_1 in particular
        ' must be fully configured before the loop below copies its angles, distances and reductor
        ' into all 16 speakers.
        zzz_configuracion_obvobex_1()

        ' Each further speaker model follows the same pair of steps: create the altavozarray, then
        ' run its configuration routine.
        obvobex_true_omni = New altavozarray

        zzz_configuracion_true_omni()

        jbl_vertec4887 = New altavozarray

        zzz_configuracion_jbl_vertec4887()

        jbl_vertec4889 = New altavozarray

        zzz_configuracion_jbl_vertec4889()


        tasso_kf210 = New altavozarray

        zzz_configuracion_tasso_kf210()

        a_b = New altavozarray

        zzz_configuracion_a_b()

        das_aero28a = New altavozarray

        zzz_configuracion_das_aero28a()

        das_aero12 = New altavozarray

        zzz_configuracion_das_aero12()

        das_aero50 = New altavozarray

        zzz_configuracion_das_aero50()

        das_aero38 = New altavozarray

        zzz_configuracion_das_aero38()

        das_aero48 = New altavozarray

        zzz_configuracion_das_aero48()

        skp_lasat = New altavozarray

        zzz_configuracion_skp_lasat()

        ' relaciono los ángulos horizontales y verticales de los 
        ' altavoces del array de bafles con las cajas del estilo
        ' concert

        For i = 1 To 16

            ' All 16 array speakers take their geometry from obvobex_1 only, whatever model the rows
            ' later show. The loop bound of 16 matches the 16 speaker controls bound above.
            speaker(i).angulop1p5 = obvobex_1.angulop1p5
            ' Each array speaker receives the five geometry values and the reductor that obvobex_1
            ' holds at this moment. Any later change to obvobex_1 reaches the speakers only
            ' through code that runs this assignment again.
            speaker(i).angulop1p6 = obvobex_1.angulop1p6
            speaker(i).p1p4 = obvobex_1.p1p4
            speaker(i).p1p5 = obvobex_1.p1p5
            speaker(i).p1p6 = obvobex_1.p1p6
            speaker(i).p1pr = obvobex_1.p1pr
            speaker(i).reductor = obvobex_1.reductor

        Next i

        'configuro los subgrave disponibles

        sub_obvobex_1 = New subbajo

        ' Each subwoofer model is configured right after it is created. sub_true_omni has to be
        ' ready before the default-assignment loop below uses it.
        zzzzzz_configuracion_sub_obvobex_1()

        sub_true_omni = New subbajo

        zzzzzz_configuracion_sub_true_omni()

        sub_wea118s_horizontal = New subbajo

        zzzzzz_configuracion_sub_wea118s_horizontal()

        'configuraciones por defecto de los subgraves

        For i = 1 To 20

            ' Every subwoofer row from 1 to 20 starts with sub_true_omni. The literal 20 equals
            ' numeromaximodesubbajos, which bounds the combo loop that follows.
            asigna_sub(sub_true_omni, i)

        Next i

        For i = 1 To numeromaximodesubbajos

            ' Inserting at 0 and then at 1 puts true_omni first and obvobex_1 second, ahead of any
            ' items already in the list. Only these two subwoofer names are added here.
            modelo_bajos(i).Items.Insert(0, sub_true_omni.name)
            ' After this loop, each subwoofer combo lists true_omni at index 0 and obvobex_1 at
            ' index 1.
            modelo_bajos(i).Items.Insert(1, sub_obvobex_1.name)


        Next i

        'configuro las cajas para el estilo concert

        concert_10 = New caja_concert
        ' All seventeen concert models are created before any of them is configured.
        concert_20 = New caja_concert
        concert_30 = New caja_concert
        concert_40 = New caja_concert
        concert_50 = New caja_concert
        concert_60 = New caja_concert
        concert_70 = New caja_concert
        concert_80 = New caja_concert
        concert_90 = New caja_concert
        concert_100 = New caja_concert
        concert_110 = New caja_concert
        concert_120 = New caja_concert
        concert_130 = New caja_concert
        concert_140 = New caja_concert
        concert_150 = New caja_concert
        concert_flat_omni = New caja_concert

        concert_real_1 = New caja_concert

        ' The fifteen numbered models are configured in ascending order, followed by
        ' concert_real_1 and then concert_flat_omni.
        zzzzzz_concert_configuracion_concert_10()
        zzzzzz_concert_configuracion_concert_20()
        zzzzzz_concert_configuracion_concert_30()
        zzzzzz_concert_configuracion_concert_40()
        zzzzzz_concert_configuracion_concert_50()
        zzzzzz_concert_configuracion_concert_60()
        zzzzzz_concert_configuracion_concert_70()
        zzzzzz_concert_configuracion_concert_80()
        zzzzzz_concert_configuracion_concert_90()
        zzzzzz_concert_configuracion_concert_100()
        zzzzzz_concert_configuracion_concert_110()
        zzzzzz_concert_configuracion_concert_120()
        zzzzzz_concert_configuracion_concert_130()
        zzzzzz_concert_configuracion_concert_140()
        zzzzzz_concert_configuracion_concert_150()

        zzzzzz_concert_configuracion_concert_real_1()

        zzzzzz_concert_flat_omni()

        'asigna la caja por defecto al array de concert

        For i = 1 To numeromaximodecajasconcert

            ' Every concert row gets concert_60 as its default, and only after all the concert
            ' models above are configured.
            asigna_concert(concert_60, i)

        Next i

        'configura la posicion de las cajas de subbajo en la página 

        dsubbajo = coordenadax_bajos(1).Top

        ' Rows are 30 pixels apart, anchored at the designer Top of the first subwoofer x field.
        ' With an anchor of 100, row 1 sits at 100 and row 20 at 100 + 19 * 30 = 670.
        dlinea = 30

        ' The set, check, mute and phase controls ignore the anchor and start at 53: row 1 sits at
        ' 53 and row 20 at 53 + 19 * 30 = 623.
        dlinea_grupo = 53

        For i = 1 To numeromaximodesubbajos

            coordenadax_bajos(i).Top = dsubbajo + (i - 1) * dlinea

            coordenaday_bajos(i).Top = dsubbajo + (i - 1) * dlinea

            rotaciones_bajos(i).Top = dsubbajo + (i - 1) * dlinea

            delay_bajos(i).Top = dsubbajo + (i - 1) * dlinea

            gains_bajos(i).Top = dsubbajo + (i - 1) * dlinea

            modelo_bajos(i).Top = dsubbajo + (i - 1) * dlinea


            ' The four group check boxes of a row get the same Top as that row's value fields, so
            ' they line up with them.
            grupo_check(1, i).Top = dsubbajo + (i - 1) * dlinea
            grupo_check(2, i).Top = dsubbajo + (i - 1) * dlinea
            grupo_check(3, i).Top = dsubbajo + (i - 1) * dlinea
            grupo_check(4, i).Top = dsubbajo + (i - 1) * dlinea

            set_bajos(i).Top = (i - 1) * dlinea + dlinea_grupo
            check_bajos(i).Top = (i - 1) * dlinea + dlinea_grupo
            mutes_bajos(i).Top = (i - 1) * dlinea + dlinea_grupo
            fases_bajos(i).Top = (i - 1) * dlinea + dlinea_grupo

        Next i

        'configura la posicion de los bafles del array con bafles

        dsubbajo = coordenadax_bajos(1).Top

        ' The anchor is read again after the loop, but row 1 was placed at anchor + 0. The value
        ' is therefore unchanged, and concert rows start level with subwoofer rows.
        dlinea = 30

        ' The concert set, check, mute and polarity controls start at 77, so row 10 sits at 77 + 9
        ' * 30 = 347.
        dlinea_grupo = 77


        For i = 1 To numeromaximodecajasconcert

            baflex(i).Top = dsubbajo + (i - 1) * dlinea

            bafley(i).Top = dsubbajo + (i - 1) * dlinea

            rotacion_bafle(i).Top = dsubbajo + (i - 1) * dlinea

            delay_bafle(i).Top = dsubbajo + (i - 1) * dlinea

            gain_bafle(i).Top = dsubbajo + (i - 1) * dlinea

            modelo_cajas_concert(i).Top = dsubbajo + (i - 1) * dlinea

            set_bafle(i).Top = (i - 1) * dlinea + dlinea_grupo

            check_bafle(i).Top = (i - 1) * dlinea + dlinea_grupo

            mute_bafle(i).Top = (i - 1) * dlinea + dlinea_grupo

            polaridad_bafle(i).Top = (i - 1) * dlinea + dlinea_grupo

        Next i

        ' indica la primera vez que se ejecuta la ventana obvobex

        OBVOBEX_ESTA_ENCENDIDO = True

        ' Both state flags are set only after every table, model and row position above exists.
        controles_deshabilitados = False

        seleccionar_colores_dibujo(1)

        ' actualizarp runs on each concert row after asigna_concert has given it concert_60.
        For i = 1 To numeromaximodecajasconcert
            concert(i).actualizarp()
        Next i

        ' The crossover and frequency-response steps run after all subwoofer and concert rows have
        ' their default models.
        ajusta_crossover_al_inicio()

        variacion_respuesta_frecuencia()

        'revisa los settings 
        revision_de_settings()

        ' guarda_variable_proyecto runs after revision_de_settings. Whatever it leaves in proyecto
        ' is copied just below as the baseline, so the baseline reflects the initialised state
        ' before any file is opened.
        guarda_variable_proyecto()

        'le dice que proyecto básico es vacio para tener uno similar al proyecto
        'comparable
        proyecto_vacio_para_comparacion = proyecto


        ' The baseline is copied before proyecto is cleared. VB strings are immutable, so clearing
        ' proyecto does not change the saved copy. The window title is then set to the version
        ' string.
        proyecto = ""

        ' coloca la versión en el título del producto

        Me.Text = version

        'tratamiento de la ventana si se activa por el menu de uwp

        Dim arguments() As String
        Dim reader As StreamReader
        ' GetCommandLineArgs puts the program path at index 0, so a length of 2 means exactly one
        ' argument, which is taken as a project path. With no argument or with several, no file is
        ' opened.
        arguments = System.Environment.GetCommandLineArgs()
        ' arguments(0) contains our application name 
        If arguments.Length = 2 Then
            ' The reader is created before Try. Once inside it, Finally closes and disposes the
            ' reader whether or not abre_archivo_proyecto throws.
            reader = New StreamReader(arguments(1))
            Try

                ' ReadToEnd loads the whole file as one string, which abre_archivo_proyecto
                ' receives together with its path. This happens after the baseline was captured,
                ' so the opened project is compared against the initialised state.
                Dim texto_guardado_en_disco As String = reader.ReadToEnd

                abre_archivo_proyecto(texto_guardado_en_disco, arguments(1))

            Finally
                reader.Close()
                reader.Dispose()
            End Try
        End If

        'muestra el panel array

        Panelarray.Location = Panelcreararray.Location

        ' the array forms' flags and the rigging and aerial views, in this order
        obvobex_Load_arrays()
        obvobex_Load_instalacion()

    End Sub


End Class
