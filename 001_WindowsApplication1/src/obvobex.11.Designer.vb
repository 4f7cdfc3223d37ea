Partial Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(obvobex))
        Me.TabPage7.Controls.Add(Me.panelcrossover)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(617, 640)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Crossover"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button2)
        Me.TabPage8.Controls.Add(Me.explorador_es)
        Me.TabPage8.Controls.Add(Me.panelopciones)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(617, 640)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Opciones"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Location = New System.Drawing.Point(439, 562)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(157, 23)
        Me.Button2.TabIndex = 542
        Me.Button2.Text = "Actualizar"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'explorador_es
        '
        Me.explorador_es.Location = New System.Drawing.Point(5, 306)
        Me.explorador_es.MinimumSize = New System.Drawing.Size(20, 20)
        Me.explorador_es.Name = "explorador_es"
        Me.explorador_es.Size = New System.Drawing.Size(591, 250)
        Me.explorador_es.TabIndex = 582
        Me.explorador_es.Url = New System.Uri("http://obvobex.example/noticias_obvobex_es.html", System.UriKind.Absolute)
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label117)
        Me.TabPage10.Controls.Add(Me.blocdenotas)
        Me.TabPage10.Controls.Add(Me.Button14)
        Me.TabPage10.Controls.Add(Me.Button13)
        Me.TabPage10.Controls.Add(Me.Label114)
        Me.TabPage10.Controls.Add(Me.acercade)
        Me.TabPage10.Controls.Add(Me.Button31)
        Me.TabPage10.Controls.Add(Me.Button29)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(617, 640)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Proyecto"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.atajos_en)
        Me.TabPage11.Controls.Add(Me.atajos_es)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(617, 640)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Atajos"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'atajos_en
        '
        Me.atajos_en.Controls.Add(Me.TextBox3)
        Me.atajos_en.Controls.Add(Me.Label67)
        Me.atajos_en.Location = New System.Drawing.Point(420, 38)
        Me.atajos_en.Name = "atajos_en"
        Me.atajos_en.Size = New System.Drawing.Size(170, 74)
        Me.atajos_en.TabIndex = 601
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(7, 31)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(331, 466)
        Me.TextBox3.TabIndex = 600
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label67.Location = New System.Drawing.Point(3, 6)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(142, 22)
        Me.Label67.TabIndex = 598
        Me.Label67.Text = "Key commands"
        '
        'atajos_es
        '
        Me.atajos_es.Controls.Add(Me.TextBox2)
        Me.atajos_es.Controls.Add(Me.Label66)
        Me.atajos_es.Location = New System.Drawing.Point(3, 7)
        Me.atajos_es.Name = "atajos_es"
        Me.atajos_es.Size = New System.Drawing.Size(181, 67)
        Me.atajos_es.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(7, 31)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(331, 467)
        Me.TextBox2.TabIndex = 600
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label66.Location = New System.Drawing.Point(3, 6)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(157, 22)
        Me.Label66.TabIndex = 598
        Me.Label66.Text = "Atajos de teclado"
        '
        'reflexiones
        '
        Me.reflexiones.Controls.Add(Me.indicacion_reflexiones_en)
        Me.reflexiones.Controls.Add(Me.CheckBox8)
        Me.reflexiones.Controls.Add(Me.CheckBox9)
        Me.reflexiones.Controls.Add(Me.CheckBox10)
        Me.reflexiones.Controls.Add(Me.CheckBox11)
        Me.reflexiones.Controls.Add(Me.CheckBox12)
        Me.reflexiones.Controls.Add(Me.trazado_de_rayos_activo)
        Me.reflexiones.Controls.Add(Me.indicacion_reflexiones_es)
        Me.reflexiones.Controls.Add(Me.CheckBox7)
        Me.reflexiones.Controls.Add(Me.CheckBox6)
        Me.reflexiones.Controls.Add(Me.CheckBox5)
        Me.reflexiones.Controls.Add(Me.CheckBox4)
        Me.reflexiones.Controls.Add(Me.CheckBox3)
        Me.reflexiones.Controls.Add(Me.NumericUpDown31)
        Me.reflexiones.Controls.Add(Me.Label174)
        Me.reflexiones.Controls.Add(Me.Label175)
        Me.reflexiones.Controls.Add(Me.NumericUpDown32)
        Me.reflexiones.Controls.Add(Me.Label177)
        Me.reflexiones.Controls.Add(Me.Label176)
        Me.reflexiones.Controls.Add(Me.NumericUpDown20)
        Me.reflexiones.Controls.Add(Me.Label172)
        Me.reflexiones.Controls.Add(Me.Label173)
        Me.reflexiones.Controls.Add(Me.NumericUpDown21)
        Me.reflexiones.Controls.Add(Me.NumericUpDown22)
        Me.reflexiones.Controls.Add(Me.NumericUpDown26)
        Me.reflexiones.Controls.Add(Me.NumericUpDown27)
        Me.reflexiones.Controls.Add(Me.NumericUpDown28)
        Me.reflexiones.Controls.Add(Me.NumericUpDown29)
        Me.reflexiones.Controls.Add(Me.NumericUpDown30)
        Me.reflexiones.Controls.Add(Me.Label169)
        Me.reflexiones.Location = New System.Drawing.Point(4, 22)
        Me.reflexiones.Name = "reflexiones"
        Me.reflexiones.Size = New System.Drawing.Size(617, 640)
        Me.reflexiones.TabIndex = 11
        Me.reflexiones.Text = "Reflexiones"
        Me.reflexiones.UseVisualStyleBackColor = True
        '
        'indicacion_reflexiones_en
        '
        Me.indicacion_reflexiones_en.Location = New System.Drawing.Point(9, 604)
        Me.indicacion_reflexiones_en.Multiline = True
        Me.indicacion_reflexiones_en.Name = "indicacion_reflexiones_en"
        Me.indicacion_reflexiones_en.Size = New System.Drawing.Size(521, 23)
        Me.indicacion_reflexiones_en.TabIndex = 1314
        Me.indicacion_reflexiones_en.Text = "*Only first order reflections  -  Abs coef. = 0  (Total reflection)  -  Only for "& _
            "omni subs"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(425, 163)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox8.TabIndex = 1313
        Me.CheckBox8.Text = "Reflexión abajo"
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.CheckBox8.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(425, 138)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox9.TabIndex = 1312
        Me.CheckBox9.Text = "Reflexión arriba"
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Visible = False
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(425, 113)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox10.TabIndex = 1311
        Me.CheckBox10.Text = "Reflexión derecha"
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.CheckBox10.Visible = False
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(17, 388)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(194, 17)
        Me.CheckBox11.TabIndex = 1310
        Me.CheckBox11.Text = "Mostrar linea de fuentes imaginarias"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Location = New System.Drawing.Point(17, 363)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(154, 17)
        Me.CheckBox12.TabIndex = 1309
        Me.CheckBox12.Text = "Mostrar fuentes imaginarias"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'trazado_de_rayos_activo
        '
        Me.trazado_de_rayos_activo.AutoSize = True
        Me.trazado_de_rayos_activo.Location = New System.Drawing.Point(17, 413)
        Me.trazado_de_rayos_activo.Name = "trazado_de_rayos_activo"
        Me.trazado_de_rayos_activo.Size = New System.Drawing.Size(140, 17)
        Me.trazado_de_rayos_activo.TabIndex = 1315
        Me.trazado_de_rayos_activo.Text = "Trazado de rayos activo"
        Me.trazado_de_rayos_activo.UseVisualStyleBackColor = True
        '
        'indicacion_reflexiones_es
        '
        Me.indicacion_reflexiones_es.Location = New System.Drawing.Point(9, 562)
        Me.indicacion_reflexiones_es.Multiline = True
        Me.indicacion_reflexiones_es.Name = "indicacion_reflexiones_es"
        Me.indicacion_reflexiones_es.Size = New System.Drawing.Size(521, 36)
        Me.indicacion_reflexiones_es.TabIndex = 1308
        Me.indicacion_reflexiones_es.Text = resources.GetString("indicacion_reflexiones_es.Text")
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(19, 141)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox7.TabIndex = 1306
        Me.CheckBox7.Text = "Reflexión abajo"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(19, 116)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox6.TabIndex = 1305
        Me.CheckBox6.Text = "Reflexión arriba"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(19, 91)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox5.TabIndex = 1304
        Me.CheckBox5.Text = "Reflexión derecha"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(19, 66)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(115, 17)
        Me.CheckBox4.TabIndex = 1303
        Me.CheckBox4.Text = "Reflexión izquierda"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(19, 41)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox3.TabIndex = 1302
        Me.CheckBox3.Text = "Cámara de reflexiones activa"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown31.DecimalPlaces = 3
        Me.NumericUpDown31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown31.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown31.Location = New System.Drawing.Point(17, 309)
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown31.TabIndex = 1300
        Me.NumericUpDown31.Tag = "1"
        Me.NumericUpDown31.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.ForeColor = System.Drawing.Color.Honeydew
        Me.Label174.Location = New System.Drawing.Point(49, 294)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(14, 13)
        Me.Label174.TabIndex = 1298
        Me.Label174.Text = "X"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.ForeColor = System.Drawing.Color.Honeydew
        Me.Label175.Location = New System.Drawing.Point(147, 293)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(14, 13)
        Me.Label175.TabIndex = 1299
        Me.Label175.Text = "Y"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown32.DecimalPlaces = 3
        Me.NumericUpDown32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown32.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown32.Location = New System.Drawing.Point(111, 309)
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown32.TabIndex = 1301
        Me.NumericUpDown32.Tag = "1"
        Me.NumericUpDown32.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(16, 272)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(127, 13)
        Me.Label177.TabIndex = 1297
        Me.Label177.Text = "Esquina superior derecha"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(15, 5)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(111, 22)
        Me.Label176.TabIndex = 1296
        Me.Label176.Text = "Reflexiones"
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown20.DecimalPlaces = 3
        Me.NumericUpDown20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown20.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown20.Location = New System.Drawing.Point(17, 228)
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown20.TabIndex = 978
        Me.NumericUpDown20.Tag = "1"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.ForeColor = System.Drawing.Color.Honeydew
        Me.Label172.Location = New System.Drawing.Point(49, 213)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(14, 13)
        Me.Label172.TabIndex = 976
        Me.Label172.Text = "X"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.ForeColor = System.Drawing.Color.Honeydew
        Me.Label173.Location = New System.Drawing.Point(147, 212)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(14, 13)
        Me.Label173.TabIndex = 977
        Me.Label173.Text = "Y"
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown21.DecimalPlaces = 3
        Me.NumericUpDown21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(355, 81)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown21.TabIndex = 981
        Me.NumericUpDown21.Tag = "4"
        Me.NumericUpDown21.Visible = False
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown22.DecimalPlaces = 3
        Me.NumericUpDown22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown22.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(355, 55)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown22.TabIndex = 980
        Me.NumericUpDown22.Tag = "3"
        Me.NumericUpDown22.Visible = False
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown26.DecimalPlaces = 3
        Me.NumericUpDown26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown26.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown26.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown26.Location = New System.Drawing.Point(355, 30)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown26.TabIndex = 979
        Me.NumericUpDown26.Tag = "2"
        Me.NumericUpDown26.Visible = False
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown27.DecimalPlaces = 3
        Me.NumericUpDown27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown27.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown27.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown27.Location = New System.Drawing.Point(449, 81)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown27.TabIndex = 985
        Me.NumericUpDown27.Tag = "4"
        Me.NumericUpDown27.Visible = False
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown28.DecimalPlaces = 3
        Me.NumericUpDown28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown28.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown28.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown28.Location = New System.Drawing.Point(449, 55)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown28.TabIndex = 984
        Me.NumericUpDown28.Tag = "3"
        Me.NumericUpDown28.Visible = False
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown29.DecimalPlaces = 3
        Me.NumericUpDown29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown29.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown29.Location = New System.Drawing.Point(449, 30)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown29.TabIndex = 983
        Me.NumericUpDown29.Tag = "2"
        Me.NumericUpDown29.Visible = False
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.BackColor = System.Drawing.Color.Silver
        Me.NumericUpDown30.DecimalPlaces = 3
        Me.NumericUpDown30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown30.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown30.Location = New System.Drawing.Point(111, 228)
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(88, 26)
        Me.NumericUpDown30.TabIndex = 982
        Me.NumericUpDown30.Tag = "1"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(16, 191)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(124, 13)
        Me.Label169.TabIndex = 0
        Me.Label169.Text = "Esquina inferior izquierda"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Copia_de_3
        Me.PictureBox3.Location = New System.Drawing.Point(1230, 675)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(55, 26)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 578
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.panel_vista_aerea)
        Me.Panel8.Controls.Add(Me.setarray)
        Me.Panel8.Controls.Add(Me.subs)
        Me.Panel8.Controls.Add(Me.boton_instalacion)
        Me.Panel8.Controls.Add(Me.crosover)
        Me.Panel8.Controls.Add(Me.botonopciones)
        Me.Panel8.Controls.Add(Me.boton_microfonos)
        Me.Panel8.Controls.Add(Me.Button7)
        Me.Panel8.Controls.Add(Me.lineas)
        Me.Panel8.Controls.Add(Me.TextBox1)
        Me.Panel8.Controls.Add(Me.panelinstalacion)
        Me.Panel8.Location = New System.Drawing.Point(558, 754)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(77, 17)
        Me.Panel8.TabIndex = 1075
        Me.Panel8.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = """hola"""
        Me.TextBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(709, 749)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(103, 20)
        Me.TextBox4.TabIndex = 598
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = """hola"""
        Me.TextBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(872, 748)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(103, 20)
        Me.TextBox5.TabIndex = 1077
        Me.TextBox5.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.AccessibleDescription = """hola"""
        Me.TextBox7.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(1042, 749)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(87, 20)
        Me.TextBox7.TabIndex = 1079
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.AccessibleDescription = """hola"""
        Me.TextBox8.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(1198, 751)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(87, 20)
        Me.TextBox8.TabIndex = 1080
        Me.TextBox8.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(649, 749)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(54, 15)
        Me.Label29.TabIndex = 599
        Me.Label29.Text = "faczoom"
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(811, 731)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 15)
        Me.Label30.TabIndex = 1081
        Me.Label30.Text = "xizquierdo"
        Me.Label30.Visible = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(996, 750)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(41, 15)
        Me.Label111.TabIndex = 1083
        Me.Label111.Text = "ancho"
        Me.Label111.Visible = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(1135, 751)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(58, 15)
        Me.Label133.TabIndex = 1084
        Me.Label133.Text = "xderecho"
        Me.Label133.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Control
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Button46)
        Me.Panel10.Controls.Add(Me.Button47)
        Me.Panel10.Controls.Add(Me.Button48)
        Me.Panel10.Controls.Add(Me.autos)
        Me.Panel10.Controls.Add(Me.Button22)
        Me.Panel10.Controls.Add(Me.PictureBox2)
        Me.Panel10.Controls.Add(Me.Button19)
        Me.Panel10.Controls.Add(Me.Button20)
        Me.Panel10.Controls.Add(Me.medirdistancia_boton)
        Me.Panel10.Controls.Add(Me.Button21)
        Me.Panel10.Controls.Add(Me.borra_todos_humanos_boton)
        Me.Panel10.Controls.Add(Me.dibujoactivado_boton)
        Me.Panel10.Controls.Add(Me.borrar_todas_lineas_boton)
        Me.Panel10.Controls.Add(Me.borrar_boton)
        Me.Panel10.Controls.Add(Me.dibujahumano_boton)
        Me.Panel10.Location = New System.Drawing.Point(25, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(570, 28)
        Me.Panel10.TabIndex = 589
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.LightGray
        Me.Button46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.Image = My.Resources.Resources.Copia_de_play_rojo
        Me.Button46.Location = New System.Drawing.Point(285, 3)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(20, 20)
        Me.Button46.TabIndex = 1097
        Me.englisshh.SetToolTip(Me.Button46, "Recall memory on sound field for a/b comparison")
        Me.castellano.SetToolTip(Me.Button46, "Muestra la visualización guardada en memoria para una comparación a/b")
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.SystemColors.Control
        Me.Button47.Image = My.Resources.Resources.Copia_de_Copia_de_play_rojo
        Me.Button47.Location = New System.Drawing.Point(259, 3)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(20, 20)
        Me.Button47.TabIndex = 1096
        Me.englisshh.SetToolTip(Me.Button47, "Recall actual visualization  ")
        Me.castellano.SetToolTip(Me.Button47, "Muestra la visualización actual")
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.LightGray
        Me.Button48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.Black
        Me.Button48.Image = My.Resources.Resources.rec_rojo
        Me.Button48.Location = New System.Drawing.Point(307, 3)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(20, 20)
        Me.Button48.TabIndex = 1095
        Me.englisshh.SetToolTip(Me.Button48, "Records sound field on memory")
        Me.castellano.SetToolTip(Me.Button48, "Guarda la visualización actual en memoria para comparación a/b")
        Me.Button48.UseVisualStyleBackColor = False
        '
        'autos
        '
        Me.autos.BackColor = System.Drawing.Color.LightGray
        Me.autos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autos.ForeColor = System.Drawing.Color.Black
        Me.autos.Image = My.Resources.Resources.boton_autoscroll1
        Me.autos.Location = New System.Drawing.Point(211, 3)
        Me.autos.Name = "autos"
        Me.autos.Size = New System.Drawing.Size(20, 20)
        Me.autos.TabIndex = 1094
        Me.englisshh.SetToolTip(Me.autos, "Activate scroll bars for low resolution.")
        Me.castellano.SetToolTip(Me.autos, "Activa las barras de autodesplazamiento para tamaño " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "menor de pantalla. ")
        Me.autos.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.Image = My.Resources.Resources.boton_nuevo
        Me.Button22.Location = New System.Drawing.Point(4, 3)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(20, 20)
        Me.Button22.TabIndex = 1086
        Me.Button22.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Copia_de_bonito_obvobex_barrita_chica
        Me.PictureBox2.Location = New System.Drawing.Point(333, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(235, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1076
        Me.PictureBox2.TabStop = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Image = My.Resources.Resources.boton_guardar
        Me.Button19.Location = New System.Drawing.Point(44, 3)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(20, 20)
        Me.Button19.TabIndex = 1076
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.LightGray
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.Image = My.Resources.Resources.boton_maximiza_minimiza
        Me.Button20.Location = New System.Drawing.Point(233, 3)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(20, 20)
        Me.Button20.TabIndex = 598
        Me.englisshh.SetToolTip(Me.Button20, "Maximize / minimize sound field visualization")
        Me.castellano.SetToolTip(Me.Button20, "Maximizar/minimizar la visualización del campo sonoro")
        Me.Button20.UseVisualStyleBackColor = False
        '
        'medirdistancia_boton
        '
        Me.medirdistancia_boton.BackColor = System.Drawing.SystemColors.Control
        Me.medirdistancia_boton.Image = My.Resources.Resources.boton_medir
        Me.medirdistancia_boton.Location = New System.Drawing.Point(181, 3)
        Me.medirdistancia_boton.Name = "medirdistancia_boton"
        Me.medirdistancia_boton.Size = New System.Drawing.Size(20, 20)
        Me.medirdistancia_boton.TabIndex = 1092
        Me.englisshh.SetToolTip(Me.medirdistancia_boton, "Measure distance")
        Me.castellano.SetToolTip(Me.medirdistancia_boton, "Medir distancia")
        Me.medirdistancia_boton.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Image = My.Resources.Resources.boton_abrir
        Me.Button21.Location = New System.Drawing.Point(24, 3)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(20, 20)
        Me.Button21.TabIndex = 1085
        Me.Button21.UseVisualStyleBackColor = True
        '
        'borra_todos_humanos_boton
        '
        Me.borra_todos_humanos_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borra_todos_humanos_boton.Image = My.Resources.Resources.boton_borra_todos_los_humano2
        Me.borra_todos_humanos_boton.Location = New System.Drawing.Point(161, 3)
        Me.borra_todos_humanos_boton.Name = "borra_todos_humanos_boton"
        Me.borra_todos_humanos_boton.Size = New System.Drawing.Size(20, 20)
        Me.borra_todos_humanos_boton.TabIndex = 1091
        Me.englisshh.SetToolTip(Me.borra_todos_humanos_boton, "Erase all human figures")
        Me.castellano.SetToolTip(Me.borra_todos_humanos_boton, "Borra todos los humanos")
        Me.borra_todos_humanos_boton.UseVisualStyleBackColor = False
        '
        'dibujoactivado_boton
        '
        Me.dibujoactivado_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dibujoactivado_boton.Image = My.Resources.Resources.boton_linea_de_paint1
        Me.dibujoactivado_boton.Location = New System.Drawing.Point(101, 3)
        Me.dibujoactivado_boton.Name = "dibujoactivado_boton"
        Me.dibujoactivado_boton.Size = New System.Drawing.Size(20, 20)
        Me.dibujoactivado_boton.TabIndex = 1087
        Me.dibujoactivado_boton.UseVisualStyleBackColor = False
        '
        'borrar_todas_lineas_boton
        '
        Me.borrar_todas_lineas_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_todas_lineas_boton.Image = My.Resources.Resources.boton_borra_todas_lineas
        Me.borrar_todas_lineas_boton.Location = New System.Drawing.Point(141, 3)
        Me.borrar_todas_lineas_boton.Name = "borrar_todas_lineas_boton"
        Me.borrar_todas_lineas_boton.Size = New System.Drawing.Size(20, 20)
        Me.borrar_todas_lineas_boton.TabIndex = 1090
        Me.englisshh.SetToolTip(Me.borrar_todas_lineas_boton, "Erase all lines")
        Me.castellano.SetToolTip(Me.borrar_todas_lineas_boton, "Borra todas las lineas")
        Me.borrar_todas_lineas_boton.UseVisualStyleBackColor = False
        '
        'borrar_boton
        '
        Me.borrar_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_boton.Image = My.Resources.Resources.boton_goma2
        Me.borrar_boton.Location = New System.Drawing.Point(81, 3)
        Me.borrar_boton.Name = "borrar_boton"
        Me.borrar_boton.Size = New System.Drawing.Size(20, 20)
        Me.borrar_boton.TabIndex = 1088
        Me.borrar_boton.UseVisualStyleBackColor = False
        '
        'dibujahumano_boton
        '
        Me.dibujahumano_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dibujahumano_boton.Image = My.Resources.Resources.boton_humano2
        Me.dibujahumano_boton.Location = New System.Drawing.Point(121, 3)
        Me.dibujahumano_boton.Name = "dibujahumano_boton"
        Me.dibujahumano_boton.Size = New System.Drawing.Size(20, 20)
        Me.dibujahumano_boton.TabIndex = 1089
        Me.dibujahumano_boton.UseVisualStyleBackColor = False
        '
        'dubujasuperficie_boton
        '
        Me.dubujasuperficie_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dubujasuperficie_boton.Image = My.Resources.Resources.boton_linea_de_audiencia
        Me.dubujasuperficie_boton.Location = New System.Drawing.Point(3, 9)
        Me.dubujasuperficie_boton.Name = "dubujasuperficie_boton"
        Me.dubujasuperficie_boton.Size = New System.Drawing.Size(20, 20)
        Me.dubujasuperficie_boton.TabIndex = 1093
        Me.dubujasuperficie_boton.UseVisualStyleBackColor = False
        Me.dubujasuperficie_boton.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(607, 1)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(592, 59)
        Me.TextBox6.TabIndex = 1104
        Me.TextBox6.Visible = False
        '
        'colores
        '
        Me.colores.Image = My.Resources.Resources.barra2
        Me.colores.InitialImage = Nothing
        Me.colores.Location = New System.Drawing.Point(-2, 35)
        Me.colores.Name = "colores"
        Me.colores.Size = New System.Drawing.Size(25, 400)
        Me.colores.TabIndex = 519
        Me.colores.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1205, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1105
        Me.Button1.Text = "explorador"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'obvobex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1284, 785)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.tiempo)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.onoffvistaaerea)
        Me.Controls.Add(Me.dubujasuperficie_boton)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.distancia)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.panelrespuesta)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.colores)
        Me.Controls.Add(Me.Panel8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "obvobex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "G.P.A. "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.cajafrecuencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelmicrofonos.ResumeLayout(False)
        Me.panelmicrofonos.PerformLayout()
        CType(Me.my10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.my1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panelarray.ResumeLayout(False)
        Me.Panelarray.PerformLayout()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xsuperior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ysuperior, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotaciontotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain11, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.rotacion11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay19_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay20_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay18_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajay17_bajos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cajax19_bajos, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
