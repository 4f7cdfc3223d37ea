Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'grupo2_9
        '
        Me.grupo2_9.UseVisualStyleBackColor = True
        '
        'grupo2_8
        '
        Me.grupo2_8.AutoSize = True
        Me.grupo2_8.Location = New System.Drawing.Point(291, 213)
        Me.grupo2_8.Name = "grupo2_8"
        Me.grupo2_8.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_8.TabIndex = 1223
        Me.grupo2_8.Tag = "8"
        Me.grupo2_8.UseVisualStyleBackColor = True
        '
        'grupo2_7
        '
        Me.grupo2_7.AutoSize = True
        Me.grupo2_7.Location = New System.Drawing.Point(291, 185)
        Me.grupo2_7.Name = "grupo2_7"
        Me.grupo2_7.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_7.TabIndex = 1222
        Me.grupo2_7.Tag = "7"
        Me.grupo2_7.UseVisualStyleBackColor = True
        '
        'grupo2_6
        '
        Me.grupo2_6.AutoSize = True
        Me.grupo2_6.Location = New System.Drawing.Point(291, 160)
        Me.grupo2_6.Name = "grupo2_6"
        Me.grupo2_6.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_6.TabIndex = 1221
        Me.grupo2_6.Tag = "6"
        Me.grupo2_6.UseVisualStyleBackColor = True
        '
        'grupo2_5
        '
        Me.grupo2_5.AutoSize = True
        Me.grupo2_5.Location = New System.Drawing.Point(291, 135)
        Me.grupo2_5.Name = "grupo2_5"
        Me.grupo2_5.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_5.TabIndex = 1220
        Me.grupo2_5.Tag = "5"
        Me.grupo2_5.UseVisualStyleBackColor = True
        '
        'grupo2_4
        '
        Me.grupo2_4.AutoSize = True
        Me.grupo2_4.Location = New System.Drawing.Point(291, 107)
        Me.grupo2_4.Name = "grupo2_4"
        Me.grupo2_4.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_4.TabIndex = 1219
        Me.grupo2_4.Tag = "4"
        Me.grupo2_4.UseVisualStyleBackColor = True
        '
        'grupo2_3
        '
        Me.grupo2_3.AutoSize = True
        Me.grupo2_3.Location = New System.Drawing.Point(291, 82)
        Me.grupo2_3.Name = "grupo2_3"
        Me.grupo2_3.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_3.TabIndex = 1218
        Me.grupo2_3.Tag = "3"
        Me.grupo2_3.UseVisualStyleBackColor = True
        '
        'grupo2_2
        '
        Me.grupo2_2.AutoSize = True
        Me.grupo2_2.Location = New System.Drawing.Point(291, 54)
        Me.grupo2_2.Name = "grupo2_2"
        Me.grupo2_2.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_2.TabIndex = 1217
        Me.grupo2_2.Tag = "2"
        Me.grupo2_2.UseVisualStyleBackColor = True
        '
        'grupo2_1
        '
        Me.grupo2_1.AutoSize = True
        Me.grupo2_1.Location = New System.Drawing.Point(291, 30)
        Me.grupo2_1.Name = "grupo2_1"
        Me.grupo2_1.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_1.TabIndex = 1216
        Me.grupo2_1.Tag = "1"
        Me.grupo2_1.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label45.Location = New System.Drawing.Point(269, 14)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(13, 13)
        Me.Label45.TabIndex = 1215
        Me.Label45.Text = "1"
        '
        'grupo1_20
        '
        Me.grupo1_20.AutoSize = True
        Me.grupo1_20.Location = New System.Drawing.Point(270, 542)
        Me.grupo1_20.Name = "grupo1_20"
        Me.grupo1_20.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_20.TabIndex = 1214
        Me.grupo1_20.Tag = "20"
        Me.grupo1_20.UseVisualStyleBackColor = True
        '
        'grupo1_19
        '
        Me.grupo1_19.AutoSize = True
        Me.grupo1_19.Location = New System.Drawing.Point(270, 513)
        Me.grupo1_19.Name = "grupo1_19"
        Me.grupo1_19.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_19.TabIndex = 1213
        Me.grupo1_19.Tag = "19"
        Me.grupo1_19.UseVisualStyleBackColor = True
        '
        'grupo1_18
        '
        Me.grupo1_18.AutoSize = True
        Me.grupo1_18.Location = New System.Drawing.Point(270, 485)
        Me.grupo1_18.Name = "grupo1_18"
        Me.grupo1_18.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_18.TabIndex = 1212
        Me.grupo1_18.Tag = "18"
        Me.grupo1_18.UseVisualStyleBackColor = True
        '
        'grupo1_17
        '
        Me.grupo1_17.AutoSize = True
        Me.grupo1_17.Location = New System.Drawing.Point(270, 457)
        Me.grupo1_17.Name = "grupo1_17"
        Me.grupo1_17.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_17.TabIndex = 1211
        Me.grupo1_17.Tag = "17"
        Me.grupo1_17.UseVisualStyleBackColor = True
        '
        'grupo1_16
        '
        Me.grupo1_16.AutoSize = True
        Me.grupo1_16.Location = New System.Drawing.Point(270, 432)
        Me.grupo1_16.Name = "grupo1_16"
        Me.grupo1_16.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_16.TabIndex = 1210
        Me.grupo1_16.Tag = "16"
        Me.grupo1_16.UseVisualStyleBackColor = True
        '
        'grupo1_15
        '
        Me.grupo1_15.AutoSize = True
        Me.grupo1_15.Location = New System.Drawing.Point(270, 403)
        Me.grupo1_15.Name = "grupo1_15"
        Me.grupo1_15.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_15.TabIndex = 1209
        Me.grupo1_15.Tag = "15"
        Me.grupo1_15.UseVisualStyleBackColor = True
        '
        'grupo1_14
        '
        Me.grupo1_14.AutoSize = True
        Me.grupo1_14.Location = New System.Drawing.Point(270, 375)
        Me.grupo1_14.Name = "grupo1_14"
        Me.grupo1_14.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_14.TabIndex = 1208
        Me.grupo1_14.Tag = "14"
        Me.grupo1_14.UseVisualStyleBackColor = True
        '
        'grupo1_13
        '
        Me.grupo1_13.AutoSize = True
        Me.grupo1_13.Location = New System.Drawing.Point(270, 347)
        Me.grupo1_13.Name = "grupo1_13"
        Me.grupo1_13.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_13.TabIndex = 1207
        Me.grupo1_13.Tag = "13"
        Me.grupo1_13.UseVisualStyleBackColor = True
        '
        'grupo1_12
        '
        Me.grupo1_12.AutoSize = True
        Me.grupo1_12.Location = New System.Drawing.Point(270, 322)
        Me.grupo1_12.Name = "grupo1_12"
        Me.grupo1_12.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_12.TabIndex = 1206
        Me.grupo1_12.Tag = "12"
        Me.grupo1_12.UseVisualStyleBackColor = True
        '
        'grupo1_11
        '
        Me.grupo1_11.AutoSize = True
        Me.grupo1_11.Location = New System.Drawing.Point(270, 297)
        Me.grupo1_11.Name = "grupo1_11"
        Me.grupo1_11.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_11.TabIndex = 1205
        Me.grupo1_11.Tag = "11"
        Me.grupo1_11.UseVisualStyleBackColor = True
        '
        'grupo1_10
        '
        Me.grupo1_10.AutoSize = True
        Me.grupo1_10.Location = New System.Drawing.Point(270, 270)
        Me.grupo1_10.Name = "grupo1_10"
        Me.grupo1_10.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_10.TabIndex = 1204
        Me.grupo1_10.Tag = "10"
        Me.grupo1_10.UseVisualStyleBackColor = True
        '
        'grupo1_9
        '
        Me.grupo1_9.AutoSize = True
        Me.grupo1_9.Location = New System.Drawing.Point(270, 241)
        Me.grupo1_9.Name = "grupo1_9"
        Me.grupo1_9.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_9.TabIndex = 1203
        Me.grupo1_9.Tag = "9"
        Me.grupo1_9.UseVisualStyleBackColor = True
        '
        'grupo1_8
        '
        Me.grupo1_8.AutoSize = True
        Me.grupo1_8.Location = New System.Drawing.Point(270, 213)
        Me.grupo1_8.Name = "grupo1_8"
        Me.grupo1_8.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_8.TabIndex = 1202
        Me.grupo1_8.Tag = "8"
        Me.grupo1_8.UseVisualStyleBackColor = True
        '
        'grupo1_7
        '
        Me.grupo1_7.AutoSize = True
        Me.grupo1_7.Location = New System.Drawing.Point(270, 185)
        Me.grupo1_7.Name = "grupo1_7"
        Me.grupo1_7.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_7.TabIndex = 1201
        Me.grupo1_7.Tag = "7"
        Me.grupo1_7.UseVisualStyleBackColor = True
        '
        'grupo1_6
        '
        Me.grupo1_6.AutoSize = True
        Me.grupo1_6.Location = New System.Drawing.Point(270, 160)
        Me.grupo1_6.Name = "grupo1_6"
        Me.grupo1_6.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_6.TabIndex = 1200
        Me.grupo1_6.Tag = "6"
        Me.grupo1_6.UseVisualStyleBackColor = True
        '
        'grupo1_5
        '
        Me.grupo1_5.AutoSize = True
        Me.grupo1_5.Location = New System.Drawing.Point(270, 135)
        Me.grupo1_5.Name = "grupo1_5"
        Me.grupo1_5.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_5.TabIndex = 1199
        Me.grupo1_5.Tag = "5"
        Me.grupo1_5.UseVisualStyleBackColor = True
        '
        'grupo1_4
        '
        Me.grupo1_4.AutoSize = True
        Me.grupo1_4.Location = New System.Drawing.Point(270, 107)
        Me.grupo1_4.Name = "grupo1_4"
        Me.grupo1_4.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_4.TabIndex = 1198
        Me.grupo1_4.Tag = "4"
        Me.grupo1_4.UseVisualStyleBackColor = True
        '
        'grupo1_3
        '
        Me.grupo1_3.AutoSize = True
        Me.grupo1_3.Location = New System.Drawing.Point(270, 82)
        Me.grupo1_3.Name = "grupo1_3"
        Me.grupo1_3.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_3.TabIndex = 1197
        Me.grupo1_3.Tag = "3"
        Me.grupo1_3.UseVisualStyleBackColor = True
        '
        'grupo1_2
        '
        Me.grupo1_2.AutoSize = True
        Me.grupo1_2.Location = New System.Drawing.Point(270, 54)
        Me.grupo1_2.Name = "grupo1_2"
        Me.grupo1_2.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_2.TabIndex = 1196
        Me.grupo1_2.Tag = "2"
        Me.grupo1_2.UseVisualStyleBackColor = True
        '
        'grupo1_1
        '
        Me.grupo1_1.AutoSize = True
        Me.grupo1_1.Location = New System.Drawing.Point(270, 30)
        Me.grupo1_1.Name = "grupo1_1"
        Me.grupo1_1.Size = New System.Drawing.Size(15, 14)
        Me.grupo1_1.TabIndex = 1195
        Me.grupo1_1.Tag = "1"
        Me.grupo1_1.UseVisualStyleBackColor = True
        '
        'set_bajos20
        '
        Me.set_bajos20.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set_bajos20.Location = New System.Drawing.Point(9, 566)
        Me.set_bajos20.Name = "set_bajos20"
        Me.set_bajos20.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos20.TabIndex = 1194
        Me.set_bajos20.Tag = "20"
        Me.set_bajos20.Text = "20"
        Me.set_bajos20.UseVisualStyleBackColor = False
        '
        'set_bajos19
        '
        Me.set_bajos19.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos19.Location = New System.Drawing.Point(9, 540)
        Me.set_bajos19.Name = "set_bajos19"
        Me.set_bajos19.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos19.TabIndex = 1193
        Me.set_bajos19.Tag = "19"
        Me.set_bajos19.Text = "19"
        Me.set_bajos19.UseVisualStyleBackColor = False
        '
        'set_bajos18
        '
        Me.set_bajos18.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos18.Location = New System.Drawing.Point(9, 512)
        Me.set_bajos18.Name = "set_bajos18"
        Me.set_bajos18.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos18.TabIndex = 1192
        Me.set_bajos18.Tag = "18"
        Me.set_bajos18.Text = "18"
        Me.set_bajos18.UseVisualStyleBackColor = False
        '
        'set_bajos17
        '
        Me.set_bajos17.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos17.Location = New System.Drawing.Point(9, 484)
        Me.set_bajos17.Name = "set_bajos17"
        Me.set_bajos17.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos17.TabIndex = 1191
        Me.set_bajos17.Tag = "17"
        Me.set_bajos17.Text = "17"
        Me.set_bajos17.UseVisualStyleBackColor = False
        '
        'check_bajos20
        '
        Me.check_bajos20.AutoSize = True
        Me.check_bajos20.Location = New System.Drawing.Point(41, 571)
        Me.check_bajos20.Name = "check_bajos20"
        Me.check_bajos20.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos20.TabIndex = 1190
        Me.check_bajos20.UseVisualStyleBackColor = True
        '
        'check_bajos19
        '
        Me.check_bajos19.AutoSize = True
        Me.check_bajos19.Location = New System.Drawing.Point(42, 542)
        Me.check_bajos19.Name = "check_bajos19"
        Me.check_bajos19.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos19.TabIndex = 1189
        Me.check_bajos19.Tag = "19"
        Me.check_bajos19.UseVisualStyleBackColor = True
        '
        'check_bajos18
        '
        Me.check_bajos18.AutoSize = True
        Me.check_bajos18.Location = New System.Drawing.Point(42, 514)
        Me.check_bajos18.Name = "check_bajos18"
        Me.check_bajos18.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos18.TabIndex = 1188
        Me.check_bajos18.Tag = "18"
        Me.check_bajos18.UseVisualStyleBackColor = True
        '
        'check_bajos17
        '
        Me.check_bajos17.AutoSize = True
        Me.check_bajos17.Location = New System.Drawing.Point(42, 486)
        Me.check_bajos17.Name = "check_bajos17"
        Me.check_bajos17.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos17.TabIndex = 1187
        Me.check_bajos17.Tag = "17"
        Me.check_bajos17.UseVisualStyleBackColor = True
        '
        'cajay19_bajos
        '
        Me.cajay19_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay19_bajos.DecimalPlaces = 3
        Me.cajay19_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay19_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay19_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay19_bajos.Location = New System.Drawing.Point(100, 508)
        Me.cajay19_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay19_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay19_bajos.Name = "cajay19_bajos"
        Me.cajay19_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay19_bajos.TabIndex = 1185
        Me.cajay19_bajos.Tag = "19"
        '
        'cajay20_bajos
        '
        Me.cajay20_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay20_bajos.DecimalPlaces = 3
        Me.cajay20_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay20_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay20_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay20_bajos.Location = New System.Drawing.Point(100, 537)
        Me.cajay20_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay20_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay20_bajos.Name = "cajay20_bajos"
        Me.cajay20_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay20_bajos.TabIndex = 1186
        Me.cajay20_bajos.Tag = "20"
        '
        'cajay18_bajos
        '
        Me.cajay18_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay18_bajos.DecimalPlaces = 3
        Me.cajay18_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay18_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay18_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay18_bajos.Location = New System.Drawing.Point(100, 482)
        Me.cajay18_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay18_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay18_bajos.Name = "cajay18_bajos"
        Me.cajay18_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay18_bajos.TabIndex = 1184
        Me.cajay18_bajos.Tag = "18"
        '
        'cajay17_bajos
        '
        Me.cajay17_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay17_bajos.DecimalPlaces = 3
        Me.cajay17_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay17_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay17_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay17_bajos.Location = New System.Drawing.Point(100, 454)
        Me.cajay17_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay17_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay17_bajos.Name = "cajay17_bajos"
        Me.cajay17_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay17_bajos.TabIndex = 1183
        Me.cajay17_bajos.Tag = "17"
        '
        'cajax19_bajos
        '
        Me.cajax19_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax19_bajos.DecimalPlaces = 3
        Me.cajax19_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax19_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax19_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax19_bajos.Location = New System.Drawing.Point(6, 508)
        Me.cajax19_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax19_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax19_bajos.Name = "cajax19_bajos"
        Me.cajax19_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax19_bajos.TabIndex = 1181
        Me.cajax19_bajos.Tag = "19"
        '
        'cajax20_bajos
        '
        Me.cajax20_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax20_bajos.DecimalPlaces = 3
        Me.cajax20_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax20_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax20_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax20_bajos.Location = New System.Drawing.Point(6, 537)
        Me.cajax20_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax20_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax20_bajos.Name = "cajax20_bajos"
        Me.cajax20_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax20_bajos.TabIndex = 1182
        Me.cajax20_bajos.Tag = "20"
        '
        'cajax18_bajos
        '
        Me.cajax18_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax18_bajos.DecimalPlaces = 3
        Me.cajax18_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax18_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax18_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax18_bajos.Location = New System.Drawing.Point(6, 482)
        Me.cajax18_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax18_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax18_bajos.Name = "cajax18_bajos"
        Me.cajax18_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax18_bajos.TabIndex = 1180
        Me.cajax18_bajos.Tag = "18"
        '
        'cajax17_bajos
        '
        Me.cajax17_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax17_bajos.DecimalPlaces = 3
        Me.cajax17_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax17_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax17_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax17_bajos.Location = New System.Drawing.Point(6, 454)
        Me.cajax17_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax17_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax17_bajos.Name = "cajax17_bajos"
        Me.cajax17_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax17_bajos.TabIndex = 1179
        Me.cajax17_bajos.Tag = "17"
        '
        'rotacion19_bajos
        '
        Me.rotacion19_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion19_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion19_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion19_bajos.Location = New System.Drawing.Point(194, 508)
        Me.rotacion19_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion19_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion19_bajos.Name = "rotacion19_bajos"
        Me.rotacion19_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion19_bajos.TabIndex = 1163
        Me.rotacion19_bajos.Tag = "19"
        '
        'rotacion20_bajos
        '
        Me.rotacion20_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion20_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion20_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion20_bajos.Location = New System.Drawing.Point(194, 538)
        Me.rotacion20_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion20_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion20_bajos.Name = "rotacion20_bajos"
        Me.rotacion20_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion20_bajos.TabIndex = 1164
        Me.rotacion20_bajos.Tag = "20"
        '
        'rotacion17_bajos
        '
        Me.rotacion17_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion17_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion17_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion17_bajos.Location = New System.Drawing.Point(194, 454)
        Me.rotacion17_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion17_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion17_bajos.Name = "rotacion17_bajos"
        Me.rotacion17_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion17_bajos.TabIndex = 1159
        Me.rotacion17_bajos.Tag = "17"
        '
        'rotacion18_bajos
        '
        Me.rotacion18_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion18_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion18_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion18_bajos.Location = New System.Drawing.Point(194, 482)
        Me.rotacion18_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion18_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion18_bajos.Name = "rotacion18_bajos"
        Me.rotacion18_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion18_bajos.TabIndex = 1160
        Me.rotacion18_bajos.Tag = "18"
        '
        'set_bajos16
        '
        Me.set_bajos16.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set_bajos16.Location = New System.Drawing.Point(9, 456)
        Me.set_bajos16.Name = "set_bajos16"
        Me.set_bajos16.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos16.TabIndex = 1158
        Me.set_bajos16.Tag = "16"
        Me.set_bajos16.Text = "16"
        Me.set_bajos16.UseVisualStyleBackColor = False
        '
        'set_bajos15
        '
        Me.set_bajos15.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos15.Location = New System.Drawing.Point(9, 430)
        Me.set_bajos15.Name = "set_bajos15"
        Me.set_bajos15.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos15.TabIndex = 1157
        Me.set_bajos15.Tag = "15"
        Me.set_bajos15.Text = "15"
        Me.set_bajos15.UseVisualStyleBackColor = False
        '
        'set_bajos14
        '
        Me.set_bajos14.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos14.Location = New System.Drawing.Point(9, 402)
        Me.set_bajos14.Name = "set_bajos14"
        Me.set_bajos14.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos14.TabIndex = 1156
        Me.set_bajos14.Tag = "14"
        Me.set_bajos14.Text = "14"
        Me.set_bajos14.UseVisualStyleBackColor = False
        '
        'set_bajos13
        '
        Me.set_bajos13.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos13.Location = New System.Drawing.Point(9, 374)
        Me.set_bajos13.Name = "set_bajos13"
        Me.set_bajos13.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos13.TabIndex = 1155
        Me.set_bajos13.Tag = "13"
        Me.set_bajos13.Text = "13"
        Me.set_bajos13.UseVisualStyleBackColor = False
        '
        'set_bajos12
        '
        Me.set_bajos12.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos12.Location = New System.Drawing.Point(9, 347)
        Me.set_bajos12.Name = "set_bajos12"
        Me.set_bajos12.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos12.TabIndex = 1154
        Me.set_bajos12.Tag = "12"
        Me.set_bajos12.Text = "12"
        Me.set_bajos12.UseVisualStyleBackColor = False
        '
        'set_bajos11
        '
        Me.set_bajos11.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos11.Location = New System.Drawing.Point(9, 322)
        Me.set_bajos11.Name = "set_bajos11"
        Me.set_bajos11.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos11.TabIndex = 1153
        Me.set_bajos11.Tag = "11"
        Me.set_bajos11.Text = "11"
        Me.set_bajos11.UseVisualStyleBackColor = False
        '
        'check_bajos16
        '
        Me.check_bajos16.AutoSize = True
        Me.check_bajos16.Location = New System.Drawing.Point(41, 461)
        Me.check_bajos16.Name = "check_bajos16"
        Me.check_bajos16.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos16.TabIndex = 1152
        Me.check_bajos16.Tag = "16"
        Me.check_bajos16.UseVisualStyleBackColor = True
        '
        'check_bajos15
        '
        Me.check_bajos15.AutoSize = True
        Me.check_bajos15.Location = New System.Drawing.Point(42, 432)
        Me.check_bajos15.Name = "check_bajos15"
        Me.check_bajos15.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos15.TabIndex = 1151
        Me.check_bajos15.Tag = "15"
        Me.check_bajos15.UseVisualStyleBackColor = True
        '
        'check_bajos14
        '
        Me.check_bajos14.AutoSize = True
        Me.check_bajos14.Location = New System.Drawing.Point(42, 404)
        Me.check_bajos14.Name = "check_bajos14"
        Me.check_bajos14.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos14.TabIndex = 1150
        Me.check_bajos14.Tag = "14"
        Me.check_bajos14.UseVisualStyleBackColor = True
        '
        'check_bajos13
        '
        Me.check_bajos13.AutoSize = True
        Me.check_bajos13.Location = New System.Drawing.Point(42, 376)
        Me.check_bajos13.Name = "check_bajos13"
        Me.check_bajos13.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos13.TabIndex = 1149
        Me.check_bajos13.Tag = "13"
        Me.check_bajos13.UseVisualStyleBackColor = True
        '
        'check_bajos12
        '
        Me.check_bajos12.AutoSize = True
        Me.check_bajos12.Location = New System.Drawing.Point(41, 351)
        Me.check_bajos12.Name = "check_bajos12"
        Me.check_bajos12.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos12.TabIndex = 1148
        Me.check_bajos12.Tag = "12"
        Me.check_bajos12.UseVisualStyleBackColor = True
        '
        'check_bajos11
        '
        Me.check_bajos11.AutoSize = True
        Me.check_bajos11.Location = New System.Drawing.Point(42, 326)
        Me.check_bajos11.Name = "check_bajos11"
        Me.check_bajos11.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos11.TabIndex = 1147
        Me.check_bajos11.Tag = "11"
        Me.check_bajos11.UseVisualStyleBackColor = True
        '
        'set_bajos10
        '
        Me.set_bajos10.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set_bajos10.Location = New System.Drawing.Point(10, 294)
        Me.set_bajos10.Name = "set_bajos10"
        Me.set_bajos10.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos10.TabIndex = 1146
        Me.set_bajos10.Tag = "10"
        Me.set_bajos10.Text = "10"
        Me.set_bajos10.UseVisualStyleBackColor = False
        '
        'set_bajos9
        '
        Me.set_bajos9.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos9.Location = New System.Drawing.Point(10, 268)
        Me.set_bajos9.Name = "set_bajos9"
        Me.set_bajos9.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos9.TabIndex = 1145
        Me.set_bajos9.Tag = "9"
        Me.set_bajos9.Text = "9"
        Me.set_bajos9.UseVisualStyleBackColor = False
        '
        'set_bajos8
        '
        Me.set_bajos8.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos8.Location = New System.Drawing.Point(10, 240)
        Me.set_bajos8.Name = "set_bajos8"
        Me.set_bajos8.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos8.TabIndex = 1144
        Me.set_bajos8.Tag = "8"
        Me.set_bajos8.Text = "8"
        Me.set_bajos8.UseVisualStyleBackColor = False
        '
        'set_bajos7
        '
        Me.set_bajos7.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos7.Location = New System.Drawing.Point(10, 212)
        Me.set_bajos7.Name = "set_bajos7"
        Me.set_bajos7.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos7.TabIndex = 1143
        Me.set_bajos7.Tag = "7"
        Me.set_bajos7.Text = "7"
        Me.set_bajos7.UseVisualStyleBackColor = False
        '
        'set_bajos6
        '
        Me.set_bajos6.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos6.Location = New System.Drawing.Point(10, 185)
        Me.set_bajos6.Name = "set_bajos6"
        Me.set_bajos6.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos6.TabIndex = 1142
        Me.set_bajos6.Tag = "6"
        Me.set_bajos6.Text = "6"
        Me.set_bajos6.UseVisualStyleBackColor = False
        '
        'set_bajos5
        '
        Me.set_bajos5.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos5.Location = New System.Drawing.Point(10, 160)
        Me.set_bajos5.Name = "set_bajos5"
        Me.set_bajos5.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos5.TabIndex = 1141
        Me.set_bajos5.Tag = "5"
        Me.set_bajos5.Text = "5"
        Me.set_bajos5.UseVisualStyleBackColor = False
        '
        'set_bajos4
        '
        Me.set_bajos4.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos4.Location = New System.Drawing.Point(10, 134)
        Me.set_bajos4.Name = "set_bajos4"
        Me.set_bajos4.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos4.TabIndex = 1140
        Me.set_bajos4.Tag = "4"
        Me.set_bajos4.Text = "4"
        Me.set_bajos4.UseVisualStyleBackColor = False
        '
        'set_bajos3
        '
        Me.set_bajos3.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos3.Location = New System.Drawing.Point(10, 109)
        Me.set_bajos3.Name = "set_bajos3"
        Me.set_bajos3.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos3.TabIndex = 1139
        Me.set_bajos3.Tag = "3"
        Me.set_bajos3.Text = "3"
        Me.set_bajos3.UseVisualStyleBackColor = False
        '
        'set_bajos2
        '
        Me.set_bajos2.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos2.Location = New System.Drawing.Point(10, 82)
        Me.set_bajos2.Name = "set_bajos2"
        Me.set_bajos2.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos2.TabIndex = 1138
        Me.set_bajos2.Tag = "2"
        Me.set_bajos2.Text = "2"
        Me.set_bajos2.UseVisualStyleBackColor = False
        '
        'cajay15_bajos
        '
        Me.cajay15_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay15_bajos.DecimalPlaces = 3
        Me.cajay15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay15_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay15_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay15_bajos.Location = New System.Drawing.Point(100, 398)
        Me.cajay15_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay15_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay15_bajos.Name = "cajay15_bajos"
        Me.cajay15_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay15_bajos.TabIndex = 1050
        Me.cajay15_bajos.Tag = "15"
        '
        'set_bajos1
        '
        Me.set_bajos1.BackColor = System.Drawing.SystemColors.Control
        Me.set_bajos1.Location = New System.Drawing.Point(10, 58)
        Me.set_bajos1.Name = "set_bajos1"
        Me.set_bajos1.Size = New System.Drawing.Size(28, 20)
        Me.set_bajos1.TabIndex = 1137
        Me.set_bajos1.Tag = "1"
        Me.set_bajos1.Text = "1"
        Me.set_bajos1.UseVisualStyleBackColor = False
        '
        'check_bajos10
        '
        Me.check_bajos10.AutoSize = True
        Me.check_bajos10.Location = New System.Drawing.Point(42, 299)
        Me.check_bajos10.Name = "check_bajos10"
        Me.check_bajos10.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos10.TabIndex = 1136
        Me.check_bajos10.Tag = "10"
        Me.check_bajos10.UseVisualStyleBackColor = True
        '
        'cajay16_bajos
        '
        Me.cajay16_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay16_bajos.DecimalPlaces = 3
        Me.cajay16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay16_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay16_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay16_bajos.Location = New System.Drawing.Point(100, 427)
        Me.cajay16_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay16_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay16_bajos.Name = "cajay16_bajos"
        Me.cajay16_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay16_bajos.TabIndex = 1051
        Me.cajay16_bajos.Tag = "16"
        '
        'check_bajos9
        '
        Me.check_bajos9.AutoSize = True
        Me.check_bajos9.Location = New System.Drawing.Point(43, 270)
        Me.check_bajos9.Name = "check_bajos9"
        Me.check_bajos9.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos9.TabIndex = 1135
        Me.check_bajos9.Tag = "9"
        Me.check_bajos9.UseVisualStyleBackColor = True
        '
        'cajay11_bajos
        '
        Me.cajay11_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay11_bajos.DecimalPlaces = 3
        Me.cajay11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay11_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay11_bajos.Location = New System.Drawing.Point(100, 293)
        Me.cajay11_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay11_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay11_bajos.Name = "cajay11_bajos"
        Me.cajay11_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay11_bajos.TabIndex = 1046
        Me.cajay11_bajos.Tag = "11"
        '
        'check_bajos8
        '
        Me.check_bajos8.AutoSize = True
        Me.check_bajos8.Location = New System.Drawing.Point(43, 242)
        Me.check_bajos8.Name = "check_bajos8"
        Me.check_bajos8.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos8.TabIndex = 1134
        Me.check_bajos8.Tag = "8"
        Me.check_bajos8.UseVisualStyleBackColor = True
        '
        'cajay12_bajos
        '
        Me.cajay12_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay12_bajos.DecimalPlaces = 3
        Me.cajay12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay12_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay12_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay12_bajos.Location = New System.Drawing.Point(100, 319)
        Me.cajay12_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay12_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay12_bajos.Name = "cajay12_bajos"
        Me.cajay12_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay12_bajos.TabIndex = 1047
        Me.cajay12_bajos.Tag = "12"
        '
        'check_bajos7
        '
        Me.check_bajos7.AutoSize = True
        Me.check_bajos7.Location = New System.Drawing.Point(43, 214)
        Me.check_bajos7.Name = "check_bajos7"
        Me.check_bajos7.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos7.TabIndex = 1133
        Me.check_bajos7.Tag = "7"
        Me.check_bajos7.UseVisualStyleBackColor = True
        '
        'cajay14_bajos
        '
        Me.cajay14_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay14_bajos.DecimalPlaces = 3
        Me.cajay14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay14_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay14_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay14_bajos.Location = New System.Drawing.Point(100, 372)
        Me.cajay14_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay14_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay14_bajos.Name = "cajay14_bajos"
        Me.cajay14_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay14_bajos.TabIndex = 1049
        Me.cajay14_bajos.Tag = "14"
        '
        'check_bajos6
        '
        Me.check_bajos6.AutoSize = True
        Me.check_bajos6.Location = New System.Drawing.Point(42, 189)
        Me.check_bajos6.Name = "check_bajos6"
        Me.check_bajos6.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos6.TabIndex = 1132
        Me.check_bajos6.Tag = "6"
        Me.check_bajos6.UseVisualStyleBackColor = True
        '
        'cajay13_bajos
        '
        Me.cajay13_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay13_bajos.DecimalPlaces = 3
        Me.cajay13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay13_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay13_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay13_bajos.Location = New System.Drawing.Point(100, 344)
        Me.cajay13_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay13_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay13_bajos.Name = "cajay13_bajos"
        Me.cajay13_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay13_bajos.TabIndex = 1048
        Me.cajay13_bajos.Tag = "13"
        '
        'check_bajos5
        '
        Me.check_bajos5.AutoSize = True
        Me.check_bajos5.Location = New System.Drawing.Point(43, 164)
        Me.check_bajos5.Name = "check_bajos5"
        Me.check_bajos5.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos5.TabIndex = 1131
        Me.check_bajos5.Tag = "5"
        Me.check_bajos5.UseVisualStyleBackColor = True
        '
        'cajax15_bajos
        '
        Me.cajax15_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax15_bajos.DecimalPlaces = 3
        Me.cajax15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax15_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax15_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax15_bajos.Location = New System.Drawing.Point(6, 398)
        Me.cajax15_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax15_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax15_bajos.Name = "cajax15_bajos"
        Me.cajax15_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax15_bajos.TabIndex = 1044
        Me.cajax15_bajos.Tag = "15"
        '
        'check_bajos4
        '
        Me.check_bajos4.AutoSize = True
        Me.check_bajos4.Location = New System.Drawing.Point(43, 136)
        Me.check_bajos4.Name = "check_bajos4"
        Me.check_bajos4.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos4.TabIndex = 1130
        Me.check_bajos4.Tag = "4"
        Me.check_bajos4.UseVisualStyleBackColor = True
        '
        'cajax16_bajos
        '
        Me.cajax16_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax16_bajos.DecimalPlaces = 3
        Me.cajax16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax16_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax16_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax16_bajos.Location = New System.Drawing.Point(6, 427)
        Me.cajax16_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax16_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax16_bajos.Name = "cajax16_bajos"
        Me.cajax16_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax16_bajos.TabIndex = 1045
        Me.cajax16_bajos.Tag = "16"
        '
        'check_bajos3
        '
        Me.check_bajos3.AutoSize = True
        Me.check_bajos3.Location = New System.Drawing.Point(44, 111)
        Me.check_bajos3.Name = "check_bajos3"
        Me.check_bajos3.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos3.TabIndex = 1129
        Me.check_bajos3.Tag = "3"
        Me.check_bajos3.UseVisualStyleBackColor = True
        '
        'cajax11_bajos
        '
        Me.cajax11_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax11_bajos.DecimalPlaces = 3
        Me.cajax11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax11_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax11_bajos.Location = New System.Drawing.Point(6, 293)
        Me.cajax11_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax11_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax11_bajos.Name = "cajax11_bajos"
    End Sub

End Class
