Partial Class cajas_concert
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.subs_destruction = New System.Windows.Forms.Button()
        Me.master_bafles = New System.Windows.Forms.Label()
        Me.gain_master = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.delay_master = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.mute_master = New System.Windows.Forms.Button()
        Me.eligemodelo1 = New System.Windows.Forms.ComboBox()
        Me.bafles = New System.Windows.Forms.Label()
        Me.cajay9 = New System.Windows.Forms.NumericUpDown()
        Me.cajay10 = New System.Windows.Forms.NumericUpDown()
        Me.cajay1 = New System.Windows.Forms.NumericUpDown()
        Me.cajay2 = New System.Windows.Forms.NumericUpDown()
        Me.cajay3 = New System.Windows.Forms.NumericUpDown()
        Me.cajay4 = New System.Windows.Forms.NumericUpDown()
        Me.cajay5 = New System.Windows.Forms.NumericUpDown()
        Me.cajay6 = New System.Windows.Forms.NumericUpDown()
        Me.cajay8 = New System.Windows.Forms.NumericUpDown()
        Me.cajay7 = New System.Windows.Forms.NumericUpDown()
        Me.cajax9 = New System.Windows.Forms.NumericUpDown()
        Me.cajax10 = New System.Windows.Forms.NumericUpDown()
        Me.cajax1 = New System.Windows.Forms.NumericUpDown()
        Me.cajax2 = New System.Windows.Forms.NumericUpDown()
        Me.cajax3 = New System.Windows.Forms.NumericUpDown()
        Me.cajax4 = New System.Windows.Forms.NumericUpDown()
        Me.cajax5 = New System.Windows.Forms.NumericUpDown()
        Me.cajax6 = New System.Windows.Forms.NumericUpDown()
        Me.cajax8 = New System.Windows.Forms.NumericUpDown()
        Me.cajax7 = New System.Windows.Forms.NumericUpDown()
        Me.gain10 = New System.Windows.Forms.NumericUpDown()
        Me.gain9 = New System.Windows.Forms.NumericUpDown()
        Me.gain8 = New System.Windows.Forms.NumericUpDown()
        Me.gain7 = New System.Windows.Forms.NumericUpDown()
        Me.gain6 = New System.Windows.Forms.NumericUpDown()
        Me.gain5 = New System.Windows.Forms.NumericUpDown()
        Me.gain4 = New System.Windows.Forms.NumericUpDown()
        Me.gain3 = New System.Windows.Forms.NumericUpDown()
        Me.gain2 = New System.Windows.Forms.NumericUpDown()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.gain1 = New System.Windows.Forms.NumericUpDown()
        Me.modelo = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.angulo = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Check9 = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.set9 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.set10 = New System.Windows.Forms.Button()
        Me.borra10 = New System.Windows.Forms.Button()
        Me.Check10 = New System.Windows.Forms.CheckBox()
        Me.borra9 = New System.Windows.Forms.Button()
        Me.rotacion9 = New System.Windows.Forms.NumericUpDown()
        Me.rotacion10 = New System.Windows.Forms.NumericUpDown()
        Me.delay9 = New System.Windows.Forms.NumericUpDown()
        Me.delay10 = New System.Windows.Forms.NumericUpDown()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.set1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.set3 = New System.Windows.Forms.Button()
        Me.set8 = New System.Windows.Forms.Button()
        Me.set7 = New System.Windows.Forms.Button()
        Me.set6 = New System.Windows.Forms.Button()
        Me.set5 = New System.Windows.Forms.Button()
        Me.set4 = New System.Windows.Forms.Button()
        Me.set2 = New System.Windows.Forms.Button()
        Me.Check8 = New System.Windows.Forms.CheckBox()
        Me.Check7 = New System.Windows.Forms.CheckBox()
        Me.Check6 = New System.Windows.Forms.CheckBox()
        Me.Check5 = New System.Windows.Forms.CheckBox()
        Me.borra2 = New System.Windows.Forms.Button()
        Me.Check4 = New System.Windows.Forms.CheckBox()
        Me.borra3 = New System.Windows.Forms.Button()
        Me.Check3 = New System.Windows.Forms.CheckBox()
        Me.borra4 = New System.Windows.Forms.Button()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.borra5 = New System.Windows.Forms.Button()
        Me.borra6 = New System.Windows.Forms.Button()
        Me.borra7 = New System.Windows.Forms.Button()
        Me.borra8 = New System.Windows.Forms.Button()
        Me.borra1 = New System.Windows.Forms.Button()
        Me.rotacion1 = New System.Windows.Forms.NumericUpDown()
        Me.rotacion2 = New System.Windows.Forms.NumericUpDown()
        Me.rotacion3 = New System.Windows.Forms.NumericUpDown()
        Me.rotacion4 = New System.Windows.Forms.NumericUpDown()
        Me.rotacion5 = New System.Windows.Forms.NumericUpDown()
        Me.rotacion6 = New System.Windows.Forms.NumericUpDown()
        Me.rotacion7 = New System.Windows.Forms.NumericUpDown()
        Me.rotacion8 = New System.Windows.Forms.NumericUpDown()
        Me.delay1 = New System.Windows.Forms.NumericUpDown()
        Me.delay2 = New System.Windows.Forms.NumericUpDown()
        Me.delay3 = New System.Windows.Forms.NumericUpDown()
        Me.delay4 = New System.Windows.Forms.NumericUpDown()
        Me.delay5 = New System.Windows.Forms.NumericUpDown()
        Me.delay6 = New System.Windows.Forms.NumericUpDown()
        Me.delay8 = New System.Windows.Forms.NumericUpDown()
        Me.delay7 = New System.Windows.Forms.NumericUpDown()
        Me.mute10 = New System.Windows.Forms.Button()
        Me.mute9 = New System.Windows.Forms.Button()
        Me.mute8 = New System.Windows.Forms.Button()
        Me.mute7 = New System.Windows.Forms.Button()
        Me.mute6 = New System.Windows.Forms.Button()
        Me.mute5 = New System.Windows.Forms.Button()
        Me.mute4 = New System.Windows.Forms.Button()
        Me.mute3 = New System.Windows.Forms.Button()
        Me.mute2 = New System.Windows.Forms.Button()
        Me.mute1 = New System.Windows.Forms.Button()
        Me.fase10 = New System.Windows.Forms.Button()
        Me.fase9 = New System.Windows.Forms.Button()
        Me.fase8 = New System.Windows.Forms.Button()
        Me.fase7 = New System.Windows.Forms.Button()
        Me.fase6 = New System.Windows.Forms.Button()
        Me.fase5 = New System.Windows.Forms.Button()
        Me.fase4 = New System.Windows.Forms.Button()
        Me.fase3 = New System.Windows.Forms.Button()
        Me.fase2 = New System.Windows.Forms.Button()
        Me.fase1 = New System.Windows.Forms.Button()
        Me.eligemodelo2 = New System.Windows.Forms.ComboBox()
        Me.eligemodelo4 = New System.Windows.Forms.ComboBox()
        Me.eligemodelo3 = New System.Windows.Forms.ComboBox()
        Me.eligemodelo6 = New System.Windows.Forms.ComboBox()
        Me.eligemodelo5 = New System.Windows.Forms.ComboBox()
        Me.eligemodelo8 = New System.Windows.Forms.ComboBox()
        Me.eligemodelo7 = New System.Windows.Forms.ComboBox()
        Me.eligemodelo10 = New System.Windows.Forms.ComboBox()
        Me.eligemodelo9 = New System.Windows.Forms.ComboBox()
        Me.orientacion1 = New System.Windows.Forms.ComboBox()
        Me.orientacion2 = New System.Windows.Forms.ComboBox()
        Me.orientacion3 = New System.Windows.Forms.ComboBox()
        Me.orientacion4 = New System.Windows.Forms.ComboBox()
        Me.orientacion5 = New System.Windows.Forms.ComboBox()
        Me.orientacion6 = New System.Windows.Forms.ComboBox()
        Me.orientacion7 = New System.Windows.Forms.ComboBox()
        Me.orientacion8 = New System.Windows.Forms.ComboBox()
        Me.orientacion9 = New System.Windows.Forms.ComboBox()
        Me.orientacion10 = New System.Windows.Forms.ComboBox()
        Me.Position = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax7, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Controls.Add(Me.subs_destruction)
        Me.Panel1.Controls.Add(Me.master_bafles)
        Me.Panel1.Controls.Add(Me.gain_master)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.delay_master)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.mute_master)
        Me.Panel1.Location = New System.Drawing.Point(352, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(173, 75)
        Me.Panel1.TabIndex = 1005
        '
        'subs_destruction
        '
        Me.subs_destruction.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.subs_destruction.Location = New System.Drawing.Point(146, 39)
        Me.subs_destruction.Name = "subs_destruction"
        Me.subs_destruction.Size = New System.Drawing.Size(15, 20)
        Me.subs_destruction.TabIndex = 745
        Me.subs_destruction.Text = "X"
        Me.subs_destruction.UseVisualStyleBackColor = True
        '
        'master_bafles
        '
        Me.master_bafles.AutoSize = True
        Me.master_bafles.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.master_bafles.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.master_bafles.Location = New System.Drawing.Point(18, 4)
        Me.master_bafles.Name = "master_bafles"
        Me.master_bafles.Size = New System.Drawing.Size(143, 20)
        Me.master_bafles.TabIndex = 686
        Me.master_bafles.Text = "MASTER BAFLES"
        '
        'gain_master
        '
        Me.gain_master.BackColor = System.Drawing.Color.Silver
        Me.gain_master.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master.ForeColor = System.Drawing.Color.Black
        Me.gain_master.Location = New System.Drawing.Point(36, 40)
        Me.gain_master.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain_master.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master.Name = "gain_master"
        Me.gain_master.Size = New System.Drawing.Size(50, 22)
        Me.gain_master.TabIndex = 682
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label17.Location = New System.Drawing.Point(33, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 685
        Me.Label17.Text = "Gain (dB)"
        '
        'delay_master
        '
        Me.delay_master.BackColor = System.Drawing.Color.Silver
        Me.delay_master.DecimalPlaces = 2
        Me.delay_master.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master.ForeColor = System.Drawing.Color.Black
        Me.delay_master.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master.Location = New System.Drawing.Point(90, 39)
        Me.delay_master.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master.Name = "delay_master"
        Me.delay_master.Size = New System.Drawing.Size(50, 22)
        Me.delay_master.TabIndex = 681
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label21.Location = New System.Drawing.Point(86, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 13)
        Me.Label21.TabIndex = 684
        Me.Label21.Text = "Delay(ms)"
        '
        'mute_master
        '
        Me.mute_master.Image = My.Resources.Resources.mute2
        Me.mute_master.Location = New System.Drawing.Point(10, 42)
        Me.mute_master.Name = "mute_master"
        Me.mute_master.Size = New System.Drawing.Size(20, 20)
        Me.mute_master.TabIndex = 683
        Me.mute_master.UseVisualStyleBackColor = True
        '
        'eligemodelo1
        '
        Me.eligemodelo1.FormattingEnabled = True
        Me.eligemodelo1.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo1.Location = New System.Drawing.Point(397, 92)
        Me.eligemodelo1.Name = "eligemodelo1"
        Me.eligemodelo1.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo1.TabIndex = 995
        Me.eligemodelo1.Text = "90x50"
        '
        'bafles
        '
        Me.bafles.AutoSize = True
        Me.bafles.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bafles.Location = New System.Drawing.Point(10, 7)
        Me.bafles.Name = "bafles"
        Me.bafles.Size = New System.Drawing.Size(102, 33)
        Me.bafles.TabIndex = 994
        Me.bafles.Text = "Bafles"
        '
        'cajay9
        '
        Me.cajay9.BackColor = System.Drawing.Color.Silver
        Me.cajay9.DecimalPlaces = 2
        Me.cajay9.Enabled = False
        Me.cajay9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay9.ForeColor = System.Drawing.Color.Black
        Me.cajay9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay9.Location = New System.Drawing.Point(141, 306)
        Me.cajay9.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay9.Name = "cajay9"
        Me.cajay9.Size = New System.Drawing.Size(54, 22)
        Me.cajay9.TabIndex = 992
        '
        'cajay10
        '
        Me.cajay10.BackColor = System.Drawing.Color.Silver
        Me.cajay10.DecimalPlaces = 2
        Me.cajay10.Enabled = False
        Me.cajay10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay10.ForeColor = System.Drawing.Color.Black
        Me.cajay10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay10.Location = New System.Drawing.Point(141, 335)
        Me.cajay10.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay10.Name = "cajay10"
        Me.cajay10.Size = New System.Drawing.Size(54, 22)
        Me.cajay10.TabIndex = 993
        '
        'cajay1
        '
        Me.cajay1.BackColor = System.Drawing.Color.Silver
        Me.cajay1.DecimalPlaces = 2
        Me.cajay1.Enabled = False
        Me.cajay1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay1.ForeColor = System.Drawing.Color.Black
        Me.cajay1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay1.Location = New System.Drawing.Point(141, 97)
        Me.cajay1.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay1.Name = "cajay1"
        Me.cajay1.Size = New System.Drawing.Size(54, 22)
        Me.cajay1.TabIndex = 984
        '
        'cajay2
        '
        Me.cajay2.BackColor = System.Drawing.Color.Silver
        Me.cajay2.DecimalPlaces = 2
        Me.cajay2.Enabled = False
        Me.cajay2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay2.ForeColor = System.Drawing.Color.Black
        Me.cajay2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay2.Location = New System.Drawing.Point(141, 123)
        Me.cajay2.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay2.Name = "cajay2"
        Me.cajay2.Size = New System.Drawing.Size(54, 22)
        Me.cajay2.TabIndex = 985
        '
        'cajay3
        '
        Me.cajay3.BackColor = System.Drawing.Color.Silver
        Me.cajay3.DecimalPlaces = 2
        Me.cajay3.Enabled = False
        Me.cajay3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay3.ForeColor = System.Drawing.Color.Black
        Me.cajay3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay3.Location = New System.Drawing.Point(141, 148)
        Me.cajay3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay3.Name = "cajay3"
        Me.cajay3.Size = New System.Drawing.Size(54, 22)
        Me.cajay3.TabIndex = 986
        '
        'cajay4
        '
        Me.cajay4.BackColor = System.Drawing.Color.Silver
        Me.cajay4.DecimalPlaces = 2
        Me.cajay4.Enabled = False
        Me.cajay4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay4.ForeColor = System.Drawing.Color.Black
        Me.cajay4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay4.Location = New System.Drawing.Point(141, 174)
        Me.cajay4.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay4.Name = "cajay4"
        Me.cajay4.Size = New System.Drawing.Size(54, 22)
        Me.cajay4.TabIndex = 987
        '
        'cajay5
        '
        Me.cajay5.BackColor = System.Drawing.Color.Silver
        Me.cajay5.DecimalPlaces = 2
        Me.cajay5.Enabled = False
        Me.cajay5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay5.ForeColor = System.Drawing.Color.Black
        Me.cajay5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay5.Location = New System.Drawing.Point(141, 201)
        Me.cajay5.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay5.Name = "cajay5"
        Me.cajay5.Size = New System.Drawing.Size(54, 22)
        Me.cajay5.TabIndex = 988
        '
        'cajay6
        '
        Me.cajay6.BackColor = System.Drawing.Color.Silver
        Me.cajay6.DecimalPlaces = 2
        Me.cajay6.Enabled = False
        Me.cajay6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay6.ForeColor = System.Drawing.Color.Black
        Me.cajay6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay6.Location = New System.Drawing.Point(141, 227)
        Me.cajay6.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay6.Name = "cajay6"
        Me.cajay6.Size = New System.Drawing.Size(54, 22)
        Me.cajay6.TabIndex = 989
        '
        'cajay8
        '
        Me.cajay8.BackColor = System.Drawing.Color.Silver
        Me.cajay8.DecimalPlaces = 2
        Me.cajay8.Enabled = False
        Me.cajay8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay8.ForeColor = System.Drawing.Color.Black
        Me.cajay8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay8.Location = New System.Drawing.Point(141, 280)
        Me.cajay8.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay8.Name = "cajay8"
        Me.cajay8.Size = New System.Drawing.Size(54, 22)
        Me.cajay8.TabIndex = 991
        '
        'cajay7
        '
        Me.cajay7.BackColor = System.Drawing.Color.Silver
        Me.cajay7.DecimalPlaces = 2
        Me.cajay7.Enabled = False
        Me.cajay7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay7.ForeColor = System.Drawing.Color.Black
        Me.cajay7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay7.Location = New System.Drawing.Point(141, 252)
        Me.cajay7.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.cajay7.Name = "cajay7"
        Me.cajay7.Size = New System.Drawing.Size(54, 22)
        Me.cajay7.TabIndex = 990
        '
        'cajax9
        '
        Me.cajax9.BackColor = System.Drawing.Color.Silver
        Me.cajax9.DecimalPlaces = 2
        Me.cajax9.Enabled = False
        Me.cajax9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax9.ForeColor = System.Drawing.Color.Black
        Me.cajax9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax9.Location = New System.Drawing.Point(80, 306)
        Me.cajax9.Name = "cajax9"
        Me.cajax9.Size = New System.Drawing.Size(55, 22)
        Me.cajax9.TabIndex = 982
        '
        'cajax10
        '
        Me.cajax10.BackColor = System.Drawing.Color.Silver
        Me.cajax10.DecimalPlaces = 2
        Me.cajax10.Enabled = False
        Me.cajax10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax10.ForeColor = System.Drawing.Color.Black
        Me.cajax10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax10.Location = New System.Drawing.Point(80, 335)
        Me.cajax10.Name = "cajax10"
        Me.cajax10.Size = New System.Drawing.Size(55, 22)
        Me.cajax10.TabIndex = 983
        '
        'cajax1
        '
        Me.cajax1.BackColor = System.Drawing.Color.Silver
        Me.cajax1.DecimalPlaces = 2
        Me.cajax1.Enabled = False
        Me.cajax1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax1.ForeColor = System.Drawing.Color.Black
        Me.cajax1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax1.Location = New System.Drawing.Point(80, 97)
        Me.cajax1.Name = "cajax1"
        Me.cajax1.Size = New System.Drawing.Size(55, 22)
        Me.cajax1.TabIndex = 974
        '
        'cajax2
        '
        Me.cajax2.BackColor = System.Drawing.Color.Silver
        Me.cajax2.DecimalPlaces = 2
        Me.cajax2.Enabled = False
        Me.cajax2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax2.ForeColor = System.Drawing.Color.Black
        Me.cajax2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax2.Location = New System.Drawing.Point(80, 123)
        Me.cajax2.Name = "cajax2"
        Me.cajax2.Size = New System.Drawing.Size(55, 22)
        Me.cajax2.TabIndex = 975
        '
        'cajax3
        '
        Me.cajax3.BackColor = System.Drawing.Color.Silver
        Me.cajax3.DecimalPlaces = 2
        Me.cajax3.Enabled = False
        Me.cajax3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax3.ForeColor = System.Drawing.Color.Black
        Me.cajax3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax3.Location = New System.Drawing.Point(80, 148)
        Me.cajax3.Name = "cajax3"
        Me.cajax3.Size = New System.Drawing.Size(55, 22)
        Me.cajax3.TabIndex = 976
        '
        'cajax4
        '
        Me.cajax4.BackColor = System.Drawing.Color.Silver
        Me.cajax4.DecimalPlaces = 2
        Me.cajax4.Enabled = False
        Me.cajax4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax4.ForeColor = System.Drawing.Color.Black
        Me.cajax4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax4.Location = New System.Drawing.Point(80, 174)
        Me.cajax4.Name = "cajax4"
        Me.cajax4.Size = New System.Drawing.Size(55, 22)
        Me.cajax4.TabIndex = 977
        '
        'cajax5
        '
        Me.cajax5.BackColor = System.Drawing.Color.Silver
        Me.cajax5.DecimalPlaces = 2
        Me.cajax5.Enabled = False
        Me.cajax5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax5.ForeColor = System.Drawing.Color.Black
        Me.cajax5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax5.Location = New System.Drawing.Point(80, 201)
        Me.cajax5.Name = "cajax5"
        Me.cajax5.Size = New System.Drawing.Size(55, 22)
        Me.cajax5.TabIndex = 978
        '
        'cajax6
        '
        Me.cajax6.BackColor = System.Drawing.Color.Silver
        Me.cajax6.DecimalPlaces = 2
        Me.cajax6.Enabled = False
        Me.cajax6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax6.ForeColor = System.Drawing.Color.Black
        Me.cajax6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax6.Location = New System.Drawing.Point(80, 227)
        Me.cajax6.Name = "cajax6"
        Me.cajax6.Size = New System.Drawing.Size(55, 22)
        Me.cajax6.TabIndex = 979
        '
        'cajax8
        '
        Me.cajax8.BackColor = System.Drawing.Color.Silver
        Me.cajax8.DecimalPlaces = 2
        Me.cajax8.Enabled = False
        Me.cajax8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax8.ForeColor = System.Drawing.Color.Black
        Me.cajax8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax8.Location = New System.Drawing.Point(80, 280)
        Me.cajax8.Name = "cajax8"
        Me.cajax8.Size = New System.Drawing.Size(55, 22)
        Me.cajax8.TabIndex = 981
        '
        'cajax7
        '
        Me.cajax7.BackColor = System.Drawing.Color.Silver
        Me.cajax7.DecimalPlaces = 2
        Me.cajax7.Enabled = False
        Me.cajax7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax7.ForeColor = System.Drawing.Color.Black
        Me.cajax7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax7.Location = New System.Drawing.Point(80, 252)
        Me.cajax7.Name = "cajax7"
        Me.cajax7.Size = New System.Drawing.Size(55, 22)
        Me.cajax7.TabIndex = 980
        '
        'gain10
        '
        Me.gain10.BackColor = System.Drawing.Color.Silver
        Me.gain10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10.ForeColor = System.Drawing.Color.Black
        Me.gain10.Location = New System.Drawing.Point(197, 332)
        Me.gain10.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain10.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain10.Name = "gain10"
        Me.gain10.Size = New System.Drawing.Size(50, 22)
        Me.gain10.TabIndex = 963
        '
        'gain9
        '
        Me.gain9.BackColor = System.Drawing.Color.Silver
        Me.gain9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9.ForeColor = System.Drawing.Color.Black
        Me.gain9.Location = New System.Drawing.Point(197, 303)
        Me.gain9.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain9.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain9.Name = "gain9"
        Me.gain9.Size = New System.Drawing.Size(50, 22)
        Me.gain9.TabIndex = 962
        '
        'gain8
        '
        Me.gain8.BackColor = System.Drawing.Color.Silver
        Me.gain8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8.ForeColor = System.Drawing.Color.Black
        Me.gain8.Location = New System.Drawing.Point(197, 275)
        Me.gain8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain8.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain8.Name = "gain8"
        Me.gain8.Size = New System.Drawing.Size(50, 22)
        Me.gain8.TabIndex = 961
        '
        'gain7
        '
        Me.gain7.BackColor = System.Drawing.Color.Silver
        Me.gain7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7.ForeColor = System.Drawing.Color.Black
        Me.gain7.Location = New System.Drawing.Point(197, 249)
        Me.gain7.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain7.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain7.Name = "gain7"
        Me.gain7.Size = New System.Drawing.Size(50, 22)
        Me.gain7.TabIndex = 960
        '
        'gain6
        '
        Me.gain6.BackColor = System.Drawing.Color.Silver
        Me.gain6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6.ForeColor = System.Drawing.Color.Black
        Me.gain6.Location = New System.Drawing.Point(197, 224)
        Me.gain6.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain6.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain6.Name = "gain6"
        Me.gain6.Size = New System.Drawing.Size(50, 22)
        Me.gain6.TabIndex = 959
        '
        'gain5
        '
        Me.gain5.BackColor = System.Drawing.Color.Silver
        Me.gain5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5.ForeColor = System.Drawing.Color.Black
        Me.gain5.Location = New System.Drawing.Point(197, 198)
        Me.gain5.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain5.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain5.Name = "gain5"
        Me.gain5.Size = New System.Drawing.Size(50, 22)
        Me.gain5.TabIndex = 958
        '
        'gain4
        '
        Me.gain4.BackColor = System.Drawing.Color.Silver
        Me.gain4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4.ForeColor = System.Drawing.Color.Black
        Me.gain4.Location = New System.Drawing.Point(197, 172)
        Me.gain4.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain4.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain4.Name = "gain4"
        Me.gain4.Size = New System.Drawing.Size(50, 22)
        Me.gain4.TabIndex = 957
        '
        'gain3
        '
        Me.gain3.BackColor = System.Drawing.Color.Silver
        Me.gain3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3.ForeColor = System.Drawing.Color.Black
        Me.gain3.Location = New System.Drawing.Point(197, 146)
        Me.gain3.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain3.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain3.Name = "gain3"
        Me.gain3.Size = New System.Drawing.Size(50, 22)
        Me.gain3.TabIndex = 956
        '
        'gain2
        '
        Me.gain2.BackColor = System.Drawing.Color.Silver
        Me.gain2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2.ForeColor = System.Drawing.Color.Black
        Me.gain2.Location = New System.Drawing.Point(197, 121)
        Me.gain2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain2.Name = "gain2"
        Me.gain2.Size = New System.Drawing.Size(50, 22)
        Me.gain2.TabIndex = 955
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Green
        Me.Label62.Location = New System.Drawing.Point(196, 80)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 13)
        Me.Label62.TabIndex = 954
        Me.Label62.Text = "Gain (dB)"
        '
        'gain1
        '
        Me.gain1.BackColor = System.Drawing.Color.Silver
        Me.gain1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1.ForeColor = System.Drawing.Color.Black
        Me.gain1.Location = New System.Drawing.Point(197, 95)
        Me.gain1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain1.Name = "gain1"
        Me.gain1.Size = New System.Drawing.Size(50, 22)
        Me.gain1.TabIndex = 953
        '
        'modelo
        '
        Me.modelo.AutoSize = True
        Me.modelo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.modelo.Location = New System.Drawing.Point(400, 79)
        Me.modelo.Name = "modelo"
        Me.modelo.Size = New System.Drawing.Size(42, 13)
        Me.modelo.TabIndex = 942
        Me.modelo.Text = "Modelo"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Honeydew
        Me.Label60.Location = New System.Drawing.Point(153, 82)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(14, 13)
        Me.Label60.TabIndex = 941
        Me.Label60.Text = "Y"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Green
        Me.Label59.Location = New System.Drawing.Point(249, 79)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 13)
        Me.Label59.TabIndex = 940
        Me.Label59.Text = "Delay(ms)"
        '
        'angulo
        '
        Me.angulo.AutoSize = True
        Me.angulo.ForeColor = System.Drawing.Color.Green
        Me.angulo.Location = New System.Drawing.Point(304, 79)
        Me.angulo.Name = "angulo"
        Me.angulo.Size = New System.Drawing.Size(50, 13)
        Me.angulo.TabIndex = 939
        Me.angulo.Text = "Rotación"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Honeydew
        Me.Label47.Location = New System.Drawing.Point(98, 82)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 13)
        Me.Label47.TabIndex = 938
        Me.Label47.Text = "X"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(16, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 937
        Me.Label46.Text = "Nº"
        '
        'Check9
        '
        Me.Check9.AutoSize = True
        Me.Check9.Location = New System.Drawing.Point(4, 313)
        Me.Check9.Name = "Check9"
        Me.Check9.Size = New System.Drawing.Size(15, 14)
        Me.Check9.TabIndex = 930
        Me.Check9.UseVisualStyleBackColor = True
        Me.Check9.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(18, 313)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 925
        Me.Label48.Text = "9"
        '
        'set9
        '
        Me.set9.Location = New System.Drawing.Point(353, 302)
        Me.set9.Name = "set9"
        Me.set9.Size = New System.Drawing.Size(15, 20)
        Me.set9.TabIndex = 926
        Me.set9.Text = "S"
        Me.set9.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(16, 341)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 927
        Me.Label49.Text = "10"
        '
        'set10
        '
        Me.set10.Location = New System.Drawing.Point(353, 331)
        Me.set10.Name = "set10"
        Me.set10.Size = New System.Drawing.Size(15, 20)
        Me.set10.TabIndex = 928
        Me.set10.Text = "S"
        Me.set10.UseVisualStyleBackColor = True
        '
        'borra10
        '
        Me.borra10.Location = New System.Drawing.Point(374, 330)
        Me.borra10.Name = "borra10"
        Me.borra10.Size = New System.Drawing.Size(15, 20)
        Me.borra10.TabIndex = 936
        Me.borra10.Text = "X"
        Me.borra10.UseVisualStyleBackColor = True
        '
        'Check10
        '
        Me.Check10.AutoSize = True
        Me.Check10.Location = New System.Drawing.Point(4, 341)
        Me.Check10.Name = "Check10"
        Me.Check10.Size = New System.Drawing.Size(15, 14)
        Me.Check10.TabIndex = 929
        Me.Check10.UseVisualStyleBackColor = True
        Me.Check10.Visible = False
        '
        'borra9
        '
        Me.borra9.Location = New System.Drawing.Point(374, 302)
        Me.borra9.Name = "borra9"
        Me.borra9.Size = New System.Drawing.Size(15, 20)
        Me.borra9.TabIndex = 935
        Me.borra9.Text = "X"
        Me.borra9.UseVisualStyleBackColor = True
        '
        'rotacion9
        '
        Me.rotacion9.BackColor = System.Drawing.Color.Silver
        Me.rotacion9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion9.ForeColor = System.Drawing.Color.Black
        Me.rotacion9.Location = New System.Drawing.Point(307, 302)
        Me.rotacion9.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion9.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion9.Name = "rotacion9"
        Me.rotacion9.Size = New System.Drawing.Size(45, 22)
        Me.rotacion9.TabIndex = 931
        '
        'rotacion10
        '
        Me.rotacion10.BackColor = System.Drawing.Color.Silver
        Me.rotacion10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion10.ForeColor = System.Drawing.Color.Black
        Me.rotacion10.Location = New System.Drawing.Point(307, 332)
        Me.rotacion10.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion10.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion10.Name = "rotacion10"
        Me.rotacion10.Size = New System.Drawing.Size(45, 22)
        Me.rotacion10.TabIndex = 932
        '
        'delay9
        '
        Me.delay9.BackColor = System.Drawing.Color.Silver
        Me.delay9.DecimalPlaces = 2
        Me.delay9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9.ForeColor = System.Drawing.Color.Black
        Me.delay9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9.Location = New System.Drawing.Point(251, 303)
        Me.delay9.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay9.Name = "delay9"
        Me.delay9.Size = New System.Drawing.Size(50, 22)
        Me.delay9.TabIndex = 933
        '
        'delay10
        '
        Me.delay10.BackColor = System.Drawing.Color.Silver
        Me.delay10.DecimalPlaces = 2
        Me.delay10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10.ForeColor = System.Drawing.Color.Black
        Me.delay10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10.Location = New System.Drawing.Point(251, 332)
        Me.delay10.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay10.Name = "delay10"
        Me.delay10.Size = New System.Drawing.Size(50, 22)
        Me.delay10.TabIndex = 934
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.Location = New System.Drawing.Point(4, 104)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(15, 14)
        Me.Check1.TabIndex = 900
        Me.Check1.Tag = "1"
        Me.Check1.UseVisualStyleBackColor = True
        Me.Check1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 877
        Me.Label3.Text = "1"
        '
        'set1
        '
        Me.set1.Location = New System.Drawing.Point(353, 93)
        Me.set1.Name = "set1"
        Me.set1.Size = New System.Drawing.Size(15, 20)
        Me.set1.TabIndex = 878
        Me.set1.Text = "S"
        Me.set1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 879
        Me.Label4.Text = "2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 880
        Me.Label5.Text = "3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 881
        Me.Label6.Text = "4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 287)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 882
        Me.Label7.Text = "8"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 261)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 883
        Me.Label8.Text = "7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 210)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 884
        Me.Label9.Text = "5"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 885
        Me.Label10.Text = "6"
        '
        'set3
        '
        Me.set3.Location = New System.Drawing.Point(353, 144)
        Me.set3.Name = "set3"
        Me.set3.Size = New System.Drawing.Size(15, 20)
        Me.set3.TabIndex = 886
        Me.set3.Text = "S"
        Me.set3.UseVisualStyleBackColor = True
        '
        'set8
        '
        Me.set8.Location = New System.Drawing.Point(353, 275)
        Me.set8.Name = "set8"
        Me.set8.Size = New System.Drawing.Size(15, 20)
        Me.set8.TabIndex = 887
        Me.set8.Text = "S"
        Me.set8.UseVisualStyleBackColor = True
        '
        'set7
        '
        Me.set7.Location = New System.Drawing.Point(353, 248)
        Me.set7.Name = "set7"
        Me.set7.Size = New System.Drawing.Size(15, 20)
        Me.set7.TabIndex = 888
        Me.set7.Text = "S"
        Me.set7.UseVisualStyleBackColor = True
        '
        'set6
        '
        Me.set6.Location = New System.Drawing.Point(353, 221)
        Me.set6.Name = "set6"
        Me.set6.Size = New System.Drawing.Size(15, 20)
        Me.set6.TabIndex = 889
        Me.set6.Text = "S"
        Me.set6.UseVisualStyleBackColor = True
        '
        'set5
        '
        Me.set5.Location = New System.Drawing.Point(353, 195)
        Me.set5.Name = "set5"
        Me.set5.Size = New System.Drawing.Size(15, 20)
        Me.set5.TabIndex = 890
        Me.set5.Text = "S"
        Me.set5.UseVisualStyleBackColor = True
        '
        'set4
        '
        Me.set4.Location = New System.Drawing.Point(353, 169)
        Me.set4.Name = "set4"
        Me.set4.Size = New System.Drawing.Size(15, 20)
        Me.set4.TabIndex = 891
        Me.set4.Text = "S"
        Me.set4.UseVisualStyleBackColor = True
        '
        'set2
        '
        Me.set2.Location = New System.Drawing.Point(353, 119)
        Me.set2.Name = "set2"
        Me.set2.Size = New System.Drawing.Size(15, 20)
        Me.set2.TabIndex = 892
        Me.set2.Text = "S"
        Me.set2.UseVisualStyleBackColor = True
        '
        'Check8
        '
        Me.Check8.AutoSize = True
        Me.Check8.Location = New System.Drawing.Point(4, 284)
        Me.Check8.Name = "Check8"
        Me.Check8.Size = New System.Drawing.Size(15, 14)
        Me.Check8.TabIndex = 893
        Me.Check8.UseVisualStyleBackColor = True
        Me.Check8.Visible = False
        '
        'Check7
        '
        Me.Check7.AutoSize = True
        Me.Check7.Location = New System.Drawing.Point(4, 258)
        Me.Check7.Name = "Check7"
        Me.Check7.Size = New System.Drawing.Size(15, 14)
        Me.Check7.TabIndex = 894
        Me.Check7.Tag = "7"
        Me.Check7.UseVisualStyleBackColor = True
        Me.Check7.Visible = False
        '
        'Check6
        '
        Me.Check6.AutoSize = True
        Me.Check6.Location = New System.Drawing.Point(4, 232)
        Me.Check6.Name = "Check6"
        Me.Check6.Size = New System.Drawing.Size(15, 14)
        Me.Check6.TabIndex = 895
        Me.Check6.Tag = "6"
        Me.Check6.UseVisualStyleBackColor = True
        Me.Check6.Visible = False
        '
        'Check5
        '
        Me.Check5.AutoSize = True
        Me.Check5.Location = New System.Drawing.Point(4, 206)
        Me.Check5.Name = "Check5"
        Me.Check5.Size = New System.Drawing.Size(15, 14)
        Me.Check5.TabIndex = 896
        Me.Check5.Tag = "5"
        Me.Check5.UseVisualStyleBackColor = True
        Me.Check5.Visible = False
        '
        'borra2
        '
        Me.borra2.Location = New System.Drawing.Point(374, 118)
        Me.borra2.Name = "borra2"
        Me.borra2.Size = New System.Drawing.Size(15, 20)
        Me.borra2.TabIndex = 924
        Me.borra2.Text = "X"
        Me.borra2.UseVisualStyleBackColor = True
        '
        'Check4
        '
        Me.Check4.AutoSize = True
        Me.Check4.Location = New System.Drawing.Point(4, 181)
        Me.Check4.Name = "Check4"
        Me.Check4.Size = New System.Drawing.Size(15, 14)
        Me.Check4.TabIndex = 897
        Me.Check4.Tag = "4"
        Me.Check4.UseVisualStyleBackColor = True
        Me.Check4.Visible = False
        '
        'borra3
        '
        Me.borra3.Location = New System.Drawing.Point(374, 145)
        Me.borra3.Name = "borra3"
        Me.borra3.Size = New System.Drawing.Size(15, 20)
        Me.borra3.TabIndex = 923
        Me.borra3.Text = "X"
        Me.borra3.UseVisualStyleBackColor = True
        '
        'Check3
        '
        Me.Check3.AutoSize = True
        Me.Check3.Location = New System.Drawing.Point(4, 155)
        Me.Check3.Name = "Check3"
        Me.Check3.Size = New System.Drawing.Size(15, 14)
        Me.Check3.TabIndex = 898
        Me.Check3.Tag = "3"
        Me.Check3.UseVisualStyleBackColor = True
        Me.Check3.Visible = False
        '
        'borra4
        '
        Me.borra4.Location = New System.Drawing.Point(374, 170)
        Me.borra4.Name = "borra4"
        Me.borra4.Size = New System.Drawing.Size(15, 20)
        Me.borra4.TabIndex = 922
        Me.borra4.Text = "X"
        Me.borra4.UseVisualStyleBackColor = True
        '
        'Check2
        '
        Me.Check2.AutoSize = True
        Me.Check2.Location = New System.Drawing.Point(4, 129)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(15, 14)
        Me.Check2.TabIndex = 899
        Me.Check2.Tag = "2"
        Me.Check2.UseVisualStyleBackColor = True
        Me.Check2.Visible = False
        '
        'borra5
        '
        Me.borra5.Location = New System.Drawing.Point(374, 195)
        Me.borra5.Name = "borra5"
        Me.borra5.Size = New System.Drawing.Size(15, 20)
        Me.borra5.TabIndex = 921
        Me.borra5.Text = "X"
        Me.borra5.UseVisualStyleBackColor = True
        '
        'borra6
        '
        Me.borra6.Location = New System.Drawing.Point(374, 221)
        Me.borra6.Name = "borra6"
        Me.borra6.Size = New System.Drawing.Size(15, 20)
        Me.borra6.TabIndex = 920
        Me.borra6.Text = "X"
        Me.borra6.UseVisualStyleBackColor = True
        '
        'borra7
        '
        Me.borra7.Location = New System.Drawing.Point(374, 246)
        Me.borra7.Name = "borra7"
        Me.borra7.Size = New System.Drawing.Size(15, 20)
        Me.borra7.TabIndex = 919
        Me.borra7.Text = "X"
        Me.borra7.UseVisualStyleBackColor = True
        '
        'borra8
        '
        Me.borra8.Location = New System.Drawing.Point(374, 274)
        Me.borra8.Name = "borra8"
        Me.borra8.Size = New System.Drawing.Size(15, 20)
        Me.borra8.TabIndex = 918
        Me.borra8.Text = "X"
        Me.borra8.UseVisualStyleBackColor = True
        '
        'borra1
        '
        Me.borra1.Location = New System.Drawing.Point(374, 93)
        Me.borra1.Name = "borra1"
        Me.borra1.Size = New System.Drawing.Size(15, 20)
        Me.borra1.TabIndex = 917
        Me.borra1.Text = "X"
        Me.borra1.UseVisualStyleBackColor = True
        '
        'rotacion1
        '
        Me.rotacion1.BackColor = System.Drawing.Color.Silver
        Me.rotacion1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion1.ForeColor = System.Drawing.Color.Black
        Me.rotacion1.Location = New System.Drawing.Point(307, 93)
        Me.rotacion1.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion1.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion1.Name = "rotacion1"
        Me.rotacion1.Size = New System.Drawing.Size(45, 22)
        Me.rotacion1.TabIndex = 901
        '
        'rotacion2
        '
        Me.rotacion2.BackColor = System.Drawing.Color.Silver
        Me.rotacion2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion2.ForeColor = System.Drawing.Color.Black
        Me.rotacion2.Location = New System.Drawing.Point(307, 119)
        Me.rotacion2.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion2.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion2.Name = "rotacion2"
        Me.rotacion2.Size = New System.Drawing.Size(45, 22)
        Me.rotacion2.TabIndex = 902
        '
        'rotacion3
        '
        Me.rotacion3.BackColor = System.Drawing.Color.Silver
        Me.rotacion3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion3.ForeColor = System.Drawing.Color.Black
        Me.rotacion3.Location = New System.Drawing.Point(307, 144)
        Me.rotacion3.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion3.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion3.Name = "rotacion3"
        Me.rotacion3.Size = New System.Drawing.Size(45, 22)
        Me.rotacion3.TabIndex = 903
        '
        'rotacion4
        '
        Me.rotacion4.BackColor = System.Drawing.Color.Silver
        Me.rotacion4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion4.ForeColor = System.Drawing.Color.Black
        Me.rotacion4.Location = New System.Drawing.Point(307, 170)
        Me.rotacion4.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion4.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion4.Name = "rotacion4"
        Me.rotacion4.Size = New System.Drawing.Size(45, 22)
        Me.rotacion4.TabIndex = 904
        '
        'rotacion5
        '
        Me.rotacion5.BackColor = System.Drawing.Color.Silver
        Me.rotacion5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion5.ForeColor = System.Drawing.Color.Black
        Me.rotacion5.Location = New System.Drawing.Point(307, 197)
        Me.rotacion5.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion5.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion5.Name = "rotacion5"
        Me.rotacion5.Size = New System.Drawing.Size(45, 22)
        Me.rotacion5.TabIndex = 905
        '
        'rotacion6
        '
        Me.rotacion6.BackColor = System.Drawing.Color.Silver
        Me.rotacion6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion6.ForeColor = System.Drawing.Color.Black
        Me.rotacion6.Location = New System.Drawing.Point(307, 223)
        Me.rotacion6.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion6.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion6.Name = "rotacion6"
        Me.rotacion6.Size = New System.Drawing.Size(45, 22)
        Me.rotacion6.TabIndex = 906
        '
        'rotacion7
        '
        Me.rotacion7.BackColor = System.Drawing.Color.Silver
        Me.rotacion7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion7.ForeColor = System.Drawing.Color.Black
        Me.rotacion7.Location = New System.Drawing.Point(307, 248)
        Me.rotacion7.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion7.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion7.Name = "rotacion7"
        Me.rotacion7.Size = New System.Drawing.Size(45, 22)
        Me.rotacion7.TabIndex = 907
        '
        'rotacion8
        '
        Me.rotacion8.BackColor = System.Drawing.Color.Silver
        Me.rotacion8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion8.ForeColor = System.Drawing.Color.Black
        Me.rotacion8.Location = New System.Drawing.Point(307, 276)
        Me.rotacion8.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion8.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion8.Name = "rotacion8"
        Me.rotacion8.Size = New System.Drawing.Size(45, 22)
        Me.rotacion8.TabIndex = 908
        '
        'delay1
        '
        Me.delay1.BackColor = System.Drawing.Color.Silver
        Me.delay1.DecimalPlaces = 2
        Me.delay1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1.ForeColor = System.Drawing.Color.Black
        Me.delay1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1.Location = New System.Drawing.Point(251, 94)
        Me.delay1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay1.Name = "delay1"
        Me.delay1.Size = New System.Drawing.Size(50, 22)
        Me.delay1.TabIndex = 909
        '
        'delay2
        '
        Me.delay2.BackColor = System.Drawing.Color.Silver
        Me.delay2.DecimalPlaces = 2
        Me.delay2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2.ForeColor = System.Drawing.Color.Black
        Me.delay2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2.Location = New System.Drawing.Point(251, 120)
        Me.delay2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay2.Name = "delay2"
        Me.delay2.Size = New System.Drawing.Size(50, 22)
        Me.delay2.TabIndex = 910
        '
        'delay3
        '
        Me.delay3.BackColor = System.Drawing.Color.Silver
        Me.delay3.DecimalPlaces = 2
        Me.delay3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3.ForeColor = System.Drawing.Color.Black
        Me.delay3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3.Location = New System.Drawing.Point(251, 145)
        Me.delay3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay3.Name = "delay3"
        Me.delay3.Size = New System.Drawing.Size(50, 22)
        Me.delay3.TabIndex = 911
        '
        'delay4
        '
        Me.delay4.BackColor = System.Drawing.Color.Silver
        Me.delay4.DecimalPlaces = 2
        Me.delay4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4.ForeColor = System.Drawing.Color.Black
        Me.delay4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4.Location = New System.Drawing.Point(251, 171)
        Me.delay4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay4.Name = "delay4"
        Me.delay4.Size = New System.Drawing.Size(50, 22)
        Me.delay4.TabIndex = 912
        '
        'delay5
        '
        Me.delay5.BackColor = System.Drawing.Color.Silver
        Me.delay5.DecimalPlaces = 2
        Me.delay5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5.ForeColor = System.Drawing.Color.Black
        Me.delay5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5.Location = New System.Drawing.Point(251, 198)
        Me.delay5.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay5.Name = "delay5"
        Me.delay5.Size = New System.Drawing.Size(50, 22)
        Me.delay5.TabIndex = 913
        '
        'delay6
        '
        Me.delay6.BackColor = System.Drawing.Color.Silver
        Me.delay6.DecimalPlaces = 2
        Me.delay6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6.ForeColor = System.Drawing.Color.Black
        Me.delay6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6.Location = New System.Drawing.Point(251, 224)
        Me.delay6.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay6.Name = "delay6"
        Me.delay6.Size = New System.Drawing.Size(50, 22)
        Me.delay6.TabIndex = 914
        '
        'delay8
        '
        Me.delay8.BackColor = System.Drawing.Color.Silver
        Me.delay8.DecimalPlaces = 2
        Me.delay8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8.ForeColor = System.Drawing.Color.Black
        Me.delay8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8.Location = New System.Drawing.Point(251, 277)
        Me.delay8.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay8.Name = "delay8"
        Me.delay8.Size = New System.Drawing.Size(50, 22)
        Me.delay8.TabIndex = 916
        '
        'delay7
        '
        Me.delay7.BackColor = System.Drawing.Color.Silver
        Me.delay7.DecimalPlaces = 2
        Me.delay7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7.ForeColor = System.Drawing.Color.Black
        Me.delay7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7.Location = New System.Drawing.Point(251, 249)
        Me.delay7.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay7.Name = "delay7"
        Me.delay7.Size = New System.Drawing.Size(50, 22)
        Me.delay7.TabIndex = 915
        '
        'mute10
        '
        Me.mute10.Image = My.Resources.Resources.mute2
        Me.mute10.Location = New System.Drawing.Point(34, 336)
        Me.mute10.Name = "mute10"
        Me.mute10.Size = New System.Drawing.Size(20, 20)
        Me.mute10.TabIndex = 973
        Me.mute10.UseVisualStyleBackColor = True
        '
        'mute9
        '
        Me.mute9.Image = My.Resources.Resources.mute2
        Me.mute9.Location = New System.Drawing.Point(34, 309)
        Me.mute9.Name = "mute9"
        Me.mute9.Size = New System.Drawing.Size(20, 20)
        Me.mute9.TabIndex = 972
        Me.mute9.UseVisualStyleBackColor = True
        '
        'mute8
        '
        Me.mute8.Image = My.Resources.Resources.mute2
        Me.mute8.Location = New System.Drawing.Point(34, 280)
        Me.mute8.Name = "mute8"
        Me.mute8.Size = New System.Drawing.Size(20, 20)
        Me.mute8.TabIndex = 971
        Me.mute8.UseVisualStyleBackColor = True
        '
        'mute7
        '
        Me.mute7.Image = My.Resources.Resources.mute2
        Me.mute7.Location = New System.Drawing.Point(34, 253)
        Me.mute7.Name = "mute7"
        Me.mute7.Size = New System.Drawing.Size(20, 20)
        Me.mute7.TabIndex = 970
        Me.mute7.UseVisualStyleBackColor = True
        '
        'mute6
        '
        Me.mute6.Image = My.Resources.Resources.mute2
        Me.mute6.Location = New System.Drawing.Point(34, 228)
        Me.mute6.Name = "mute6"
        Me.mute6.Size = New System.Drawing.Size(20, 20)
        Me.mute6.TabIndex = 969
        Me.mute6.UseVisualStyleBackColor = True
        '
        'mute5
        '
        Me.mute5.Image = My.Resources.Resources.mute2
        Me.mute5.Location = New System.Drawing.Point(34, 202)
        Me.mute5.Name = "mute5"
        Me.mute5.Size = New System.Drawing.Size(20, 20)
        Me.mute5.TabIndex = 968
        Me.mute5.UseVisualStyleBackColor = True
        '
        'mute4
        '
        Me.mute4.Image = My.Resources.Resources.mute2
        Me.mute4.Location = New System.Drawing.Point(34, 176)
        Me.mute4.Name = "mute4"
        Me.mute4.Size = New System.Drawing.Size(20, 20)
        Me.mute4.TabIndex = 967
        Me.mute4.UseVisualStyleBackColor = True
        '
        'mute3
        '
        Me.mute3.Image = My.Resources.Resources.mute2
        Me.mute3.Location = New System.Drawing.Point(34, 149)
        Me.mute3.Name = "mute3"
        Me.mute3.Size = New System.Drawing.Size(20, 20)
        Me.mute3.TabIndex = 966
        Me.mute3.UseVisualStyleBackColor = True
        '
        'mute2
        '
        Me.mute2.Image = My.Resources.Resources.mute2
        Me.mute2.Location = New System.Drawing.Point(34, 124)
        Me.mute2.Name = "mute2"
        Me.mute2.Size = New System.Drawing.Size(20, 20)
        Me.mute2.TabIndex = 965
        Me.mute2.UseVisualStyleBackColor = True
        '
        'mute1
        '
        Me.mute1.Image = My.Resources.Resources.mute2
        Me.mute1.Location = New System.Drawing.Point(34, 98)
        Me.mute1.Name = "mute1"
        Me.mute1.Size = New System.Drawing.Size(20, 20)
        Me.mute1.TabIndex = 964
        Me.mute1.UseVisualStyleBackColor = True
        '
        'fase10
        '
        Me.fase10.Image = My.Resources.Resources.desactivada
        Me.fase10.Location = New System.Drawing.Point(57, 336)
        Me.fase10.Name = "fase10"
        Me.fase10.Size = New System.Drawing.Size(17, 20)
        Me.fase10.TabIndex = 952
        Me.fase10.UseVisualStyleBackColor = True
        '
        'fase9
        '
        Me.fase9.Image = My.Resources.Resources.desactivada
        Me.fase9.Location = New System.Drawing.Point(57, 308)
        Me.fase9.Name = "fase9"
        Me.fase9.Size = New System.Drawing.Size(17, 20)
        Me.fase9.TabIndex = 951
        Me.fase9.UseVisualStyleBackColor = True
        '
        'fase8
        '
        Me.fase8.Image = My.Resources.Resources.desactivada
        Me.fase8.Location = New System.Drawing.Point(57, 280)
        Me.fase8.Name = "fase8"
        Me.fase8.Size = New System.Drawing.Size(17, 20)
        Me.fase8.TabIndex = 950
        Me.fase8.UseVisualStyleBackColor = True
        '
        'fase7
        '
        Me.fase7.Image = My.Resources.Resources.desactivada
        Me.fase7.Location = New System.Drawing.Point(57, 253)
        Me.fase7.Name = "fase7"
        Me.fase7.Size = New System.Drawing.Size(17, 20)
        Me.fase7.TabIndex = 949
        Me.fase7.UseVisualStyleBackColor = True
        '
        'fase6
        '
        Me.fase6.Image = My.Resources.Resources.desactivada
        Me.fase6.Location = New System.Drawing.Point(57, 228)
        Me.fase6.Name = "fase6"
        Me.fase6.Size = New System.Drawing.Size(17, 20)
        Me.fase6.TabIndex = 948
        Me.fase6.UseVisualStyleBackColor = True
        '
        'fase5
        '
        Me.fase5.Image = My.Resources.Resources.desactivada
        Me.fase5.Location = New System.Drawing.Point(57, 202)
        Me.fase5.Name = "fase5"
        Me.fase5.Size = New System.Drawing.Size(17, 20)
        Me.fase5.TabIndex = 947
        Me.fase5.UseVisualStyleBackColor = True
        '
        'fase4
        '
        Me.fase4.Image = My.Resources.Resources.desactivada
        Me.fase4.Location = New System.Drawing.Point(57, 176)
        Me.fase4.Name = "fase4"
        Me.fase4.Size = New System.Drawing.Size(17, 20)
        Me.fase4.TabIndex = 946
        Me.fase4.UseVisualStyleBackColor = True
        '
        'fase3
        '
        Me.fase3.Image = My.Resources.Resources.desactivada
        Me.fase3.Location = New System.Drawing.Point(57, 149)
        Me.fase3.Name = "fase3"
        Me.fase3.Size = New System.Drawing.Size(17, 20)
        Me.fase3.TabIndex = 945
        Me.fase3.UseVisualStyleBackColor = True
        '
        'fase2
        '
        Me.fase2.Image = My.Resources.Resources.desactivada
        Me.fase2.Location = New System.Drawing.Point(57, 124)
        Me.fase2.Name = "fase2"
        Me.fase2.Size = New System.Drawing.Size(17, 20)
        Me.fase2.TabIndex = 944
        Me.fase2.UseVisualStyleBackColor = True
        '
        'fase1
        '
        Me.fase1.Image = My.Resources.Resources.desactivada
        Me.fase1.Location = New System.Drawing.Point(57, 98)
        Me.fase1.Name = "fase1"
        Me.fase1.Size = New System.Drawing.Size(17, 20)
        Me.fase1.TabIndex = 943
        Me.fase1.UseVisualStyleBackColor = True
        '
        'eligemodelo2
        '
        Me.eligemodelo2.FormattingEnabled = True
        Me.eligemodelo2.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo2.Location = New System.Drawing.Point(397, 119)
        Me.eligemodelo2.Name = "eligemodelo2"
        Me.eligemodelo2.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo2.TabIndex = 1006
        Me.eligemodelo2.Text = "90x50"
        '
        'eligemodelo4
        '
        Me.eligemodelo4.FormattingEnabled = True
        Me.eligemodelo4.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo4.Location = New System.Drawing.Point(397, 169)
        Me.eligemodelo4.Name = "eligemodelo4"
        Me.eligemodelo4.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo4.TabIndex = 1008
        Me.eligemodelo4.Text = "90x50"
        '
        'eligemodelo3
        '
        Me.eligemodelo3.FormattingEnabled = True
        Me.eligemodelo3.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo3.Location = New System.Drawing.Point(397, 143)
        Me.eligemodelo3.Name = "eligemodelo3"
        Me.eligemodelo3.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo3.TabIndex = 1007
        Me.eligemodelo3.Text = "90x50"
        '
        'eligemodelo6
        '
        Me.eligemodelo6.FormattingEnabled = True
        Me.eligemodelo6.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo6.Location = New System.Drawing.Point(397, 220)
        Me.eligemodelo6.Name = "eligemodelo6"
        Me.eligemodelo6.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo6.TabIndex = 1010
        Me.eligemodelo6.Text = "90x50"
        '
        'eligemodelo5
        '
        Me.eligemodelo5.FormattingEnabled = True
        Me.eligemodelo5.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo5.Location = New System.Drawing.Point(397, 194)
        Me.eligemodelo5.Name = "eligemodelo5"
        Me.eligemodelo5.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo5.TabIndex = 1009
        Me.eligemodelo5.Text = "90x50"
        '
        'eligemodelo8
        '
        Me.eligemodelo8.FormattingEnabled = True
        Me.eligemodelo8.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo8.Location = New System.Drawing.Point(397, 274)
        Me.eligemodelo8.Name = "eligemodelo8"
        Me.eligemodelo8.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo8.TabIndex = 1012
        Me.eligemodelo8.Text = "90x50"
        '
        'eligemodelo7
        '
        Me.eligemodelo7.FormattingEnabled = True
        Me.eligemodelo7.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo7.Location = New System.Drawing.Point(397, 245)
        Me.eligemodelo7.Name = "eligemodelo7"
        Me.eligemodelo7.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo7.TabIndex = 1011
        Me.eligemodelo7.Text = "90x50"
        '
        'eligemodelo10
        '
        Me.eligemodelo10.FormattingEnabled = True
        Me.eligemodelo10.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo10.Location = New System.Drawing.Point(397, 329)
        Me.eligemodelo10.Name = "eligemodelo10"
        Me.eligemodelo10.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo10.TabIndex = 1014
        Me.eligemodelo10.Text = "90x50"
        '
        'eligemodelo9
        '
        Me.eligemodelo9.FormattingEnabled = True
        Me.eligemodelo9.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo9.Location = New System.Drawing.Point(397, 302)
        Me.eligemodelo9.Name = "eligemodelo9"
        Me.eligemodelo9.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo9.TabIndex = 1013
        Me.eligemodelo9.Text = "90x50"
        '
        'orientacion1
        '
        Me.orientacion1.FormattingEnabled = True
        Me.orientacion1.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion1.Location = New System.Drawing.Point(457, 92)
        Me.orientacion1.Name = "orientacion1"
        Me.orientacion1.Size = New System.Drawing.Size(70, 21)
        Me.orientacion1.TabIndex = 1015
        Me.orientacion1.Text = "Vertical"
        '
        'orientacion2
        '
        Me.orientacion2.FormattingEnabled = True
        Me.orientacion2.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion2.Location = New System.Drawing.Point(457, 120)
        Me.orientacion2.Name = "orientacion2"
        Me.orientacion2.Size = New System.Drawing.Size(70, 21)
        Me.orientacion2.TabIndex = 1016
        Me.orientacion2.Text = "Vertical"
        '
        'orientacion3
        '
        Me.orientacion3.FormattingEnabled = True
        Me.orientacion3.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion3.Location = New System.Drawing.Point(457, 145)
        Me.orientacion3.Name = "orientacion3"
        Me.orientacion3.Size = New System.Drawing.Size(70, 21)
        Me.orientacion3.TabIndex = 1017
        Me.orientacion3.Text = "Vertical"
        '
        'orientacion4
        '
        Me.orientacion4.FormattingEnabled = True
        Me.orientacion4.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion4.Location = New System.Drawing.Point(457, 169)
        Me.orientacion4.Name = "orientacion4"
        Me.orientacion4.Size = New System.Drawing.Size(70, 21)
        Me.orientacion4.TabIndex = 1018
        Me.orientacion4.Text = "Vertical"
        '
        'orientacion5
        '
        Me.orientacion5.FormattingEnabled = True
        Me.orientacion5.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion5.Location = New System.Drawing.Point(457, 194)
        Me.orientacion5.Name = "orientacion5"
        Me.orientacion5.Size = New System.Drawing.Size(70, 21)
        Me.orientacion5.TabIndex = 1019
        Me.orientacion5.Text = "Vertical"
        '
        'orientacion6
        '
        Me.orientacion6.FormattingEnabled = True
        Me.orientacion6.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion6.Location = New System.Drawing.Point(457, 220)
        Me.orientacion6.Name = "orientacion6"
        Me.orientacion6.Size = New System.Drawing.Size(70, 21)
        Me.orientacion6.TabIndex = 1020
        Me.orientacion6.Text = "Vertical"
        '
        'orientacion7
        '
        Me.orientacion7.FormattingEnabled = True
        Me.orientacion7.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion7.Location = New System.Drawing.Point(457, 245)
        Me.orientacion7.Name = "orientacion7"
        Me.orientacion7.Size = New System.Drawing.Size(70, 21)
        Me.orientacion7.TabIndex = 1021
        Me.orientacion7.Text = "Vertical"
        '
        'orientacion8
        '
        Me.orientacion8.FormattingEnabled = True
        Me.orientacion8.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion8.Location = New System.Drawing.Point(457, 273)
        Me.orientacion8.Name = "orientacion8"
        Me.orientacion8.Size = New System.Drawing.Size(70, 21)
        Me.orientacion8.TabIndex = 1022
        Me.orientacion8.Text = "Vertical"
        '
        'orientacion9
        '
        Me.orientacion9.FormattingEnabled = True
        Me.orientacion9.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion9.Location = New System.Drawing.Point(457, 301)
        Me.orientacion9.Name = "orientacion9"
        Me.orientacion9.Size = New System.Drawing.Size(70, 21)
        Me.orientacion9.TabIndex = 1023
        Me.orientacion9.Text = "Vertical"
        '
        'orientacion10
        '
        Me.orientacion10.FormattingEnabled = True
        Me.orientacion10.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion10.Location = New System.Drawing.Point(457, 328)
        Me.orientacion10.Name = "orientacion10"
        Me.orientacion10.Size = New System.Drawing.Size(70, 21)
        Me.orientacion10.TabIndex = 1024
        Me.orientacion10.Text = "Vertical"
        '
        'Position
        '
        Me.Position.AutoSize = True
        Me.Position.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Position.Location = New System.Drawing.Point(457, 79)
        Me.Position.Name = "Position"
        Me.Position.Size = New System.Drawing.Size(61, 13)
        Me.Position.TabIndex = 1025
        Me.Position.Text = "Orientación"
        '
        'cajas_concert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 361)
        Me.Controls.Add(Me.Position)
        Me.Controls.Add(Me.orientacion10)
        Me.Controls.Add(Me.orientacion9)
        Me.Controls.Add(Me.orientacion8)
        Me.Controls.Add(Me.orientacion7)
        Me.Controls.Add(Me.orientacion6)
        Me.Controls.Add(Me.orientacion5)
        Me.Controls.Add(Me.orientacion4)
        Me.Controls.Add(Me.orientacion3)
        Me.Controls.Add(Me.orientacion2)
        Me.Controls.Add(Me.orientacion1)
        Me.Controls.Add(Me.eligemodelo10)
        Me.Controls.Add(Me.eligemodelo9)
        Me.Controls.Add(Me.eligemodelo8)
        Me.Controls.Add(Me.eligemodelo7)
        Me.Controls.Add(Me.eligemodelo6)
        Me.Controls.Add(Me.eligemodelo5)
        Me.Controls.Add(Me.eligemodelo4)
        Me.Controls.Add(Me.eligemodelo3)
        Me.Controls.Add(Me.eligemodelo2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.eligemodelo1)
        Me.Controls.Add(Me.bafles)
        Me.Controls.Add(Me.cajay9)
        Me.Controls.Add(Me.cajay10)
        Me.Controls.Add(Me.cajay1)
        Me.Controls.Add(Me.cajay2)
        Me.Controls.Add(Me.cajay3)
        Me.Controls.Add(Me.cajay4)
        Me.Controls.Add(Me.cajay5)
        Me.Controls.Add(Me.cajay6)
        Me.Controls.Add(Me.cajay8)
        Me.Controls.Add(Me.cajay7)
        Me.Controls.Add(Me.cajax9)
        Me.Controls.Add(Me.cajax10)
        Me.Controls.Add(Me.cajax1)
        Me.Controls.Add(Me.cajax2)
        Me.Controls.Add(Me.cajax3)
        Me.Controls.Add(Me.cajax4)
        Me.Controls.Add(Me.cajax5)
        Me.Controls.Add(Me.cajax6)
        Me.Controls.Add(Me.cajax8)
        Me.Controls.Add(Me.cajax7)
        Me.Controls.Add(Me.mute10)
        Me.Controls.Add(Me.mute9)
        Me.Controls.Add(Me.mute8)
        Me.Controls.Add(Me.mute7)
        Me.Controls.Add(Me.mute6)
        Me.Controls.Add(Me.mute5)
        Me.Controls.Add(Me.mute4)
        Me.Controls.Add(Me.mute3)
        Me.Controls.Add(Me.mute2)
        Me.Controls.Add(Me.mute1)
        Me.Controls.Add(Me.gain10)
        Me.Controls.Add(Me.gain9)
        Me.Controls.Add(Me.gain8)
        Me.Controls.Add(Me.gain7)
        Me.Controls.Add(Me.gain6)
        Me.Controls.Add(Me.gain5)
        Me.Controls.Add(Me.gain4)
        Me.Controls.Add(Me.gain3)
        Me.Controls.Add(Me.gain2)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.gain1)
        Me.Controls.Add(Me.fase10)
        Me.Controls.Add(Me.fase9)
        Me.Controls.Add(Me.fase8)
        Me.Controls.Add(Me.fase7)
        Me.Controls.Add(Me.fase6)
        Me.Controls.Add(Me.fase5)
        Me.Controls.Add(Me.fase4)
        Me.Controls.Add(Me.fase3)
        Me.Controls.Add(Me.fase2)
        Me.Controls.Add(Me.fase1)
        Me.Controls.Add(Me.modelo)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.angulo)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Check9)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.set9)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.set10)
        Me.Controls.Add(Me.borra10)
        Me.Controls.Add(Me.Check10)
        Me.Controls.Add(Me.borra9)
        Me.Controls.Add(Me.rotacion9)
        Me.Controls.Add(Me.rotacion10)
        Me.Controls.Add(Me.delay9)
        Me.Controls.Add(Me.delay10)
        Me.Controls.Add(Me.Check1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.set1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.set3)
        Me.Controls.Add(Me.set8)
        Me.Controls.Add(Me.set7)
        Me.Controls.Add(Me.set6)
        Me.Controls.Add(Me.set5)
        Me.Controls.Add(Me.set4)
        Me.Controls.Add(Me.set2)
        Me.Controls.Add(Me.Check8)
        Me.Controls.Add(Me.Check7)
        Me.Controls.Add(Me.Check6)
        Me.Controls.Add(Me.Check5)
        Me.Controls.Add(Me.borra2)
        Me.Controls.Add(Me.Check4)
        Me.Controls.Add(Me.borra3)
        Me.Controls.Add(Me.Check3)
        Me.Controls.Add(Me.borra4)
        Me.Controls.Add(Me.Check2)
        Me.Controls.Add(Me.borra5)
        Me.Controls.Add(Me.borra6)
        Me.Controls.Add(Me.borra7)
        Me.Controls.Add(Me.borra8)
        Me.Controls.Add(Me.borra1)
        Me.Controls.Add(Me.rotacion1)
        Me.Controls.Add(Me.rotacion2)
        Me.Controls.Add(Me.rotacion3)
        Me.Controls.Add(Me.rotacion4)
        Me.Controls.Add(Me.rotacion5)
        Me.Controls.Add(Me.rotacion6)
        Me.Controls.Add(Me.rotacion7)
        Me.Controls.Add(Me.rotacion8)
        Me.Controls.Add(Me.delay1)
        Me.Controls.Add(Me.delay2)
        Me.Controls.Add(Me.delay3)
        Me.Controls.Add(Me.delay4)
        Me.Controls.Add(Me.delay5)
        Me.Controls.Add(Me.delay6)
        Me.Controls.Add(Me.delay8)
        Me.Controls.Add(Me.delay7)
        Me.Name = "cajas_concert"
        Me.Text = "Bafles Full Range"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
