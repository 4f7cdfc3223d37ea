Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.fase7_bajos.Image = My.Resources.Resources.desactivada
        Me.fase7_bajos.Location = New System.Drawing.Point(82, 209)
        Me.fase7_bajos.Name = "fase7_bajos"
        Me.fase7_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase7_bajos.TabIndex = 1222
        Me.fase7_bajos.UseVisualStyleBackColor = True
        '
        'fase17_bajos
        '
        Me.fase17_bajos.Image = My.Resources.Resources.desactivada
        Me.fase17_bajos.Location = New System.Drawing.Point(82, 482)
        Me.fase17_bajos.Name = "fase17_bajos"
        Me.fase17_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase17_bajos.TabIndex = 1248
        Me.fase17_bajos.UseVisualStyleBackColor = True
        '
        'fase6_bajos
        '
        Me.fase6_bajos.Image = My.Resources.Resources.desactivada
        Me.fase6_bajos.Location = New System.Drawing.Point(82, 184)
        Me.fase6_bajos.Name = "fase6_bajos"
        Me.fase6_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase6_bajos.TabIndex = 1221
        Me.fase6_bajos.UseVisualStyleBackColor = True
        '
        'fase18_bajos
        '
        Me.fase18_bajos.Image = My.Resources.Resources.desactivada
        Me.fase18_bajos.Location = New System.Drawing.Point(82, 509)
        Me.fase18_bajos.Name = "fase18_bajos"
        Me.fase18_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase18_bajos.TabIndex = 1249
        Me.fase18_bajos.UseVisualStyleBackColor = True
        '
        'fase5_bajos
        '
        Me.fase5_bajos.Image = My.Resources.Resources.desactivada
        Me.fase5_bajos.Location = New System.Drawing.Point(82, 158)
        Me.fase5_bajos.Name = "fase5_bajos"
        Me.fase5_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase5_bajos.TabIndex = 1220
        Me.fase5_bajos.UseVisualStyleBackColor = True
        '
        'fase19_bajos
        '
        Me.fase19_bajos.Image = My.Resources.Resources.desactivada
        Me.fase19_bajos.Location = New System.Drawing.Point(82, 537)
        Me.fase19_bajos.Name = "fase19_bajos"
        Me.fase19_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase19_bajos.TabIndex = 1250
        Me.fase19_bajos.UseVisualStyleBackColor = True
        '
        'fase4_bajos
        '
        Me.fase4_bajos.Image = My.Resources.Resources.desactivada
        Me.fase4_bajos.Location = New System.Drawing.Point(82, 132)
        Me.fase4_bajos.Name = "fase4_bajos"
        Me.fase4_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase4_bajos.TabIndex = 1219
        Me.fase4_bajos.UseVisualStyleBackColor = True
        '
        'fase20_bajos
        '
        Me.fase20_bajos.Image = My.Resources.Resources.desactivada
        Me.fase20_bajos.Location = New System.Drawing.Point(82, 565)
        Me.fase20_bajos.Name = "fase20_bajos"
        Me.fase20_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase20_bajos.TabIndex = 1251
        Me.fase20_bajos.UseVisualStyleBackColor = True
        '
        'fase3_bajos
        '
        Me.fase3_bajos.Image = My.Resources.Resources.desactivada
        Me.fase3_bajos.Location = New System.Drawing.Point(82, 105)
        Me.fase3_bajos.Name = "fase3_bajos"
        Me.fase3_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase3_bajos.TabIndex = 1218
        Me.fase3_bajos.UseVisualStyleBackColor = True
        '
        'mute17_bajos
        '
        Me.mute17_bajos.Image = My.Resources.Resources.mute2
        Me.mute17_bajos.Location = New System.Drawing.Point(59, 482)
        Me.mute17_bajos.Name = "mute17_bajos"
        Me.mute17_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute17_bajos.TabIndex = 1252
        Me.mute17_bajos.UseVisualStyleBackColor = True
        '
        'fase2_bajos
        '
        Me.fase2_bajos.Image = My.Resources.Resources.desactivada
        Me.fase2_bajos.Location = New System.Drawing.Point(82, 80)
        Me.fase2_bajos.Name = "fase2_bajos"
        Me.fase2_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase2_bajos.TabIndex = 1217
        Me.fase2_bajos.UseVisualStyleBackColor = True
        '
        'mute18_bajos
        '
        Me.mute18_bajos.Image = My.Resources.Resources.mute2
        Me.mute18_bajos.Location = New System.Drawing.Point(59, 509)
        Me.mute18_bajos.Name = "mute18_bajos"
        Me.mute18_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute18_bajos.TabIndex = 1253
        Me.mute18_bajos.UseVisualStyleBackColor = True
        '
        'fase1_bajos
        '
        Me.fase1_bajos.Image = My.Resources.Resources.desactivada
        Me.fase1_bajos.Location = New System.Drawing.Point(82, 54)
        Me.fase1_bajos.Name = "fase1_bajos"
        Me.fase1_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase1_bajos.TabIndex = 1216
        Me.fase1_bajos.UseVisualStyleBackColor = True
        '
        'mute19_bajos
        '
        Me.mute19_bajos.Image = My.Resources.Resources.mute2
        Me.mute19_bajos.Location = New System.Drawing.Point(59, 538)
        Me.mute19_bajos.Name = "mute19_bajos"
        Me.mute19_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute19_bajos.TabIndex = 1254
        Me.mute19_bajos.UseVisualStyleBackColor = True
        '
        'mute20_bajos
        '
        Me.mute20_bajos.Image = My.Resources.Resources.mute2
        Me.mute20_bajos.Location = New System.Drawing.Point(59, 565)
        Me.mute20_bajos.Name = "mute20_bajos"
        Me.mute20_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute20_bajos.TabIndex = 1255
        Me.mute20_bajos.UseVisualStyleBackColor = True
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(15, 5)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(54, 22)
        Me.Label171.TabIndex = 1295
        Me.Label171.Text = "Subs"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.panelbafles)
        Me.TabPage3.Controls.Add(Me.mute_master_bafles)
        Me.TabPage3.Controls.Add(Me.bafles_destruction)
        Me.TabPage3.Controls.Add(Me.gain_master_bafles)
        Me.TabPage3.Controls.Add(Me.Label118)
        Me.TabPage3.Controls.Add(Me.delay_master_bafles)
        Me.TabPage3.Controls.Add(Me.Label119)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(617, 640)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Bafles"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.panelmicrofonos)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(617, 640)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "mics"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel17)
        Me.TabPage5.Controls.Add(Me.Label136)
        Me.TabPage5.Controls.Add(Me.panelsuperficies)
        Me.TabPage5.Controls.Add(Me.Label70)
        Me.TabPage5.Controls.Add(Me.set_palabra1)
        Me.TabPage5.Controls.Add(Me.paneldibuja)
        Me.TabPage5.Controls.Add(Me.y_palabra2)
        Me.TabPage5.Controls.Add(Me.set_palabra2)
        Me.TabPage5.Controls.Add(Me.Label134)
        Me.TabPage5.Controls.Add(Me.vertical_palabra3)
        Me.TabPage5.Controls.Add(Me.size_palabra4)
        Me.TabPage5.Controls.Add(Me.x_palabra1)
        Me.TabPage5.Controls.Add(Me.x_palabra2)
        Me.TabPage5.Controls.Add(Me.x_palabra5)
        Me.TabPage5.Controls.Add(Me.size_palabra3)
        Me.TabPage5.Controls.Add(Me.y_palabra5)
        Me.TabPage5.Controls.Add(Me.vertical_palabra2)
        Me.TabPage5.Controls.Add(Me.frase1)
        Me.TabPage5.Controls.Add(Me.set_palabra3)
        Me.TabPage5.Controls.Add(Me.y_palabra3)
        Me.TabPage5.Controls.Add(Me.Label135)
        Me.TabPage5.Controls.Add(Me.check_palabra4)
        Me.TabPage5.Controls.Add(Me.size_palabra2)
        Me.TabPage5.Controls.Add(Me.y_palabra1)
        Me.TabPage5.Controls.Add(Me.frase2)
        Me.TabPage5.Controls.Add(Me.frase5)
        Me.TabPage5.Controls.Add(Me.size_palabra1)
        Me.TabPage5.Controls.Add(Me.vertical_palabra5)
        Me.TabPage5.Controls.Add(Me.check_palabra3)
        Me.TabPage5.Controls.Add(Me.check_palabra1)
        Me.TabPage5.Controls.Add(Me.set_palabra4)
        Me.TabPage5.Controls.Add(Me.x_palabra3)
        Me.TabPage5.Controls.Add(Me.set_palabra5)
        Me.TabPage5.Controls.Add(Me.frase4)
        Me.TabPage5.Controls.Add(Me.vertical_palabra4)
        Me.TabPage5.Controls.Add(Me.vertical_palabra1)
        Me.TabPage5.Controls.Add(Me.check_palabra2)
        Me.TabPage5.Controls.Add(Me.check_palabra5)
        Me.TabPage5.Controls.Add(Me.y_palabra4)
        Me.TabPage5.Controls.Add(Me.size_palabra5)
        Me.TabPage5.Controls.Add(Me.frase3)
        Me.TabPage5.Controls.Add(Me.x_palabra4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(617, 640)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Dibujo"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.NumericUpDown43)
        Me.Panel17.Controls.Add(Me.NumericUpDown44)
        Me.Panel17.Controls.Add(Me.NumericUpDown45)
        Me.Panel17.Controls.Add(Me.Button25)
        Me.Panel17.Controls.Add(Me.CheckBox15)
        Me.Panel17.Controls.Add(Me.NumericUpDown40)
        Me.Panel17.Controls.Add(Me.NumericUpDown41)
        Me.Panel17.Controls.Add(Me.NumericUpDown42)
        Me.Panel17.Controls.Add(Me.Button24)
        Me.Panel17.Controls.Add(Me.CheckBox14)
        Me.Panel17.Controls.Add(Me.NumericUpDown37)
        Me.Panel17.Controls.Add(Me.Label179)
        Me.Panel17.Controls.Add(Me.Label180)
        Me.Panel17.Controls.Add(Me.NumericUpDown38)
        Me.Panel17.Controls.Add(Me.NumericUpDown39)
        Me.Panel17.Controls.Add(Me.Button23)
        Me.Panel17.Controls.Add(Me.CheckBox13)
        Me.Panel17.Controls.Add(Me.Label181)
        Me.Panel17.Controls.Add(Me.Label178)
        Me.Panel17.Location = New System.Drawing.Point(6, 173)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(351, 155)
        Me.Panel17.TabIndex = 1029
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown43.DecimalPlaces = 2
        Me.NumericUpDown43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown43.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown43.Location = New System.Drawing.Point(249, 116)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown43.TabIndex = 1151
        Me.NumericUpDown43.Tag = "3"
        Me.NumericUpDown43.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown44.DecimalPlaces = 3
        Me.NumericUpDown44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown44.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown44.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown44.Location = New System.Drawing.Point(155, 116)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown44.TabIndex = 1153
        Me.NumericUpDown44.Tag = "3"
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown45.DecimalPlaces = 3
        Me.NumericUpDown45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown45.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown45.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown45.Location = New System.Drawing.Point(61, 116)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown45.TabIndex = 1152
        Me.NumericUpDown45.Tag = "3"
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Location = New System.Drawing.Point(6, 118)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(28, 20)
        Me.Button25.TabIndex = 1155
        Me.Button25.Tag = "3"
        Me.Button25.Text = "3"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(40, 119)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 1154
        Me.CheckBox15.Tag = "3"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown40.DecimalPlaces = 2
        Me.NumericUpDown40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown40.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown40.Location = New System.Drawing.Point(249, 85)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown40.TabIndex = 1146
        Me.NumericUpDown40.Tag = "2"
        Me.NumericUpDown40.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown41.DecimalPlaces = 3
        Me.NumericUpDown41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown41.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown41.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown41.Location = New System.Drawing.Point(155, 85)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown41.TabIndex = 1148
        Me.NumericUpDown41.Tag = "2"
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown42.DecimalPlaces = 3
        Me.NumericUpDown42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown42.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown42.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown42.Location = New System.Drawing.Point(61, 85)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown42.TabIndex = 1147
        Me.NumericUpDown42.Tag = "2"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Location = New System.Drawing.Point(6, 87)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(28, 20)
        Me.Button24.TabIndex = 1150
        Me.Button24.Tag = "2"
        Me.Button24.Text = "2"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(40, 88)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 1149
        Me.CheckBox14.Tag = "2"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown37.DecimalPlaces = 2
        Me.NumericUpDown37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown37.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown37.Location = New System.Drawing.Point(249, 53)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown37.TabIndex = 1138
        Me.NumericUpDown37.Tag = "1"
        Me.NumericUpDown37.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.ForeColor = System.Drawing.Color.Green
        Me.Label179.Location = New System.Drawing.Point(273, 38)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(35, 13)
        Me.Label179.TabIndex = 1140
        Me.Label179.Text = "Radio"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.ForeColor = System.Drawing.Color.Honeydew
        Me.Label180.Location = New System.Drawing.Point(191, 37)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(14, 13)
        Me.Label180.TabIndex = 1141
        Me.Label180.Text = "Y"
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown38.DecimalPlaces = 3
        Me.NumericUpDown38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown38.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown38.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown38.Location = New System.Drawing.Point(155, 53)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown38.TabIndex = 1143
        Me.NumericUpDown38.Tag = "1"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown39.DecimalPlaces = 3
        Me.NumericUpDown39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown39.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown39.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown39.Location = New System.Drawing.Point(61, 53)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown39.TabIndex = 1142
        Me.NumericUpDown39.Tag = "1"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Location = New System.Drawing.Point(6, 55)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(28, 20)
        Me.Button23.TabIndex = 1145
        Me.Button23.Tag = "1"
        Me.Button23.Text = "1"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(40, 56)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 1144
        Me.CheckBox13.Tag = "1"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.ForeColor = System.Drawing.Color.Honeydew
        Me.Label181.Location = New System.Drawing.Point(93, 38)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(14, 13)
        Me.Label181.TabIndex = 1139
        Me.Label181.Text = "X"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(6, 3)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(81, 22)
        Me.Label178.TabIndex = 589
        Me.Label178.Text = "Círculos"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.ForeColor = System.Drawing.Color.Honeydew
        Me.Label136.Location = New System.Drawing.Point(489, 366)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(46, 13)
        Me.Label136.TabIndex = 1028
        Me.Label136.Text = "Tamaño"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label70.Location = New System.Drawing.Point(19, 342)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(58, 22)
        Me.Label70.TabIndex = 1000
        Me.Label70.Text = "Texto"
        '
        'set_palabra1
        '
        Me.set_palabra1.Location = New System.Drawing.Point(439, 381)
        Me.set_palabra1.Name = "set_palabra1"
        Me.set_palabra1.Size = New System.Drawing.Size(46, 22)
        Me.set_palabra1.TabIndex = 996
        Me.set_palabra1.Tag = "1"
        Me.set_palabra1.Text = "Set"
        Me.englisshh.SetToolTip(Me.set_palabra1, "Use the Set button to locate text on the last clicked point")
        Me.castellano.SetToolTip(Me.set_palabra1, "Use el botón Set para ubicar el texto en el último punto clickeado")
        Me.set_palabra1.UseVisualStyleBackColor = True
        '
        'y_palabra2
        '
        Me.y_palabra2.BackColor = System.Drawing.Color.Silver
        Me.y_palabra2.DecimalPlaces = 2
        Me.y_palabra2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y_palabra2.ForeColor = System.Drawing.Color.Black
        Me.y_palabra2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.y_palabra2.Location = New System.Drawing.Point(351, 432)
        Me.y_palabra2.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.y_palabra2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.y_palabra2.Name = "y_palabra2"
        Me.y_palabra2.Size = New System.Drawing.Size(69, 26)
        Me.y_palabra2.TabIndex = 979
        Me.y_palabra2.Tag = "2"
        '
        'set_palabra2
        '
        Me.set_palabra2.Location = New System.Drawing.Point(439, 431)
        Me.set_palabra2.Name = "set_palabra2"
        Me.set_palabra2.Size = New System.Drawing.Size(46, 22)
        Me.set_palabra2.TabIndex = 997
        Me.set_palabra2.Tag = "2"
        Me.set_palabra2.Text = "Set"
        Me.englisshh.SetToolTip(Me.set_palabra2, "Use the Set button to locate text on the last clicked point")
        Me.castellano.SetToolTip(Me.set_palabra2, "Use el botón Set para ubicar el texto en el último punto clickeado")
        Me.set_palabra2.UseVisualStyleBackColor = True
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.ForeColor = System.Drawing.Color.Honeydew
        Me.Label134.Location = New System.Drawing.Point(367, 366)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(14, 13)
        Me.Label134.TabIndex = 1027
        Me.Label134.Text = "Y"
        '
        'vertical_palabra3
        '
        Me.vertical_palabra3.AutoSize = True
        Me.vertical_palabra3.Location = New System.Drawing.Point(555, 482)
        Me.vertical_palabra3.Name = "vertical_palabra3"
        Me.vertical_palabra3.Size = New System.Drawing.Size(15, 14)
        Me.vertical_palabra3.TabIndex = 985
        Me.vertical_palabra3.Tag = "3"
        Me.vertical_palabra3.UseVisualStyleBackColor = True
        Me.vertical_palabra3.Visible = False
        '
        'size_palabra4
        '
        Me.size_palabra4.BackColor = System.Drawing.Color.Silver
        Me.size_palabra4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.size_palabra4.ForeColor = System.Drawing.Color.Black
        Me.size_palabra4.Location = New System.Drawing.Point(491, 527)
        Me.size_palabra4.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.size_palabra4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.size_palabra4.Name = "size_palabra4"
        Me.size_palabra4.Size = New System.Drawing.Size(48, 22)
        Me.size_palabra4.TabIndex = 995
        Me.size_palabra4.Tag = "4"
        Me.size_palabra4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'x_palabra1
        '
        Me.x_palabra1.BackColor = System.Drawing.Color.Silver
        Me.x_palabra1.DecimalPlaces = 2
        Me.x_palabra1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_palabra1.ForeColor = System.Drawing.Color.Black
        Me.x_palabra1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.x_palabra1.Location = New System.Drawing.Point(275, 383)
        Me.x_palabra1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x_palabra1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.x_palabra1.Name = "x_palabra1"
        Me.x_palabra1.Size = New System.Drawing.Size(68, 26)
        Me.x_palabra1.TabIndex = 973
        Me.x_palabra1.Tag = "1"
        '
        'x_palabra2
        '
        Me.x_palabra2.BackColor = System.Drawing.Color.Silver
        Me.x_palabra2.DecimalPlaces = 2
        Me.x_palabra2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_palabra2.ForeColor = System.Drawing.Color.Black
        Me.x_palabra2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.x_palabra2.Location = New System.Drawing.Point(275, 432)
        Me.x_palabra2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x_palabra2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.x_palabra2.Name = "x_palabra2"
        Me.x_palabra2.Size = New System.Drawing.Size(68, 26)
        Me.x_palabra2.TabIndex = 978
        Me.x_palabra2.Tag = "2"
        '
        'x_palabra5
        '
        Me.x_palabra5.BackColor = System.Drawing.Color.Silver
        Me.x_palabra5.DecimalPlaces = 2
        Me.x_palabra5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_palabra5.ForeColor = System.Drawing.Color.Black
        Me.x_palabra5.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.x_palabra5.Location = New System.Drawing.Point(275, 575)
        Me.x_palabra5.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x_palabra5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.x_palabra5.Name = "x_palabra5"
        Me.x_palabra5.Size = New System.Drawing.Size(68, 26)
        Me.x_palabra5.TabIndex = 1003
        Me.x_palabra5.Tag = "5"
        '
        'size_palabra3
        '
        Me.size_palabra3.BackColor = System.Drawing.Color.Silver
        Me.size_palabra3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.size_palabra3.ForeColor = System.Drawing.Color.Black
        Me.size_palabra3.Location = New System.Drawing.Point(491, 478)
        Me.size_palabra3.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.size_palabra3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.size_palabra3.Name = "size_palabra3"
        Me.size_palabra3.Size = New System.Drawing.Size(48, 22)
        Me.size_palabra3.TabIndex = 994
        Me.size_palabra3.Tag = "3"
        Me.size_palabra3.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'y_palabra5
        '
        Me.y_palabra5.BackColor = System.Drawing.Color.Silver
        Me.y_palabra5.DecimalPlaces = 2
        Me.y_palabra5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y_palabra5.ForeColor = System.Drawing.Color.Black
        Me.y_palabra5.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.y_palabra5.Location = New System.Drawing.Point(351, 575)
        Me.y_palabra5.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.y_palabra5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.y_palabra5.Name = "y_palabra5"
        Me.y_palabra5.Size = New System.Drawing.Size(69, 26)
        Me.y_palabra5.TabIndex = 1004
        Me.y_palabra5.Tag = "5"
        '
        'vertical_palabra2
        '
        Me.vertical_palabra2.AutoSize = True
        Me.vertical_palabra2.Location = New System.Drawing.Point(555, 435)
        Me.vertical_palabra2.Name = "vertical_palabra2"
        Me.vertical_palabra2.Size = New System.Drawing.Size(15, 14)
        Me.vertical_palabra2.TabIndex = 980
        Me.vertical_palabra2.Tag = "2"
        Me.vertical_palabra2.UseVisualStyleBackColor = True
        Me.vertical_palabra2.Visible = False
        '
        'frase1
        '
        Me.frase1.Location = New System.Drawing.Point(33, 383)
        Me.frase1.Multiline = True
        Me.frase1.Name = "frase1"
        Me.frase1.Size = New System.Drawing.Size(236, 40)
        Me.frase1.TabIndex = 1
        Me.frase1.Tag = "1"
        '
        'set_palabra3
        '
        Me.set_palabra3.Location = New System.Drawing.Point(439, 478)
        Me.set_palabra3.Name = "set_palabra3"
        Me.set_palabra3.Size = New System.Drawing.Size(46, 22)
        Me.set_palabra3.TabIndex = 998
        Me.set_palabra3.Tag = "3"
        Me.set_palabra3.Text = "Set"
        Me.englisshh.SetToolTip(Me.set_palabra3, "Use the Set button to locate text on the last clicked point")
        Me.castellano.SetToolTip(Me.set_palabra3, "Use el botón Set para ubicar el texto en el último punto clickeado")
        Me.set_palabra3.UseVisualStyleBackColor = True
        '
        'y_palabra3
        '
        Me.y_palabra3.BackColor = System.Drawing.Color.Silver
        Me.y_palabra3.DecimalPlaces = 2
        Me.y_palabra3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y_palabra3.ForeColor = System.Drawing.Color.Black
        Me.y_palabra3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.y_palabra3.Location = New System.Drawing.Point(351, 479)
        Me.y_palabra3.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.y_palabra3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.y_palabra3.Name = "y_palabra3"
        Me.y_palabra3.Size = New System.Drawing.Size(69, 26)
        Me.y_palabra3.TabIndex = 984
        Me.y_palabra3.Tag = "3"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.ForeColor = System.Drawing.Color.Honeydew
        Me.Label135.Location = New System.Drawing.Point(287, 367)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(14, 13)
        Me.Label135.TabIndex = 1026
        Me.Label135.Text = "X"
        '
        'check_palabra4
        '
        Me.check_palabra4.AutoSize = True
        Me.check_palabra4.Location = New System.Drawing.Point(11, 532)
        Me.check_palabra4.Name = "check_palabra4"
        Me.check_palabra4.Size = New System.Drawing.Size(15, 14)
        Me.check_palabra4.TabIndex = 986
        Me.check_palabra4.Tag = "4"
        Me.check_palabra4.UseVisualStyleBackColor = True
        '
        'size_palabra2
        '
        Me.size_palabra2.BackColor = System.Drawing.Color.Silver
        Me.size_palabra2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.size_palabra2.ForeColor = System.Drawing.Color.Black
        Me.size_palabra2.Location = New System.Drawing.Point(491, 431)
        Me.size_palabra2.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.size_palabra2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.size_palabra2.Name = "size_palabra2"
        Me.size_palabra2.Size = New System.Drawing.Size(48, 22)
        Me.size_palabra2.TabIndex = 993
        Me.size_palabra2.Tag = "2"
        Me.size_palabra2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'y_palabra1
        '
        Me.y_palabra1.BackColor = System.Drawing.Color.Silver
        Me.y_palabra1.DecimalPlaces = 2
        Me.y_palabra1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y_palabra1.ForeColor = System.Drawing.Color.Black
        Me.y_palabra1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.y_palabra1.Location = New System.Drawing.Point(351, 383)
        Me.y_palabra1.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.y_palabra1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.y_palabra1.Name = "y_palabra1"
        Me.y_palabra1.Size = New System.Drawing.Size(69, 26)
        Me.y_palabra1.TabIndex = 974
        Me.y_palabra1.Tag = "1"
        '
        'frase2
        '
        Me.frase2.Location = New System.Drawing.Point(33, 432)
        Me.frase2.Multiline = True
        Me.frase2.Name = "frase2"
        Me.frase2.Size = New System.Drawing.Size(236, 40)
        Me.frase2.TabIndex = 977
        Me.frase2.Tag = "2"
        '
        'frase5
        '
        Me.frase5.Location = New System.Drawing.Point(33, 575)
        Me.frase5.Multiline = True
        Me.frase5.Name = "frase5"
        Me.frase5.Size = New System.Drawing.Size(236, 40)
        Me.frase5.TabIndex = 1002
        Me.frase5.Tag = "5"
        '
        'size_palabra1
        '
        Me.size_palabra1.BackColor = System.Drawing.Color.Silver
        Me.size_palabra1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.size_palabra1.ForeColor = System.Drawing.Color.Black
        Me.size_palabra1.Location = New System.Drawing.Point(491, 382)
        Me.size_palabra1.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.size_palabra1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.size_palabra1.Name = "size_palabra1"
        Me.size_palabra1.Size = New System.Drawing.Size(48, 22)
        Me.size_palabra1.TabIndex = 992
        Me.size_palabra1.Tag = "1"
        Me.size_palabra1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'vertical_palabra5
        '
        Me.vertical_palabra5.AutoSize = True
        Me.vertical_palabra5.Location = New System.Drawing.Point(555, 578)
        Me.vertical_palabra5.Name = "vertical_palabra5"
        Me.vertical_palabra5.Size = New System.Drawing.Size(15, 14)
        Me.vertical_palabra5.TabIndex = 1005
        Me.vertical_palabra5.Tag = "5"
        Me.vertical_palabra5.UseVisualStyleBackColor = True
        Me.vertical_palabra5.Visible = False
        '
        'check_palabra3
        '
        Me.check_palabra3.AutoSize = True
        Me.check_palabra3.Location = New System.Drawing.Point(11, 483)
        Me.check_palabra3.Name = "check_palabra3"
        Me.check_palabra3.Size = New System.Drawing.Size(15, 14)
        Me.check_palabra3.TabIndex = 981
        Me.check_palabra3.Tag = "3"
        Me.check_palabra3.UseVisualStyleBackColor = True
        '
        'check_palabra1
        '
        Me.check_palabra1.AutoSize = True
        Me.check_palabra1.Location = New System.Drawing.Point(11, 387)
        Me.check_palabra1.Name = "check_palabra1"
        Me.check_palabra1.Size = New System.Drawing.Size(15, 14)
        Me.check_palabra1.TabIndex = 0
        Me.check_palabra1.Tag = "1"
        Me.check_palabra1.UseVisualStyleBackColor = True
        '
        'set_palabra4
        '
        Me.set_palabra4.Location = New System.Drawing.Point(439, 526)
        Me.set_palabra4.Name = "set_palabra4"
        Me.set_palabra4.Size = New System.Drawing.Size(46, 22)
        Me.set_palabra4.TabIndex = 999
        Me.set_palabra4.Tag = "4"
        Me.set_palabra4.Text = "Set"
        Me.englisshh.SetToolTip(Me.set_palabra4, "Use the Set button to locate text on the last clicked point")
        Me.castellano.SetToolTip(Me.set_palabra4, "Use el botón Set para ubicar el texto en el último punto clickeado")
        Me.set_palabra4.UseVisualStyleBackColor = True
        '
        'x_palabra3
        '
        Me.x_palabra3.BackColor = System.Drawing.Color.Silver
        Me.x_palabra3.DecimalPlaces = 2
        Me.x_palabra3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x_palabra3.ForeColor = System.Drawing.Color.Black
        Me.x_palabra3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.x_palabra3.Location = New System.Drawing.Point(275, 479)
        Me.x_palabra3.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x_palabra3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.x_palabra3.Name = "x_palabra3"
        Me.x_palabra3.Size = New System.Drawing.Size(68, 26)
        Me.x_palabra3.TabIndex = 983
        Me.x_palabra3.Tag = "3"
        '
        'set_palabra5
        '
        Me.set_palabra5.Location = New System.Drawing.Point(439, 573)
        Me.set_palabra5.Name = "set_palabra5"
        Me.set_palabra5.Size = New System.Drawing.Size(46, 22)
        Me.set_palabra5.TabIndex = 1025
        Me.set_palabra5.Tag = "5"
        Me.set_palabra5.Text = "Set"
        Me.englisshh.SetToolTip(Me.set_palabra5, "Use the Set button to locate text on the last clicked point")
        Me.castellano.SetToolTip(Me.set_palabra5, "Use el botón Set para ubicar el texto en el último punto clickeado")
        Me.set_palabra5.UseVisualStyleBackColor = True
        '
        'frase4
        '
        Me.frase4.Location = New System.Drawing.Point(33, 528)
        Me.frase4.Multiline = True
        Me.frase4.Name = "frase4"
        Me.frase4.Size = New System.Drawing.Size(236, 40)
        Me.frase4.TabIndex = 987
        Me.frase4.Tag = "4"
        '
        'vertical_palabra4
        '
        Me.vertical_palabra4.AutoSize = True
        Me.vertical_palabra4.Location = New System.Drawing.Point(555, 531)
        Me.vertical_palabra4.Name = "vertical_palabra4"
        Me.vertical_palabra4.Size = New System.Drawing.Size(15, 14)
        Me.vertical_palabra4.TabIndex = 990
        Me.vertical_palabra4.Tag = "4"
        Me.vertical_palabra4.UseVisualStyleBackColor = True
        Me.vertical_palabra4.Visible = False
        '
        'vertical_palabra1
        '
        Me.vertical_palabra1.AutoSize = True
        Me.vertical_palabra1.Location = New System.Drawing.Point(555, 386)
        Me.vertical_palabra1.Name = "vertical_palabra1"
        Me.vertical_palabra1.Size = New System.Drawing.Size(15, 14)
        Me.vertical_palabra1.TabIndex = 975
        Me.vertical_palabra1.Tag = "1"
        Me.vertical_palabra1.UseVisualStyleBackColor = True
        Me.vertical_palabra1.Visible = False
        '
        'check_palabra2
        '
        Me.check_palabra2.AutoSize = True
        Me.check_palabra2.Location = New System.Drawing.Point(11, 436)
        Me.check_palabra2.Name = "check_palabra2"
        Me.check_palabra2.Size = New System.Drawing.Size(15, 14)
        Me.check_palabra2.TabIndex = 976
        Me.check_palabra2.Tag = "2"
        Me.check_palabra2.UseVisualStyleBackColor = True
        '
        'check_palabra5
        '
        Me.check_palabra5.AutoSize = True
        Me.check_palabra5.Location = New System.Drawing.Point(11, 579)
        Me.check_palabra5.Name = "check_palabra5"
        Me.check_palabra5.Size = New System.Drawing.Size(15, 14)
        Me.check_palabra5.TabIndex = 1001
        Me.check_palabra5.Tag = "5"
        Me.check_palabra5.UseVisualStyleBackColor = True
        '
        'y_palabra4
        '
        Me.y_palabra4.BackColor = System.Drawing.Color.Silver
        Me.y_palabra4.DecimalPlaces = 2
        Me.y_palabra4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y_palabra4.ForeColor = System.Drawing.Color.Black
    End Sub
End Class
