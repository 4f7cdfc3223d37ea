Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.y_palabra4.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.y_palabra4.Location = New System.Drawing.Point(351, 528)
        Me.y_palabra4.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.y_palabra4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.y_palabra4.Name = "y_palabra4"
        Me.y_palabra4.Size = New System.Drawing.Size(69, 26)
        Me.y_palabra4.TabIndex = 989
        Me.y_palabra4.Tag = "4"
        '
        'size_palabra5
        '
        Me.size_palabra5.BackColor = System.Drawing.Color.Silver
        Me.size_palabra5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.size_palabra5.ForeColor = System.Drawing.Color.Black
        Me.size_palabra5.Location = New System.Drawing.Point(491, 574)
        Me.size_palabra5.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.size_palabra5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.size_palabra5.Name = "size_palabra5"
        Me.size_palabra5.Size = New System.Drawing.Size(48, 22)
        Me.size_palabra5.TabIndex = 1021
        Me.size_palabra5.Tag = "5"
        Me.size_palabra5.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'frase3
        '
        Me.frase3.Location = New System.Drawing.Point(33, 479)
        Me.frase3.Multiline = True
        Me.frase3.Name = "frase3"
        Me.frase3.Size = New System.Drawing.Size(236, 40)
        Me.frase3.TabIndex = 982
        Me.frase3.Tag = "3"
        '
        'x_palabra4
        '
        Me.x_palabra4.BackColor = System.Drawing.Color.Silver
        Me.x_palabra4.DecimalPlaces = 2
        Me.x_palabra4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_palabra4.ForeColor = System.Drawing.Color.Black
        Me.x_palabra4.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.x_palabra4.Location = New System.Drawing.Point(275, 528)
        Me.x_palabra4.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x_palabra4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.x_palabra4.Name = "x_palabra4"
        Me.x_palabra4.Size = New System.Drawing.Size(68, 26)
        Me.x_palabra4.TabIndex = 988
        Me.x_palabra4.Tag = "4"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.Panel15)
        Me.TabPage6.Controls.Add(Me.Panel14)
        Me.TabPage6.Controls.Add(Me.Label153)
        Me.TabPage6.Controls.Add(Me.Panel12)
        Me.TabPage6.Controls.Add(Me.Panel13)
        Me.TabPage6.Controls.Add(Me.Panel11)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(617, 640)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Calculador"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.DarkGray
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label166)
        Me.Panel15.Controls.Add(Me.Label165)
        Me.Panel15.Controls.Add(Me.TrackBar1)
        Me.Panel15.Controls.Add(Me.Label163)
        Me.Panel15.Controls.Add(Me.Label167)
        Me.Panel15.Controls.Add(Me.Label164)
        Me.Panel15.Controls.Add(Me.Label170)
        Me.Panel15.Controls.Add(Me.NumericUpDown23)
        Me.Panel15.Controls.Add(Me.NumericUpDown24)
        Me.Panel15.Controls.Add(Me.NumericUpDown25)
        Me.Panel15.Location = New System.Drawing.Point(19, 211)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(448, 142)
        Me.Panel15.TabIndex = 639
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(265, 95)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(75, 16)
        Me.Label166.TabIndex = 1087
        Me.Label166.Text = "Incoherente"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(94, 95)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(67, 16)
        Me.Label165.TabIndex = 1086
        Me.Label165.Text = "Coherente"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(163, 95)
        Me.TrackBar1.Maximum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar1.TabIndex = 1085
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(400, 54)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(24, 16)
        Me.Label163.TabIndex = 641
        Me.Label163.Text = "dB"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(265, 54)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(44, 16)
        Me.Label167.TabIndex = 640
        Me.Label167.Text = "dB   ="
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(113, 53)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(48, 16)
        Me.Label164.TabIndex = 639
        Me.Label164.Text = "dB    +"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(196, 15)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(80, 16)
        Me.Label170.TabIndex = 628
        Me.Label170.Text = "Suma de dB"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.DecimalPlaces = 3
        Me.NumericUpDown23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown23.Location = New System.Drawing.Point(24, 49)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(85, 26)
        Me.NumericUpDown23.TabIndex = 608
        Me.NumericUpDown23.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.DecimalPlaces = 3
        Me.NumericUpDown24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown24.Location = New System.Drawing.Point(174, 49)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(85, 26)
        Me.NumericUpDown24.TabIndex = 609
        Me.NumericUpDown24.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.DecimalPlaces = 3
        Me.NumericUpDown25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown25.Location = New System.Drawing.Point(316, 49)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(78, 26)
        Me.NumericUpDown25.TabIndex = 611
        Me.NumericUpDown25.Value = New Decimal(New Integer() {16021, 0, 0, 196608})
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.DarkGray
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label159)
        Me.Panel14.Controls.Add(Me.Label160)
        Me.Panel14.Controls.Add(Me.Label161)
        Me.Panel14.Controls.Add(Me.NumericUpDown17)
        Me.Panel14.Controls.Add(Me.NumericUpDown18)
        Me.Panel14.Controls.Add(Me.NumericUpDown19)
        Me.Panel14.Controls.Add(Me.Label162)
        Me.Panel14.Controls.Add(Me.Label158)
        Me.Panel14.Controls.Add(Me.Label156)
        Me.Panel14.Controls.Add(Me.Label155)
        Me.Panel14.Controls.Add(Me.Label154)
        Me.Panel14.Controls.Add(Me.NumericUpDown14)
        Me.Panel14.Controls.Add(Me.NumericUpDown15)
        Me.Panel14.Controls.Add(Me.NumericUpDown16)
        Me.Panel14.Controls.Add(Me.Label157)
        Me.Panel14.Location = New System.Drawing.Point(19, 359)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(448, 142)
        Me.Panel14.TabIndex = 631
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(274, 97)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(12, 16)
        Me.Label159.TabIndex = 638
        Me.Label159.Text = ")"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(162, 94)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(15, 22)
        Me.Label160.TabIndex = 637
        Me.Label160.Text = "/"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(20, 98)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(51, 16)
        Me.Label161.TabIndex = 636
        Me.Label161.Text = "10 log ("
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 3
        Me.NumericUpDown17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown17.Location = New System.Drawing.Point(72, 93)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(85, 26)
        Me.NumericUpDown17.TabIndex = 632
        Me.NumericUpDown17.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 3
        Me.NumericUpDown18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown18.Location = New System.Drawing.Point(182, 92)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(85, 26)
        Me.NumericUpDown18.TabIndex = 633
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DecimalPlaces = 3
        Me.NumericUpDown19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown19.Location = New System.Drawing.Point(315, 92)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown19.TabIndex = 634
        Me.NumericUpDown19.Value = New Decimal(New Integer() {301, 0, 0, 131072})
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(293, 97)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(16, 16)
        Me.Label162.TabIndex = 635
        Me.Label162.Text = "="
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(275, 54)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(12, 16)
        Me.Label158.TabIndex = 631
        Me.Label158.Text = ")"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(163, 51)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(15, 22)
        Me.Label156.TabIndex = 630
        Me.Label156.Text = "/"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(21, 55)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(51, 16)
        Me.Label155.TabIndex = 629
        Me.Label155.Text = "20 log ("
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(226, 10)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(33, 16)
        Me.Label154.TabIndex = 628
        Me.Label154.Text = "Log."
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 3
        Me.NumericUpDown14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown14.Location = New System.Drawing.Point(73, 50)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(85, 26)
        Me.NumericUpDown14.TabIndex = 608
        Me.NumericUpDown14.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 3
        Me.NumericUpDown15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown15.Location = New System.Drawing.Point(183, 49)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(85, 26)
        Me.NumericUpDown15.TabIndex = 609
        Me.NumericUpDown15.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DecimalPlaces = 3
        Me.NumericUpDown16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown16.Location = New System.Drawing.Point(316, 49)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown16.TabIndex = 611
        Me.NumericUpDown16.Value = New Decimal(New Integer() {602, 0, 0, 131072})
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(294, 54)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(16, 16)
        Me.Label157.TabIndex = 612
        Me.Label157.Text = "="
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(15, 15)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(100, 22)
        Me.Label153.TabIndex = 631
        Me.Label153.Text = "Calculador"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DarkGray
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label140)
        Me.Panel12.Controls.Add(Me.lambda_calculador)
        Me.Panel12.Controls.Add(Me.frecuencia_calculador)
        Me.Panel12.Controls.Add(Me.periodo_calculador)
        Me.Panel12.Controls.Add(Me.Label137)
        Me.Panel12.Controls.Add(Me.Label138)
        Me.Panel12.Controls.Add(Me.Label139)
        Me.Panel12.Location = New System.Drawing.Point(19, 53)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(213, 152)
        Me.Panel12.TabIndex = 630
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(62, 10)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(54, 16)
        Me.Label140.TabIndex = 601
        Me.Label140.Text = "F - L - T"
        '
        'lambda_calculador
        '
        Me.lambda_calculador.DecimalPlaces = 4
        Me.lambda_calculador.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lambda_calculador.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.lambda_calculador.Location = New System.Drawing.Point(65, 77)
        Me.lambda_calculador.Maximum = New Decimal(New Integer() {172, 0, 0, 65536})
        Me.lambda_calculador.Minimum = New Decimal(New Integer() {172, 0, 0, 262144})
        Me.lambda_calculador.Name = "lambda_calculador"
        Me.lambda_calculador.Size = New System.Drawing.Size(120, 26)
        Me.lambda_calculador.TabIndex = 0
        Me.lambda_calculador.Value = New Decimal(New Integer() {344, 0, 0, 131072})
        '
        'frecuencia_calculador
        '
        Me.frecuencia_calculador.DecimalPlaces = 3
        Me.frecuencia_calculador.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frecuencia_calculador.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.frecuencia_calculador.Location = New System.Drawing.Point(65, 45)
        Me.frecuencia_calculador.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.frecuencia_calculador.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.frecuencia_calculador.Name = "frecuencia_calculador"
        Me.frecuencia_calculador.Size = New System.Drawing.Size(120, 26)
        Me.frecuencia_calculador.TabIndex = 1
        Me.frecuencia_calculador.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'periodo_calculador
        '
        Me.periodo_calculador.DecimalPlaces = 3
        Me.periodo_calculador.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.periodo_calculador.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.periodo_calculador.Location = New System.Drawing.Point(65, 109)
        Me.periodo_calculador.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.periodo_calculador.Minimum = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.periodo_calculador.Name = "periodo_calculador"
        Me.periodo_calculador.Size = New System.Drawing.Size(120, 26)
        Me.periodo_calculador.TabIndex = 2
        Me.periodo_calculador.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(8, 50)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(48, 16)
        Me.Label137.TabIndex = 598
        Me.Label137.Text = "F (Hz):"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(9, 82)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(42, 16)
        Me.Label138.TabIndex = 599
        Me.Label138.Text = "L (m):"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(9, 114)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(49, 16)
        Me.Label139.TabIndex = 600
        Me.Label139.Text = "T (ms):"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.DarkGray
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label152)
        Me.Panel13.Controls.Add(Me.sumando1)
        Me.Panel13.Controls.Add(Me.sumando2)
        Me.Panel13.Controls.Add(Me.Label144)
        Me.Panel13.Controls.Add(Me.Label148)
        Me.Panel13.Controls.Add(Me.suma)
        Me.Panel13.Controls.Add(Me.NumericUpDown8)
        Me.Panel13.Controls.Add(Me.Label145)
        Me.Panel13.Controls.Add(Me.Label149)
        Me.Panel13.Controls.Add(Me.NumericUpDown7)
        Me.Panel13.Controls.Add(Me.NumericUpDown9)
        Me.Panel13.Controls.Add(Me.NumericUpDown6)
        Me.Panel13.Controls.Add(Me.NumericUpDown10)
        Me.Panel13.Controls.Add(Me.Label147)
        Me.Panel13.Controls.Add(Me.Label150)
        Me.Panel13.Controls.Add(Me.NumericUpDown2)
        Me.Panel13.Controls.Add(Me.NumericUpDown11)
        Me.Panel13.Controls.Add(Me.Label146)
        Me.Panel13.Controls.Add(Me.Label151)
        Me.Panel13.Controls.Add(Me.NumericUpDown13)
        Me.Panel13.Controls.Add(Me.NumericUpDown12)
        Me.Panel13.Location = New System.Drawing.Point(19, 507)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(448, 189)
        Me.Panel13.TabIndex = 630
        Me.Panel13.Visible = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(196, 8)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(73, 16)
        Me.Label152.TabIndex = 628
        Me.Label152.Text = "+ - * /  Arit."
        '
        'sumando1
        '
        Me.sumando1.DecimalPlaces = 3
        Me.sumando1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sumando1.Location = New System.Drawing.Point(18, 49)
        Me.sumando1.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.sumando1.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.sumando1.Name = "sumando1"
        Me.sumando1.Size = New System.Drawing.Size(120, 26)
        Me.sumando1.TabIndex = 608
        Me.sumando1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'sumando2
        '
        Me.sumando2.DecimalPlaces = 3
        Me.sumando2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sumando2.Location = New System.Drawing.Point(167, 49)
        Me.sumando2.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.sumando2.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.sumando2.Name = "sumando2"
        Me.sumando2.Size = New System.Drawing.Size(120, 26)
        Me.sumando2.TabIndex = 609
        Me.sumando2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(145, 54)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(16, 16)
        Me.Label144.TabIndex = 610
        Me.Label144.Text = "+"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(294, 152)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(16, 16)
        Me.Label148.TabIndex = 627
        Me.Label148.Text = "="
        '
        'suma
        '
        Me.suma.DecimalPlaces = 3
        Me.suma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.suma.Location = New System.Drawing.Point(316, 49)
        Me.suma.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.suma.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.suma.Name = "suma"
        Me.suma.Size = New System.Drawing.Size(120, 26)
        Me.suma.TabIndex = 611
        Me.suma.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DecimalPlaces = 3
        Me.NumericUpDown8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown8.Location = New System.Drawing.Point(316, 147)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown8.TabIndex = 626
        Me.NumericUpDown8.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(294, 54)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(16, 16)
        Me.Label145.TabIndex = 612
        Me.Label145.Text = "="
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(145, 152)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(12, 16)
        Me.Label149.TabIndex = 625
        Me.Label149.Text = "/"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.DecimalPlaces = 3
        Me.NumericUpDown7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(18, 81)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown7.TabIndex = 613
        Me.NumericUpDown7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DecimalPlaces = 3
        Me.NumericUpDown9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown9.Location = New System.Drawing.Point(167, 147)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown9.TabIndex = 624
        Me.NumericUpDown9.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DecimalPlaces = 3
        Me.NumericUpDown6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown6.Location = New System.Drawing.Point(167, 81)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown6.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown6.TabIndex = 614
        Me.NumericUpDown6.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DecimalPlaces = 3
        Me.NumericUpDown10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown10.Location = New System.Drawing.Point(18, 147)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown10.TabIndex = 623
        Me.NumericUpDown10.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(145, 86)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(12, 16)
        Me.Label147.TabIndex = 615
        Me.Label147.Text = "-"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(294, 120)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(16, 16)
        Me.Label150.TabIndex = 622
        Me.Label150.Text = "="
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 3
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(316, 81)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown2.TabIndex = 616
        Me.NumericUpDown2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DecimalPlaces = 3
        Me.NumericUpDown11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown11.Location = New System.Drawing.Point(316, 115)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown11.TabIndex = 621
        Me.NumericUpDown11.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(294, 86)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(16, 16)
        Me.Label146.TabIndex = 617
        Me.Label146.Text = "="
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(145, 120)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(13, 16)
        Me.Label151.TabIndex = 620
        Me.Label151.Text = "*"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 3
        Me.NumericUpDown13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown13.Location = New System.Drawing.Point(18, 115)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown13.TabIndex = 618
        Me.NumericUpDown13.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DecimalPlaces = 3
        Me.NumericUpDown12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown12.Location = New System.Drawing.Point(167, 115)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {1874919424, 2328306, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {1874919424, 2328306, 0, -2147483648})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(120, 26)
        Me.NumericUpDown12.TabIndex = 619
        Me.NumericUpDown12.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DarkGray
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label141)
        Me.Panel11.Controls.Add(Me.Label142)
        Me.Panel11.Controls.Add(Me.Label143)
        Me.Panel11.Controls.Add(Me.tiempo_calculador)
        Me.Panel11.Controls.Add(Me.distancia_calculador)
        Me.Panel11.Location = New System.Drawing.Point(249, 53)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(218, 152)
        Me.Panel11.TabIndex = 629
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(70, 17)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(68, 16)
        Me.Label141.TabIndex = 606
        Me.Label141.Text = "t = d / 344"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(17, 89)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(46, 16)
        Me.Label142.TabIndex = 605
        Me.Label142.Text = "t (ms):"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(16, 57)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(42, 16)
        Me.Label143.TabIndex = 604
        Me.Label143.Text = "d (m):"
        '
        'tiempo_calculador
        '
        Me.tiempo_calculador.DecimalPlaces = 4
        Me.tiempo_calculador.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tiempo_calculador.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tiempo_calculador.Location = New System.Drawing.Point(73, 84)
        Me.tiempo_calculador.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.tiempo_calculador.Name = "tiempo_calculador"
        Me.tiempo_calculador.Size = New System.Drawing.Size(120, 26)
        Me.tiempo_calculador.TabIndex = 602
        Me.tiempo_calculador.Value = New Decimal(New Integer() {344, 0, 0, 131072})
        '
        'distancia_calculador
        '
        Me.distancia_calculador.DecimalPlaces = 3
        Me.distancia_calculador.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distancia_calculador.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.distancia_calculador.Location = New System.Drawing.Point(73, 52)
        Me.distancia_calculador.Maximum = New Decimal(New Integer() {1032, 0, 0, 0})
        Me.distancia_calculador.Name = "distancia_calculador"
        Me.distancia_calculador.Size = New System.Drawing.Size(120, 26)
        Me.distancia_calculador.TabIndex = 603
        Me.distancia_calculador.Value = New Decimal(New Integer() {100, 0, 0, 0})
    End Sub

End Class
