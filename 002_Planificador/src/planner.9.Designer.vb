Partial Public Class planner
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

    ''' <summary>
    ''' Creates every control of the form, opens their initialisation (closed at the end of Part5)
    ''' and sets the controls that Parts 2 to 5 leave alone: the cursor read-outs under the plan,
    ''' the progress bar, the grid check box and panelbafles, which holds the 16 box rows, the omni
    ''' column and the group rows (coverage, angle, omni) under boxes 4, 8, 12 and 16.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.colores = New System.Windows.Forms.PictureBox
        Me.barray = New System.Windows.Forms.PictureBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.barrax = New System.Windows.Forms.PictureBox
        Me.xinmediato = New System.Windows.Forms.TextBox
        Me.yinmediato = New System.Windows.Forms.TextBox
        Me.xmemoria = New System.Windows.Forms.TextBox
        Me.ymemoria = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.panelbafles = New System.Windows.Forms.Panel
        Me.set_bafle10 = New System.Windows.Forms.Button
        Me.set_bafle9 = New System.Windows.Forms.Button
        Me.set_bafle8 = New System.Windows.Forms.Button
        Me.set_bafle7 = New System.Windows.Forms.Button
        Me.set_bafle6 = New System.Windows.Forms.Button
        Me.set_bafle5 = New System.Windows.Forms.Button
        Me.set_bafle4 = New System.Windows.Forms.Button
        Me.set_bafle3 = New System.Windows.Forms.Button
        Me.set_bafle2 = New System.Windows.Forms.Button
        Me.set_bafle1 = New System.Windows.Forms.Button
        Me.orientacion16 = New System.Windows.Forms.ComboBox
        Me.orientacion15 = New System.Windows.Forms.ComboBox
        Me.orientacion14 = New System.Windows.Forms.ComboBox
        Me.orientacion13 = New System.Windows.Forms.ComboBox
        Me.orientacion12 = New System.Windows.Forms.ComboBox
        Me.orientacion11 = New System.Windows.Forms.ComboBox
        Me.eligemodelo16 = New System.Windows.Forms.ComboBox
        Me.eligemodelo15 = New System.Windows.Forms.ComboBox
        Me.eligemodelo14 = New System.Windows.Forms.ComboBox
        Me.eligemodelo13 = New System.Windows.Forms.ComboBox
        Me.eligemodelo12 = New System.Windows.Forms.ComboBox
        Me.eligemodelo11 = New System.Windows.Forms.ComboBox
        Me.Position = New System.Windows.Forms.Label
        Me.orientacion10 = New System.Windows.Forms.ComboBox
        Me.orientacion9 = New System.Windows.Forms.ComboBox
        Me.orientacion8 = New System.Windows.Forms.ComboBox
        Me.orientacion7 = New System.Windows.Forms.ComboBox
        Me.orientacion6 = New System.Windows.Forms.ComboBox
        Me.orientacion5 = New System.Windows.Forms.ComboBox
        Me.orientacion4 = New System.Windows.Forms.ComboBox
        Me.orientacion3 = New System.Windows.Forms.ComboBox
        Me.orientacion2 = New System.Windows.Forms.ComboBox
        Me.orientacion1 = New System.Windows.Forms.ComboBox
        Me.eligemodelo10 = New System.Windows.Forms.ComboBox
        Me.eligemodelo9 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.mute_master_bafles = New System.Windows.Forms.Button
        Me.eligemodelo8 = New System.Windows.Forms.ComboBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.eligemodelo7 = New System.Windows.Forms.ComboBox
        Me.delay_master_bafles = New System.Windows.Forms.NumericUpDown
        Me.eligemodelo6 = New System.Windows.Forms.ComboBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.eligemodelo5 = New System.Windows.Forms.ComboBox
        Me.gain_master_bafles = New System.Windows.Forms.NumericUpDown
        Me.eligemodelo4 = New System.Windows.Forms.ComboBox
        Me.bafles_destruction = New System.Windows.Forms.Button
        Me.eligemodelo3 = New System.Windows.Forms.ComboBox
        Me.eligemodelo2 = New System.Windows.Forms.ComboBox
        Me.eligemodelo1 = New System.Windows.Forms.ComboBox
        Me.modelo = New System.Windows.Forms.Label
        Me.check_bafle_16 = New System.Windows.Forms.CheckBox
        Me.check_bafle_15 = New System.Windows.Forms.CheckBox
        Me.check_bafle_14 = New System.Windows.Forms.CheckBox
        Me.check_bafle_13 = New System.Windows.Forms.CheckBox
        Me.check_bafle_12 = New System.Windows.Forms.CheckBox
        Me.check_bafle_11 = New System.Windows.Forms.CheckBox
        Me.check_bafle_10 = New System.Windows.Forms.CheckBox
        Me.check_bafle_9 = New System.Windows.Forms.CheckBox
        Me.check_bafle_8 = New System.Windows.Forms.CheckBox
        Me.check_bafle_7 = New System.Windows.Forms.CheckBox
        Me.check_bafle_6 = New System.Windows.Forms.CheckBox
        Me.check_bafle_5 = New System.Windows.Forms.CheckBox
        Me.check_bafle_4 = New System.Windows.Forms.CheckBox
        Me.check_bafle_3 = New System.Windows.Forms.CheckBox
        Me.check_bafle_2 = New System.Windows.Forms.CheckBox
        Me.check_bafle_1 = New System.Windows.Forms.CheckBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.bafley15 = New System.Windows.Forms.NumericUpDown
        Me.bafley16 = New System.Windows.Forms.NumericUpDown
        Me.bafley11 = New System.Windows.Forms.NumericUpDown
        Me.bafley12 = New System.Windows.Forms.NumericUpDown
        Me.bafley14 = New System.Windows.Forms.NumericUpDown
        Me.bafley13 = New System.Windows.Forms.NumericUpDown
        Me.baflex15 = New System.Windows.Forms.NumericUpDown
        Me.baflex16 = New System.Windows.Forms.NumericUpDown
        Me.baflex11 = New System.Windows.Forms.NumericUpDown
        Me.baflex12 = New System.Windows.Forms.NumericUpDown
        Me.baflex14 = New System.Windows.Forms.NumericUpDown
        Me.baflex13 = New System.Windows.Forms.NumericUpDown
        Me.mute_bafle16 = New System.Windows.Forms.Button
        Me.mute_bafle15 = New System.Windows.Forms.Button
        Me.mute_bafle14 = New System.Windows.Forms.Button
        Me.mute_bafle13 = New System.Windows.Forms.Button
        Me.mute_bafle12 = New System.Windows.Forms.Button
        Me.mute_bafle11 = New System.Windows.Forms.Button
        Me.gain_bafle16 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle15 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle14 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle13 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle12 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle11 = New System.Windows.Forms.NumericUpDown
        Me.polaridad_bafle16 = New System.Windows.Forms.Button
        Me.polaridad_bafle15 = New System.Windows.Forms.Button
        Me.polaridad_bafle14 = New System.Windows.Forms.Button
        Me.polaridad_bafle13 = New System.Windows.Forms.Button
        Me.polaridad_bafle12 = New System.Windows.Forms.Button
        Me.polaridad_bafle11 = New System.Windows.Forms.Button
        Me.rotacion_bafle15 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle16 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle15 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle16 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle11 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle12 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle13 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle14 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle11 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle12 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle14 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle13 = New System.Windows.Forms.NumericUpDown
        Me.bafley9 = New System.Windows.Forms.NumericUpDown
        Me.bafley10 = New System.Windows.Forms.NumericUpDown
        Me.bafley1 = New System.Windows.Forms.NumericUpDown
        Me.bafley2 = New System.Windows.Forms.NumericUpDown
        Me.bafley3 = New System.Windows.Forms.NumericUpDown
        Me.bafley4 = New System.Windows.Forms.NumericUpDown
        Me.bafley5 = New System.Windows.Forms.NumericUpDown
        Me.bafley6 = New System.Windows.Forms.NumericUpDown
        Me.bafley8 = New System.Windows.Forms.NumericUpDown
        Me.bafley7 = New System.Windows.Forms.NumericUpDown
        Me.baflex9 = New System.Windows.Forms.NumericUpDown
        Me.baflex10 = New System.Windows.Forms.NumericUpDown
        Me.baflex1 = New System.Windows.Forms.NumericUpDown
        Me.baflex2 = New System.Windows.Forms.NumericUpDown
        Me.baflex3 = New System.Windows.Forms.NumericUpDown
        Me.baflex4 = New System.Windows.Forms.NumericUpDown
        Me.baflex5 = New System.Windows.Forms.NumericUpDown
        Me.baflex6 = New System.Windows.Forms.NumericUpDown
        Me.baflex8 = New System.Windows.Forms.NumericUpDown
        Me.baflex7 = New System.Windows.Forms.NumericUpDown
        Me.mute_bafle10 = New System.Windows.Forms.Button
        Me.mute_bafle9 = New System.Windows.Forms.Button
        Me.mute_bafle8 = New System.Windows.Forms.Button
        Me.mute_bafle7 = New System.Windows.Forms.Button
        Me.mute_bafle6 = New System.Windows.Forms.Button
        Me.mute_bafle5 = New System.Windows.Forms.Button
        Me.mute_bafle4 = New System.Windows.Forms.Button
        Me.mute_bafle3 = New System.Windows.Forms.Button
        Me.mute_bafle2 = New System.Windows.Forms.Button
        Me.mute_bafle1 = New System.Windows.Forms.Button
        Me.gain_bafle10 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle9 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle8 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle7 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle6 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle5 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle4 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle3 = New System.Windows.Forms.NumericUpDown
        Me.gain_bafle2 = New System.Windows.Forms.NumericUpDown
        Me.Label127 = New System.Windows.Forms.Label
        Me.gain_bafle1 = New System.Windows.Forms.NumericUpDown
        Me.polaridad_bafle10 = New System.Windows.Forms.Button
        Me.polaridad_bafle9 = New System.Windows.Forms.Button
        Me.polaridad_bafle8 = New System.Windows.Forms.Button
        Me.polaridad_bafle7 = New System.Windows.Forms.Button
        Me.polaridad_bafle6 = New System.Windows.Forms.Button
        Me.polaridad_bafle5 = New System.Windows.Forms.Button
        Me.polaridad_bafle4 = New System.Windows.Forms.Button
        Me.polaridad_bafle3 = New System.Windows.Forms.Button
        Me.polaridad_bafle2 = New System.Windows.Forms.Button
        Me.polaridad_bafle1 = New System.Windows.Forms.Button
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.rotacion_bafle9 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle10 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle9 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle10 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle1 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle2 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle3 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle4 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle5 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle6 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle7 = New System.Windows.Forms.NumericUpDown
        Me.rotacion_bafle8 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle1 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle2 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle3 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle4 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle5 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle6 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle8 = New System.Windows.Forms.NumericUpDown
        Me.delay_bafle7 = New System.Windows.Forms.NumericUpDown
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.set_bafle16 = New System.Windows.Forms.Button
        Me.set_bafle15 = New System.Windows.Forms.Button
        Me.set_bafle14 = New System.Windows.Forms.Button
        Me.set_bafle13 = New System.Windows.Forms.Button
        Me.set_bafle12 = New System.Windows.Forms.Button
        Me.set_bafle11 = New System.Windows.Forms.Button
        Me.cobertura15 = New System.Windows.Forms.NumericUpDown
        Me.cobertura16 = New System.Windows.Forms.NumericUpDown
        Me.cobertura11 = New System.Windows.Forms.NumericUpDown
        Me.cobertura12 = New System.Windows.Forms.NumericUpDown
        Me.cobertura13 = New System.Windows.Forms.NumericUpDown
        Me.cobertura14 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.cobertura9 = New System.Windows.Forms.NumericUpDown
        Me.cobertura10 = New System.Windows.Forms.NumericUpDown
        Me.cobertura1 = New System.Windows.Forms.NumericUpDown
        Me.cobertura2 = New System.Windows.Forms.NumericUpDown
        Me.cobertura3 = New System.Windows.Forms.NumericUpDown
        Me.cobertura4 = New System.Windows.Forms.NumericUpDown
        Me.cobertura5 = New System.Windows.Forms.NumericUpDown
        Me.cobertura6 = New System.Windows.Forms.NumericUpDown
        Me.cobertura7 = New System.Windows.Forms.NumericUpDown
        Me.cobertura8 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.borrar = New System.Windows.Forms.Button
        Me.medirdistancia = New System.Windows.Forms.Button
        Me.dibujahumano = New System.Windows.Forms.Button
        Me.dibujoactivado = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.detecta_linea = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.coordenadas_detectando = New System.Windows.Forms.Label
        Me.numero_de_linea_detectada = New System.Windows.Forms.Label
        Me.panel_detecta_linea = New System.Windows.Forms.Panel
        Me.panel_modificando_linea = New System.Windows.Forms.Panel
        Me.x1_modifica_linea = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.y2_modifica_linea = New System.Windows.Forms.NumericUpDown
        Me.x2_modifica_linea = New System.Windows.Forms.NumericUpDown
        Me.y1_modifica_linea = New System.Windows.Forms.NumericUpDown
        Me.modifica_linea = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.longitud_detectando = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.proyecto_ = New System.Windows.Forms.TabPage
        Me.acerca_de = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.panelproyecto = New System.Windows.Forms.Panel
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label114 = New System.Windows.Forms.Label
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.selecciona_omni_1 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_16 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_15 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_14 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_13 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_12 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_11 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_10 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_9 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_8 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_7 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_6 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_5 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_4 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_3 = New System.Windows.Forms.CheckBox
        Me.selecciona_omni_2 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.inmediato_spl = New System.Windows.Forms.Label
        Me.splspl = New System.Windows.Forms.TextBox
        Me.distancia_2 = New System.Windows.Forms.Label
        Me.tiempo = New System.Windows.Forms.Label
        Me.tiempo_3 = New System.Windows.Forms.TextBox
        Me.distancia_3 = New System.Windows.Forms.TextBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.bloc = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.blocdenotas = New System.Windows.Forms.TextBox
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.panelbafles.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.panel_modificando_linea.SuspendLayout()
        Me.panel_detecta_linea.SuspendLayout()
        Me.bloc.SuspendLayout()
        Me.proyecto_.SuspendLayout()
        Me.panelproyecto.SuspendLayout()
        Me.acerca_de.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cobertura8, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.rotacion_bafle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bafley7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.baflex7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_bafle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion_bafle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_bafle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master_bafles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_master_bafles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2_modifica_linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2_modifica_linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1_modifica_linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x1_modifica_linea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'xinmediato
        '
        Me.xinmediato.BackColor = System.Drawing.Color.White
        Me.xinmediato.Location = New System.Drawing.Point(57, 667)
        Me.xinmediato.Name = "xinmediato"
        Me.xinmediato.Size = New System.Drawing.Size(57, 20)
        Me.xinmediato.TabIndex = 1501
        '
        'yinmediato
        '
        Me.yinmediato.BackColor = System.Drawing.Color.White
        Me.yinmediato.Location = New System.Drawing.Point(120, 667)
        Me.yinmediato.Name = "yinmediato"
        Me.yinmediato.Size = New System.Drawing.Size(57, 20)
        Me.yinmediato.TabIndex = 1502
        '
        'xmemoria
        '
        Me.xmemoria.BackColor = System.Drawing.Color.White
        Me.xmemoria.Location = New System.Drawing.Point(435, 667)
        Me.xmemoria.Name = "xmemoria"
        Me.xmemoria.Size = New System.Drawing.Size(57, 20)
        Me.xmemoria.TabIndex = 1503
        '
        'ymemoria
        '
        Me.ymemoria.BackColor = System.Drawing.Color.White
        Me.ymemoria.Location = New System.Drawing.Point(498, 667)
        Me.ymemoria.Name = "ymemoria"
        Me.ymemoria.Size = New System.Drawing.Size(57, 20)
        Me.ymemoria.TabIndex = 1504
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar1.Location = New System.Drawing.Point(189, 667)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(235, 20)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 1505
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(649, 749)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(54, 13)
        Me.Label29.TabIndex = 1506
        Me.Label29.Text = "faczoom"
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(811, 749)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 13)
        Me.Label30.TabIndex = 1507
        Me.Label30.Text = "xizquierdo"
        Me.Label30.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(3, 42)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox1.TabIndex = 530
        Me.CheckBox1.Text = "Rejilla"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'panelbafles
        '
        Me.panelbafles.BackColor = System.Drawing.SystemColors.Control
        Me.panelbafles.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label120, Me.Label132, _
            Me.Label131, Me.Label128, Me.Label127, Me.Label130, Me.Label3, Me.Label11, Me.set_bafle1, _
            Me.check_bafle_1, Me.mute_bafle1, Me.baflex1, Me.bafley1, Me.gain_bafle1, Me.rotacion_bafle1, _
            Me.cobertura1, Me.selecciona_omni_1, Me.set_bafle2, Me.check_bafle_2, Me.mute_bafle2, Me.baflex2, _
            Me.bafley2, Me.gain_bafle2, Me.rotacion_bafle2, Me.cobertura2, Me.selecciona_omni_2, _
            Me.set_bafle3, Me.check_bafle_3, Me.mute_bafle3, Me.baflex3, Me.bafley3, Me.gain_bafle3, _
            Me.rotacion_bafle3, Me.cobertura3, Me.selecciona_omni_3, Me.set_bafle4, Me.check_bafle_4, _
            Me.mute_bafle4, Me.baflex4, Me.bafley4, Me.gain_bafle4, Me.rotacion_bafle4, Me.cobertura4, _
            Me.selecciona_omni_4, Me.set_bafle5, Me.check_bafle_5, Me.mute_bafle5, Me.baflex5, Me.bafley5, _
            Me.gain_bafle5, Me.rotacion_bafle5, Me.cobertura5, Me.selecciona_omni_5, Me.set_bafle6, _
            Me.check_bafle_6, Me.mute_bafle6, Me.baflex6, Me.bafley6, Me.gain_bafle6, Me.rotacion_bafle6, _
            Me.cobertura6, Me.selecciona_omni_6, Me.set_bafle7, Me.check_bafle_7, Me.mute_bafle7, Me.baflex7, _
            Me.bafley7, Me.gain_bafle7, Me.rotacion_bafle7, Me.cobertura7, Me.selecciona_omni_7, _
            Me.set_bafle8, Me.check_bafle_8, Me.mute_bafle8, Me.baflex8, Me.bafley8, Me.gain_bafle8, _
            Me.rotacion_bafle8, Me.cobertura8, Me.selecciona_omni_8, Me.set_bafle9, Me.check_bafle_9, _
            Me.mute_bafle9, Me.baflex9, Me.bafley9, Me.gain_bafle9, Me.rotacion_bafle9, Me.cobertura9, _
            Me.selecciona_omni_9, Me.set_bafle10, Me.check_bafle_10, Me.mute_bafle10, Me.baflex10, _
            Me.bafley10, Me.gain_bafle10, Me.rotacion_bafle10, Me.cobertura10, Me.selecciona_omni_10, _
            Me.set_bafle11, Me.check_bafle_11, Me.mute_bafle11, Me.baflex11, Me.bafley11, Me.gain_bafle11, _
            Me.rotacion_bafle11, Me.cobertura11, Me.selecciona_omni_11, Me.set_bafle12, Me.check_bafle_12, _
            Me.mute_bafle12, Me.baflex12, Me.bafley12, Me.gain_bafle12, Me.rotacion_bafle12, Me.cobertura12, _
            Me.selecciona_omni_12, Me.set_bafle13, Me.check_bafle_13, Me.mute_bafle13, Me.baflex13, _
            Me.bafley13, Me.gain_bafle13, Me.rotacion_bafle13, Me.cobertura13, Me.selecciona_omni_13, _
            Me.set_bafle14, Me.check_bafle_14, Me.mute_bafle14, Me.baflex14, Me.bafley14, Me.gain_bafle14, _
            Me.rotacion_bafle14, Me.cobertura14, Me.selecciona_omni_14, Me.set_bafle15, Me.check_bafle_15, _
            Me.mute_bafle15, Me.baflex15, Me.bafley15, Me.gain_bafle15, Me.rotacion_bafle15, Me.cobertura15, _
            Me.selecciona_omni_15, Me.set_bafle16, Me.check_bafle_16, Me.mute_bafle16, Me.baflex16, _
            Me.bafley16, Me.gain_bafle16, Me.rotacion_bafle16, Me.cobertura16, Me.selecciona_omni_16, _
            Me.NumericUpDown1, Me.NumericUpDown2, Me.NumericUpDown3, Me.NumericUpDown4, Me.NumericUpDown5, _
            Me.NumericUpDown6, Me.NumericUpDown7, Me.NumericUpDown8, Me.CheckBox21, Me.CheckBox22, _
            Me.CheckBox23, Me.CheckBox24})
        Me.panelbafles.Location = New System.Drawing.Point(3, 3)
        Me.panelbafles.Name = "panelbafles"
        Me.panelbafles.Size = New System.Drawing.Size(414, 645)
        Me.panelbafles.TabIndex = 1066
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(334, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 1144
        Me.Label11.Text = "Omni"
        '
        'selecciona_omni_1
        '
        Me.selecciona_omni_1.AutoSize = True
        Me.selecciona_omni_1.Location = New System.Drawing.Point(341, 49)
        Me.selecciona_omni_1.Name = "selecciona_omni_1"
        Me.selecciona_omni_1.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_1.TabIndex = 1161
        Me.selecciona_omni_1.Tag = "1"
        Me.selecciona_omni_1.UseVisualStyleBackColor = True
        '
        'selecciona_omni_2
        '
        Me.selecciona_omni_2.AutoSize = True
        Me.selecciona_omni_2.Location = New System.Drawing.Point(341, 73)
        Me.selecciona_omni_2.Name = "selecciona_omni_2"
        Me.selecciona_omni_2.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_2.TabIndex = 1162
        Me.selecciona_omni_2.Tag = "2"
        Me.selecciona_omni_2.UseVisualStyleBackColor = True
        '
        'selecciona_omni_3
        '
        Me.selecciona_omni_3.AutoSize = True
        Me.selecciona_omni_3.Location = New System.Drawing.Point(341, 101)
        Me.selecciona_omni_3.Name = "selecciona_omni_3"
        Me.selecciona_omni_3.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_3.TabIndex = 1163
        Me.selecciona_omni_3.Tag = "3"
        Me.selecciona_omni_3.UseVisualStyleBackColor = True
        '
        'selecciona_omni_4
        '
        Me.selecciona_omni_4.AutoSize = True
        Me.selecciona_omni_4.Location = New System.Drawing.Point(341, 126)
        Me.selecciona_omni_4.Name = "selecciona_omni_4"
        Me.selecciona_omni_4.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_4.TabIndex = 1164
        Me.selecciona_omni_4.Tag = "4"
        Me.selecciona_omni_4.UseVisualStyleBackColor = True
        '
        'selecciona_omni_5
        '
        Me.selecciona_omni_5.AutoSize = True
        Me.selecciona_omni_5.Location = New System.Drawing.Point(341, 200)
        Me.selecciona_omni_5.Name = "selecciona_omni_5"
        Me.selecciona_omni_5.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_5.TabIndex = 1165
        Me.selecciona_omni_5.Tag = "5"
        Me.selecciona_omni_5.UseVisualStyleBackColor = True
        '
        'selecciona_omni_6
        '
        Me.selecciona_omni_6.AutoSize = True
        Me.selecciona_omni_6.Location = New System.Drawing.Point(341, 225)
        Me.selecciona_omni_6.Name = "selecciona_omni_6"
        Me.selecciona_omni_6.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_6.TabIndex = 1166
        Me.selecciona_omni_6.Tag = "6"
        Me.selecciona_omni_6.UseVisualStyleBackColor = True
        '
        'selecciona_omni_7
        '
        Me.selecciona_omni_7.AutoSize = True
        Me.selecciona_omni_7.Location = New System.Drawing.Point(341, 250)
        Me.selecciona_omni_7.Name = "selecciona_omni_7"
        Me.selecciona_omni_7.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_7.TabIndex = 1167
        Me.selecciona_omni_7.Tag = "7"
        Me.selecciona_omni_7.UseVisualStyleBackColor = True
        '
        'selecciona_omni_8
        '
        Me.selecciona_omni_8.AutoSize = True
        Me.selecciona_omni_8.Location = New System.Drawing.Point(341, 278)
        Me.selecciona_omni_8.Name = "selecciona_omni_8"
        Me.selecciona_omni_8.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_8.TabIndex = 1168
        Me.selecciona_omni_8.Tag = "8"
        Me.selecciona_omni_8.UseVisualStyleBackColor = True
        '
        'selecciona_omni_9
        '
        Me.selecciona_omni_9.AutoSize = True
        Me.selecciona_omni_9.Location = New System.Drawing.Point(341, 350)
        Me.selecciona_omni_9.Name = "selecciona_omni_9"
        Me.selecciona_omni_9.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_9.TabIndex = 1169
        Me.selecciona_omni_9.Tag = "9"
        Me.selecciona_omni_9.UseVisualStyleBackColor = True
        '
        'selecciona_omni_10
        '
        Me.selecciona_omni_10.AutoSize = True
        Me.selecciona_omni_10.Location = New System.Drawing.Point(341, 379)
        Me.selecciona_omni_10.Name = "selecciona_omni_10"
        Me.selecciona_omni_10.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_10.TabIndex = 1170
        Me.selecciona_omni_10.Tag = "10"
        Me.selecciona_omni_10.UseVisualStyleBackColor = True
        '
        'selecciona_omni_11
        '
        Me.selecciona_omni_11.AutoSize = True
        Me.selecciona_omni_11.Location = New System.Drawing.Point(341, 401)
        Me.selecciona_omni_11.Name = "selecciona_omni_11"
        Me.selecciona_omni_11.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_11.TabIndex = 1171
        Me.selecciona_omni_11.Tag = "11"
        Me.selecciona_omni_11.UseVisualStyleBackColor = True
        '
        'selecciona_omni_12
        '
        Me.selecciona_omni_12.AutoSize = True
        Me.selecciona_omni_12.Location = New System.Drawing.Point(341, 427)
        Me.selecciona_omni_12.Name = "selecciona_omni_12"
        Me.selecciona_omni_12.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_12.TabIndex = 1172
        Me.selecciona_omni_12.Tag = "12"
        Me.selecciona_omni_12.UseVisualStyleBackColor = True
        '
        'selecciona_omni_13
        '
        Me.selecciona_omni_13.AutoSize = True
        Me.selecciona_omni_13.Location = New System.Drawing.Point(341, 499)
        Me.selecciona_omni_13.Name = "selecciona_omni_13"
        Me.selecciona_omni_13.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_13.TabIndex = 1173
        Me.selecciona_omni_13.Tag = "13"
        Me.selecciona_omni_13.UseVisualStyleBackColor = True
        '
        'selecciona_omni_14
        '
        Me.selecciona_omni_14.AutoSize = True
        Me.selecciona_omni_14.Location = New System.Drawing.Point(341, 528)
        Me.selecciona_omni_14.Name = "selecciona_omni_14"
        Me.selecciona_omni_14.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_14.TabIndex = 1174
        Me.selecciona_omni_14.Tag = "14"
        Me.selecciona_omni_14.UseVisualStyleBackColor = True
        '
        'selecciona_omni_15
        '
        Me.selecciona_omni_15.AutoSize = True
        Me.selecciona_omni_15.Location = New System.Drawing.Point(341, 555)
        Me.selecciona_omni_15.Name = "selecciona_omni_15"
        Me.selecciona_omni_15.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_15.TabIndex = 1175
        Me.selecciona_omni_15.Tag = "15"
        Me.selecciona_omni_15.UseVisualStyleBackColor = True
        '
        'selecciona_omni_16
        '
        Me.selecciona_omni_16.AutoSize = True
        Me.selecciona_omni_16.Location = New System.Drawing.Point(341, 581)
        Me.selecciona_omni_16.Name = "selecciona_omni_16"
        Me.selecciona_omni_16.Size = New System.Drawing.Size(15, 14)
        Me.selecciona_omni_16.TabIndex = 1176
        Me.selecciona_omni_16.Tag = "16"
        Me.selecciona_omni_16.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(341, 152)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 1177
        Me.CheckBox21.Tag = "4"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(341, 301)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 1178
        Me.CheckBox22.Tag = "8"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(341, 453)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 1179
        Me.CheckBox23.Tag = "12"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(341, 607)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 1180
        Me.CheckBox24.Tag = "16"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown7.Location = New System.Drawing.Point(282, 603)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(50, 22)
        Me.NumericUpDown7.TabIndex = 1157
        Me.NumericUpDown7.Tag = "16"
        Me.NumericUpDown7.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown8.Location = New System.Drawing.Point(231, 603)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(45, 22)
        Me.NumericUpDown8.TabIndex = 1156
        Me.NumericUpDown8.Tag = "16"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown5.Location = New System.Drawing.Point(282, 449)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(50, 22)
        Me.NumericUpDown5.TabIndex = 1155
        Me.NumericUpDown5.Tag = "12"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown6.Location = New System.Drawing.Point(231, 449)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown6.Name = "NumericUpDown6"
    End Sub
End Class
