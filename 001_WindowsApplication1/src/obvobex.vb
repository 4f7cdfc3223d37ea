' Declares the fields of a Windows Forms window: controls placed on the form (numbered gain
' spinners, phase buttons, coordinate text boxes, check boxes, a WebBrowser), followed by the
' state the rest of the class shares. Most of that state comes in families: arrays of controls and
' of model objects (speakers, subwoofers, concert boxes, microphones, surfaces, humans, lines,
' words, circles), plus single named instances of the same types. Pens, colors, zoom factors, axis
' limits and Boolean flags hold drawing and interaction state that persists between calls. Every
' array here is declared without bounds, so each stays Nothing until it is sized with ReDim or
' assigned, and reading it before then throws. Each other field starts at its type default, except
' controles_deshabilitados.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses, and assigning a
    ''' different control to one of these fields moves those handlers to the new control. Friend
    ''' limits access to code in the same assembly.
    ''' </summary>
    Friend WithEvents gain11 As NumericUpDown
    Friend WithEvents gain10 As NumericUpDown
    Friend WithEvents gain9 As NumericUpDown
    Friend WithEvents gain8 As NumericUpDown
    Friend WithEvents gain7 As NumericUpDown
    Friend WithEvents gain6 As NumericUpDown
    Friend WithEvents gain5 As NumericUpDown
    Friend WithEvents gain4 As NumericUpDown
    Friend WithEvents gain3 As NumericUpDown
    Friend WithEvents gain2 As NumericUpDown
    Friend WithEvents Label62 As Label
    Friend WithEvents gain1 As NumericUpDown
    Friend WithEvents fase11 As Button
    Friend WithEvents fase10 As Button
    Friend WithEvents fase9 As Button
    Friend WithEvents fase8 As Button
    Friend WithEvents fase7 As Button
    Friend WithEvents fase6 As Button
    Friend WithEvents fase5 As Button
    Friend WithEvents fase4 As Button
    Friend WithEvents fase3 As Button
    Friend WithEvents fase2 As Button
    Friend WithEvents fase1 As Button
    Friend WithEvents Label61 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    ''' <summary>
    ''' The cajax and cajay boxes are TextBox controls, unlike cajaxx and cajayy further down, which
    ''' are NumericUpDown arrays. A cajax box can therefore be stored in coordenadax() but not in
    ''' cajaxx().
    ''' </summary>
    Friend WithEvents cajax9 As TextBox
    Friend WithEvents cajay9 As TextBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents cajax10 As TextBox
    Friend WithEvents cajay11 As TextBox
    Friend WithEvents cajax11 As TextBox
    Friend WithEvents cajay10 As TextBox
    Friend WithEvents rotacion9 As NumericUpDown
    Friend WithEvents rotacion10 As NumericUpDown
    Friend WithEvents rotacion11 As NumericUpDown
    Friend WithEvents delay9 As NumericUpDown
    Friend WithEvents delay10 As NumericUpDown
    Friend WithEvents delay11 As NumericUpDown
    Friend WithEvents cajax1 As TextBox
    Friend WithEvents cajay1 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents cajay5 As TextBox
    Friend WithEvents cajax7 As TextBox
    Friend WithEvents cajax8 As TextBox
    Friend WithEvents cajax6 As TextBox
    Friend WithEvents cajax4 As TextBox
    Friend WithEvents cajay6 As TextBox
    Friend WithEvents cajay7 As TextBox
    Friend WithEvents cajay8 As TextBox
    Friend WithEvents CheckBox69 As CheckBox
    Friend WithEvents CheckBox70 As CheckBox
    Friend WithEvents CheckBox71 As CheckBox
    Friend WithEvents CheckBox72 As CheckBox
    Friend WithEvents CheckBox73 As CheckBox
    Friend WithEvents CheckBox74 As CheckBox
    Friend WithEvents CheckBox75 As CheckBox
    Friend WithEvents CheckBox76 As CheckBox
    Friend WithEvents CheckBox77 As CheckBox
    Friend WithEvents CheckBox78 As CheckBox
    Friend WithEvents CheckBox79 As CheckBox
    Friend WithEvents CheckBox80 As CheckBox
    Friend WithEvents CheckBox81 As CheckBox
    Friend WithEvents CheckBox82 As CheckBox
    Friend WithEvents Label52 As Label
    Friend WithEvents CheckBox43 As CheckBox
    Friend WithEvents CheckBox44 As CheckBox
    Friend WithEvents CheckBox45 As CheckBox
    Friend WithEvents CheckBox46 As CheckBox
    Friend WithEvents CheckBox47 As CheckBox
    Friend WithEvents CheckBox48 As CheckBox
    Friend WithEvents CheckBox49 As CheckBox
    Friend WithEvents CheckBox50 As CheckBox
    Friend WithEvents CheckBox51 As CheckBox
    Friend WithEvents CheckBox52 As CheckBox
    Friend WithEvents CheckBox53 As CheckBox
    Friend WithEvents CheckBox54 As CheckBox
    Friend WithEvents CheckBox55 As CheckBox
    Friend WithEvents CheckBox56 As CheckBox
    Friend WithEvents CheckBox57 As CheckBox
    Friend WithEvents CheckBox58 As CheckBox
    Friend WithEvents CheckBox59 As CheckBox
    Friend WithEvents CheckBox60 As CheckBox
    Friend WithEvents CheckBox61 As CheckBox
    Friend WithEvents CheckBox62 As CheckBox
    Friend WithEvents Label51 As Label
    ''' <summary>
    ''' The grupo2_ check boxes are separate fields. The two-dimensional grupo_check array declared
    ''' below can refer to them only once it is sized and filled.
    ''' </summary>
    Friend WithEvents grupo2_20 As CheckBox
    Friend WithEvents grupo2_19 As CheckBox
    Friend WithEvents grupo2_18 As CheckBox
    Friend WithEvents grupo2_17 As CheckBox
    Friend WithEvents grupo2_16 As CheckBox
    Friend WithEvents grupo2_15 As CheckBox
    Friend WithEvents grupo2_14 As CheckBox
    Friend WithEvents grupo2_13 As CheckBox
    Friend WithEvents grupo2_12 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents NumericUpDown31 As NumericUpDown
    Friend WithEvents Label174 As Label
    Friend WithEvents Label175 As Label
    Friend WithEvents NumericUpDown32 As NumericUpDown
    Friend WithEvents Label177 As Label
    Friend WithEvents Label176 As Label
    Friend WithEvents indicacion_reflexiones_es As TextBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents trazado_de_rayos_activo As CheckBox
    Friend WithEvents indicacion_reflexiones_en As TextBox
    Friend WithEvents Panel17 As Panel
    Friend WithEvents NumericUpDown37 As NumericUpDown
    Friend WithEvents Label179 As Label
    Friend WithEvents Label180 As Label
    Friend WithEvents NumericUpDown38 As NumericUpDown
    Friend WithEvents NumericUpDown39 As NumericUpDown
    Friend WithEvents Button23 As Button
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents Label181 As Label
    Friend WithEvents Label178 As Label
    Friend WithEvents NumericUpDown43 As NumericUpDown
    Friend WithEvents NumericUpDown44 As NumericUpDown
    Friend WithEvents NumericUpDown45 As NumericUpDown
    Friend WithEvents Button25 As Button
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents NumericUpDown40 As NumericUpDown
    Friend WithEvents NumericUpDown41 As NumericUpDown
    Friend WithEvents NumericUpDown42 As NumericUpDown
    Friend WithEvents Button24 As Button
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents Button1 As Button
    ''' <summary>
    ''' A WebBrowser control on the form. Like every WithEvents field in this list, it can be
    ''' handled through Handles clauses.
    ''' </summary>
    Friend WithEvents explorador_es As WebBrowser
    Friend WithEvents Button2 As Button

#Region "Definiciones"
    ''' <summary>
    ''' Public fields from here on are reachable from any code that holds a reference to the form.
    ''' String fields such as version and proyecto start as Nothing, not as an empty string.
    ''' </summary>
    Public version As String
    Public encender_proyecto_rayos As Boolean
    ''' <summary>
    ''' pantallazo is not declared WithEvents, so no Handles clause can target it. Its events can
    ''' only be wired with AddHandler.
    ''' </summary>
    Public pantallazo As PictureBox
    ''' <summary>
    ''' Dim at class level makes the field Private.
    ''' </summary>
    Dim tabcontrol1_alto As Integer
    Public cambio_visual As Boolean
    Public proyecto As String
    Public proyecto_guardado As Boolean
    Public ruta_proyecto_guardado As String
    Public mensaje_acusete As String
    Public proyecto_vacio_para_comparacion As String
    Public autoescrol As Boolean

    Public camara_de_reflexiones As camara_de_reflexiones_rectangular

    Public idioma As String
    'definiciones para grupos
    Public grupo(,) As Boolean
    Public mute_grupal As Integer
    Public polaridad_grupal As Double
    Public grupo_check(,) As CheckBox

    'una matriz para circulos
    Public numero_maximo_de_circulos As Integer
    ''' <summary>
    ''' The field shares its name with the type circulo. In an As clause the name means the type; in
    ''' an expression inside this class it means this array. The same holds for humano and linea
    ''' below. The five circle arrays are independent, so each must be sized to the length its users
    ''' index.
    ''' </summary>
    Public circulo() As circulo
    Public ubicacion_circulo_x() As NumericUpDown
    Public ubicacion_circulo_y() As NumericUpDown
    Public radio_circulo() As NumericUpDown
    Public estado_circulo() As CheckBox
    Public boton_set_circulo() As Button
    'acabo

    'creando los altavoces
    Public obvobex_1, obvobex_true_omni As altavozarray, tasso_kf210 As altavozarray, jbl_vertec4887 As altavozarray, jbl_vertec4889 As altavozarray
    ''' <summary>
    ''' Each name on this line has its own As altavozarray. On the line above, obvobex_1 has no As of
    ''' its own, so it takes the type of the next As clause and is also an altavozarray.
    ''' </summary>
    Public a_b As altavozarray, das_aero28a As altavozarray, das_aero12 As altavozarray, das_aero50 As altavozarray, das_aero38 As altavozarray, das_aero48 As altavozarray, skp_lasat As altavozarray
    ''' <summary>
    ''' The three names share one As clause, so sub_obvobex_1 and sub_true_omni are also subbajo.
    ''' </summary>
    Public sub_obvobex_1, sub_true_omni, sub_wea118s_horizontal As subbajo
    ''' <summary>
    ''' Each name on these four lines takes the As caja_concert at the end of its line, giving
    ''' seventeen single caja_concert fields in all.
    ''' </summary>
    Public concert_10, concert_20, concert_30, concert_40, concert_50 As caja_concert
    Public concert_60, concert_70, concert_80, concert_90, concert_100 As caja_concert
    Public concert_110, concert_120, concert_130, concert_140, concert_150 As caja_concert
    Public concert_flat_omni, concert_real_1 As caja_concert
    'termina: creando los altavoces

    'una matriz para palabras
    Public modelo_de_line_array As String
    ''' <summary>
    ''' Starts at 0 until set. A loop bounded by it runs once for index 0 if written To
    ''' numero_maximo_de_palabras, or not at all if written To numero_maximo_de_palabras - 1.
    ''' </summary>
    Public numero_maximo_de_palabras As Integer
    Public palabra() As palabras
    Public check_palabra() As CheckBox
    Public x_palabra() As NumericUpDown
    Public y_palabra() As NumericUpDown
    Public set_palabra() As Button
    Public size_palabra() As NumericUpDown
    Public vertical_palabra() As CheckBox
    Public frase() As TextBox
    'acabo

    'util para saber e donde van paneles, si visible o invisibles;
    Dim util_paneles As Point

    'micro saber el numero que tengo arriba- y abajo
    Public check_bafle() As CheckBox
    Public baflex() As NumericUpDown
    Public bafley() As NumericUpDown
    Public set_bafle() As Button
    Public mute_bafle() As Button
    Public polaridad_bafle() As Button
    Public gain_bafle() As NumericUpDown
    Public delay_bafle() As NumericUpDown
    Public rotacion_bafle() As NumericUpDown
    Public elige_modelo() As ComboBox
    Public orientacion() As ComboBox
    Public modelo_cajas_concert() As ComboBox
    Public check_bajos() As CheckBox
    ''' <summary>
    ''' Unlike check_bajos just above, set_bajos is Private and cannot be reached from outside the
    ''' class.
    ''' </summary>
    Private set_bajos() As Button

    'predeterminados
    Public paneles_punto_auxiliar() As Point

    ''' <summary>
    ''' The only field with an initializer. It is True as soon as the instance is constructed, while
    ''' every other Boolean here starts False.
    ''' </summary>
    Public controles_deshabilitados As Boolean = True

    Public shift_apretado_en_campo_sonoro As Boolean

    Public tipo_de_auto_angulamiento As Integer
    'declaro todos mis marcadores y lapiceros
    Public lapiz_array As Pen
    Public lapiz_sub As Pen
    Public lapiz_blanco As Pen
    Public lapiz_concert As Pen
    Public lapiz_superficies As Pen
    Public lapiz_humanos As Pen
    Public lapiz_microfonos As Pen
    Public lapiz_cuadradito_seleccion As Pen

    ''' <summary>
    ''' Color is a structure; both fields start as Color.Empty, whose IsEmpty is True, until
    ''' assigned.
    ''' </summary>
    Public color_dibujos As Color, color_de_fondo_campo_sonoro As Color
    Public pinta_color_texto As Brush
    Public tipo_de_color_obvobex As Integer
    Dim dibujar_rejillas_respuesta_de_frecuencia As Boolean, dibujar_rejillas_campo_sonoro As Boolean
    Public dibujar_rayos_array As Boolean

    'micro
    Private borramic() As Button
    ''' <summary>
    ''' Both names take the single As Boolean.
    ''' </summary>
    Dim mouse_instalacion, mouse_aereo As Boolean
    Dim peso As Single

    Public factorzoom_instalacion As Single
    ''' <summary>
    ''' Dim at class level makes guarda_x, guarda_y and supery_instalacion Private.
    ''' superx_instalacion on the next line is Public, so code outside obvobex can reach
    ''' superx_instalacion but not supery_instalacion.
    ''' </summary>
    Dim guarda_x, guarda_y, supery_instalacion As Integer
    Public superx_instalacion As Integer

    'estos son como "posiciones temporales punta de espada de las posiciones anteriores y en las que quiero que ahora sea superior e
    'o inferior de aqui en adelante, hasta que se vuelvan a cambiar"
    Dim superx_instalacion_, supery_instalacion_ As Integer

    'declaro los altavocetes
    Private altavocete1, altavocete2, altavocete3, altavocete4, altavocete5, altavocete6, altavocete7, altavocete8, altavocete9, altavocete10, altavocete11, altavocete12, altavocete13, altavocete14, altavocete15, altavocete16 As altavocete
    ''' <summary>
    ''' parlant is a separate array. Filling it does not change the altavocete1 to altavocete16
    ''' fields declared on the line above, nor the reverse.
    ''' </summary>
    Public parlant() As altavocete
    Private numerodealtavocetes As Integer
    Dim alto_instalacion, ancho_instalacion, alto_original_instalacion, ancho_original_instalacion As Single

    'matrices que indentifican los bajos
    Public coordenadax_bajos(), coordenaday_bajos() As NumericUpDown
    Public rotaciones_bajos() As NumericUpDown
    ''' <summary>
    ''' In VB, parentheses after each name with one shared As make both mutes_bajos and fases_bajos
    ''' Button arrays.
    ''' </summary>
    Public mutes_bajos(), fases_bajos() As Button
    Public delay_bajos() As NumericUpDown
    Public gains_bajos() As NumericUpDown
    Public sets_bajos() As Button
    Public borra_bajos() As Button
    Public modelo_bajos() As ComboBox
    Public numeromaximodesubbajos As Integer

    'respuesta  
    Public coordenadax(), coordenaday() As TextBox
    ''' <summary>
    ''' Three NumericUpDown arrays. The delay array is distinct from the single delay9 to delay11
    ''' controls, and from delay_bajos.
    ''' </summary>
    Public rotaciones(), ganancia(), delay() As NumericUpDown
    Public mutes(), fases() As Button
    ''' <summary>
    ''' These three are single controls, not arrays, and are not WithEvents.
    ''' </summary>
    Public mute_master_ As Button, gain_master_ As NumericUpDown, delay_master_ As NumericUpDown

    'matriz para superficies
    Public piso() As superficie, numerodesuperficies As Integer
    Public numero_maximo_de_superficies As Integer

    'un vector para poner reductor de nivel a las superficies
    Public reductor() As reductor_polar
    ''' <summary>
    ''' Both names on this line take As Double, as do both on the next.
    ''' </summary>
    Public memoria_frecuencia_x, comparacion_frecuencia_x As Double
    Public memoria_frecuencia_y, comparacion_frecuencia_y As Double
    ''' <summary>
    ''' A Boolean, not to be confused with the Private colorescambiados Color array below; the two
    ''' names differ only by the underscore.
    ''' </summary>
    Public colores_cambiados As Boolean


    Public automaticamente As Boolean

    ''' <summary>
    ''' Visual Basic names are not case-sensitive, so obvobex_esta_encendido written in any case
    ''' anywhere in the class refers to this field.
    ''' </summary>
    Public OBVOBEX_ESTA_ENCENDIDO As Boolean

    'guarda los microfonos si estan visibilizados
    Public check_mic() As CheckBox
    'aqui todas las matrices para frecuencia
    Public frecuencia_izquierda As Double, frecuencia_derecha As Double, factor_zoom_frecuencia As Single, frecuencia_ahora As Double
    Public raiz_n_de_2 As Double, octavas As Double, nivel_ahora_db As Double, nivel_db_abajo As Double, nivel_db_arriba As Double, factorzoom_db As Double, rango_dinamico_db As Double
    Public mouse_rejilla_db As Boolean

    Public nps_inmediato() As Label

    Public mouse_campo As Boolean
    Public mouse_frecuencia As Boolean

    Public numero_maximo_de_humanos As Integer
    Public boton_izquierdo_apretado As Boolean
    ''' <summary>
    ''' All four names share the As Double.
    ''' </summary>
    Public xapreta, yapreta, xsuelta, ysuelta As Double

    Public numero_de_humanos As Integer
    Public humano() As humano
    ''' <summary>
    ''' A single As humano covers all ten Private fields; they are independent of the humano array
    ''' on the line above.
    ''' </summary>
    Dim humano1, humano2, humano3, humano4, humano5, humano6, humano7, humano8, humano9, humano10 As humano
    Public indicedmenor As Double

    'una matriz para declarar las lineas que tengo para dibujar
    Public linea() As linea

    ''' <summary>
    ''' These mode flags all start False.
    ''' </summary>
    Public dibujando As Boolean
    Public borrando As Boolean
    Public indicador_borrar As Integer
    Public dibujando_humanos As Boolean
    Public midiendo As Boolean
    Public dibujando_superficie As Boolean

    Public linea_utilitaria As linea
    Public numerodelineas As Integer
    Public vel As Integer

    ''' <summary>
    ''' All five names share the As Double.
    ''' </summary>
    Public fdecorte, fdecorterealsuperior, fdecorterealinferior, pendiente, atenuacionpuntodecorte As Double
    Public zoom_actual_instalacion As Single

    Private reduccion_frecuencia_bajos() As Double

    ''' <summary>
    ''' Names are not case-sensitive, so any reference to reduccion_polar in the class means this
    ''' two-dimensional array, while reduccion_polar_bajos on the next line is a separate
    ''' one-dimensional array.
    ''' </summary>
    Private Reduccion_polar(,) As Double
    Private reduccion_polar_bajos() As Double
    ''' <summary>
    ''' All three are Private Doubles that start at 0.
    ''' </summary>
    Private maximonps, minimonps, puntodecorte As Double
    Private colornps() As Color

    Private colorescambiados() As Color
    Private colornpscero, colorpotente As Color
    ''' <summary>
    ''' NumericUpDown arrays, unlike the TextBox fields cajax1 and cajay1 and the coordenadax array.
    ''' </summary>
    Public cajaxx(), cajayy() As NumericUpDown
    ''' <summary>
    ''' All five names are Double; xahora and yahora get their type from the first As clause, the
    ''' three _aereo names from the second.
    ''' </summary>
    Public xahora, yahora As Double, xahora_aereo, yahora_aereo, zahora_aereo As Double
    'variables para altavoz array(este ayda a cada array de linea a saber si calcula reflejos o no)

    Public altavozarray1 As altavozarray
    ''' <summary>
    ''' Fifteen more single altavozarray fields follow the same pattern. They stay Nothing until
    ''' assigned, and the speaker array holds separate references.
    ''' </summary>
    Public altavozarray2 As altavozarray
    Public altavozarray3 As altavozarray
    Public altavozarray4 As altavozarray
    Public altavozarray5 As altavozarray
    Public altavozarray6 As altavozarray
    Public altavozarray7 As altavozarray
    Public altavozarray8 As altavozarray
    Public altavozarray9 As altavozarray
    Public altavozarray10 As altavozarray
    Public altavozarray11 As altavozarray
    Public altavozarray12 As altavozarray
    Public altavozarray13 As altavozarray
    Public altavozarray14 As altavozarray
    Public altavozarray15 As altavozarray
    Public altavozarray16 As altavozarray
    ''' <summary>
    ''' The only field of type arreglo.
    ''' </summary>
    Public arrayelipsis As arreglo

    'matrices para subbajos
    'este ayuda a cada array a saber cuando calcula reflejos o no

    Public subbajo1 As subbajo, subbajo2 As subbajo, subbajo3 As subbajo, subbajo4 As subbajo, subbajo5 As subbajo, subbajo6 As subbajo, subbajo7 As subbajo, subbajo8 As subbajo
    ''' <summary>
    ''' Twenty single subbajo fields in all across these lines. In the As clauses, subbajo names the
    ''' type even though a subbajo array field exists in the class.
    ''' </summary>
    Public subbajo9 As subbajo, subbajo10 As subbajo, subbajo11 As subbajo, subbajo12 As subbajo, subbajo13 As subbajo, subbajo14 As subbajo, subbajo15 As subbajo, subbajo16 As subbajo
    Public subbajo17 As subbajo, subbajo18 As subbajo, subbajo19 As subbajo, subbajo20 As subbajo

    'aqui ya hay micro cuidado(y este es otra historia!!)
    Public mic1 As microfono, mic2 As microfono, mic3 As microfono, mic4 As microfono, mic5 As microfono, mic6 As microfono, mic7 As microfono, mic8 As microfono, mic9 As microfono, mic10 As microfono
    ''' <summary>
    ''' mic is an array separate from mic1 to mic10; storing into it does not change those fields.
    ''' </summary>
    Public mic() As microfono
    ''' <summary>
    ''' Plain Public fields, not WithEvents. The same holds for the micro array, so button events
    ''' need AddHandler.
    ''' </summary>
    Public micro1 As Button, micro2 As Button, micro3 As Button, micro4 As Button, micro5 As Button, micro6 As Button, micro7 As Button, micro8 As Button, micro9 As Button, micro10 As Button
    Public micro() As Button
    Public mx_1 As NumericUpDown, mx_2 As NumericUpDown, mx_3 As NumericUpDown, mx_4 As NumericUpDown, mx_5 As NumericUpDown, mx_6 As NumericUpDown, mx_7 As NumericUpDown, mx_8 As NumericUpDown, mx_9 As NumericUpDown, mx_10 As NumericUpDown
    ''' <summary>
    ''' mxx and myy are arrays separate from the mx_ and my_ fields, in the same way as mic and
    ''' micro.
    ''' </summary>
    Public mxx() As NumericUpDown

    Public my_1 As NumericUpDown, my_2 As NumericUpDown, my_3 As NumericUpDown, my_4 As NumericUpDown, my_5 As NumericUpDown, my_6 As NumericUpDown, my_7 As NumericUpDown, my_8 As NumericUpDown, my_9 As NumericUpDown, my_10 As NumericUpDown
    Public myy() As NumericUpDown

    'instalacion
    'Matrices de speakers,linea de subsbajos y instalci{on
    Public speaker() As altavozarray, subbajo() As subbajo, concert() As caja_concert

    ''' <summary>
    ''' Starts at 0 until set, like the other numero_maximo fields.
    ''' </summary>
    Public numeromaximodecajasconcert As Integer

    'limites array punta de espada
    Dim base As Bitmap
    'control para ver si es la primer vez que lo cargo o no
    Public esmiprimeravez, esmiprimeravezsubbajo As Boolean

    ''' <summary>
    ''' All eight names share the As Double.
    ''' </summary>
    Public anchomaximo, anchominimo, altomaximo, altominimo, xmaximo, xminimo, ymaximo, yminimo As Double
    'ictorzoom de los paneles para predeterminados
    Public xizquierdo, xderecho, yabajo, yarriba, ancho, alto, factorzoom As Double
    ''' <summary>
    ''' Both lines are all Double; each name takes the As at the end of its line.
    ''' </summary>
    Public zabajo_aereo, zarriba_aereo, alto_aereo, xmaximo_aereo, xminimo_aereo, zmaximo_aereo, zminimo_aereo As Double
    Public ancho_maximo_aereo, ancho_minimo_aereo, altomaximo_aereo, altominimo_aereo As Double
    ''' <summary>
    ''' Private Singles, unlike the Double range fields above. Mixing the two in arithmetic widens
    ''' to Double.
    ''' </summary>
    Dim xinicio, yinicio, xfinal, yfinal As Single
    Dim xinicio_aereo, zinicio_aereo, xfinal_aereo, zfinal_aereo As Single
    Dim xizquierdo__, yabajo__, xizquierdo__aereo, zabajo__aereo As Double
    Private polarfrecuencia() As String
    Private datos As String


    ''' <summary>
    ''' niv1 is a three-dimensional Single array and niv2 a two-dimensional Integer array; each gets
    ''' its own bounds from a ReDim.
    ''' </summary>
    Private niv1(,,) As Single, niv2(,) As Integer
    Dim fasesreal() As Boolean
    Dim grilladibujada, numerosaparecen As Boolean
    Dim aparecetexto As Boolean
    ''' <summary>
    ''' Both names are Single arrays through the shared As.
    ''' </summary>
    Dim realx(), realy() As Single
    Dim parametrox(), parametroy() As Integer
    Dim realmicx(), realmicy() As Single
    ''' <summary>
    ''' A Point structure, starting at (0, 0) rather than Nothing.
    ''' </summary>
    Dim PosicionMouseElemento As Point
    ''' <summary>
    ''' Typed Object, so it can hold any control. Member calls through it compile only with Option
    ''' Strict Off, and are then resolved at run time.
    ''' </summary>
    Dim labelseleccionado As Object
    ''' <summary>
    ''' Both Private Strings start as Nothing.
    ''' </summary>
    Private momentox As String
    Private momentoy As String

#End Region

End Class
