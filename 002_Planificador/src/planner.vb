' Declares the fields of the program's main window, a Windows Forms form split across partial
' declarations and marked as code produced by the Windows Forms designer. The controls are Friend
' WithEvents fields, so handlers in the class can attach to them with Handles clauses, and other
' code in the same assembly can reach them directly. After the controls come plain state fields:
' Double and Single values, String and Boolean fields, an Integer and two colours. None of these
' state fields has an initializer, so each starts at its type's default value until some code
' assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class planner
    Inherits System.Windows.Forms.Form

    'Esta clase es un formulario basado en la clase Form del Visual Basic. Es la ventana principal del programa. Tiene muchos elementos que se detallan a continuación, y una serie 
    'de métodos relacionados con ellos.

    'Necesario para el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one of them detaches
    ''' every Handles-bound handler from the old control and attaches it to the new one. The
    ''' designer's initialisation code must therefore assign each field before that control's events
    ''' can reach those handlers.
    ''' </summary>
    Friend WithEvents cobertura7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cobertura8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents borrar As System.Windows.Forms.Button
    Friend WithEvents medirdistancia As System.Windows.Forms.Button
    Friend WithEvents dibujahumano As System.Windows.Forms.Button
    Friend WithEvents dibujoactivado As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents detecta_linea As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents coordenadas_detectando As System.Windows.Forms.Label
    Friend WithEvents numero_de_linea_detectada As System.Windows.Forms.Label
    Friend WithEvents panel_detecta_linea As System.Windows.Forms.Panel
    Friend WithEvents panel_modificando_linea As System.Windows.Forms.Panel
    Friend WithEvents x1_modifica_linea As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents y2_modifica_linea As System.Windows.Forms.NumericUpDown
    Friend WithEvents x2_modifica_linea As System.Windows.Forms.NumericUpDown
    Friend WithEvents y1_modifica_linea As System.Windows.Forms.NumericUpDown
    Friend WithEvents modifica_linea As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents longitud_detectando As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents proyecto_ As System.Windows.Forms.TabPage
    Friend WithEvents acerca_de As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents panelproyecto As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents selecciona_omni_1 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_16 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_15 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_14 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_13 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_12 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_11 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_10 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_9 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_8 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_7 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_6 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_5 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_4 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_3 As System.Windows.Forms.CheckBox
    Friend WithEvents selecciona_omni_2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents inmediato_spl As System.Windows.Forms.Label
    Friend WithEvents splspl As System.Windows.Forms.TextBox
    Friend WithEvents distancia_2 As System.Windows.Forms.Label
    Friend WithEvents tiempo As System.Windows.Forms.Label
    Friend WithEvents tiempo_3 As System.Windows.Forms.TextBox
    Friend WithEvents distancia_3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SaveFileDialog1 and OpenFileDialog2 are components, not controls: they take no space on the
    ''' form and appear only while a ShowDialog call on them is running.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents bloc As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents blocdenotas As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' These Public fields have no initializer, so each Double starts at 0.0. Any code holding a
    ''' reference to the form can read or overwrite them, and nothing in these declarations keeps
    ''' related values consistent with one another.
    ''' </summary>
    Public xahora As Double
    Public yahora As Double
    Public xapreta As Double
    Public yapreta As Double
    Public xsuelta As Double
    Public ysuelta As Double
    ''' <summary>
    ''' proyecto and the other String fields start as Nothing. The Visual Basic = operator treats
    ''' Nothing as equal to an empty string, but reading a member such as Length on a Nothing string
    ''' throws NullReferenceException.
    ''' </summary>
    Public proyecto As String
    ''' <summary>
    ''' Starts as False until assigned.
    ''' </summary>
    Public proyecto_guardado As Boolean
    Public ruta_proyecto_guardado As String
    Public mensaje_acusete As String
    Public proyecto_vacio_para_comparacion As String
    Public mouse_campo As Boolean
    Public xderecho As Double
    Public yarriba As Double
    Public alto As Double
    Public boton_izquierdo_apretado As Boolean
    ''' <summary>
    ''' These Private fields are Single while most coordinate-like fields here are Double. Assigning
    ''' a Double expression to them narrows the value and needs an explicit conversion under Option
    ''' Strict On, while reading them into Double arithmetic widens without loss.
    ''' </summary>
    Private xinicio As Single
    Private yinicio As Single
    Private xfinal As Single
    Private yfinal As Single
    Private xizquierdo__ As Double
    Private yabajo__ As Double
    ''' <summary>
    ''' Declared Double, so using it as an array or list index needs a conversion. CInt rounds
    ''' halves to the nearest even number, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public indicedmenor As Double
    Public indicedmenor_detectado As Double
    ''' <summary>
    ''' Each of these modes is a separate Boolean. Nothing in the declarations stops several from
    ''' being True at once, so any exclusivity depends on the code that sets and clears them.
    ''' </summary>
    Public dibujando As Boolean
    Public borrando As Boolean
    Public detectando_linea As Boolean
    ''' <summary>
    ''' An Integer that starts at 0 until assigned.
    ''' </summary>
    Public indicador_borrar As Integer
    Public dibujando_humanos As Boolean
    Public midiendo As Boolean
    Public dibujando_superficie As Boolean
    ''' <summary>
    ''' These flags are Private, so only code inside this class can change them, unlike the Public
    ''' flags above.
    ''' </summary>
    Private dibujar_rejillas_campo_sonoro As Boolean
    Private dibujar_ejes_concert As Boolean
    Private pintar_coberturas As Boolean
    Private indicar_longitudes As Boolean
    Private colores_cambiados As Boolean
    ''' <summary>
    ''' Color is a structure, so until assigned each of these fields holds the default value, equal
    ''' to Color.Empty with all four ARGB components at 0. A pen or brush built from that value
    ''' draws fully transparent.
    ''' </summary>
    Private colornpscero As System.Drawing.Color
    Private colorpotente As System.Drawing.Color
End Class
