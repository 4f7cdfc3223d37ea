' Sets up the planner form on load and draws the labels of its two coordinate rulers. Loading
' fills numbered arrays with box objects and with the sixteen designer controls of each
' speaker-row kind, so other code can reach a row's controls by index. It then builds colors and
' line objects, draws the rulers and clears the plan. The ruler routine starts each ruler from its
' stored backup image and labels ticks every 50 pixels with plan coordinates worked out from
' factorzoom, xizquierdo and yabajo, so the labels show those values as they were at the call.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Drawing.Graphics
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Partial Public Class planner

    Inherits System.Windows.Forms.Form
#Region " Código generado por el Diseñador de Windows Forms "


    ''' <summary>
    ''' Redraws both rulers: barray gets a label and tick for every 50 px of PictureBox1's height,
    ''' and barrax gets a tick and label for every 50 px of its width. At zoom 1, ten pixels make
    ''' one plan unit, and every value is rounded to two decimals.
    ''' </summary>
    Private Sub actualizarejillas()

        Dim Bmpt, Bmp1 As Bitmap
        Dim Grp0, Grp1 As Graphics
        Dim PW0, PW1 As Image
        Dim C1 As Color
        Dim i As Integer
        Dim F1 As Font
        Dim P1 As Pen
        Dim mili As Double
        Dim spl As Double
        Dim a As Bitmap
        Dim b As Bitmap

        PW0 = bodega2.barraxrespaldo.Image
        ' New Bitmap(PW0, ...) draws into a copy, so the backup image stays unmarked and repeated
        ' calls do not stack labels; each copy takes its ruler's size, which the form scales by its
        ' font as it scales PictureBox1.
        Bmpt = New Bitmap(PW0, barrax.Size)
        barrax.Image = Bmpt
        PW1 = bodega2.barrayrespaldo.Image
        Bmp1 = New Bitmap(PW1, barray.Size)
        barray.Image = Bmp1
        ' a and b are the same bitmaps just put into the rulers, so the Graphics objects below
        ' paint straight into what barrax and barray show.
        a = barrax.Image

        b = barray.Image

        Grp0 = Graphics.FromImage(a)
        Grp1 = Graphics.FromImage(b)
        C1 = Color.Black
        ' A pen of width 0 is drawn one pixel wide at any scale, which gives thin tick lines.
        P1 = New Pen(C1, 0)
        F1 = New Font("arial", 10)





        ' Pixel rows count from the top, so the loop starts one step below the top edge and stops
        ' before the bottom. A picture 50 px tall or less gets no Y labels.
        For i = 50 To PictureBox1.Height - 1 Step 50

            ' Height - i turns the row into a distance from the bottom edge, so Y values grow
            ' upward; dividing by 10 gives plan units at zoom 1.
            spl = (PictureBox1.Height - i) / 10

            ' Zoom shrinks the span per pixel and yabajo shifts the origin, while the *100, Round,
            ' /100 steps keep two decimals. With one argument, Math.Round sends halves to the even
            ' neighbour. Example: Height 500, i 50, factorzoom 2, yabajo 1 gives 450/10 = 45, then
            ' 45/2 = 22.5, then plus 1 = 23.5, drawn as 23.5.
            spl = spl / factorzoom
            spl = spl + yabajo
            spl = spl * 100
            spl = Math.Round(spl)
            spl = spl / 100

            ' The Double becomes text through implicit conversion. The y of i - 8 puts the text
            ' roughly level with the tick at row i, and that tick spans x 45 to 90.
            Grp1.DrawString(spl, F1, Brushes.Black, 11, i - 8)
            Grp1.DrawLine(P1, 45, i, 90, i)

        Next

        ' As on the Y ruler, the X ticks run every 50 px up to the picture width.
        For i = 50 To PictureBox1.Width - 1 Step 50

            ' Each X tick is a 10 px line down from the ruler's top edge at column i, and its
            ' label is drawn just below it, shifted 7 px left.
            Grp0.DrawLine(P1, i, 0, i, 10)

            ' X values count from the left edge, so there is no flip. Example: at i 100 with
            ' factorzoom 2 and xizquierdo 0, 100/10 = 10 and 10/2 = 5, so the label reads 5.
            mili = i / 10
            mili = mili / factorzoom
            mili = mili + xizquierdo
            mili = mili * 100
            mili = Math.Round(mili)
            mili = mili / 100


            Grp0.DrawString(mili, F1, Brushes.Black, i - 7, 10)

        Next

        Grp1.DrawImage(b, 0, 0)

        barray.Image = b


        Grp0.DrawImage(a, 0, 0)


        barrax.Image = a


    End Sub
    ''' <summary>
    ''' Runs once when the form loads. The arrays are filled before any of the routines called later
    ''' in this method run, and controles_deshabilitados is set as the last step.
    ''' </summary>
    Private Sub planner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Every index from 1 to numeromaximodecajasconcert gets a new box, with actualizarp called
        ' on it, plus a standalone control of each kind. This leaves no slot in that range as
        ' Nothing.
        For i = 1 To numeromaximodecajasconcert
            concert(i) = New caja_concert
            concert(i).actualizarp()
            check_bafle(i) = New System.Windows.Forms.CheckBox
            baflex(i) = New System.Windows.Forms.NumericUpDown
            bafley(i) = New System.Windows.Forms.NumericUpDown
            set_bafle(i) = New System.Windows.Forms.Button
            mute_bafle(i) = New System.Windows.Forms.Button
            polaridad_bafle(i) = New System.Windows.Forms.Button
            gain_bafle(i) = New System.Windows.Forms.NumericUpDown
            delay_bafle(i) = New System.Windows.Forms.NumericUpDown
            rotacion_bafle(i) = New System.Windows.Forms.NumericUpDown
            elige_modelo(i) = New System.Windows.Forms.ComboBox
            orientacion(i) = New System.Windows.Forms.ComboBox
            cobertura(i) = New System.Windows.Forms.NumericUpDown
            selecciona_omni(i) = New System.Windows.Forms.CheckBox
        Next i


        ' Slots 1 to 16 are then pointed at the designer's controls, replacing the ones made in
        ' the loop; if the maximum is above 16, the higher slots keep the loop's controls. Each
        ' block maps index n to the control whose name ends in n.
        check_bafle(1) = check_bafle_1
        check_bafle(2) = check_bafle_2
        check_bafle(3) = check_bafle_3
        check_bafle(4) = check_bafle_4
        check_bafle(5) = check_bafle_5
        check_bafle(6) = check_bafle_6
        check_bafle(7) = check_bafle_7
        check_bafle(8) = check_bafle_8
        check_bafle(9) = check_bafle_9
        check_bafle(10) = check_bafle_10
        check_bafle(11) = check_bafle_11
        check_bafle(12) = check_bafle_12
        check_bafle(13) = check_bafle_13
        check_bafle(14) = check_bafle_14
        check_bafle(15) = check_bafle_15
        check_bafle(16) = check_bafle_16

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
        baflex(11) = baflex11
        baflex(12) = baflex12
        baflex(13) = baflex13
        baflex(14) = baflex14
        baflex(15) = baflex15
        baflex(16) = baflex16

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
        bafley(11) = bafley11
        bafley(12) = bafley12
        bafley(13) = bafley13
        bafley(14) = bafley14
        bafley(15) = bafley15
        bafley(16) = bafley16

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
        set_bafle(11) = set_bafle11
        set_bafle(12) = set_bafle12
        set_bafle(13) = set_bafle13
        set_bafle(14) = set_bafle14
        set_bafle(15) = set_bafle15
        set_bafle(16) = set_bafle16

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
        mute_bafle(11) = mute_bafle11
        mute_bafle(12) = mute_bafle12
        mute_bafle(13) = mute_bafle13
        mute_bafle(14) = mute_bafle14
        mute_bafle(15) = mute_bafle15
        mute_bafle(16) = mute_bafle16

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
        polaridad_bafle(11) = polaridad_bafle11
        polaridad_bafle(12) = polaridad_bafle12
        polaridad_bafle(13) = polaridad_bafle13
        polaridad_bafle(14) = polaridad_bafle14
        polaridad_bafle(15) = polaridad_bafle15
        polaridad_bafle(16) = polaridad_bafle16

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
        gain_bafle(11) = gain_bafle11
        gain_bafle(12) = gain_bafle12
        gain_bafle(13) = gain_bafle13
        gain_bafle(14) = gain_bafle14
        gain_bafle(15) = gain_bafle15
        gain_bafle(16) = gain_bafle16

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
        delay_bafle(11) = delay_bafle11
        delay_bafle(12) = delay_bafle12
        delay_bafle(13) = delay_bafle13
        delay_bafle(14) = delay_bafle14
        delay_bafle(15) = delay_bafle15
        delay_bafle(16) = delay_bafle16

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
        rotacion_bafle(11) = rotacion_bafle11
        rotacion_bafle(12) = rotacion_bafle12
        rotacion_bafle(13) = rotacion_bafle13
        rotacion_bafle(14) = rotacion_bafle14
        rotacion_bafle(15) = rotacion_bafle15
        rotacion_bafle(16) = rotacion_bafle16

        elige_modelo(1) = eligemodelo1
        elige_modelo(2) = eligemodelo2
        elige_modelo(3) = eligemodelo3
        elige_modelo(4) = eligemodelo4
        elige_modelo(5) = eligemodelo5
        elige_modelo(6) = eligemodelo6
        elige_modelo(7) = eligemodelo7
        elige_modelo(8) = eligemodelo8
        elige_modelo(9) = eligemodelo9
        elige_modelo(10) = eligemodelo10
        elige_modelo(11) = eligemodelo11
        elige_modelo(12) = eligemodelo12
        elige_modelo(13) = eligemodelo13
        elige_modelo(14) = eligemodelo14
        elige_modelo(15) = eligemodelo15
        elige_modelo(16) = eligemodelo16

        orientacion(1) = orientacion1
        orientacion(2) = orientacion2
        orientacion(3) = orientacion3
        orientacion(4) = orientacion4
        orientacion(5) = orientacion5
        orientacion(6) = orientacion6
        orientacion(7) = orientacion7
        orientacion(8) = orientacion8
        orientacion(9) = orientacion9
        orientacion(10) = orientacion10
        orientacion(11) = orientacion11
        orientacion(12) = orientacion12
        orientacion(13) = orientacion13
        orientacion(14) = orientacion14
        orientacion(15) = orientacion15
        orientacion(16) = orientacion16

        cobertura(1) = cobertura1
        cobertura(2) = cobertura2
        cobertura(3) = cobertura3
        cobertura(4) = cobertura4
        cobertura(5) = cobertura5
        cobertura(6) = cobertura6
        cobertura(7) = cobertura7
        cobertura(8) = cobertura8
        cobertura(9) = cobertura9
        cobertura(10) = cobertura10
        cobertura(11) = cobertura11
        cobertura(12) = cobertura12
        cobertura(13) = cobertura13
        cobertura(14) = cobertura14
        cobertura(15) = cobertura15
        cobertura(16) = cobertura16

        selecciona_omni(1) = selecciona_omni_1
        selecciona_omni(2) = selecciona_omni_2
        selecciona_omni(3) = selecciona_omni_3
        selecciona_omni(4) = selecciona_omni_4
        selecciona_omni(5) = selecciona_omni_5
        selecciona_omni(6) = selecciona_omni_6
        selecciona_omni(7) = selecciona_omni_7
        selecciona_omni(8) = selecciona_omni_8
        selecciona_omni(9) = selecciona_omni_9
        selecciona_omni(10) = selecciona_omni_10
        selecciona_omni(11) = selecciona_omni_11
        selecciona_omni(12) = selecciona_omni_12
        selecciona_omni(13) = selecciona_omni_13
        selecciona_omni(14) = selecciona_omni_14
        selecciona_omni(15) = selecciona_omni_15
        selecciona_omni(16) = selecciona_omni_16

        For i = 1 To 16
            ' Alpha rises by 15 per index, from 15 at index 1 to 240 at index 16, over a fixed red
            ' 255, green 3, blue 0. FromArgb throws for any component above 255, and the bound of
            ' 16 stays below that.
            colores_acumulados(i) = Color.FromArgb(i * 15, 255, 3, 0)
        Next

        definicion_colores_nps()
        pinta_colores_tabla_nps()
        maneja_valores_versus_colores_tabla_nps()

        ' All 1000 line slots, starting at index 1, get fresh objects up front, so indexing linea
        ' in that range finds an object rather than Nothing.
        For i = 1 To 1000
            linea(i) = New linea
        Next
        ' The rulers are labelled here from the zoom and offset values as they stand at load.
        actualizarejillas()
        ' The blank plan takes PictureBox1's size, as the rulers do, before anything is drawn on it.
        borrar_campo()
        Me.Text = version


        configuracion_lapices_especiales()
        inmediato_spl.Text = ""
        ' Cleared only after every array and control above has been prepared.
        controles_deshabilitados = False
    End Sub
#End Region

End Class
