' Holds the planner form's shared state: fixed-size arrays of seventeen slots (indices 0 to 16)
' for concert boxes and their per-box controls, numeric ranges for size, position and view, and a
' set of pens and colours. The constructor only runs InitializeComponent, and Dispose releases the
' designer's component container before handing off to the base form.
Option Explicit On
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class planner
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms

    Private colores_acumulados(16) As System.Drawing.Color
    Public pinta_color_texto As System.Drawing.Brush = System.Drawing.Brushes.Black

    ' Creación de arrays dinámicos

    Public concert(16) As caja_concert
    ''' <summary>
    ''' Visual Basic array bounds are upper indices, so each (16) array has 17 elements and a loop
    ''' from 0 to this value visits all of them.
    ''' </summary>
    Public numeromaximodecajasconcert As Integer = 16 ' Siempre es = a numero de dims -1 en los arrays

    ' Información genérica de las cajas

    Public version As String = "Coverage Planner 1.01 Beta"
    Public idioma As String = "español"
    Private maximonps As Double = 112
    Private minimonps As Double = 78
    ''' <summary>
    ''' Width runs 5 to 150 and height 15 to 90, while x runs -50 to 150 and y -50 to 90, so box
    ''' positions may be negative.
    ''' </summary>
    Public anchomaximo As Double = 150
    Public anchominimo As Double = 5
    Public altomaximo As Double = 90
    Public altominimo As Double = 15
    Public xmaximo As Double = 150
    Public xminimo As Double = -50
    Public ymaximo As Double = 90
    Public yminimo As Double = -50
    Public xizquierdo As Double = 0
    Public yabajo As Double = 0
    Public ancho As Double = 50
    Public factorzoom As Double = 1

    ' Arrays dimensionados de controles

    Public check_bafle(16) As CheckBox
    Public baflex(16) As NumericUpDown
    Public bafley(16) As NumericUpDown
    Public set_bafle(16) As Button
    Public mute_bafle(16) As Button
    Public polaridad_bafle(16) As Button
    Public gain_bafle(16) As NumericUpDown
    Public delay_bafle(16) As NumericUpDown
    Public rotacion_bafle(16) As NumericUpDown
    Public elige_modelo(16) As ComboBox
    Public orientacion(16) As ComboBox
    Public selecciona_omni(16) As CheckBox
    Public cobertura(16) As NumericUpDown

    ' Arrays dinámicos

    Public linea_utilitaria As New linea        'Línea auxiliar para hacer cálculos
    Public numerodelineas As Integer = 0
    ''' <summary>
    ''' The bound 1000 gives 1001 slots; numerodelineas starts at zero.
    ''' </summary>
    Public linea(1000) As linea

    Private controles_deshabilitados As Boolean = True
    Private dibujar_coberturas As Boolean = True

    ''' <summary>
    ''' The bound 401 gives 402 colour entries.
    ''' </summary>
    Private colornps(401) As System.Drawing.Color
    Private colorescambiados(10) As Color

    ''' <summary>
    ''' A pen width of 0 makes GDI+ draw one-pixel lines whatever the graphics transform, unlike the
    ''' width-2 pens below.
    ''' </summary>
    Public lapiz_array As Pen = New Pen(Color.Black, 0)
    Public lapiz_sub As Pen = New Pen(Color.Black, 0)
    Public lapiz_blanco As Pen = New Pen(Color.White, 0)
    Public lapiz_concert As Pen = New Pen(Color.Black, 0)
    Public lapiz_superficies As Pen = New Pen(Color.Black, 2)
    Public lapiz_lineas As Pen = New Pen(Color.Black, 0)
    Public lapiz_humanos As Pen = New Pen(Color.Black, 0)
    Public lapiz_microfonos As Pen = New Pen(Color.Black, 0)
    Public lapiz_cuadradito_seleccion As Pen = New Pen(Color.Black, 0)
    Public lapiz_ejes As Pen = New Pen(Color.Black, 2)
    Public lapiz_coberturas As Pen = New Pen(Color.Black, 2)

    Public color_dibujos As System.Drawing.Color = Color.Black

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only explicit disposal (disposing True) touches components, and the Nothing check covers
        ' a form with no component container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
