' A Windows Forms window holding per-item settings controls: numeric rotation and delay fields
' plus combo boxes for model and orientation, each declared as its own field. Public arrays of
' controls sit alongside those fields so other code can reach the matching control for an item by
' index instead of by name. The constructor runs InitializeComponent before anything else, so the
' designer fields exist once New returns.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cajas_concert
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, and components can be Nothing when
        ' no component needed a container, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own handle and child controls are
        ' released either way.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents rotacion2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents eligemodelo2 As System.Windows.Forms.ComboBox
    Friend WithEvents eligemodelo4 As System.Windows.Forms.ComboBox
    Friend WithEvents eligemodelo3 As System.Windows.Forms.ComboBox
    Friend WithEvents eligemodelo6 As System.Windows.Forms.ComboBox
    Friend WithEvents eligemodelo5 As System.Windows.Forms.ComboBox
    Friend WithEvents eligemodelo8 As System.Windows.Forms.ComboBox
    Friend WithEvents eligemodelo7 As System.Windows.Forms.ComboBox
    Friend WithEvents eligemodelo10 As System.Windows.Forms.ComboBox
    Friend WithEvents eligemodelo9 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion1 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion2 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion3 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion4 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion5 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion6 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion7 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion8 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion9 As System.Windows.Forms.ComboBox
    Friend WithEvents orientacion10 As System.Windows.Forms.ComboBox
    Friend WithEvents Position As System.Windows.Forms.Label

    ''' <summary>
    ''' The bound (10) gives eleven slots, index 0 through 10, and each holds Nothing until
    ''' assigned, so code indexing these arrays must fill them first.
    ''' </summary>
    Public coordenadax(10) As NumericUpDown
    Public coordenaday(10) As NumericUpDown
    Public rotaciones(10) As NumericUpDown
    Public mutes(10) As Button
    Public fases(10) As Button
    Public delay(10) As NumericUpDown
    Public gains(10) As NumericUpDown
    Public sets(10) As Button
    Public borra(10) As Button
    Public eligemodelo(10) As ComboBox
    Public orientacion(10) As ComboBox

    ''' <summary>
    ''' The value 10 matches the arrays' upper bound, so a loop from 1 To numeromaximodecajasconcert
    ''' stays in range; raising it without enlarging the arrays would throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public numeromaximodecajasconcert As Integer = 10

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
