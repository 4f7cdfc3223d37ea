Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.NumericUpDown31 = New System.Windows.Forms.NumericUpDown
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.NumericUpDown32 = New System.Windows.Forms.NumericUpDown
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown29 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown30 = New System.Windows.Forms.NumericUpDown
        Me.Label169 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.exporta_imagen = New System.Windows.Forms.SaveFileDialog
        Me.exporta_respuesta = New System.Windows.Forms.SaveFileDialog
        Me.exporta_pantallazo = New System.Windows.Forms.SaveFileDialog
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.autos = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.medirdistancia_boton = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.borra_todos_humanos_boton = New System.Windows.Forms.Button
        Me.dibujoactivado_boton = New System.Windows.Forms.Button
        Me.borrar_todas_lineas_boton = New System.Windows.Forms.Button
        Me.borrar_boton = New System.Windows.Forms.Button
        Me.dibujahumano_boton = New System.Windows.Forms.Button
        Me.dubujasuperficie_boton = New System.Windows.Forms.Button
        Me.castellano = New System.Windows.Forms.ToolTip(Me.components)
        Me.englisshh = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.colores = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.cajafrecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelmicrofonos.SuspendLayout()
        CType(Me.my10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelarray.SuspendLayout()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xsuperior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ysuperior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotaciontotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay19_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay20_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay18_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay17_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax19_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax20_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax18_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax17_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion19_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion20_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion17_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion18_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.movimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_master_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grupito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelcreararray.SuspendLayout()
        CType(Me.angulacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numerodeclusters_creararray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelinstalacion.SuspendLayout()
        CType(Me.barrax_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.recipiente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelcrossover.SuspendLayout()
        CType(Me.frecorte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.paneldibuja.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.x1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.x1_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelopciones.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.presicionvelocidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.altura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelrespuesta.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rejilla_db, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respfrecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rejilla_frecuencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.guarda_campo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelsuperficies.SuspendLayout()
        Me.panelbafles.SuspendLayout()
        Me.ubicacion_bafles.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.baflex1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.procesamiento_bafles.SuspendLayout()
        CType(Me.gain_bafle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master_bafles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_master_bafles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.panelvistaaerea.SuspendLayout()
        CType(Me.vista_aerea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax_aereo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_aereo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.gain20_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain19_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain18_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain17_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay19_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay20_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay18_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay17_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y_palabra2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.size_palabra4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x_palabra1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x_palabra2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x_palabra5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.size_palabra3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y_palabra5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y_palabra3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.size_palabra2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y_palabra1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.size_palabra1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x_palabra3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y_palabra4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.size_palabra5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x_palabra4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.lambda_calculador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frecuencia_calculador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.periodo_calculador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.sumando1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sumando2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.suma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.tiempo_calculador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.distancia_calculador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.atajos_en.SuspendLayout()
        Me.atajos_es.SuspendLayout()
        Me.reflexiones.SuspendLayout()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'botongenerar
        '
        Me.botongenerar.BackColor = System.Drawing.Color.LightGray
        Me.botongenerar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.botongenerar.ForeColor = System.Drawing.Color.Black
        Me.botongenerar.Location = New System.Drawing.Point(439, 29)
        Me.botongenerar.Name = "botongenerar"
        Me.botongenerar.Size = New System.Drawing.Size(114, 24)
        Me.botongenerar.TabIndex = 1
        Me.botongenerar.Text = "Generar "
        Me.botongenerar.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(18, 33)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 85
        Me.Label25.Text = "Frecuencia (Hz)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar1.Location = New System.Drawing.Point(189, 282)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(235, 20)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 104
        Me.ProgressBar1.UseWaitCursor = True
        '
        'label_instantaneo
        '
        Me.label_instantaneo.AutoSize = True
        Me.label_instantaneo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_instantaneo.Location = New System.Drawing.Point(66, 305)
        Me.label_instantaneo.Name = "label_instantaneo"
        Me.label_instantaneo.Size = New System.Drawing.Size(115, 16)
        Me.label_instantaneo.TabIndex = 105
        Me.label_instantaneo.Text = "---- Instantaneo ----"
        Me.label_instantaneo.Visible = False
        '
        'label_memoria
        '
        Me.label_memoria.AutoSize = True
        Me.label_memoria.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_memoria.Location = New System.Drawing.Point(436, 305)
        Me.label_memoria.Name = "label_memoria"
        Me.label_memoria.Size = New System.Drawing.Size(114, 16)
        Me.label_memoria.TabIndex = 106
        Me.label_memoria.Text = "------ Memoria ------"
        Me.label_memoria.Visible = False
        '
        'cajafrecuencia
        '
        Me.cajafrecuencia.BackColor = System.Drawing.Color.White
        Me.cajafrecuencia.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajafrecuencia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cajafrecuencia.Location = New System.Drawing.Point(130, 29)
        Me.cajafrecuencia.Maximum = New Decimal(New Integer() {16000, 0, 0, 0})
        Me.cajafrecuencia.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.cajafrecuencia.Name = "cajafrecuencia"
        Me.cajafrecuencia.Size = New System.Drawing.Size(72, 22)
        Me.cajafrecuencia.TabIndex = 111
        Me.cajafrecuencia.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(208, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 16)
        Me.Label14.TabIndex = 205
        Me.Label14.Text = "Ancho de Banda:"
        '
        'anchobanda
        '
        Me.anchobanda.BackColor = System.Drawing.Color.White
        Me.anchobanda.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anchobanda.ForeColor = System.Drawing.Color.Blue
        Me.anchobanda.FormattingEnabled = True
        Me.anchobanda.Items.AddRange(New Object() {"1/12 oct.", "1/6 oct.", "1/3 oct.", "1/2 oct.", "1 oct.", "2 oct.", "10 oct."})
        Me.anchobanda.Location = New System.Drawing.Point(322, 30)
        Me.anchobanda.Name = "anchobanda"
        Me.anchobanda.Size = New System.Drawing.Size(108, 23)
        Me.anchobanda.TabIndex = 206
        Me.anchobanda.Text = "1/12 oct."
        '
        'elijesmoothing
        '
        Me.elijesmoothing.BackColor = System.Drawing.Color.Silver
        Me.elijesmoothing.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elijesmoothing.ForeColor = System.Drawing.Color.Blue
        Me.elijesmoothing.FormattingEnabled = True
        Me.elijesmoothing.Items.AddRange(New Object() {"0", "1/12 Octava", "1/6 Octava", "1/3 Octava"})
        Me.elijesmoothing.Location = New System.Drawing.Point(468, 243)
        Me.elijesmoothing.Name = "elijesmoothing"
        Me.elijesmoothing.Size = New System.Drawing.Size(94, 22)
        Me.elijesmoothing.TabIndex = 207
        Me.elijesmoothing.Text = "0"
        Me.elijesmoothing.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(398, 249)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 208
        Me.Label13.Text = "Alisamiento:"
        Me.Label13.Visible = False
        '
        'npsfinmediato
        '
        Me.npsfinmediato.AutoSize = True
        Me.npsfinmediato.BackColor = System.Drawing.Color.Red
        Me.npsfinmediato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato.Location = New System.Drawing.Point(121, 202)
        Me.npsfinmediato.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato.Name = "npsfinmediato"
        Me.npsfinmediato.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato.TabIndex = 217
        Me.npsfinmediato.Text = "-"
        '
        'frecinmediata
        '
        Me.frecinmediata.AutoSize = True
        Me.frecinmediata.BackColor = System.Drawing.Color.LightGray
        Me.frecinmediata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frecinmediata.Location = New System.Drawing.Point(3, 220)
        Me.frecinmediata.MinimumSize = New System.Drawing.Size(65, 0)
        Me.frecinmediata.Name = "frecinmediata"
        Me.frecinmediata.Size = New System.Drawing.Size(65, 15)
        Me.frecinmediata.TabIndex = 218
        Me.frecinmediata.Text = "-"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 202)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 15)
        Me.Label16.TabIndex = 219
        Me.Label16.Text = "Frecuencia:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(80, 202)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 15)
        Me.Label17.TabIndex = 220
        Me.Label17.Text = "Mic 1:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(177, 202)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 15)
        Me.Label21.TabIndex = 354
        Me.Label21.Text = "Mic 2:"
        '
        'npsfinmediato2
        '
        Me.npsfinmediato2.AutoSize = True
        Me.npsfinmediato2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.npsfinmediato2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato2.Location = New System.Drawing.Point(218, 202)
        Me.npsfinmediato2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato2.Name = "npsfinmediato2"
        Me.npsfinmediato2.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato2.TabIndex = 351
        Me.npsfinmediato2.Text = "-"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(274, 202)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 15)
        Me.Label31.TabIndex = 358
        Me.Label31.Text = "Mic 3:"
        '
        'npsfinmediato3
        '
        Me.npsfinmediato3.AutoSize = True
        Me.npsfinmediato3.BackColor = System.Drawing.Color.Yellow
        Me.npsfinmediato3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato3.Location = New System.Drawing.Point(315, 202)
        Me.npsfinmediato3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato3.Name = "npsfinmediato3"
        Me.npsfinmediato3.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato3.TabIndex = 355
        Me.npsfinmediato3.Text = "-"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(465, 203)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(40, 15)
        Me.Label63.TabIndex = 475
        Me.Label63.Text = "Mic 5:"
        '
        'npsfinmediato5
        '
        Me.npsfinmediato5.AutoSize = True
        Me.npsfinmediato5.BackColor = System.Drawing.Color.Cyan
        Me.npsfinmediato5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato5.Location = New System.Drawing.Point(511, 203)
        Me.npsfinmediato5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato5.Name = "npsfinmediato5"
        Me.npsfinmediato5.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato5.TabIndex = 474
        Me.npsfinmediato5.Text = "-"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(369, 202)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 15)
        Me.Label69.TabIndex = 477
        Me.Label69.Text = "Mic 4:"
        '
        'npsfinmediato4
        '
        Me.npsfinmediato4.AutoSize = True
        Me.npsfinmediato4.BackColor = System.Drawing.Color.OrangeRed
        Me.npsfinmediato4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato4.Location = New System.Drawing.Point(410, 202)
        Me.npsfinmediato4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato4.Name = "npsfinmediato4"
        Me.npsfinmediato4.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato4.TabIndex = 476
        Me.npsfinmediato4.Text = "-"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(369, 220)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 15)
        Me.Label68.TabIndex = 487
        Me.Label68.Text = "Mic 9:"
        '
        'npsfinmediato9
        '
        Me.npsfinmediato9.AutoSize = True
        Me.npsfinmediato9.BackColor = System.Drawing.Color.White
        Me.npsfinmediato9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato9.Location = New System.Drawing.Point(410, 220)
        Me.npsfinmediato9.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato9.Name = "npsfinmediato9"
        Me.npsfinmediato9.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato9.TabIndex = 486
        Me.npsfinmediato9.Text = "-"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(465, 221)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(47, 15)
        Me.Label71.TabIndex = 485
        Me.Label71.Text = "Mic 10:"
        '
        'npsfinmediato10
        '
        Me.npsfinmediato10.AutoSize = True
        Me.npsfinmediato10.BackColor = System.Drawing.Color.Lime
        Me.npsfinmediato10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato10.Location = New System.Drawing.Point(511, 221)
        Me.npsfinmediato10.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato10.Name = "npsfinmediato10"
        Me.npsfinmediato10.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato10.TabIndex = 484
        Me.npsfinmediato10.Text = "-"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(274, 220)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 15)
        Me.Label73.TabIndex = 483
        Me.Label73.Text = "Mic 8:"
        '
        'npsfinmediato8
        '
        Me.npsfinmediato8.AutoSize = True
        Me.npsfinmediato8.BackColor = System.Drawing.Color.CadetBlue
        Me.npsfinmediato8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato8.Location = New System.Drawing.Point(315, 220)
        Me.npsfinmediato8.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato8.Name = "npsfinmediato8"
        Me.npsfinmediato8.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato8.TabIndex = 482
        Me.npsfinmediato8.Text = "-"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(177, 220)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 15)
        Me.Label75.TabIndex = 481
        Me.Label75.Text = "Mic 7:"
        '
        'npsfinmediato7
        '
        Me.npsfinmediato7.AutoSize = True
        Me.npsfinmediato7.BackColor = System.Drawing.Color.Fuchsia
        Me.npsfinmediato7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato7.Location = New System.Drawing.Point(218, 220)
        Me.npsfinmediato7.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato7.Name = "npsfinmediato7"
        Me.npsfinmediato7.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato7.TabIndex = 480
        Me.npsfinmediato7.Text = "-"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(80, 220)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(40, 15)
        Me.Label77.TabIndex = 479
        Me.Label77.Text = "Mic 6:"
        '
        'npsfinmediato6
        '
        Me.npsfinmediato6.AutoSize = True
        Me.npsfinmediato6.BackColor = System.Drawing.Color.Pink
        Me.npsfinmediato6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato6.Location = New System.Drawing.Point(121, 220)
        Me.npsfinmediato6.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato6.Name = "npsfinmediato6"
        Me.npsfinmediato6.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato6.TabIndex = 478
        Me.npsfinmediato6.Text = "-"
        '
        'setarray
        '
        Me.setarray.BackColor = System.Drawing.Color.LightGray
        Me.setarray.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setarray.ForeColor = System.Drawing.Color.Black
        Me.setarray.Location = New System.Drawing.Point(20, 69)
        Me.setarray.Name = "setarray"
        Me.setarray.Size = New System.Drawing.Size(36, 23)
        Me.setarray.TabIndex = 488
        Me.setarray.Text = "Array"
        Me.setarray.UseVisualStyleBackColor = False
        Me.setarray.Visible = False
        '
        'xinmediato
        '
        Me.xinmediato.AccessibleDescription = """hola"""
        Me.xinmediato.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.xinmediato.BackColor = System.Drawing.Color.White
        Me.xinmediato.Location = New System.Drawing.Point(61, 283)
        Me.xinmediato.Name = "xinmediato"
        Me.xinmediato.Size = New System.Drawing.Size(57, 20)
        Me.xinmediato.TabIndex = 463
        '
        'yinmediato
        '
        Me.yinmediato.AccessibleDescription = """hola"""
        Me.yinmediato.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.yinmediato.BackColor = System.Drawing.Color.White
        Me.yinmediato.Location = New System.Drawing.Point(124, 283)
        Me.yinmediato.Name = "yinmediato"
        Me.yinmediato.Size = New System.Drawing.Size(57, 20)
        Me.yinmediato.TabIndex = 501
        '
        'ymemoria
        '
        Me.ymemoria.AccessibleDescription = """hola"""
        Me.ymemoria.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.ymemoria.BackColor = System.Drawing.Color.White
        Me.ymemoria.Location = New System.Drawing.Point(498, 282)
        Me.ymemoria.Name = "ymemoria"
        Me.ymemoria.Size = New System.Drawing.Size(57, 20)
        Me.ymemoria.TabIndex = 503
        '
        'xmemoria
        '
        Me.xmemoria.AccessibleDescription = """hola"""
        Me.xmemoria.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.xmemoria.BackColor = System.Drawing.Color.White
        Me.xmemoria.Location = New System.Drawing.Point(435, 282)
        Me.xmemoria.Name = "xmemoria"
        Me.xmemoria.Size = New System.Drawing.Size(57, 20)
        Me.xmemoria.TabIndex = 502
        '
        'subs
        '
        Me.subs.BackColor = System.Drawing.Color.LightGray
        Me.subs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subs.ForeColor = System.Drawing.Color.Black
        Me.subs.Location = New System.Drawing.Point(20, 98)
        Me.subs.Name = "subs"
        Me.subs.Size = New System.Drawing.Size(36, 23)
        Me.subs.TabIndex = 513
        Me.subs.Text = "Subs"
        Me.subs.UseVisualStyleBackColor = False
        Me.subs.Visible = False
        '
        'boton_instalacion
        '
        Me.boton_instalacion.BackColor = System.Drawing.Color.LightGray
        Me.boton_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton_instalacion.ForeColor = System.Drawing.Color.Black
        Me.boton_instalacion.Location = New System.Drawing.Point(101, 39)
        Me.boton_instalacion.Name = "boton_instalacion"
        Me.boton_instalacion.Size = New System.Drawing.Size(36, 23)
        Me.boton_instalacion.TabIndex = 522
        Me.boton_instalacion.Text = "Instalación"
        Me.boton_instalacion.UseVisualStyleBackColor = False
        Me.boton_instalacion.Visible = False
        '
        'crosover
        '
        Me.crosover.BackColor = System.Drawing.Color.LightGray
        Me.crosover.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crosover.ForeColor = System.Drawing.Color.Black
        Me.crosover.Location = New System.Drawing.Point(103, 68)
        Me.crosover.Name = "crosover"
        Me.crosover.Size = New System.Drawing.Size(36, 23)
        Me.crosover.TabIndex = 523
        Me.crosover.Text = "crossover"
        Me.crosover.UseVisualStyleBackColor = False
        Me.crosover.Visible = False
        '
        'botonopciones
        '
        Me.botonopciones.BackColor = System.Drawing.Color.LightGray
        Me.botonopciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.botonopciones.ForeColor = System.Drawing.Color.Black
        Me.botonopciones.Location = New System.Drawing.Point(102, 97)
        Me.botonopciones.Name = "botonopciones"
        Me.botonopciones.Size = New System.Drawing.Size(36, 23)
        Me.botonopciones.TabIndex = 524
        Me.botonopciones.Text = "Opciones"
        Me.botonopciones.UseVisualStyleBackColor = False
        Me.botonopciones.Visible = False
        '
        'boton_microfonos
        '
        Me.boton_microfonos.BackColor = System.Drawing.Color.LightGray
        Me.boton_microfonos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton_microfonos.ForeColor = System.Drawing.Color.Black
        Me.boton_microfonos.Location = New System.Drawing.Point(62, 98)
        Me.boton_microfonos.Name = "boton_microfonos"
        Me.boton_microfonos.Size = New System.Drawing.Size(36, 23)
        Me.boton_microfonos.TabIndex = 525
        Me.boton_microfonos.Text = "Micrófonos"
        Me.boton_microfonos.UseVisualStyleBackColor = False
        Me.boton_microfonos.Visible = False
        '
        'lineas
        '
        Me.lineas.BackColor = System.Drawing.Color.LightGray
        Me.lineas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lineas.ForeColor = System.Drawing.Color.Black
        Me.lineas.Location = New System.Drawing.Point(62, 69)
        Me.lineas.Name = "lineas"
        Me.lineas.Size = New System.Drawing.Size(36, 23)
        Me.lineas.TabIndex = 526
        Me.lineas.Text = "Dibujar"
        Me.lineas.UseVisualStyleBackColor = False
        Me.lineas.Visible = False
        '
        'acercade
        '
        Me.acercade.BackColor = System.Drawing.Color.LightGray
        Me.acercade.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.acercade.ForeColor = System.Drawing.Color.Black
        Me.acercade.Location = New System.Drawing.Point(6, 131)
    End Sub
End Class
