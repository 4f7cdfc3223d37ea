Partial Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'gain_master_bajos
        '
        Me.gain_master_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master_bajos.Name = "gain_master_bajos"
        Me.gain_master_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain_master_bajos.TabIndex = 1060
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Green
        Me.Label56.Location = New System.Drawing.Point(270, 79)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(51, 13)
        Me.Label56.TabIndex = 1293
        Me.Label56.Text = "Gain (dB)"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(32, 22)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(53, 14)
        Me.Label107.TabIndex = 1063
        Me.Label107.Text = "Gain (dB)"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(346, 19)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(22, 19)
        Me.Button17.TabIndex = 1282
        Me.englisshh.SetToolTip(Me.Button17, "Moves the subs of the selected group")
        Me.castellano.SetToolTip(Me.Button17, "Mueve los subs del grupo seleccionado")
        Me.Button17.UseVisualStyleBackColor = False
        '
        'delay_master_bajos
        '
        Me.delay_master_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay_master_bajos.DecimalPlaces = 3
        Me.delay_master_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay_master_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master_bajos.Location = New System.Drawing.Point(35, 86)
        Me.delay_master_bajos.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master_bajos.Name = "delay_master_bajos"
        Me.delay_master_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay_master_bajos.TabIndex = 1059
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown3.DecimalPlaces = 3
        Me.NumericUpDown3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Location = New System.Drawing.Point(259, 94)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(82, 26)
        Me.NumericUpDown3.TabIndex = 1292
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(35, 70)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(34, 14)
        Me.Label108.TabIndex = 1062
        Me.Label108.Text = "Delay"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(346, 44)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(22, 19)
        Me.Button15.TabIndex = 1283
        Me.englisshh.SetToolTip(Me.Button15, "Moves the subs of the selected group")
        Me.castellano.SetToolTip(Me.Button15, "Mueve los subs del grupo seleccionado")
        Me.Button15.UseVisualStyleBackColor = False
        '
        'mute_master_bajos
        '
        Me.mute_master_bajos.Image = My.Resources.Resources.mute2
        Me.mute_master_bajos.Location = New System.Drawing.Point(9, 38)
        Me.mute_master_bajos.Name = "mute_master_bajos"
        Me.mute_master_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute_master_bajos.TabIndex = 1061
        Me.mute_master_bajos.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Green
        Me.Label57.Location = New System.Drawing.Point(354, 80)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 13)
        Me.Label57.TabIndex = 1291
        Me.Label57.Text = "Delay(ms)"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(374, 32)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(22, 19)
        Me.Button16.TabIndex = 1284
        Me.englisshh.SetToolTip(Me.Button16, "Moves the subs of the selected group")
        Me.castellano.SetToolTip(Me.Button16, "Mueve los subs del grupo seleccionado")
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.Green
        Me.Label64.Location = New System.Drawing.Point(436, 80)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 13)
        Me.Label64.TabIndex = 1290
        Me.Label64.Text = "Angulo"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.Location = New System.Drawing.Point(318, 32)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(22, 19)
        Me.Button18.TabIndex = 1285
        Me.englisshh.SetToolTip(Me.Button18, "Moves the subs of the selected group")
        Me.castellano.SetToolTip(Me.Button18, "Mueve los subs del grupo seleccionado")
        Me.Button18.UseVisualStyleBackColor = False
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown4.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown4.Location = New System.Drawing.Point(427, 93)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(70, 26)
        Me.NumericUpDown4.TabIndex = 1288
        '
        'grupito
        '
        Me.grupito.BackColor = System.Drawing.Color.Silver
        Me.grupito.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grupito.ForeColor = System.Drawing.Color.Black
        Me.grupito.Location = New System.Drawing.Point(252, 31)
        Me.grupito.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.grupito.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.grupito.Name = "grupito"
        Me.grupito.Size = New System.Drawing.Size(45, 26)
        Me.grupito.TabIndex = 1286
        Me.grupito.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown5.DecimalPlaces = 2
        Me.NumericUpDown5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown5.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5.Location = New System.Drawing.Point(347, 94)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(74, 26)
        Me.NumericUpDown5.TabIndex = 1289
        '
        'Panelcreararray
        '
        Me.Panelcreararray.BackColor = System.Drawing.SystemColors.Control
        Me.Panelcreararray.Controls.Add(Me.Label116)
        Me.Panelcreararray.Controls.Add(Me.aceptar_creararray)
        Me.Panelcreararray.Controls.Add(Me.Label80)
        Me.Panelcreararray.Controls.Add(Me.Label79)
        Me.Panelcreararray.Controls.Add(Me.angulacion)
        Me.Panelcreararray.Controls.Add(Me.Label74)
        Me.Panelcreararray.Controls.Add(Me.numerodeclusters_creararray)
        Me.Panelcreararray.Controls.Add(Me.Label76)
        Me.Panelcreararray.Controls.Add(Me.y)
        Me.Panelcreararray.Controls.Add(Me.x)
        Me.Panelcreararray.Controls.Add(Me.Label78)
        Me.Panelcreararray.Location = New System.Drawing.Point(6, 6)
        Me.Panelcreararray.Name = "Panelcreararray"
        Me.Panelcreararray.Size = New System.Drawing.Size(242, 173)
        Me.Panelcreararray.TabIndex = 577
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(15, 3)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(92, 22)
        Me.Label116.TabIndex = 887
        Me.Label116.Text = "Line array"
        '
        'aceptar_creararray
        '
        Me.aceptar_creararray.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aceptar_creararray.Location = New System.Drawing.Point(22, 132)
        Me.aceptar_creararray.Name = "aceptar_creararray"
        Me.aceptar_creararray.Size = New System.Drawing.Size(199, 23)
        Me.aceptar_creararray.TabIndex = 20
        Me.aceptar_creararray.Text = "Ok"
        Me.aceptar_creararray.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(118, 57)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(17, 15)
        Me.Label80.TabIndex = 19
        Me.Label80.Text = "Y:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(16, 57)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 15)
        Me.Label79.TabIndex = 18
        Me.Label79.Text = "X:"
        '
        'angulacion
        '
        Me.angulacion.Location = New System.Drawing.Point(292, 237)
        Me.angulacion.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.angulacion.Name = "angulacion"
        Me.angulacion.Size = New System.Drawing.Size(70, 20)
        Me.angulacion.TabIndex = 17
        Me.angulacion.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(139, 244)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(132, 13)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "Angulación total del array :"
        Me.Label74.Visible = False
        '
        'numerodeclusters_creararray
        '
        Me.numerodeclusters_creararray.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodeclusters_creararray.Location = New System.Drawing.Point(133, 92)
        Me.numerodeclusters_creararray.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numerodeclusters_creararray.Name = "numerodeclusters_creararray"
        Me.numerodeclusters_creararray.Size = New System.Drawing.Size(90, 26)
        Me.numerodeclusters_creararray.TabIndex = 15
        Me.numerodeclusters_creararray.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(19, 94)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(108, 15)
        Me.Label76.TabIndex = 14
        Me.Label76.Text = "Número de cajas :"
        '
        'y
        '
        Me.y.DecimalPlaces = 2
        Me.y.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.y.Location = New System.Drawing.Point(141, 52)
        Me.y.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.y.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(80, 26)
        Me.y.TabIndex = 13
        Me.y.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'x
        '
        Me.x.DecimalPlaces = 2
        Me.x.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.x.Location = New System.Drawing.Point(39, 52)
        Me.x.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.x.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(73, 26)
        Me.x.TabIndex = 12
        Me.x.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(16, 29)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(139, 15)
        Me.Label78.TabIndex = 11
        Me.Label78.Text = "Coordenadas del array :"
        '
        'panelinstalacion
        '
        Me.panelinstalacion.Controls.Add(Me.pesodelsistema_instalacion)
        Me.panelinstalacion.Controls.Add(Me.longituddelsistema_instalacion)
        Me.panelinstalacion.Controls.Add(Me.numerodecajas_instalacion)
        Me.panelinstalacion.Controls.Add(Me.Label85)
        Me.panelinstalacion.Controls.Add(Me.Label84)
        Me.panelinstalacion.Controls.Add(Me.Label83)
        Me.panelinstalacion.Controls.Add(Me.Label82)
        Me.panelinstalacion.Controls.Add(Me.Label81)
        Me.panelinstalacion.Controls.Add(Me.barrax_instalacion)
        Me.panelinstalacion.Controls.Add(Me.barray_instalacion)
        Me.panelinstalacion.Controls.Add(Me.recipiente)
        Me.panelinstalacion.Location = New System.Drawing.Point(55, 121)
        Me.panelinstalacion.Name = "panelinstalacion"
        Me.panelinstalacion.Size = New System.Drawing.Size(91, 23)
        Me.panelinstalacion.TabIndex = 576
        Me.panelinstalacion.Visible = False
        '
        'pesodelsistema_instalacion
        '
        Me.pesodelsistema_instalacion.AutoSize = True
        Me.pesodelsistema_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pesodelsistema_instalacion.Location = New System.Drawing.Point(324, 608)
        Me.pesodelsistema_instalacion.Name = "pesodelsistema_instalacion"
        Me.pesodelsistema_instalacion.Size = New System.Drawing.Size(11, 15)
        Me.pesodelsistema_instalacion.TabIndex = 585
        Me.pesodelsistema_instalacion.Text = "-"
        '
        'longituddelsistema_instalacion
        '
        Me.longituddelsistema_instalacion.AutoSize = True
        Me.longituddelsistema_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.longituddelsistema_instalacion.Location = New System.Drawing.Point(324, 623)
        Me.longituddelsistema_instalacion.Name = "longituddelsistema_instalacion"
        Me.longituddelsistema_instalacion.Size = New System.Drawing.Size(11, 15)
        Me.longituddelsistema_instalacion.TabIndex = 584
        Me.longituddelsistema_instalacion.Text = "-"
        '
        'numerodecajas_instalacion
        '
        Me.numerodecajas_instalacion.AutoSize = True
        Me.numerodecajas_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodecajas_instalacion.Location = New System.Drawing.Point(134, 623)
        Me.numerodecajas_instalacion.Name = "numerodecajas_instalacion"
        Me.numerodecajas_instalacion.Size = New System.Drawing.Size(11, 15)
        Me.numerodecajas_instalacion.TabIndex = 583
        Me.numerodecajas_instalacion.Text = "-"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(185, 623)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(120, 15)
        Me.Label85.TabIndex = 582
        Me.Label85.Text = "Longitud del arreglo:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(185, 608)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(133, 15)
        Me.Label84.TabIndex = 581
        Me.Label84.Text = "Peso total del sistema:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(23, 623)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(105, 15)
        Me.Label83.TabIndex = 580
        Me.Label83.Text = "Número de cajas:"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(23, 608)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(144, 15)
        Me.Label82.TabIndex = 579
        Me.Label82.Text = "ZALVARIA ARRAY LA-212N"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(23, 592)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(67, 15)
        Me.Label81.TabIndex = 578
        Me.Label81.Text = "Instalación"
        '
        'barrax_instalacion
        '
        Me.barrax_instalacion.Image = My.Resources.Resources.barray_instalacion_clara
        Me.barrax_instalacion.Location = New System.Drawing.Point(57, 558)
        Me.barrax_instalacion.Name = "barrax_instalacion"
        Me.barrax_instalacion.Size = New System.Drawing.Size(336, 31)
        Me.barrax_instalacion.TabIndex = 15
        Me.barrax_instalacion.TabStop = False
        '
        'barray_instalacion
        '
        Me.barray_instalacion.Image = My.Resources.Resources.barrax_instalacion_clara
        Me.barray_instalacion.Location = New System.Drawing.Point(3, 0)
        Me.barray_instalacion.Name = "barray_instalacion"
        Me.barray_instalacion.Size = New System.Drawing.Size(57, 560)
        Me.barray_instalacion.TabIndex = 14
        Me.barray_instalacion.TabStop = False
        '
        'recipiente
        '
        Me.recipiente.BackColor = System.Drawing.Color.White
        Me.recipiente.Image = My.Resources.Resources.logo_zalvaria2
        Me.recipiente.Location = New System.Drawing.Point(57, 0)
        Me.recipiente.Name = "recipiente"
        Me.recipiente.Size = New System.Drawing.Size(335, 560)
        Me.recipiente.TabIndex = 13
        Me.recipiente.TabStop = False
        '
        'panelcrossover
        '
        Me.panelcrossover.BackColor = System.Drawing.SystemColors.Control
        Me.panelcrossover.Controls.Add(Me.Label86)
        Me.panelcrossover.Controls.Add(Me.frecorte)
        Me.panelcrossover.Controls.Add(Me.Label87)
        Me.panelcrossover.Controls.Add(Me.Label88)
        Me.panelcrossover.Controls.Add(Me.Label89)
        Me.panelcrossover.Controls.Add(Me.Panel3)
        Me.panelcrossover.Controls.Add(Me.Panel4)
        Me.panelcrossover.Location = New System.Drawing.Point(4, 4)
        Me.panelcrossover.Name = "panelcrossover"
        Me.panelcrossover.Size = New System.Drawing.Size(316, 268)
        Me.panelcrossover.TabIndex = 579
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(16, 33)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(157, 18)
        Me.Label86.TabIndex = 17
        Me.Label86.Text = "Frecuencia de Corte:"
        '
        'frecorte
        '
        Me.frecorte.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frecorte.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.frecorte.Location = New System.Drawing.Point(19, 58)
        Me.frecorte.Name = "frecorte"
        Me.frecorte.Size = New System.Drawing.Size(154, 40)
        Me.frecorte.TabIndex = 16
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label87.Location = New System.Drawing.Point(15, 3)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(98, 22)
        Me.Label87.TabIndex = 15
        Me.Label87.Text = "Crossover"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(164, 117)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(61, 18)
        Me.Label88.TabIndex = 14
        Me.Label88.Text = "Orden :"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(16, 118)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(103, 18)
        Me.Label89.TabIndex = 13
        Me.Label89.Text = "Tipo de filtro:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGray
        Me.Panel3.Controls.Add(Me.orden4)
        Me.Panel3.Controls.Add(Me.orden1)
        Me.Panel3.Controls.Add(Me.orden3)
        Me.Panel3.Controls.Add(Me.orden2)
        Me.Panel3.Location = New System.Drawing.Point(168, 145)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(128, 106)
        Me.Panel3.TabIndex = 12
        '
        'orden4
        '
        Me.orden4.AutoSize = True
        Me.orden4.Checked = True
        Me.orden4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden4.Location = New System.Drawing.Point(14, 84)
        Me.orden4.Name = "orden4"
        Me.orden4.Size = New System.Drawing.Size(77, 19)
        Me.orden4.TabIndex = 3
        Me.orden4.TabStop = True
        Me.orden4.Text = "4to orden"
        Me.orden4.UseVisualStyleBackColor = True
        '
        'orden1
        '
        Me.orden1.AutoSize = True
        Me.orden1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden1.Location = New System.Drawing.Point(14, 15)
        Me.orden1.Name = "orden1"
        Me.orden1.Size = New System.Drawing.Size(78, 19)
        Me.orden1.TabIndex = 0
        Me.orden1.Text = "1er orden"
        Me.orden1.UseVisualStyleBackColor = True
        '
        'orden3
        '
        Me.orden3.AutoSize = True
        Me.orden3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden3.Location = New System.Drawing.Point(14, 61)
        Me.orden3.Name = "orden3"
        Me.orden3.Size = New System.Drawing.Size(78, 19)
        Me.orden3.TabIndex = 2
        Me.orden3.Text = "3er orden"
        Me.orden3.UseVisualStyleBackColor = True
        '
        'orden2
        '
        Me.orden2.AutoSize = True
        Me.orden2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden2.Location = New System.Drawing.Point(14, 38)
        Me.orden2.Name = "orden2"
        Me.orden2.Size = New System.Drawing.Size(81, 19)
        Me.orden2.TabIndex = 1
        Me.orden2.Text = "2do orden"
        Me.orden2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.linkwitz)
        Me.Panel4.Controls.Add(Me.bessel)
        Me.Panel4.Controls.Add(Me.butterworth)
        Me.Panel4.Location = New System.Drawing.Point(20, 143)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(128, 108)
        Me.Panel4.TabIndex = 11
        '
        'linkwitz
        '
        Me.linkwitz.AutoSize = True
        Me.linkwitz.Checked = True
        Me.linkwitz.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkwitz.Location = New System.Drawing.Point(14, 15)
        Me.linkwitz.Name = "linkwitz"
        Me.linkwitz.Size = New System.Drawing.Size(99, 19)
        Me.linkwitz.TabIndex = 0
        Me.linkwitz.TabStop = True
        Me.linkwitz.Text = "Linkwitz-Riley"
        Me.linkwitz.UseVisualStyleBackColor = True
        '
        'bessel
        '
        Me.bessel.AutoSize = True
        Me.bessel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bessel.Location = New System.Drawing.Point(14, 61)
        Me.bessel.Name = "bessel"
        Me.bessel.Size = New System.Drawing.Size(64, 19)
        Me.bessel.TabIndex = 2
        Me.bessel.Text = "Bessel"
        Me.bessel.UseVisualStyleBackColor = True
        '
        'butterworth
        '
        Me.butterworth.AutoSize = True
        Me.butterworth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butterworth.Location = New System.Drawing.Point(14, 38)
        Me.butterworth.Name = "butterworth"
        Me.butterworth.Size = New System.Drawing.Size(87, 19)
        Me.butterworth.TabIndex = 1
        Me.butterworth.Text = "Butterworth"
        Me.butterworth.UseVisualStyleBackColor = True
        '
        'paneldibuja
        '
        Me.paneldibuja.BackColor = System.Drawing.SystemColors.Control
        Me.paneldibuja.Controls.Add(Me.Label115)
        Me.paneldibuja.Controls.Add(Me.medirdistancia)
        Me.paneldibuja.Controls.Add(Me.borra_todos_humanos)
        Me.paneldibuja.Controls.Add(Me.dibujahumano)
        Me.paneldibuja.Controls.Add(Me.borrar_todas_lineas)
        Me.paneldibuja.Controls.Add(Me.borrar)
        Me.paneldibuja.Controls.Add(Me.Panel5)
        Me.paneldibuja.Controls.Add(Me.borrar_ultima)
        Me.paneldibuja.Controls.Add(Me.dibujoactivado_)
        Me.paneldibuja.Location = New System.Drawing.Point(6, 4)
        Me.paneldibuja.Name = "paneldibuja"
        Me.paneldibuja.Size = New System.Drawing.Size(608, 148)
        Me.paneldibuja.TabIndex = 580
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(15, 3)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(69, 22)
        Me.Label115.TabIndex = 588
        Me.Label115.Text = "Dibujo "
        '
        'medirdistancia
        '
        Me.medirdistancia.BackColor = System.Drawing.Color.Silver
        Me.medirdistancia.Location = New System.Drawing.Point(128, 103)
        Me.medirdistancia.Name = "medirdistancia"
        Me.medirdistancia.Size = New System.Drawing.Size(142, 34)
        Me.medirdistancia.TabIndex = 34
        Me.medirdistancia.Text = "Medir distancia"
        Me.medirdistancia.UseVisualStyleBackColor = False
        '
        'borra_todos_humanos
        '
        Me.borra_todos_humanos.BackColor = System.Drawing.Color.LightGray
        Me.borra_todos_humanos.Location = New System.Drawing.Point(128, 68)
        Me.borra_todos_humanos.Name = "borra_todos_humanos"
        Me.borra_todos_humanos.Size = New System.Drawing.Size(142, 32)
        Me.borra_todos_humanos.TabIndex = 30
        Me.borra_todos_humanos.Text = "Borrar todos los humanos"
        Me.borra_todos_humanos.UseVisualStyleBackColor = False
        '
        'dibujahumano
        '
        Me.dibujahumano.BackColor = System.Drawing.Color.Silver
        Me.dibujahumano.Location = New System.Drawing.Point(4, 103)
        Me.dibujahumano.Name = "dibujahumano"
        Me.dibujahumano.Size = New System.Drawing.Size(123, 34)
        Me.dibujahumano.TabIndex = 29
        Me.dibujahumano.Text = "Dibuja  humano"
        Me.dibujahumano.UseVisualStyleBackColor = False
        '
        'borrar_todas_lineas
        '
        Me.borrar_todas_lineas.BackColor = System.Drawing.Color.LightGray
        Me.borrar_todas_lineas.Location = New System.Drawing.Point(4, 68)
        Me.borrar_todas_lineas.Name = "borrar_todas_lineas"
        Me.borrar_todas_lineas.Size = New System.Drawing.Size(123, 32)
        Me.borrar_todas_lineas.TabIndex = 28
        Me.borrar_todas_lineas.Text = "Borrar todas las lineas"
        Me.borrar_todas_lineas.UseVisualStyleBackColor = False
        '
        'borrar
        '
        Me.borrar.BackColor = System.Drawing.Color.LightGray
        Me.borrar.Location = New System.Drawing.Point(165, 30)
        Me.borrar.Name = "borrar"
        Me.borrar.Size = New System.Drawing.Size(105, 34)
        Me.borrar.TabIndex = 25
        Me.borrar.Text = "Borrar elemento"
        Me.borrar.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.ingresalinea)
        Me.Panel5.Controls.Add(Me.x1)
        Me.Panel5.Controls.Add(Me.Label95)
        Me.Panel5.Controls.Add(Me.y1)
        Me.Panel5.Controls.Add(Me.Label96)
        Me.Panel5.Controls.Add(Me.Label97)
        Me.Panel5.Controls.Add(Me.y2)
        Me.Panel5.Controls.Add(Me.Label98)
        Me.Panel5.Controls.Add(Me.x2)
        Me.Panel5.Controls.Add(Me.Label99)
        Me.Panel5.Location = New System.Drawing.Point(273, 30)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(333, 107)
        Me.Panel5.TabIndex = 24
        '
        'ingresalinea
        '
        Me.ingresalinea.BackColor = System.Drawing.Color.LightGray
        Me.ingresalinea.Location = New System.Drawing.Point(3, 73)
        Me.ingresalinea.Name = "ingresalinea"
        Me.ingresalinea.Size = New System.Drawing.Size(325, 26)
        Me.ingresalinea.TabIndex = 14
        Me.ingresalinea.Text = "Linea desde (x1,y1) a (x2,y2)"
        Me.ingresalinea.UseVisualStyleBackColor = False
        '
        'x1
        '
        Me.x1.DecimalPlaces = 2
        Me.x1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1.Location = New System.Drawing.Point(3, 41)
        Me.x1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x1.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(74, 26)
        Me.x1.TabIndex = 4
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(105, 25)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(18, 13)
        Me.Label95.TabIndex = 12
        Me.Label95.Text = "y1"
        '
        'y1
        '
        Me.y1.DecimalPlaces = 2
        Me.y1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1.Location = New System.Drawing.Point(84, 41)
        Me.y1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.y1.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(74, 26)
        Me.y1.TabIndex = 5
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(190, 25)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(18, 13)
        Me.Label96.TabIndex = 11
        Me.Label96.Text = "x2"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(3, 6)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(187, 13)
        Me.Label97.TabIndex = 8
        Me.Label97.Text = "Ingresar linea por coordenadas:"
        '
        'y2
        '
        Me.y2.DecimalPlaces = 2
        Me.y2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y2.Location = New System.Drawing.Point(254, 41)
        Me.y2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.y2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(74, 26)
        Me.y2.TabIndex = 6
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(30, 25)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(18, 13)
        Me.Label98.TabIndex = 10
        Me.Label98.Text = "x1"
        '
        'x2
        '
        Me.x2.DecimalPlaces = 2
        Me.x2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2.Location = New System.Drawing.Point(171, 41)
        Me.x2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(74, 26)
        Me.x2.TabIndex = 7
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(274, 25)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(18, 13)
        Me.Label99.TabIndex = 9
        Me.Label99.Text = "y2"
        '
        'borrar_ultima
        '
        Me.borrar_ultima.BackColor = System.Drawing.Color.Silver
        Me.borrar_ultima.Location = New System.Drawing.Point(86, 30)
        Me.borrar_ultima.Name = "borrar_ultima"
        Me.borrar_ultima.Size = New System.Drawing.Size(77, 34)
        Me.borrar_ultima.TabIndex = 22
        Me.borrar_ultima.Text = "Borrar última"
        Me.borrar_ultima.UseVisualStyleBackColor = False
        '
        'dibujoactivado_
        '
        Me.dibujoactivado_.BackColor = System.Drawing.Color.LightGray
        Me.dibujoactivado_.Location = New System.Drawing.Point(4, 30)
        Me.dibujoactivado_.Name = "dibujoactivado_"
        Me.dibujoactivado_.Size = New System.Drawing.Size(80, 34)
        Me.dibujoactivado_.TabIndex = 21
        Me.dibujoactivado_.Text = "Dibuja linea"
        Me.dibujoactivado_.UseVisualStyleBackColor = False
        '
        'tiempo
        '
        Me.tiempo.AutoSize = True
        Me.tiempo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiempo.Location = New System.Drawing.Point(106, 712)
        Me.tiempo.Name = "tiempo"
        Me.tiempo.Size = New System.Drawing.Size(39, 20)
        Me.tiempo.TabIndex = 589
        Me.tiempo.Text = "0 m."
        Me.tiempo.Visible = False
        '
        'distancia
        '
        Me.distancia.AutoSize = True
        Me.distancia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distancia.Location = New System.Drawing.Point(20, 712)
        Me.distancia.Name = "distancia"
        Me.distancia.Size = New System.Drawing.Size(39, 20)
        Me.distancia.TabIndex = 585
        Me.distancia.Text = "0 m."
        Me.distancia.Visible = False
        '
        'blocdenotas
        '
        Me.blocdenotas.Location = New System.Drawing.Point(6, 205)
        Me.blocdenotas.Multiline = True
        Me.blocdenotas.Name = "blocdenotas"
        Me.blocdenotas.Size = New System.Drawing.Size(301, 268)
        Me.blocdenotas.TabIndex = 33
        '
        'borra_todas_sup
        '
        Me.borra_todas_sup.BackColor = System.Drawing.Color.Silver
        Me.borra_todas_sup.Location = New System.Drawing.Point(1, 179)
        Me.borra_todas_sup.Name = "borra_todas_sup"
        Me.borra_todas_sup.Size = New System.Drawing.Size(245, 21)
        Me.borra_todas_sup.TabIndex = 32
        Me.borra_todas_sup.Text = "Eliminar todas las superficies"
        Me.borra_todas_sup.UseVisualStyleBackColor = False
        '
        'dibujasuperficie
        '
        Me.dibujasuperficie.BackColor = System.Drawing.Color.Silver
        Me.dibujasuperficie.Location = New System.Drawing.Point(3, 29)
        Me.dibujasuperficie.Name = "dibujasuperficie"
        Me.dibujasuperficie.Size = New System.Drawing.Size(244, 25)
        Me.dibujasuperficie.TabIndex = 31
        Me.dibujasuperficie.Text = "Dibuja superficie"
        Me.dibujasuperficie.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.x1_superficie)
        Me.Panel2.Controls.Add(Me.Label90)
        Me.Panel2.Controls.Add(Me.y1_superficie)
        Me.Panel2.Controls.Add(Me.Label91)
        Me.Panel2.Controls.Add(Me.Label92)
        Me.Panel2.Controls.Add(Me.y2_superficie)
        Me.Panel2.Controls.Add(Me.Label93)
        Me.Panel2.Controls.Add(Me.x2_superficie)
        Me.Panel2.Controls.Add(Me.Label94)
        Me.Panel2.Location = New System.Drawing.Point(3, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(244, 99)
        Me.Panel2.TabIndex = 27
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Location = New System.Drawing.Point(3, 66)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(235, 26)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Superficie de público desde (x1,y1) a (x2,y2)"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'x1_superficie
        '
        Me.x1_superficie.DecimalPlaces = 2
        Me.x1_superficie.Location = New System.Drawing.Point(3, 41)
        Me.x1_superficie.Name = "x1_superficie"
        Me.x1_superficie.Size = New System.Drawing.Size(54, 20)
        Me.x1_superficie.TabIndex = 4
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(78, 25)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(18, 13)
        Me.Label90.TabIndex = 12
        Me.Label90.Text = "y1"
        '
        'y1_superficie
        '
        Me.y1_superficie.DecimalPlaces = 2
        Me.y1_superficie.Location = New System.Drawing.Point(63, 41)
        Me.y1_superficie.Name = "y1_superficie"
        Me.y1_superficie.Size = New System.Drawing.Size(54, 20)
        Me.y1_superficie.TabIndex = 5
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(142, 25)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(18, 13)
        Me.Label91.TabIndex = 11
        Me.Label91.Text = "x2"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(3, 6)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(215, 13)
        Me.Label92.TabIndex = 8
        Me.Label92.Text = "Ingresar superficie por coordenadas:"
        '
        'y2_superficie
        '
        Me.y2_superficie.DecimalPlaces = 2
        Me.y2_superficie.Location = New System.Drawing.Point(183, 41)
        Me.y2_superficie.Name = "y2_superficie"
        Me.y2_superficie.Size = New System.Drawing.Size(54, 20)
        Me.y2_superficie.TabIndex = 6
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(18, 25)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(18, 13)
        Me.Label93.TabIndex = 10
        Me.Label93.Text = "x1"
        '
        'x2_superficie
        '
        Me.x2_superficie.DecimalPlaces = 2
        Me.x2_superficie.Location = New System.Drawing.Point(124, 41)
        Me.x2_superficie.Name = "x2_superficie"
        Me.x2_superficie.Size = New System.Drawing.Size(54, 20)
        Me.x2_superficie.TabIndex = 7
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(200, 25)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(18, 13)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "y2"
        '
        'panelopciones
        '
        Me.panelopciones.BackColor = System.Drawing.SystemColors.Control
        Me.panelopciones.Controls.Add(Me.Panel7)
        Me.panelopciones.Controls.Add(Me.inviertecolores)
        Me.panelopciones.Controls.Add(Me.rayos)
        Me.panelopciones.Controls.Add(Me.CheckBox2)
        Me.panelopciones.Controls.Add(Me.CheckBox1)
        Me.panelopciones.Controls.Add(Me.Label106)
        Me.panelopciones.Controls.Add(Me.check_automaticamente)
        Me.panelopciones.Controls.Add(Me.Panel6)
        Me.panelopciones.Location = New System.Drawing.Point(5, 4)
        Me.panelopciones.Name = "panelopciones"
        Me.panelopciones.Size = New System.Drawing.Size(327, 279)
        Me.panelopciones.TabIndex = 581
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.Controls.Add(Me.Label42)
        Me.Panel7.Controls.Add(Me.english)
        Me.Panel7.Controls.Add(Me.español)
        Me.Panel7.Location = New System.Drawing.Point(9, 225)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(312, 45)
        Me.Panel7.TabIndex = 1067
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(3, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(106, 13)
        Me.Label42.TabIndex = 541
        Me.Label42.Text = "Lenguaje/Languaje :"
        '
        'english
        '
        Me.english.BackColor = System.Drawing.Color.SlateGray
        Me.english.Location = New System.Drawing.Point(231, 17)
        Me.english.Name = "english"
        Me.english.Size = New System.Drawing.Size(75, 23)
        Me.english.TabIndex = 1
        Me.english.Text = "English"
        Me.english.UseVisualStyleBackColor = False
        '
        'español
        '
        Me.español.BackColor = System.Drawing.Color.SlateGray
        Me.español.Location = New System.Drawing.Point(150, 17)
        Me.español.Name = "español"
        Me.español.Size = New System.Drawing.Size(75, 23)
        Me.español.TabIndex = 0
    End Sub
End Class
