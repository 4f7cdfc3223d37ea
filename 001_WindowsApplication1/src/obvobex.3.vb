Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'ComboBox6
        '
        Me.ComboBox6.Text = "True-omni"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(223, 128)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox5.TabIndex = 1303
        Me.ComboBox5.Text = "True-omni"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(223, 102)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox4.TabIndex = 1302
        Me.ComboBox4.Text = "True-omni"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(223, 75)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox3.TabIndex = 1301
        Me.ComboBox3.Text = "True-omni"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(223, 50)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox2.TabIndex = 1300
        Me.ComboBox2.Text = "True-omni"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Green
        Me.Label72.Location = New System.Drawing.Point(254, 10)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(42, 13)
        Me.Label72.TabIndex = 1299
        Me.Label72.Text = "Modelo"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(223, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox1.TabIndex = 1298
        Me.ComboBox1.Tag = ""
        Me.ComboBox1.Text = "True-omni"
        '
        'gain20_bajos
        '
        Me.gain20_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain20_bajos.DecimalPlaces = 3
        Me.gain20_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain20_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain20_bajos.Location = New System.Drawing.Point(6, 536)
        Me.gain20_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain20_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain20_bajos.Name = "gain20_bajos"
        Me.gain20_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain20_bajos.TabIndex = 1297
        '
        'gain19_bajos
        '
        Me.gain19_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain19_bajos.DecimalPlaces = 3
        Me.gain19_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain19_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain19_bajos.Location = New System.Drawing.Point(6, 507)
        Me.gain19_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain19_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain19_bajos.Name = "gain19_bajos"
        Me.gain19_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain19_bajos.TabIndex = 1296
        '
        'gain18_bajos
        '
        Me.gain18_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain18_bajos.DecimalPlaces = 3
        Me.gain18_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain18_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain18_bajos.Location = New System.Drawing.Point(6, 479)
        Me.gain18_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain18_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain18_bajos.Name = "gain18_bajos"
        Me.gain18_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain18_bajos.TabIndex = 1295
        '
        'gain17_bajos
        '
        Me.gain17_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain17_bajos.DecimalPlaces = 3
        Me.gain17_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain17_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain17_bajos.Location = New System.Drawing.Point(6, 453)
        Me.gain17_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain17_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain17_bajos.Name = "gain17_bajos"
        Me.gain17_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain17_bajos.TabIndex = 1294
        '
        'delay19_bajos
        '
        Me.delay19_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay19_bajos.DecimalPlaces = 2
        Me.delay19_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay19_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay19_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay19_bajos.Location = New System.Drawing.Point(115, 507)
        Me.delay19_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay19_bajos.Name = "delay19_bajos"
        Me.delay19_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay19_bajos.TabIndex = 1292
        '
        'delay20_bajos
        '
        Me.delay20_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay20_bajos.DecimalPlaces = 2
        Me.delay20_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay20_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay20_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay20_bajos.Location = New System.Drawing.Point(115, 536)
        Me.delay20_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay20_bajos.Name = "delay20_bajos"
        Me.delay20_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay20_bajos.TabIndex = 1293
        '
        'delay18_bajos
        '
        Me.delay18_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay18_bajos.DecimalPlaces = 2
        Me.delay18_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay18_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay18_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay18_bajos.Location = New System.Drawing.Point(115, 481)
        Me.delay18_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay18_bajos.Name = "delay18_bajos"
        Me.delay18_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay18_bajos.TabIndex = 1291
        '
        'delay17_bajos
        '
        Me.delay17_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay17_bajos.DecimalPlaces = 2
        Me.delay17_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay17_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay17_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay17_bajos.Location = New System.Drawing.Point(115, 453)
        Me.delay17_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay17_bajos.Name = "delay17_bajos"
        Me.delay17_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay17_bajos.TabIndex = 1290
        '
        'gain16_bajos
        '
        Me.gain16_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain16_bajos.DecimalPlaces = 3
        Me.gain16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain16_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain16_bajos.Location = New System.Drawing.Point(6, 426)
        Me.gain16_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain16_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain16_bajos.Name = "gain16_bajos"
        Me.gain16_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain16_bajos.TabIndex = 1289
        '
        'gain15_bajos
        '
        Me.gain15_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain15_bajos.DecimalPlaces = 3
        Me.gain15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain15_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain15_bajos.Location = New System.Drawing.Point(6, 397)
        Me.gain15_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain15_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain15_bajos.Name = "gain15_bajos"
        Me.gain15_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain15_bajos.TabIndex = 1288
        '
        'gain14_bajos
        '
        Me.gain14_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain14_bajos.DecimalPlaces = 3
        Me.gain14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain14_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain14_bajos.Location = New System.Drawing.Point(6, 369)
        Me.gain14_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain14_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain14_bajos.Name = "gain14_bajos"
        Me.gain14_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain14_bajos.TabIndex = 1287
        '
        'gain13_bajos
        '
        Me.gain13_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain13_bajos.DecimalPlaces = 3
        Me.gain13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain13_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain13_bajos.Location = New System.Drawing.Point(6, 343)
        Me.gain13_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain13_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain13_bajos.Name = "gain13_bajos"
        Me.gain13_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain13_bajos.TabIndex = 1286
        '
        'gain12_bajos
        '
        Me.gain12_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain12_bajos.DecimalPlaces = 3
        Me.gain12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain12_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain12_bajos.Location = New System.Drawing.Point(6, 318)
        Me.gain12_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain12_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain12_bajos.Name = "gain12_bajos"
        Me.gain12_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain12_bajos.TabIndex = 1285
        '
        'gain11_bajos
        '
        Me.gain11_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain11_bajos.DecimalPlaces = 3
        Me.gain11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain11_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain11_bajos.Location = New System.Drawing.Point(6, 292)
        Me.gain11_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain11_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain11_bajos.Name = "gain11_bajos"
        Me.gain11_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain11_bajos.TabIndex = 1284
        '
        'delay15_bajos
        '
        Me.delay15_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay15_bajos.DecimalPlaces = 2
        Me.delay15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay15_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay15_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay15_bajos.Location = New System.Drawing.Point(115, 397)
        Me.delay15_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay15_bajos.Name = "delay15_bajos"
        Me.delay15_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay15_bajos.TabIndex = 1282
        '
        'delay16_bajos
        '
        Me.delay16_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay16_bajos.DecimalPlaces = 2
        Me.delay16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay16_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay16_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay16_bajos.Location = New System.Drawing.Point(115, 426)
        Me.delay16_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay16_bajos.Name = "delay16_bajos"
        Me.delay16_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay16_bajos.TabIndex = 1283
        '
        'delay11_bajos
        '
        Me.delay11_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay11_bajos.DecimalPlaces = 2
        Me.delay11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay11_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay11_bajos.Location = New System.Drawing.Point(115, 292)
        Me.delay11_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay11_bajos.Name = "delay11_bajos"
        Me.delay11_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay11_bajos.TabIndex = 1278
        '
        'delay12_bajos
        '
        Me.delay12_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay12_bajos.DecimalPlaces = 2
        Me.delay12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay12_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay12_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay12_bajos.Location = New System.Drawing.Point(115, 318)
        Me.delay12_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay12_bajos.Name = "delay12_bajos"
        Me.delay12_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay12_bajos.TabIndex = 1279
        '
        'delay14_bajos
        '
        Me.delay14_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay14_bajos.DecimalPlaces = 2
        Me.delay14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay14_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay14_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay14_bajos.Location = New System.Drawing.Point(115, 371)
        Me.delay14_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay14_bajos.Name = "delay14_bajos"
        Me.delay14_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay14_bajos.TabIndex = 1281
        '
        'delay13_bajos
        '
        Me.delay13_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay13_bajos.DecimalPlaces = 2
        Me.delay13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay13_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay13_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay13_bajos.Location = New System.Drawing.Point(115, 343)
        Me.delay13_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay13_bajos.Name = "delay13_bajos"
        Me.delay13_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay13_bajos.TabIndex = 1280
        '
        'gain10_bajos
        '
        Me.gain10_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain10_bajos.DecimalPlaces = 3
        Me.gain10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain10_bajos.Location = New System.Drawing.Point(6, 263)
        Me.gain10_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain10_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain10_bajos.Name = "gain10_bajos"
        Me.gain10_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain10_bajos.TabIndex = 1277
        '
        'gain9_bajos
        '
        Me.gain9_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain9_bajos.DecimalPlaces = 3
        Me.gain9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain9_bajos.Location = New System.Drawing.Point(6, 234)
        Me.gain9_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain9_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain9_bajos.Name = "gain9_bajos"
        Me.gain9_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain9_bajos.TabIndex = 1276
        '
        'gain8_bajos
        '
        Me.gain8_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain8_bajos.DecimalPlaces = 3
        Me.gain8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain8_bajos.Location = New System.Drawing.Point(6, 206)
        Me.gain8_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain8_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain8_bajos.Name = "gain8_bajos"
        Me.gain8_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain8_bajos.TabIndex = 1275
        '
        'gain7_bajos
        '
        Me.gain7_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain7_bajos.DecimalPlaces = 3
        Me.gain7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain7_bajos.Location = New System.Drawing.Point(6, 180)
        Me.gain7_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain7_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain7_bajos.Name = "gain7_bajos"
        Me.gain7_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain7_bajos.TabIndex = 1274
        '
        'gain6_bajos
        '
        Me.gain6_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain6_bajos.DecimalPlaces = 3
        Me.gain6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain6_bajos.Location = New System.Drawing.Point(6, 155)
        Me.gain6_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain6_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain6_bajos.Name = "gain6_bajos"
        Me.gain6_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain6_bajos.TabIndex = 1273
        '
        'gain5_bajos
        '
        Me.gain5_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain5_bajos.DecimalPlaces = 3
        Me.gain5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain5_bajos.Location = New System.Drawing.Point(6, 129)
        Me.gain5_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain5_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain5_bajos.Name = "gain5_bajos"
        Me.gain5_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain5_bajos.TabIndex = 1272
        '
        'gain4_bajos
        '
        Me.gain4_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain4_bajos.DecimalPlaces = 3
        Me.gain4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain4_bajos.Location = New System.Drawing.Point(6, 103)
        Me.gain4_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain4_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain4_bajos.Name = "gain4_bajos"
        Me.gain4_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain4_bajos.TabIndex = 1271
        '
        'gain3_bajos
        '
        Me.gain3_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain3_bajos.DecimalPlaces = 3
        Me.gain3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain3_bajos.Location = New System.Drawing.Point(6, 77)
        Me.gain3_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain3_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain3_bajos.Name = "gain3_bajos"
        Me.gain3_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain3_bajos.TabIndex = 1270
        '
        'gain2_bajos
        '
        Me.gain2_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain2_bajos.DecimalPlaces = 3
        Me.gain2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain2_bajos.Location = New System.Drawing.Point(6, 52)
        Me.gain2_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain2_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain2_bajos.Name = "gain2_bajos"
        Me.gain2_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain2_bajos.TabIndex = 1269
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Green
        Me.Label24.Location = New System.Drawing.Point(12, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 13)
        Me.Label24.TabIndex = 1268
        Me.Label24.Text = "Gain (dB)"
        '
        'gain1_bajos
        '
        Me.gain1_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain1_bajos.DecimalPlaces = 3
        Me.gain1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain1_bajos.Location = New System.Drawing.Point(6, 26)
        Me.gain1_bajos.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.gain1_bajos.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.gain1_bajos.Name = "gain1_bajos"
        Me.gain1_bajos.Size = New System.Drawing.Size(103, 26)
        Me.gain1_bajos.TabIndex = 1267
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Green
        Me.Label36.Location = New System.Drawing.Point(115, 11)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 13)
        Me.Label36.TabIndex = 1266
        Me.Label36.Text = "Delay(ms)"
        '
        'delay9_bajos
        '
        Me.delay9_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay9_bajos.DecimalPlaces = 2
        Me.delay9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9_bajos.Location = New System.Drawing.Point(115, 234)
        Me.delay9_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay9_bajos.Name = "delay9_bajos"
        Me.delay9_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay9_bajos.TabIndex = 1264
        '
        'delay10_bajos
        '
        Me.delay10_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay10_bajos.DecimalPlaces = 2
        Me.delay10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10_bajos.Location = New System.Drawing.Point(115, 263)
        Me.delay10_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay10_bajos.Name = "delay10_bajos"
        Me.delay10_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay10_bajos.TabIndex = 1265
        '
        'delay1_bajos
        '
        Me.delay1_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay1_bajos.DecimalPlaces = 2
        Me.delay1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1_bajos.Location = New System.Drawing.Point(115, 25)
        Me.delay1_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay1_bajos.Name = "delay1_bajos"
        Me.delay1_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay1_bajos.TabIndex = 1256
        '
        'delay2_bajos
        '
        Me.delay2_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay2_bajos.DecimalPlaces = 2
        Me.delay2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2_bajos.Location = New System.Drawing.Point(115, 51)
        Me.delay2_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay2_bajos.Name = "delay2_bajos"
        Me.delay2_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay2_bajos.TabIndex = 1257
        '
        'delay3_bajos
        '
        Me.delay3_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay3_bajos.DecimalPlaces = 2
        Me.delay3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3_bajos.Location = New System.Drawing.Point(115, 76)
        Me.delay3_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay3_bajos.Name = "delay3_bajos"
        Me.delay3_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay3_bajos.TabIndex = 1258
        '
        'delay4_bajos
        '
        Me.delay4_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay4_bajos.DecimalPlaces = 2
        Me.delay4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4_bajos.Location = New System.Drawing.Point(115, 102)
        Me.delay4_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay4_bajos.Name = "delay4_bajos"
        Me.delay4_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay4_bajos.TabIndex = 1259
        '
        'delay5_bajos
        '
        Me.delay5_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay5_bajos.DecimalPlaces = 2
        Me.delay5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5_bajos.Location = New System.Drawing.Point(115, 129)
        Me.delay5_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay5_bajos.Name = "delay5_bajos"
        Me.delay5_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay5_bajos.TabIndex = 1260
        '
        'delay6_bajos
        '
        Me.delay6_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay6_bajos.DecimalPlaces = 2
        Me.delay6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6_bajos.Location = New System.Drawing.Point(115, 155)
        Me.delay6_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay6_bajos.Name = "delay6_bajos"
        Me.delay6_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay6_bajos.TabIndex = 1261
        '
        'delay8_bajos
        '
        Me.delay8_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay8_bajos.DecimalPlaces = 2
        Me.delay8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8_bajos.Location = New System.Drawing.Point(115, 208)
        Me.delay8_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay8_bajos.Name = "delay8_bajos"
        Me.delay8_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay8_bajos.TabIndex = 1263
        '
        'delay7_bajos
        '
        Me.delay7_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay7_bajos.DecimalPlaces = 2
        Me.delay7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7_bajos.Location = New System.Drawing.Point(115, 180)
        Me.delay7_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay7_bajos.Name = "delay7_bajos"
        Me.delay7_bajos.Size = New System.Drawing.Size(103, 26)
        Me.delay7_bajos.TabIndex = 1262
        '
        'mute10_bajos
        '
        Me.mute10_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute10_bajos.Location = New System.Drawing.Point(59, 292)
        Me.mute10_bajos.Name = "mute10_bajos"
        Me.mute10_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute10_bajos.TabIndex = 1235
        Me.mute10_bajos.UseVisualStyleBackColor = True
        '
        'mute9_bajos
        '
        Me.mute9_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute9_bajos.Location = New System.Drawing.Point(59, 265)
        Me.mute9_bajos.Name = "mute9_bajos"
        Me.mute9_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute9_bajos.TabIndex = 1234
        Me.mute9_bajos.UseVisualStyleBackColor = True
        '
        'fase11_bajos
        '
        Me.fase11_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase11_bajos.Location = New System.Drawing.Point(82, 321)
        Me.fase11_bajos.Name = "fase11_bajos"
        Me.fase11_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase11_bajos.TabIndex = 1236
        Me.fase11_bajos.UseVisualStyleBackColor = True
        '
        'mute8_bajos
        '
        Me.mute8_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute8_bajos.Location = New System.Drawing.Point(59, 236)
        Me.mute8_bajos.Name = "mute8_bajos"
        Me.mute8_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute8_bajos.TabIndex = 1233
        Me.mute8_bajos.UseVisualStyleBackColor = True
        '
        'fase12_bajos
        '
        Me.fase12_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase12_bajos.Location = New System.Drawing.Point(82, 347)
        Me.fase12_bajos.Name = "fase12_bajos"
        Me.fase12_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase12_bajos.TabIndex = 1237
        Me.fase12_bajos.UseVisualStyleBackColor = True
        '
        'mute7_bajos
        '
        Me.mute7_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute7_bajos.Location = New System.Drawing.Point(59, 209)
        Me.mute7_bajos.Name = "mute7_bajos"
        Me.mute7_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute7_bajos.TabIndex = 1232
        Me.mute7_bajos.UseVisualStyleBackColor = True
        '
        'fase13_bajos
        '
        Me.fase13_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase13_bajos.Location = New System.Drawing.Point(82, 372)
        Me.fase13_bajos.Name = "fase13_bajos"
        Me.fase13_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase13_bajos.TabIndex = 1238
        Me.fase13_bajos.UseVisualStyleBackColor = True
        '
        'mute6_bajos
        '
        Me.mute6_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute6_bajos.Location = New System.Drawing.Point(59, 184)
        Me.mute6_bajos.Name = "mute6_bajos"
        Me.mute6_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute6_bajos.TabIndex = 1231
        Me.mute6_bajos.UseVisualStyleBackColor = True
        '
        'fase14_bajos
        '
        Me.fase14_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase14_bajos.Location = New System.Drawing.Point(82, 399)
        Me.fase14_bajos.Name = "fase14_bajos"
        Me.fase14_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase14_bajos.TabIndex = 1239
        Me.fase14_bajos.UseVisualStyleBackColor = True
        '
        'mute5_bajos
        '
        Me.mute5_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute5_bajos.Location = New System.Drawing.Point(59, 158)
        Me.mute5_bajos.Name = "mute5_bajos"
        Me.mute5_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute5_bajos.TabIndex = 1230
        Me.mute5_bajos.UseVisualStyleBackColor = True
        '
        'fase15_bajos
        '
        Me.fase15_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase15_bajos.Location = New System.Drawing.Point(82, 427)
        Me.fase15_bajos.Name = "fase15_bajos"
        Me.fase15_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase15_bajos.TabIndex = 1240
        Me.fase15_bajos.UseVisualStyleBackColor = True
        '
        'mute4_bajos
        '
        Me.mute4_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute4_bajos.Location = New System.Drawing.Point(59, 132)
        Me.mute4_bajos.Name = "mute4_bajos"
        Me.mute4_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute4_bajos.TabIndex = 1229
        Me.mute4_bajos.UseVisualStyleBackColor = True
        '
        'fase16_bajos
        '
        Me.fase16_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase16_bajos.Location = New System.Drawing.Point(82, 455)
        Me.fase16_bajos.Name = "fase16_bajos"
        Me.fase16_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase16_bajos.TabIndex = 1241
        Me.fase16_bajos.UseVisualStyleBackColor = True
        '
        'mute3_bajos
        '
        Me.mute3_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute3_bajos.Location = New System.Drawing.Point(59, 105)
        Me.mute3_bajos.Name = "mute3_bajos"
        Me.mute3_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute3_bajos.TabIndex = 1228
        Me.mute3_bajos.UseVisualStyleBackColor = True
        '
        'mute11_bajos
        '
        Me.mute11_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute11_bajos.Location = New System.Drawing.Point(59, 321)
        Me.mute11_bajos.Name = "mute11_bajos"
        Me.mute11_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute11_bajos.TabIndex = 1242
        Me.mute11_bajos.UseVisualStyleBackColor = True
        '
        'mute2_bajos
        '
        Me.mute2_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute2_bajos.Location = New System.Drawing.Point(59, 80)
        Me.mute2_bajos.Name = "mute2_bajos"
        Me.mute2_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute2_bajos.TabIndex = 1227
        Me.mute2_bajos.UseVisualStyleBackColor = True
        '
        'mute12_bajos
        '
        Me.mute12_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute12_bajos.Location = New System.Drawing.Point(59, 347)
        Me.mute12_bajos.Name = "mute12_bajos"
        Me.mute12_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute12_bajos.TabIndex = 1243
        Me.mute12_bajos.UseVisualStyleBackColor = True
        '
        'mute1_bajos
        '
        Me.mute1_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute1_bajos.Location = New System.Drawing.Point(59, 54)
        Me.mute1_bajos.Name = "mute1_bajos"
        Me.mute1_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute1_bajos.TabIndex = 1226
        Me.mute1_bajos.UseVisualStyleBackColor = True
        '
        'mute13_bajos
        '
        Me.mute13_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute13_bajos.Location = New System.Drawing.Point(59, 372)
        Me.mute13_bajos.Name = "mute13_bajos"
        Me.mute13_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute13_bajos.TabIndex = 1244
        Me.mute13_bajos.UseVisualStyleBackColor = True
        '
        'fase10_bajos
        '
        Me.fase10_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase10_bajos.Location = New System.Drawing.Point(82, 292)
        Me.fase10_bajos.Name = "fase10_bajos"
        Me.fase10_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase10_bajos.TabIndex = 1225
        Me.fase10_bajos.UseVisualStyleBackColor = True
        '
        'mute14_bajos
        '
        Me.mute14_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute14_bajos.Location = New System.Drawing.Point(59, 399)
        Me.mute14_bajos.Name = "mute14_bajos"
        Me.mute14_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute14_bajos.TabIndex = 1245
        Me.mute14_bajos.UseVisualStyleBackColor = True
        '
        'fase9_bajos
        '
        Me.fase9_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase9_bajos.Location = New System.Drawing.Point(82, 264)
        Me.fase9_bajos.Name = "fase9_bajos"
        Me.fase9_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase9_bajos.TabIndex = 1224
        Me.fase9_bajos.UseVisualStyleBackColor = True
        '
        'mute15_bajos
        '
        Me.mute15_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute15_bajos.Location = New System.Drawing.Point(59, 428)
        Me.mute15_bajos.Name = "mute15_bajos"
        Me.mute15_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute15_bajos.TabIndex = 1246
        Me.mute15_bajos.UseVisualStyleBackColor = True
        '
        'fase8_bajos
        '
        Me.fase8_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase8_bajos.Location = New System.Drawing.Point(82, 236)
        Me.fase8_bajos.Name = "fase8_bajos"
        Me.fase8_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase8_bajos.TabIndex = 1223
        Me.fase8_bajos.UseVisualStyleBackColor = True
        '
        'mute16_bajos
        '
        Me.mute16_bajos.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute16_bajos.Location = New System.Drawing.Point(59, 455)
        Me.mute16_bajos.Name = "mute16_bajos"
        Me.mute16_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute16_bajos.TabIndex = 1247
        Me.mute16_bajos.UseVisualStyleBackColor = True
    End Sub

End Class
