Partial Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'bafley6
        '
        Me.bafley6.Size = New System.Drawing.Size(87, 26)
        Me.bafley6.TabIndex = 977
        '
        'bafley5
        '
        Me.bafley5.BackColor = System.Drawing.Color.Silver
        Me.bafley5.DecimalPlaces = 3
        Me.bafley5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley5.ForeColor = System.Drawing.Color.Black
        Me.bafley5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley5.Location = New System.Drawing.Point(99, 125)
        Me.bafley5.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley5.Name = "bafley5"
        Me.bafley5.Size = New System.Drawing.Size(87, 26)
        Me.bafley5.TabIndex = 976
        '
        'bafley4
        '
        Me.bafley4.BackColor = System.Drawing.Color.Silver
        Me.bafley4.DecimalPlaces = 3
        Me.bafley4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley4.ForeColor = System.Drawing.Color.Black
        Me.bafley4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley4.Location = New System.Drawing.Point(99, 98)
        Me.bafley4.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley4.Name = "bafley4"
        Me.bafley4.Size = New System.Drawing.Size(87, 26)
        Me.bafley4.TabIndex = 975
        '
        'bafley3
        '
        Me.bafley3.BackColor = System.Drawing.Color.Silver
        Me.bafley3.DecimalPlaces = 3
        Me.bafley3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley3.ForeColor = System.Drawing.Color.Black
        Me.bafley3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley3.Location = New System.Drawing.Point(99, 72)
        Me.bafley3.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley3.Name = "bafley3"
        Me.bafley3.Size = New System.Drawing.Size(87, 26)
        Me.bafley3.TabIndex = 974
        '
        'bafley2
        '
        Me.bafley2.BackColor = System.Drawing.Color.Silver
        Me.bafley2.DecimalPlaces = 3
        Me.bafley2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley2.ForeColor = System.Drawing.Color.Black
        Me.bafley2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley2.Location = New System.Drawing.Point(99, 47)
        Me.bafley2.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley2.Name = "bafley2"
        Me.bafley2.Size = New System.Drawing.Size(87, 26)
        Me.bafley2.TabIndex = 973
        '
        'bafley1
        '
        Me.bafley1.BackColor = System.Drawing.Color.Silver
        Me.bafley1.DecimalPlaces = 3
        Me.bafley1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley1.ForeColor = System.Drawing.Color.Black
        Me.bafley1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley1.Location = New System.Drawing.Point(99, 21)
        Me.bafley1.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley1.Name = "bafley1"
        Me.bafley1.Size = New System.Drawing.Size(87, 26)
        Me.bafley1.TabIndex = 972
        '
        'bafley10
        '
        Me.bafley10.BackColor = System.Drawing.Color.Silver
        Me.bafley10.DecimalPlaces = 3
        Me.bafley10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley10.ForeColor = System.Drawing.Color.Black
        Me.bafley10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley10.Location = New System.Drawing.Point(99, 259)
        Me.bafley10.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley10.Name = "bafley10"
        Me.bafley10.Size = New System.Drawing.Size(87, 26)
        Me.bafley10.TabIndex = 981
        '
        'bafley9
        '
        Me.bafley9.BackColor = System.Drawing.Color.Silver
        Me.bafley9.DecimalPlaces = 3
        Me.bafley9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley9.ForeColor = System.Drawing.Color.Black
        Me.bafley9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley9.Location = New System.Drawing.Point(99, 230)
        Me.bafley9.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley9.Name = "bafley9"
        Me.bafley9.Size = New System.Drawing.Size(87, 26)
        Me.bafley9.TabIndex = 980
        '
        'rotacion_bafle1
        '
        Me.rotacion_bafle1.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle1.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle1.Location = New System.Drawing.Point(192, 21)
        Me.rotacion_bafle1.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle1.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle1.Name = "rotacion_bafle1"
        Me.rotacion_bafle1.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle1.TabIndex = 891
        '
        'rotacion_bafle8
        '
        Me.rotacion_bafle8.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle8.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle8.Location = New System.Drawing.Point(192, 204)
        Me.rotacion_bafle8.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle8.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle8.Name = "rotacion_bafle8"
        Me.rotacion_bafle8.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle8.TabIndex = 898
        '
        'rotacion_bafle7
        '
        Me.rotacion_bafle7.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle7.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle7.Location = New System.Drawing.Point(192, 176)
        Me.rotacion_bafle7.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle7.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle7.Name = "rotacion_bafle7"
        Me.rotacion_bafle7.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle7.TabIndex = 897
        '
        'rotacion_bafle6
        '
        Me.rotacion_bafle6.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle6.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle6.Location = New System.Drawing.Point(192, 151)
        Me.rotacion_bafle6.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle6.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle6.Name = "rotacion_bafle6"
        Me.rotacion_bafle6.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle6.TabIndex = 896
        '
        'rotacion_bafle5
        '
        Me.rotacion_bafle5.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle5.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle5.Location = New System.Drawing.Point(192, 125)
        Me.rotacion_bafle5.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle5.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle5.Name = "rotacion_bafle5"
        Me.rotacion_bafle5.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle5.TabIndex = 895
        '
        'rotacion_bafle4
        '
        Me.rotacion_bafle4.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle4.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle4.Location = New System.Drawing.Point(192, 98)
        Me.rotacion_bafle4.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle4.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle4.Name = "rotacion_bafle4"
        Me.rotacion_bafle4.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle4.TabIndex = 894
        '
        'rotacion_bafle3
        '
        Me.rotacion_bafle3.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle3.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle3.Location = New System.Drawing.Point(192, 72)
        Me.rotacion_bafle3.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle3.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle3.Name = "rotacion_bafle3"
        Me.rotacion_bafle3.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle3.TabIndex = 893
        '
        'rotacion_bafle2
        '
        Me.rotacion_bafle2.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle2.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle2.Location = New System.Drawing.Point(192, 47)
        Me.rotacion_bafle2.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle2.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle2.Name = "rotacion_bafle2"
        Me.rotacion_bafle2.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle2.TabIndex = 892
        '
        'rotacion_bafle10
        '
        Me.rotacion_bafle10.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle10.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle10.Location = New System.Drawing.Point(192, 260)
        Me.rotacion_bafle10.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle10.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle10.Name = "rotacion_bafle10"
        Me.rotacion_bafle10.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle10.TabIndex = 920
        '
        'rotacion_bafle9
        '
        Me.rotacion_bafle9.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle9.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle9.Location = New System.Drawing.Point(192, 230)
        Me.rotacion_bafle9.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle9.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle9.Name = "rotacion_bafle9"
        Me.rotacion_bafle9.Size = New System.Drawing.Size(87, 26)
        Me.rotacion_bafle9.TabIndex = 919
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.ForeColor = System.Drawing.Color.Green
        Me.Label130.Location = New System.Drawing.Point(216, 6)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(40, 13)
        Me.Label130.TabIndex = 927
        Me.Label130.Text = "Angulo"
        '
        'procesamiento_bafles
        '
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox30)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle1)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox29)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle7)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox28)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle8)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox27)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle6)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox26)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle5)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox25)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle4)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox24)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle3)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox23)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle2)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox22)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle1)
        Me.procesamiento_bafles.Controls.Add(Me.Label168)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle10)
        Me.procesamiento_bafles.Controls.Add(Me.ComboBox21)
        Me.procesamiento_bafles.Controls.Add(Me.delay_bafle9)
        Me.procesamiento_bafles.Controls.Add(Me.Label129)
        Me.procesamiento_bafles.Controls.Add(Me.Label127)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle2)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle3)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle4)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle5)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle6)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle7)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle8)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle9)
        Me.procesamiento_bafles.Controls.Add(Me.gain_bafle10)
        Me.procesamiento_bafles.Location = New System.Drawing.Point(4, 22)
        Me.procesamiento_bafles.Name = "procesamiento_bafles"
        Me.procesamiento_bafles.Padding = New System.Windows.Forms.Padding(3)
        Me.procesamiento_bafles.Size = New System.Drawing.Size(348, 355)
        Me.procesamiento_bafles.TabIndex = 1
        Me.procesamiento_bafles.Text = "Procesamiento"
        Me.procesamiento_bafles.UseVisualStyleBackColor = True
        '
        'ComboBox30
        '
        Me.ComboBox30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox30.Location = New System.Drawing.Point(194, 258)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox30.TabIndex = 1135
        Me.ComboBox30.Tag = "10"
        Me.ComboBox30.Text = "60º"
        '
        'gain_bafle1
        '
        Me.gain_bafle1.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle1.DecimalPlaces = 3
        Me.gain_bafle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle1.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle1.Location = New System.Drawing.Point(6, 21)
        Me.gain_bafle1.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle1.Name = "gain_bafle1"
        Me.gain_bafle1.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle1.TabIndex = 941
        '
        'ComboBox29
        '
        Me.ComboBox29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox29.Location = New System.Drawing.Point(194, 229)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox29.TabIndex = 1134
        Me.ComboBox29.Tag = "9"
        Me.ComboBox29.Text = "60º"
        '
        'delay_bafle7
        '
        Me.delay_bafle7.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle7.DecimalPlaces = 3
        Me.delay_bafle7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle7.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle7.Location = New System.Drawing.Point(100, 176)
        Me.delay_bafle7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle7.Name = "delay_bafle7"
        Me.delay_bafle7.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle7.TabIndex = 905
        '
        'ComboBox28
        '
        Me.ComboBox28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox28.Location = New System.Drawing.Point(194, 203)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox28.TabIndex = 1133
        Me.ComboBox28.Tag = "8"
        Me.ComboBox28.Text = "60º"
        '
        'delay_bafle8
        '
        Me.delay_bafle8.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle8.DecimalPlaces = 3
        Me.delay_bafle8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle8.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle8.Location = New System.Drawing.Point(100, 204)
        Me.delay_bafle8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle8.Name = "delay_bafle8"
        Me.delay_bafle8.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle8.TabIndex = 906
        '
        'ComboBox27
        '
        Me.ComboBox27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox27.Location = New System.Drawing.Point(194, 175)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox27.TabIndex = 1132
        Me.ComboBox27.Tag = "7"
        Me.ComboBox27.Text = "60º"
        '
        'delay_bafle6
        '
        Me.delay_bafle6.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle6.DecimalPlaces = 3
        Me.delay_bafle6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle6.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle6.Location = New System.Drawing.Point(100, 151)
        Me.delay_bafle6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle6.Name = "delay_bafle6"
        Me.delay_bafle6.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle6.TabIndex = 904
        '
        'ComboBox26
        '
        Me.ComboBox26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox26.Location = New System.Drawing.Point(194, 150)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox26.TabIndex = 1131
        Me.ComboBox26.Tag = "6"
        Me.ComboBox26.Text = "60º"
        '
        'delay_bafle5
        '
        Me.delay_bafle5.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle5.DecimalPlaces = 3
        Me.delay_bafle5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle5.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle5.Location = New System.Drawing.Point(100, 125)
        Me.delay_bafle5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle5.Name = "delay_bafle5"
        Me.delay_bafle5.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle5.TabIndex = 903
        '
        'ComboBox25
        '
        Me.ComboBox25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox25.Location = New System.Drawing.Point(194, 123)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox25.TabIndex = 1130
        Me.ComboBox25.Tag = "5"
        Me.ComboBox25.Text = "60º"
        '
        'delay_bafle4
        '
        Me.delay_bafle4.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle4.DecimalPlaces = 3
        Me.delay_bafle4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle4.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle4.Location = New System.Drawing.Point(100, 98)
        Me.delay_bafle4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle4.Name = "delay_bafle4"
        Me.delay_bafle4.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle4.TabIndex = 902
        '
        'ComboBox24
        '
        Me.ComboBox24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox24.Location = New System.Drawing.Point(194, 97)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox24.TabIndex = 1129
        Me.ComboBox24.Tag = "4"
        Me.ComboBox24.Text = "60º"
        '
        'delay_bafle3
        '
        Me.delay_bafle3.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle3.DecimalPlaces = 3
        Me.delay_bafle3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle3.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle3.Location = New System.Drawing.Point(100, 72)
        Me.delay_bafle3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle3.Name = "delay_bafle3"
        Me.delay_bafle3.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle3.TabIndex = 901
        '
        'ComboBox23
        '
        Me.ComboBox23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox23.Location = New System.Drawing.Point(194, 72)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox23.TabIndex = 1128
        Me.ComboBox23.Tag = "3"
        Me.ComboBox23.Text = "60º"
        '
        'delay_bafle2
        '
        Me.delay_bafle2.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle2.DecimalPlaces = 3
        Me.delay_bafle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle2.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle2.Location = New System.Drawing.Point(100, 47)
        Me.delay_bafle2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle2.Name = "delay_bafle2"
        Me.delay_bafle2.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle2.TabIndex = 900
        '
        'ComboBox22
        '
        Me.ComboBox22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox22.Location = New System.Drawing.Point(194, 47)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox22.TabIndex = 1127
        Me.ComboBox22.Tag = "2"
        Me.ComboBox22.Text = "60º"
        '
        'delay_bafle1
        '
        Me.delay_bafle1.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle1.DecimalPlaces = 3
        Me.delay_bafle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle1.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle1.Location = New System.Drawing.Point(100, 21)
        Me.delay_bafle1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle1.Name = "delay_bafle1"
        Me.delay_bafle1.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle1.TabIndex = 899
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label168.Location = New System.Drawing.Point(235, 7)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(63, 13)
        Me.Label168.TabIndex = 1104
        Me.Label168.Text = "Directividad"
        '
        'delay_bafle10
        '
        Me.delay_bafle10.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle10.DecimalPlaces = 3
        Me.delay_bafle10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle10.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle10.Location = New System.Drawing.Point(100, 259)
        Me.delay_bafle10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle10.Name = "delay_bafle10"
        Me.delay_bafle10.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle10.TabIndex = 922
        '
        'ComboBox21
        '
        Me.ComboBox21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"10º", "20º", "30º", "40º", "50º", "60º", "70º", "80º", "90º", "100º", "110º", "120º", "130º", "140º", "150º", "Flat-omni"})
        Me.ComboBox21.Location = New System.Drawing.Point(194, 20)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(148, 26)
        Me.ComboBox21.TabIndex = 1105
        Me.ComboBox21.Tag = "1"
        Me.ComboBox21.Text = "60º"
        '
        'delay_bafle9
        '
        Me.delay_bafle9.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle9.DecimalPlaces = 3
        Me.delay_bafle9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle9.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle9.Location = New System.Drawing.Point(100, 230)
        Me.delay_bafle9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle9.Name = "delay_bafle9"
        Me.delay_bafle9.Size = New System.Drawing.Size(88, 26)
        Me.delay_bafle9.TabIndex = 921
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.ForeColor = System.Drawing.Color.Green
        Me.Label129.Location = New System.Drawing.Point(116, 7)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(53, 13)
        Me.Label129.TabIndex = 928
        Me.Label129.Text = "Delay(ms)"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.ForeColor = System.Drawing.Color.Green
        Me.Label127.Location = New System.Drawing.Point(23, 6)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(51, 13)
        Me.Label127.TabIndex = 942
        Me.Label127.Text = "Gain (dB)"
        '
        'gain_bafle2
        '
        Me.gain_bafle2.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle2.DecimalPlaces = 3
        Me.gain_bafle2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle2.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle2.Location = New System.Drawing.Point(6, 47)
        Me.gain_bafle2.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle2.Name = "gain_bafle2"
        Me.gain_bafle2.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle2.TabIndex = 943
        '
        'gain_bafle3
        '
        Me.gain_bafle3.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle3.DecimalPlaces = 3
        Me.gain_bafle3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle3.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle3.Location = New System.Drawing.Point(6, 72)
        Me.gain_bafle3.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle3.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle3.Name = "gain_bafle3"
        Me.gain_bafle3.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle3.TabIndex = 944
        '
        'gain_bafle4
        '
        Me.gain_bafle4.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle4.DecimalPlaces = 3
        Me.gain_bafle4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle4.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle4.Location = New System.Drawing.Point(6, 98)
        Me.gain_bafle4.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle4.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle4.Name = "gain_bafle4"
        Me.gain_bafle4.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle4.TabIndex = 945
        '
        'gain_bafle5
        '
        Me.gain_bafle5.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle5.DecimalPlaces = 3
        Me.gain_bafle5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle5.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle5.Location = New System.Drawing.Point(6, 124)
        Me.gain_bafle5.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle5.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle5.Name = "gain_bafle5"
        Me.gain_bafle5.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle5.TabIndex = 946
        '
        'gain_bafle6
        '
        Me.gain_bafle6.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle6.DecimalPlaces = 3
        Me.gain_bafle6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle6.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle6.Location = New System.Drawing.Point(6, 150)
        Me.gain_bafle6.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle6.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle6.Name = "gain_bafle6"
        Me.gain_bafle6.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle6.TabIndex = 947
        '
        'gain_bafle7
        '
        Me.gain_bafle7.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle7.DecimalPlaces = 3
        Me.gain_bafle7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle7.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle7.Location = New System.Drawing.Point(6, 175)
        Me.gain_bafle7.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle7.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle7.Name = "gain_bafle7"
        Me.gain_bafle7.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle7.TabIndex = 948
        '
        'gain_bafle8
        '
        Me.gain_bafle8.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle8.DecimalPlaces = 3
        Me.gain_bafle8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle8.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle8.Location = New System.Drawing.Point(6, 201)
        Me.gain_bafle8.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle8.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle8.Name = "gain_bafle8"
        Me.gain_bafle8.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle8.TabIndex = 949
        '
        'gain_bafle9
        '
        Me.gain_bafle9.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle9.DecimalPlaces = 3
        Me.gain_bafle9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle9.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle9.Location = New System.Drawing.Point(6, 229)
        Me.gain_bafle9.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle9.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle9.Name = "gain_bafle9"
        Me.gain_bafle9.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle9.TabIndex = 950
        '
        'gain_bafle10
        '
        Me.gain_bafle10.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle10.DecimalPlaces = 3
        Me.gain_bafle10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle10.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle10.Location = New System.Drawing.Point(6, 258)
        Me.gain_bafle10.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle10.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle10.Name = "gain_bafle10"
        Me.gain_bafle10.Size = New System.Drawing.Size(88, 26)
        Me.gain_bafle10.TabIndex = 951
        '
        'orientacion16
        '
        Me.orientacion16.FormattingEnabled = True
        Me.orientacion16.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion16.Location = New System.Drawing.Point(405, 745)
        Me.orientacion16.Name = "orientacion16"
        Me.orientacion16.Size = New System.Drawing.Size(70, 21)
        Me.orientacion16.TabIndex = 1116
        Me.orientacion16.Text = "Vertical"
        Me.orientacion16.Visible = False
        '
        'orientacion15
        '
        Me.orientacion15.FormattingEnabled = True
        Me.orientacion15.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion15.Location = New System.Drawing.Point(405, 717)
        Me.orientacion15.Name = "orientacion15"
        Me.orientacion15.Size = New System.Drawing.Size(70, 21)
        Me.orientacion15.TabIndex = 1115
        Me.orientacion15.Text = "Vertical"
        Me.orientacion15.Visible = False
        '
        'orientacion14
        '
        Me.orientacion14.FormattingEnabled = True
        Me.orientacion14.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion14.Location = New System.Drawing.Point(405, 689)
        Me.orientacion14.Name = "orientacion14"
        Me.orientacion14.Size = New System.Drawing.Size(70, 21)
        Me.orientacion14.TabIndex = 1114
        Me.orientacion14.Text = "Vertical"
        Me.orientacion14.Visible = False
        '
        'orientacion13
        '
        Me.orientacion13.FormattingEnabled = True
    End Sub

End Class
