Partial Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'cajax11_bajos
        '
        Me.cajax11_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax11_bajos.TabIndex = 1040
        Me.cajax11_bajos.Tag = "11"
        '
        'check_bajos2
        '
        Me.check_bajos2.AutoSize = True
        Me.check_bajos2.Location = New System.Drawing.Point(44, 83)
        Me.check_bajos2.Name = "check_bajos2"
        Me.check_bajos2.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos2.TabIndex = 1128
        Me.check_bajos2.Tag = "2"
        Me.check_bajos2.UseVisualStyleBackColor = True
        '
        'cajax12_bajos
        '
        Me.cajax12_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax12_bajos.DecimalPlaces = 3
        Me.cajax12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax12_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax12_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax12_bajos.Location = New System.Drawing.Point(6, 319)
        Me.cajax12_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax12_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax12_bajos.Name = "cajax12_bajos"
        Me.cajax12_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax12_bajos.TabIndex = 1041
        Me.cajax12_bajos.Tag = "12"
        '
        'check_bajos1
        '
        Me.check_bajos1.AutoSize = True
        Me.check_bajos1.Location = New System.Drawing.Point(44, 59)
        Me.check_bajos1.Name = "check_bajos1"
        Me.check_bajos1.Size = New System.Drawing.Size(15, 14)
        Me.check_bajos1.TabIndex = 1127
        Me.check_bajos1.Tag = "1"
        Me.check_bajos1.UseVisualStyleBackColor = True
        '
        'cajax14_bajos
        '
        Me.cajax14_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax14_bajos.DecimalPlaces = 3
        Me.cajax14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax14_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax14_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax14_bajos.Location = New System.Drawing.Point(6, 372)
        Me.cajax14_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax14_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax14_bajos.Name = "cajax14_bajos"
        Me.cajax14_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax14_bajos.TabIndex = 1043
        Me.cajax14_bajos.Tag = "14"
        '
        'cajax13_bajos
        '
        Me.cajax13_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax13_bajos.DecimalPlaces = 3
        Me.cajax13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax13_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax13_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax13_bajos.Location = New System.Drawing.Point(6, 344)
        Me.cajax13_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax13_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax13_bajos.Name = "cajax13_bajos"
        Me.cajax13_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax13_bajos.TabIndex = 1042
        Me.cajax13_bajos.Tag = "13"
        '
        'rotacion15_bajos
        '
        Me.rotacion15_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion15_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion15_bajos.Location = New System.Drawing.Point(194, 398)
        Me.rotacion15_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion15_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion15_bajos.Name = "rotacion15_bajos"
        Me.rotacion15_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion15_bajos.TabIndex = 1016
        Me.rotacion15_bajos.Tag = "15"
        '
        'rotacion16_bajos
        '
        Me.rotacion16_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion16_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion16_bajos.Location = New System.Drawing.Point(194, 428)
        Me.rotacion16_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion16_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion16_bajos.Name = "rotacion16_bajos"
        Me.rotacion16_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion16_bajos.TabIndex = 1017
        Me.rotacion16_bajos.Tag = "16"
        '
        'rotacion11_bajos
        '
        Me.rotacion11_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion11_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion11_bajos.Location = New System.Drawing.Point(194, 293)
        Me.rotacion11_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion11_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion11_bajos.Name = "rotacion11_bajos"
        Me.rotacion11_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion11_bajos.TabIndex = 1000
        Me.rotacion11_bajos.Tag = "11"
        '
        'rotacion12_bajos
        '
        Me.rotacion12_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion12_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion12_bajos.Location = New System.Drawing.Point(194, 319)
        Me.rotacion12_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion12_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion12_bajos.Name = "rotacion12_bajos"
        Me.rotacion12_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion12_bajos.TabIndex = 1001
        Me.rotacion12_bajos.Tag = "12"
        '
        'rotacion13_bajos
        '
        Me.rotacion13_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion13_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion13_bajos.Location = New System.Drawing.Point(194, 344)
        Me.rotacion13_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion13_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion13_bajos.Name = "rotacion13_bajos"
        Me.rotacion13_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion13_bajos.TabIndex = 1002
        Me.rotacion13_bajos.Tag = "13"
        '
        'rotacion14_bajos
        '
        Me.rotacion14_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion14_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion14_bajos.Location = New System.Drawing.Point(194, 372)
        Me.rotacion14_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion14_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion14_bajos.Name = "rotacion14_bajos"
        Me.rotacion14_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion14_bajos.TabIndex = 1003
        Me.rotacion14_bajos.Tag = "14"
        '
        'cajay9_bajos
        '
        Me.cajay9_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay9_bajos.DecimalPlaces = 3
        Me.cajay9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay9_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay9_bajos.Location = New System.Drawing.Point(100, 235)
        Me.cajay9_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay9_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay9_bajos.Name = "cajay9_bajos"
        Me.cajay9_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay9_bajos.TabIndex = 980
        Me.cajay9_bajos.Tag = "9"
        '
        'cajay10_bajos
        '
        Me.cajay10_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay10_bajos.DecimalPlaces = 3
        Me.cajay10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay10_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay10_bajos.Location = New System.Drawing.Point(100, 264)
        Me.cajay10_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay10_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay10_bajos.Name = "cajay10_bajos"
        Me.cajay10_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay10_bajos.TabIndex = 981
        Me.cajay10_bajos.Tag = "10"
        '
        'cajay1_bajos
        '
        Me.cajay1_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay1_bajos.DecimalPlaces = 3
        Me.cajay1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay1_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay1_bajos.Location = New System.Drawing.Point(100, 26)
        Me.cajay1_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay1_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay1_bajos.Name = "cajay1_bajos"
        Me.cajay1_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay1_bajos.TabIndex = 972
        Me.cajay1_bajos.Tag = "1"
        '
        'cajay2_bajos
        '
        Me.cajay2_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay2_bajos.DecimalPlaces = 3
        Me.cajay2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay2_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay2_bajos.Location = New System.Drawing.Point(100, 52)
        Me.cajay2_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay2_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay2_bajos.Name = "cajay2_bajos"
        Me.cajay2_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay2_bajos.TabIndex = 973
        Me.cajay2_bajos.Tag = "2"
        '
        'cajay3_bajos
        '
        Me.cajay3_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay3_bajos.DecimalPlaces = 3
        Me.cajay3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay3_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay3_bajos.Location = New System.Drawing.Point(100, 77)
        Me.cajay3_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay3_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay3_bajos.Name = "cajay3_bajos"
        Me.cajay3_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay3_bajos.TabIndex = 974
        Me.cajay3_bajos.Tag = "3"
        '
        'cajay4_bajos
        '
        Me.cajay4_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay4_bajos.DecimalPlaces = 3
        Me.cajay4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay4_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay4_bajos.Location = New System.Drawing.Point(100, 103)
        Me.cajay4_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay4_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay4_bajos.Name = "cajay4_bajos"
        Me.cajay4_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay4_bajos.TabIndex = 975
        Me.cajay4_bajos.Tag = "4"
        '
        'cajay5_bajos
        '
        Me.cajay5_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay5_bajos.DecimalPlaces = 3
        Me.cajay5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay5_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay5_bajos.Location = New System.Drawing.Point(100, 130)
        Me.cajay5_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay5_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay5_bajos.Name = "cajay5_bajos"
        Me.cajay5_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay5_bajos.TabIndex = 976
        Me.cajay5_bajos.Tag = "5"
        '
        'cajay6_bajos
        '
        Me.cajay6_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay6_bajos.DecimalPlaces = 3
        Me.cajay6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay6_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay6_bajos.Location = New System.Drawing.Point(100, 156)
        Me.cajay6_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay6_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay6_bajos.Name = "cajay6_bajos"
        Me.cajay6_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay6_bajos.TabIndex = 977
        Me.cajay6_bajos.Tag = "6"
        '
        'cajay8_bajos
        '
        Me.cajay8_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay8_bajos.DecimalPlaces = 3
        Me.cajay8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay8_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay8_bajos.Location = New System.Drawing.Point(100, 209)
        Me.cajay8_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay8_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay8_bajos.Name = "cajay8_bajos"
        Me.cajay8_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay8_bajos.TabIndex = 979
        Me.cajay8_bajos.Tag = "8"
        '
        'cajay7_bajos
        '
        Me.cajay7_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay7_bajos.DecimalPlaces = 3
        Me.cajay7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay7_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay7_bajos.Location = New System.Drawing.Point(100, 181)
        Me.cajay7_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay7_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay7_bajos.Name = "cajay7_bajos"
        Me.cajay7_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajay7_bajos.TabIndex = 978
        Me.cajay7_bajos.Tag = "7"
        '
        'cajax9_bajos
        '
        Me.cajax9_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax9_bajos.DecimalPlaces = 3
        Me.cajax9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax9_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax9_bajos.Location = New System.Drawing.Point(6, 235)
        Me.cajax9_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax9_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax9_bajos.Name = "cajax9_bajos"
        Me.cajax9_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax9_bajos.TabIndex = 970
        Me.cajax9_bajos.Tag = "9"
        '
        'cajax10_bajos
        '
        Me.cajax10_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax10_bajos.DecimalPlaces = 3
        Me.cajax10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax10_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax10_bajos.Location = New System.Drawing.Point(6, 264)
        Me.cajax10_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax10_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax10_bajos.Name = "cajax10_bajos"
        Me.cajax10_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax10_bajos.TabIndex = 971
        Me.cajax10_bajos.Tag = "10"
        '
        'cajax1_bajos
        '
        Me.cajax1_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax1_bajos.DecimalPlaces = 3
        Me.cajax1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax1_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax1_bajos.Location = New System.Drawing.Point(6, 26)
        Me.cajax1_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax1_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax1_bajos.Name = "cajax1_bajos"
        Me.cajax1_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax1_bajos.TabIndex = 962
        Me.cajax1_bajos.Tag = "1"
        '
        'cajax2_bajos
        '
        Me.cajax2_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax2_bajos.DecimalPlaces = 3
        Me.cajax2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax2_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax2_bajos.Location = New System.Drawing.Point(6, 52)
        Me.cajax2_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax2_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax2_bajos.Name = "cajax2_bajos"
        Me.cajax2_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax2_bajos.TabIndex = 963
        Me.cajax2_bajos.Tag = "2"
        '
        'cajax3_bajos
        '
        Me.cajax3_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax3_bajos.DecimalPlaces = 3
        Me.cajax3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax3_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax3_bajos.Location = New System.Drawing.Point(6, 77)
        Me.cajax3_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax3_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax3_bajos.Name = "cajax3_bajos"
        Me.cajax3_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax3_bajos.TabIndex = 964
        Me.cajax3_bajos.Tag = "3"
        '
        'cajax4_bajos
        '
        Me.cajax4_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax4_bajos.DecimalPlaces = 3
        Me.cajax4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax4_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax4_bajos.Location = New System.Drawing.Point(6, 103)
        Me.cajax4_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax4_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax4_bajos.Name = "cajax4_bajos"
        Me.cajax4_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax4_bajos.TabIndex = 965
        Me.cajax4_bajos.Tag = "4"
        '
        'cajax5_bajos
        '
        Me.cajax5_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax5_bajos.DecimalPlaces = 3
        Me.cajax5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax5_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax5_bajos.Location = New System.Drawing.Point(6, 130)
        Me.cajax5_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax5_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax5_bajos.Name = "cajax5_bajos"
        Me.cajax5_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax5_bajos.TabIndex = 966
        Me.cajax5_bajos.Tag = "5"
        '
        'cajax6_bajos
        '
        Me.cajax6_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax6_bajos.DecimalPlaces = 3
        Me.cajax6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax6_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax6_bajos.Location = New System.Drawing.Point(6, 156)
        Me.cajax6_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax6_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax6_bajos.Name = "cajax6_bajos"
        Me.cajax6_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax6_bajos.TabIndex = 967
        Me.cajax6_bajos.Tag = "6"
        '
        'cajax8_bajos
        '
        Me.cajax8_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax8_bajos.DecimalPlaces = 3
        Me.cajax8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax8_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax8_bajos.Location = New System.Drawing.Point(6, 209)
        Me.cajax8_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax8_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax8_bajos.Name = "cajax8_bajos"
        Me.cajax8_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax8_bajos.TabIndex = 969
        Me.cajax8_bajos.Tag = "8"
        '
        'cajax7_bajos
        '
        Me.cajax7_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax7_bajos.DecimalPlaces = 3
        Me.cajax7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax7_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax7_bajos.Location = New System.Drawing.Point(6, 181)
        Me.cajax7_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax7_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax7_bajos.Name = "cajax7_bajos"
        Me.cajax7_bajos.Size = New System.Drawing.Size(88, 26)
        Me.cajax7_bajos.TabIndex = 968
        Me.cajax7_bajos.Tag = "7"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Honeydew
        Me.Label35.Location = New System.Drawing.Point(136, 10)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 13)
        Me.Label35.TabIndex = 929
        Me.Label35.Text = "Y"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Green
        Me.Label39.Location = New System.Drawing.Point(193, 13)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 927
        Me.Label39.Text = "Angulo"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Honeydew
        Me.Label40.Location = New System.Drawing.Point(38, 11)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(14, 13)
        Me.Label40.TabIndex = 926
        Me.Label40.Text = "X"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(10, 39)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(19, 13)
        Me.Label41.TabIndex = 925
        Me.Label41.Text = "Nº"
        '
        'rotacion9_bajos
        '
        Me.rotacion9_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion9_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion9_bajos.Location = New System.Drawing.Point(194, 235)
        Me.rotacion9_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion9_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion9_bajos.Name = "rotacion9_bajos"
        Me.rotacion9_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion9_bajos.TabIndex = 919
        Me.rotacion9_bajos.Tag = "9"
        '
        'rotacion10_bajos
        '
        Me.rotacion10_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion10_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion10_bajos.Location = New System.Drawing.Point(194, 265)
        Me.rotacion10_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion10_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion10_bajos.Name = "rotacion10_bajos"
        Me.rotacion10_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion10_bajos.TabIndex = 920
        Me.rotacion10_bajos.Tag = "10"
        '
        'rotacion1_bajos
        '
        Me.rotacion1_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion1_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion1_bajos.Location = New System.Drawing.Point(194, 26)
        Me.rotacion1_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion1_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion1_bajos.Name = "rotacion1_bajos"
        Me.rotacion1_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion1_bajos.TabIndex = 891
        Me.rotacion1_bajos.Tag = "1"
        '
        'rotacion2_bajos
        '
        Me.rotacion2_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion2_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion2_bajos.Location = New System.Drawing.Point(194, 52)
        Me.rotacion2_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion2_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion2_bajos.Name = "rotacion2_bajos"
        Me.rotacion2_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion2_bajos.TabIndex = 892
        Me.rotacion2_bajos.Tag = "2"
        '
        'rotacion3_bajos
        '
        Me.rotacion3_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion3_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion3_bajos.Location = New System.Drawing.Point(194, 77)
        Me.rotacion3_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion3_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion3_bajos.Name = "rotacion3_bajos"
        Me.rotacion3_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion3_bajos.TabIndex = 893
        Me.rotacion3_bajos.Tag = "3"
        '
        'rotacion4_bajos
        '
        Me.rotacion4_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion4_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion4_bajos.Location = New System.Drawing.Point(194, 103)
        Me.rotacion4_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion4_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion4_bajos.Name = "rotacion4_bajos"
        Me.rotacion4_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion4_bajos.TabIndex = 894
        Me.rotacion4_bajos.Tag = "4"
        '
        'rotacion5_bajos
        '
        Me.rotacion5_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion5_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion5_bajos.Location = New System.Drawing.Point(194, 130)
        Me.rotacion5_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion5_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion5_bajos.Name = "rotacion5_bajos"
        Me.rotacion5_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion5_bajos.TabIndex = 895
        Me.rotacion5_bajos.Tag = "5"
        '
        'rotacion6_bajos
        '
        Me.rotacion6_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion6_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion6_bajos.Location = New System.Drawing.Point(194, 156)
        Me.rotacion6_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion6_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion6_bajos.Name = "rotacion6_bajos"
        Me.rotacion6_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion6_bajos.TabIndex = 896
        Me.rotacion6_bajos.Tag = "6"
        '
        'rotacion7_bajos
        '
        Me.rotacion7_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion7_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion7_bajos.Location = New System.Drawing.Point(194, 181)
        Me.rotacion7_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion7_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion7_bajos.Name = "rotacion7_bajos"
        Me.rotacion7_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion7_bajos.TabIndex = 897
        Me.rotacion7_bajos.Tag = "7"
        '
        'rotacion8_bajos
        '
        Me.rotacion8_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion8_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion8_bajos.Location = New System.Drawing.Point(194, 209)
        Me.rotacion8_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion8_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion8_bajos.Name = "rotacion8_bajos"
        Me.rotacion8_bajos.Size = New System.Drawing.Size(65, 26)
        Me.rotacion8_bajos.TabIndex = 898
        Me.rotacion8_bajos.Tag = "8"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Control
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.mutegrupos)
        Me.Panel9.Controls.Add(Me.polaridadgrupos)
        Me.Panel9.Controls.Add(Me.Label65)
        Me.Panel9.Controls.Add(Me.movimiento)
        Me.Panel9.Controls.Add(Me.Label109)
        Me.Panel9.Controls.Add(Me.subs_destruction)
        Me.Panel9.Controls.Add(Me.Label55)
        Me.Panel9.Controls.Add(Me.gain_master_bajos)
        Me.Panel9.Controls.Add(Me.Label56)
        Me.Panel9.Controls.Add(Me.Label107)
        Me.Panel9.Controls.Add(Me.Button17)
        Me.Panel9.Controls.Add(Me.delay_master_bajos)
        Me.Panel9.Controls.Add(Me.NumericUpDown3)
        Me.Panel9.Controls.Add(Me.Label108)
        Me.Panel9.Controls.Add(Me.Button15)
        Me.Panel9.Controls.Add(Me.mute_master_bajos)
        Me.Panel9.Controls.Add(Me.Label57)
        Me.Panel9.Controls.Add(Me.Button16)
        Me.Panel9.Controls.Add(Me.Label64)
        Me.Panel9.Controls.Add(Me.Button18)
        Me.Panel9.Controls.Add(Me.NumericUpDown4)
        Me.Panel9.Controls.Add(Me.grupito)
        Me.Panel9.Controls.Add(Me.NumericUpDown5)
        Me.Panel9.Location = New System.Drawing.Point(6, 476)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(551, 156)
        Me.Panel9.TabIndex = 1294
        '
        'mutegrupos
        '
        Me.mutegrupos.Image = My.Resources.Resources.mute2
        Me.mutegrupos.Location = New System.Drawing.Point(210, 94)
        Me.mutegrupos.Name = "mutegrupos"
        Me.mutegrupos.Size = New System.Drawing.Size(20, 20)
        Me.mutegrupos.TabIndex = 1296
        Me.mutegrupos.UseVisualStyleBackColor = True
        '
        'polaridadgrupos
        '
        Me.polaridadgrupos.Image = My.Resources.Resources.desactivada
        Me.polaridadgrupos.Location = New System.Drawing.Point(236, 94)
        Me.polaridadgrupos.Name = "polaridadgrupos"
        Me.polaridadgrupos.Size = New System.Drawing.Size(17, 20)
        Me.polaridadgrupos.TabIndex = 1295
        Me.polaridadgrupos.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Green
        Me.Label65.Location = New System.Drawing.Point(419, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(57, 13)
        Me.Label65.TabIndex = 1295
        Me.Label65.Text = "Velocidad:"
        '
        'movimiento
        '
        Me.movimiento.BackColor = System.Drawing.Color.Silver
        Me.movimiento.DecimalPlaces = 1
        Me.movimiento.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movimiento.ForeColor = System.Drawing.Color.Black
        Me.movimiento.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.movimiento.Location = New System.Drawing.Point(422, 32)
        Me.movimiento.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.movimiento.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.movimiento.Name = "movimiento"
        Me.movimiento.Size = New System.Drawing.Size(54, 26)
        Me.movimiento.TabIndex = 1294
        Me.movimiento.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(32, 8)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(80, 14)
        Me.Label109.TabIndex = 1065
        Me.Label109.Text = "Master Subs:"
        '
        'subs_destruction
        '
        Me.subs_destruction.ForeColor = System.Drawing.Color.Black
        Me.subs_destruction.Location = New System.Drawing.Point(35, 121)
        Me.subs_destruction.Name = "subs_destruction"
        Me.subs_destruction.Size = New System.Drawing.Size(103, 20)
        Me.subs_destruction.TabIndex = 1064
        Me.subs_destruction.Text = "Desactivar todos"
        Me.subs_destruction.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(207, 35)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(44, 14)
        Me.Label55.TabIndex = 1287
        Me.Label55.Text = "Grupo:"
        '
        'gain_master_bajos
        '
        Me.gain_master_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain_master_bajos.DecimalPlaces = 3
        Me.gain_master_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain_master_bajos.Location = New System.Drawing.Point(35, 38)
        Me.gain_master_bajos.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
    End Sub
End Class
