Partial Public Class planner
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(planner))
        '
        'baflex14
        '
        Me.baflex14.DecimalPlaces = 2
        Me.baflex14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex14.ForeColor = System.Drawing.Color.Black
        Me.baflex14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex14.Location = New System.Drawing.Point(76, 520)
        Me.baflex14.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex14.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex14.Name = "baflex14"
        Me.baflex14.Size = New System.Drawing.Size(47, 22)
        Me.baflex14.TabIndex = 1043
        Me.baflex14.Tag = "14"
        '
        'baflex13
        '
        Me.baflex13.BackColor = System.Drawing.Color.Silver
        Me.baflex13.DecimalPlaces = 2
        Me.baflex13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex13.ForeColor = System.Drawing.Color.Black
        Me.baflex13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex13.Location = New System.Drawing.Point(76, 492)
        Me.baflex13.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex13.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex13.Name = "baflex13"
        Me.baflex13.Size = New System.Drawing.Size(47, 22)
        Me.baflex13.TabIndex = 1042
        Me.baflex13.Tag = "13"
        '
        'mute_bafle16
        '
        Me.mute_bafle16.Image = CType(resources.GetObject("mute_bafle16.Image"), System.Drawing.Image)
        Me.mute_bafle16.Location = New System.Drawing.Point(50, 577)
        Me.mute_bafle16.Name = "mute_bafle16"
        Me.mute_bafle16.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle16.TabIndex = 1039
        Me.mute_bafle16.Tag = "16"
        Me.mute_bafle16.UseVisualStyleBackColor = True
        '
        'mute_bafle15
        '
        Me.mute_bafle15.Image = CType(resources.GetObject("mute_bafle15.Image"), System.Drawing.Image)
        Me.mute_bafle15.Location = New System.Drawing.Point(50, 550)
        Me.mute_bafle15.Name = "mute_bafle15"
        Me.mute_bafle15.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle15.TabIndex = 1038
        Me.mute_bafle15.Tag = "15"
        Me.mute_bafle15.UseVisualStyleBackColor = True
        '
        'mute_bafle14
        '
        Me.mute_bafle14.Image = CType(resources.GetObject("mute_bafle14.Image"), System.Drawing.Image)
        Me.mute_bafle14.Location = New System.Drawing.Point(50, 521)
        Me.mute_bafle14.Name = "mute_bafle14"
        Me.mute_bafle14.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle14.TabIndex = 1037
        Me.mute_bafle14.Tag = "14"
        Me.mute_bafle14.UseVisualStyleBackColor = True
        '
        'mute_bafle13
        '
        Me.mute_bafle13.Image = CType(resources.GetObject("mute_bafle13.Image"), System.Drawing.Image)
        Me.mute_bafle13.Location = New System.Drawing.Point(50, 494)
        Me.mute_bafle13.Name = "mute_bafle13"
        Me.mute_bafle13.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle13.TabIndex = 1036
        Me.mute_bafle13.Tag = "13"
        Me.mute_bafle13.UseVisualStyleBackColor = True
        '
        'mute_bafle12
        '
        Me.mute_bafle12.Image = CType(resources.GetObject("mute_bafle12.Image"), System.Drawing.Image)
        Me.mute_bafle12.Location = New System.Drawing.Point(50, 424)
        Me.mute_bafle12.Name = "mute_bafle12"
        Me.mute_bafle12.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle12.TabIndex = 1035
        Me.mute_bafle12.Tag = "12"
        Me.mute_bafle12.UseVisualStyleBackColor = True
        '
        'mute_bafle11
        '
        Me.mute_bafle11.Image = CType(resources.GetObject("mute_bafle11.Image"), System.Drawing.Image)
        Me.mute_bafle11.Location = New System.Drawing.Point(50, 398)
        Me.mute_bafle11.Name = "mute_bafle11"
        Me.mute_bafle11.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle11.TabIndex = 1034
        Me.mute_bafle11.Tag = "11"
        Me.mute_bafle11.UseVisualStyleBackColor = True
        '
        'gain_bafle16
        '
        Me.gain_bafle16.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle16.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle16.Location = New System.Drawing.Point(180, 574)
        Me.gain_bafle16.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle16.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle16.Name = "gain_bafle16"
        Me.gain_bafle16.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle16.TabIndex = 1033
        Me.gain_bafle16.Tag = "16"
        '
        'gain_bafle15
        '
        Me.gain_bafle15.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle15.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle15.Location = New System.Drawing.Point(180, 545)
        Me.gain_bafle15.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle15.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle15.Name = "gain_bafle15"
        Me.gain_bafle15.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle15.TabIndex = 1032
        Me.gain_bafle15.Tag = "15"
        '
        'gain_bafle14
        '
        Me.gain_bafle14.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle14.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle14.Location = New System.Drawing.Point(180, 517)
        Me.gain_bafle14.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle14.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle14.Name = "gain_bafle14"
        Me.gain_bafle14.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle14.TabIndex = 1031
        Me.gain_bafle14.Tag = "14"
        '
        'gain_bafle13
        '
        Me.gain_bafle13.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle13.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle13.Location = New System.Drawing.Point(180, 491)
        Me.gain_bafle13.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle13.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle13.Name = "gain_bafle13"
        Me.gain_bafle13.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle13.TabIndex = 1030
        Me.gain_bafle13.Tag = "13"
        '
        'gain_bafle12
        '
        Me.gain_bafle12.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle12.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle12.Location = New System.Drawing.Point(180, 421)
        Me.gain_bafle12.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle12.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle12.Name = "gain_bafle12"
        Me.gain_bafle12.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle12.TabIndex = 1029
        Me.gain_bafle12.Tag = "12"
        '
        'gain_bafle11
        '
        Me.gain_bafle11.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle11.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle11.Location = New System.Drawing.Point(180, 395)
        Me.gain_bafle11.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle11.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle11.Name = "gain_bafle11"
        Me.gain_bafle11.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle11.TabIndex = 1028
        Me.gain_bafle11.Tag = "11"
        '
        'rotacion_bafle15
        '
        Me.rotacion_bafle15.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle15.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle15.Location = New System.Drawing.Point(231, 544)
        Me.rotacion_bafle15.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle15.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle15.Name = "rotacion_bafle15"
        Me.rotacion_bafle15.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle15.TabIndex = 1016
        Me.rotacion_bafle15.Tag = "15"
        '
        'rotacion_bafle16
        '
        Me.rotacion_bafle16.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle16.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle16.Location = New System.Drawing.Point(231, 574)
        Me.rotacion_bafle16.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle16.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle16.Name = "rotacion_bafle16"
        Me.rotacion_bafle16.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle16.TabIndex = 1017
        Me.rotacion_bafle16.Tag = "16"
        '
        'rotacion_bafle11
        '
        Me.rotacion_bafle11.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle11.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle11.Location = New System.Drawing.Point(231, 394)
        Me.rotacion_bafle11.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle11.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle11.Name = "rotacion_bafle11"
        Me.rotacion_bafle11.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle11.TabIndex = 1000
        Me.rotacion_bafle11.Tag = "11"
        '
        'rotacion_bafle12
        '
        Me.rotacion_bafle12.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle12.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle12.Location = New System.Drawing.Point(231, 420)
        Me.rotacion_bafle12.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle12.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle12.Name = "rotacion_bafle12"
        Me.rotacion_bafle12.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle12.TabIndex = 1001
        Me.rotacion_bafle12.Tag = "12"
        '
        'rotacion_bafle13
        '
        Me.rotacion_bafle13.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle13.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle13.Location = New System.Drawing.Point(231, 490)
        Me.rotacion_bafle13.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle13.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle13.Name = "rotacion_bafle13"
        Me.rotacion_bafle13.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle13.TabIndex = 1002
        Me.rotacion_bafle13.Tag = "13"
        '
        'rotacion_bafle14
        '
        Me.rotacion_bafle14.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle14.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle14.Location = New System.Drawing.Point(231, 518)
        Me.rotacion_bafle14.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle14.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle14.Name = "rotacion_bafle14"
        Me.rotacion_bafle14.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle14.TabIndex = 1003
        Me.rotacion_bafle14.Tag = "14"
        '
        'bafley9
        '
        Me.bafley9.BackColor = System.Drawing.Color.Silver
        Me.bafley9.DecimalPlaces = 2
        Me.bafley9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley9.ForeColor = System.Drawing.Color.Black
        Me.bafley9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley9.Location = New System.Drawing.Point(126, 341)
        Me.bafley9.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley9.Name = "bafley9"
        Me.bafley9.Size = New System.Drawing.Size(48, 22)
        Me.bafley9.TabIndex = 980
        Me.bafley9.Tag = "9"
        '
        'bafley10
        '
        Me.bafley10.BackColor = System.Drawing.Color.Silver
        Me.bafley10.DecimalPlaces = 2
        Me.bafley10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley10.ForeColor = System.Drawing.Color.Black
        Me.bafley10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley10.Location = New System.Drawing.Point(126, 370)
        Me.bafley10.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley10.Name = "bafley10"
        Me.bafley10.Size = New System.Drawing.Size(48, 22)
        Me.bafley10.TabIndex = 981
        Me.bafley10.Tag = "10"
        '
        'bafley1
        '
        Me.bafley1.BackColor = System.Drawing.Color.Silver
        Me.bafley1.DecimalPlaces = 2
        Me.bafley1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley1.ForeColor = System.Drawing.Color.Black
        Me.bafley1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley1.Location = New System.Drawing.Point(126, 42)
        Me.bafley1.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley1.Name = "bafley1"
        Me.bafley1.Size = New System.Drawing.Size(48, 22)
        Me.bafley1.TabIndex = 972
        Me.bafley1.Tag = "1"
        '
        'bafley2
        '
        Me.bafley2.BackColor = System.Drawing.Color.Silver
        Me.bafley2.DecimalPlaces = 2
        Me.bafley2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley2.ForeColor = System.Drawing.Color.Black
        Me.bafley2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley2.Location = New System.Drawing.Point(126, 68)
        Me.bafley2.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley2.Name = "bafley2"
        Me.bafley2.Size = New System.Drawing.Size(48, 22)
        Me.bafley2.TabIndex = 973
        Me.bafley2.Tag = "2"
        '
        'bafley3
        '
        Me.bafley3.BackColor = System.Drawing.Color.Silver
        Me.bafley3.DecimalPlaces = 2
        Me.bafley3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley3.ForeColor = System.Drawing.Color.Black
        Me.bafley3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley3.Location = New System.Drawing.Point(126, 93)
        Me.bafley3.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley3.Name = "bafley3"
        Me.bafley3.Size = New System.Drawing.Size(48, 22)
        Me.bafley3.TabIndex = 974
        Me.bafley3.Tag = "3"
        '
        'bafley4
        '
        Me.bafley4.BackColor = System.Drawing.Color.Silver
        Me.bafley4.DecimalPlaces = 2
        Me.bafley4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley4.ForeColor = System.Drawing.Color.Black
        Me.bafley4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley4.Location = New System.Drawing.Point(126, 119)
        Me.bafley4.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley4.Name = "bafley4"
        Me.bafley4.Size = New System.Drawing.Size(48, 22)
        Me.bafley4.TabIndex = 975
        Me.bafley4.Tag = "4"
        '
        'bafley5
        '
        Me.bafley5.BackColor = System.Drawing.Color.Silver
        Me.bafley5.DecimalPlaces = 2
        Me.bafley5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley5.ForeColor = System.Drawing.Color.Black
        Me.bafley5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley5.Location = New System.Drawing.Point(126, 192)
        Me.bafley5.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley5.Name = "bafley5"
        Me.bafley5.Size = New System.Drawing.Size(48, 22)
        Me.bafley5.TabIndex = 976
        Me.bafley5.Tag = "5"
        '
        'bafley6
        '
        Me.bafley6.BackColor = System.Drawing.Color.Silver
        Me.bafley6.DecimalPlaces = 2
        Me.bafley6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley6.ForeColor = System.Drawing.Color.Black
        Me.bafley6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley6.Location = New System.Drawing.Point(126, 218)
        Me.bafley6.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley6.Name = "bafley6"
        Me.bafley6.Size = New System.Drawing.Size(48, 22)
        Me.bafley6.TabIndex = 977
        Me.bafley6.Tag = "6"
        '
        'bafley8
        '
        Me.bafley8.BackColor = System.Drawing.Color.Silver
        Me.bafley8.DecimalPlaces = 2
        Me.bafley8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley8.ForeColor = System.Drawing.Color.Black
        Me.bafley8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley8.Location = New System.Drawing.Point(126, 271)
        Me.bafley8.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley8.Name = "bafley8"
        Me.bafley8.Size = New System.Drawing.Size(48, 22)
        Me.bafley8.TabIndex = 979
        Me.bafley8.Tag = "8"
        '
        'bafley7
        '
        Me.bafley7.BackColor = System.Drawing.Color.Silver
        Me.bafley7.DecimalPlaces = 2
        Me.bafley7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley7.ForeColor = System.Drawing.Color.Black
        Me.bafley7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley7.Location = New System.Drawing.Point(126, 243)
        Me.bafley7.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley7.Name = "bafley7"
        Me.bafley7.Size = New System.Drawing.Size(48, 22)
        Me.bafley7.TabIndex = 978
        Me.bafley7.Tag = "7"
        '
        'baflex9
        '
        Me.baflex9.BackColor = System.Drawing.Color.Silver
        Me.baflex9.DecimalPlaces = 2
        Me.baflex9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex9.ForeColor = System.Drawing.Color.Black
        Me.baflex9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex9.Location = New System.Drawing.Point(76, 341)
        Me.baflex9.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex9.Name = "baflex9"
        Me.baflex9.Size = New System.Drawing.Size(47, 22)
        Me.baflex9.TabIndex = 970
        Me.baflex9.Tag = "9"
        '
        'baflex10
        '
        Me.baflex10.BackColor = System.Drawing.Color.Silver
        Me.baflex10.DecimalPlaces = 2
        Me.baflex10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex10.ForeColor = System.Drawing.Color.Black
        Me.baflex10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex10.Location = New System.Drawing.Point(76, 370)
        Me.baflex10.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex10.Name = "baflex10"
        Me.baflex10.Size = New System.Drawing.Size(47, 22)
        Me.baflex10.TabIndex = 971
        Me.baflex10.Tag = "10"
        '
        'baflex1
        '
        Me.baflex1.BackColor = System.Drawing.Color.Silver
        Me.baflex1.DecimalPlaces = 2
        Me.baflex1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex1.ForeColor = System.Drawing.Color.Black
        Me.baflex1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex1.Location = New System.Drawing.Point(76, 42)
        Me.baflex1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex1.Name = "baflex1"
        Me.baflex1.Size = New System.Drawing.Size(47, 22)
        Me.baflex1.TabIndex = 962
        Me.baflex1.Tag = "1"
        '
        'baflex2
        '
        Me.baflex2.BackColor = System.Drawing.Color.Silver
        Me.baflex2.DecimalPlaces = 2
        Me.baflex2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex2.ForeColor = System.Drawing.Color.Black
        Me.baflex2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex2.Location = New System.Drawing.Point(76, 68)
        Me.baflex2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex2.Name = "baflex2"
        Me.baflex2.Size = New System.Drawing.Size(47, 22)
        Me.baflex2.TabIndex = 963
        Me.baflex2.Tag = "2"
        '
        'baflex3
        '
        Me.baflex3.BackColor = System.Drawing.Color.Silver
        Me.baflex3.DecimalPlaces = 2
        Me.baflex3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex3.ForeColor = System.Drawing.Color.Black
        Me.baflex3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex3.Location = New System.Drawing.Point(76, 93)
        Me.baflex3.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex3.Name = "baflex3"
        Me.baflex3.Size = New System.Drawing.Size(47, 22)
        Me.baflex3.TabIndex = 964
        Me.baflex3.Tag = "3"
        '
        'baflex4
        '
        Me.baflex4.BackColor = System.Drawing.Color.Silver
        Me.baflex4.DecimalPlaces = 2
        Me.baflex4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex4.ForeColor = System.Drawing.Color.Black
        Me.baflex4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex4.Location = New System.Drawing.Point(76, 119)
        Me.baflex4.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex4.Name = "baflex4"
        Me.baflex4.Size = New System.Drawing.Size(47, 22)
        Me.baflex4.TabIndex = 965
        Me.baflex4.Tag = "4"
        '
        'baflex5
        '
        Me.baflex5.BackColor = System.Drawing.Color.Silver
        Me.baflex5.DecimalPlaces = 2
        Me.baflex5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex5.ForeColor = System.Drawing.Color.Black
        Me.baflex5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex5.Location = New System.Drawing.Point(76, 192)
        Me.baflex5.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex5.Name = "baflex5"
        Me.baflex5.Size = New System.Drawing.Size(47, 22)
        Me.baflex5.TabIndex = 966
        Me.baflex5.Tag = "5"
        '
        'baflex6
        '
        Me.baflex6.BackColor = System.Drawing.Color.Silver
        Me.baflex6.DecimalPlaces = 2
        Me.baflex6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex6.ForeColor = System.Drawing.Color.Black
        Me.baflex6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex6.Location = New System.Drawing.Point(76, 218)
        Me.baflex6.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex6.Name = "baflex6"
        Me.baflex6.Size = New System.Drawing.Size(47, 22)
        Me.baflex6.TabIndex = 967
        Me.baflex6.Tag = "6"
        '
        'baflex8
        '
        Me.baflex8.BackColor = System.Drawing.Color.Silver
        Me.baflex8.DecimalPlaces = 2
        Me.baflex8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex8.ForeColor = System.Drawing.Color.Black
        Me.baflex8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex8.Location = New System.Drawing.Point(76, 271)
        Me.baflex8.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex8.Name = "baflex8"
        Me.baflex8.Size = New System.Drawing.Size(47, 22)
        Me.baflex8.TabIndex = 969
        Me.baflex8.Tag = "8"
        '
        'baflex7
        '
        Me.baflex7.BackColor = System.Drawing.Color.Silver
        Me.baflex7.DecimalPlaces = 2
        Me.baflex7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex7.ForeColor = System.Drawing.Color.Black
        Me.baflex7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex7.Location = New System.Drawing.Point(76, 243)
        Me.baflex7.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex7.Name = "baflex7"
        Me.baflex7.Size = New System.Drawing.Size(47, 22)
        Me.baflex7.TabIndex = 968
        Me.baflex7.Tag = "7"
        '
        'mute_bafle10
        '
        Me.mute_bafle10.Image = CType(resources.GetObject("mute_bafle10.Image"), System.Drawing.Image)
        Me.mute_bafle10.Location = New System.Drawing.Point(50, 372)
        Me.mute_bafle10.Name = "mute_bafle10"
        Me.mute_bafle10.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle10.TabIndex = 961
        Me.mute_bafle10.Tag = "10"
        Me.mute_bafle10.UseVisualStyleBackColor = True
        '
        'mute_bafle9
        '
        Me.mute_bafle9.Image = CType(resources.GetObject("mute_bafle9.Image"), System.Drawing.Image)
        Me.mute_bafle9.Location = New System.Drawing.Point(50, 345)
        Me.mute_bafle9.Name = "mute_bafle9"
        Me.mute_bafle9.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle9.TabIndex = 960
        Me.mute_bafle9.Tag = "9"
        Me.mute_bafle9.UseVisualStyleBackColor = True
        '
        'mute_bafle8
        '
        Me.mute_bafle8.Image = CType(resources.GetObject("mute_bafle8.Image"), System.Drawing.Image)
        Me.mute_bafle8.Location = New System.Drawing.Point(50, 272)
        Me.mute_bafle8.Name = "mute_bafle8"
        Me.mute_bafle8.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle8.TabIndex = 959
        Me.mute_bafle8.Tag = "8"
        Me.mute_bafle8.UseVisualStyleBackColor = True
        '
        'mute_bafle7
        '
        Me.mute_bafle7.Image = CType(resources.GetObject("mute_bafle7.Image"), System.Drawing.Image)
        Me.mute_bafle7.Location = New System.Drawing.Point(50, 245)
        Me.mute_bafle7.Name = "mute_bafle7"
        Me.mute_bafle7.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle7.TabIndex = 958
        Me.mute_bafle7.Tag = "7"
        Me.mute_bafle7.UseVisualStyleBackColor = True
        '
        'mute_bafle6
        '
        Me.mute_bafle6.Image = CType(resources.GetObject("mute_bafle6.Image"), System.Drawing.Image)
        Me.mute_bafle6.Location = New System.Drawing.Point(50, 220)
        Me.mute_bafle6.Name = "mute_bafle6"
        Me.mute_bafle6.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle6.TabIndex = 957
        Me.mute_bafle6.Tag = "6"
        Me.mute_bafle6.UseVisualStyleBackColor = True
        '
        'mute_bafle5
        '
        Me.mute_bafle5.Image = CType(resources.GetObject("mute_bafle5.Image"), System.Drawing.Image)
        Me.mute_bafle5.Location = New System.Drawing.Point(50, 194)
        Me.mute_bafle5.Name = "mute_bafle5"
        Me.mute_bafle5.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle5.TabIndex = 956
        Me.mute_bafle5.Tag = "5"
        Me.mute_bafle5.UseVisualStyleBackColor = True
        '
        'mute_bafle4
        '
        Me.mute_bafle4.Image = CType(resources.GetObject("mute_bafle4.Image"), System.Drawing.Image)
        Me.mute_bafle4.Location = New System.Drawing.Point(50, 122)
        Me.mute_bafle4.Name = "mute_bafle4"
        Me.mute_bafle4.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle4.TabIndex = 955
        Me.mute_bafle4.Tag = "4"
        Me.mute_bafle4.UseVisualStyleBackColor = True
        '
        'mute_bafle3
        '
        Me.mute_bafle3.Image = CType(resources.GetObject("mute_bafle3.Image"), System.Drawing.Image)
        Me.mute_bafle3.Location = New System.Drawing.Point(50, 95)
        Me.mute_bafle3.Name = "mute_bafle3"
        Me.mute_bafle3.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle3.TabIndex = 954
        Me.mute_bafle3.Tag = "3"
        Me.mute_bafle3.UseVisualStyleBackColor = True
        '
        'mute_bafle2
        '
        Me.mute_bafle2.Image = CType(resources.GetObject("mute_bafle2.Image"), System.Drawing.Image)
        Me.mute_bafle2.Location = New System.Drawing.Point(50, 70)
        Me.mute_bafle2.Name = "mute_bafle2"
        Me.mute_bafle2.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle2.TabIndex = 953
        Me.mute_bafle2.Tag = "2"
        Me.mute_bafle2.UseVisualStyleBackColor = True
        '
        'mute_bafle1
        '
        Me.mute_bafle1.Image = My.Resources.Resources.mute2
        Me.mute_bafle1.Location = New System.Drawing.Point(50, 44)
        Me.mute_bafle1.Name = "mute_bafle1"
        Me.mute_bafle1.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle1.TabIndex = 952
        Me.mute_bafle1.Tag = "1"
        Me.mute_bafle1.UseVisualStyleBackColor = True
        '
        'gain_bafle10
        '
        Me.gain_bafle10.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle10.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle10.Location = New System.Drawing.Point(180, 369)
        Me.gain_bafle10.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle10.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle10.Name = "gain_bafle10"
        Me.gain_bafle10.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle10.TabIndex = 951
        Me.gain_bafle10.Tag = "10"
        '
        'gain_bafle9
        '
        Me.gain_bafle9.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle9.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle9.Location = New System.Drawing.Point(180, 340)
        Me.gain_bafle9.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle9.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle9.Name = "gain_bafle9"
        Me.gain_bafle9.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle9.TabIndex = 950
        Me.gain_bafle9.Tag = "9"
        '
        'gain_bafle8
        '
        Me.gain_bafle8.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle8.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle8.Location = New System.Drawing.Point(180, 268)
        Me.gain_bafle8.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle8.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle8.Name = "gain_bafle8"
        Me.gain_bafle8.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle8.TabIndex = 949
        Me.gain_bafle8.Tag = "8"
        '
        'gain_bafle7
        '
        Me.gain_bafle7.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle7.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle7.Location = New System.Drawing.Point(180, 242)
        Me.gain_bafle7.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle7.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle7.Name = "gain_bafle7"
        Me.gain_bafle7.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle7.TabIndex = 948
        Me.gain_bafle7.Tag = "7"
        '
        'gain_bafle6
        '
        Me.gain_bafle6.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle6.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle6.Location = New System.Drawing.Point(180, 217)
        Me.gain_bafle6.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle6.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle6.Name = "gain_bafle6"
        Me.gain_bafle6.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle6.TabIndex = 947
        Me.gain_bafle6.Tag = "6"
        '
        'gain_bafle5
        '
        Me.gain_bafle5.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle5.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle5.Location = New System.Drawing.Point(180, 191)
        Me.gain_bafle5.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle5.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle5.Name = "gain_bafle5"
        Me.gain_bafle5.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle5.TabIndex = 946
        Me.gain_bafle5.Tag = "5"
        '
        'gain_bafle4
        '
        Me.gain_bafle4.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle4.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle4.Location = New System.Drawing.Point(180, 119)
        Me.gain_bafle4.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle4.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle4.Name = "gain_bafle4"
        Me.gain_bafle4.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle4.TabIndex = 945
        Me.gain_bafle4.Tag = "4"
        '
        'gain_bafle3
        '
        Me.gain_bafle3.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle3.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle3.Location = New System.Drawing.Point(180, 93)
        Me.gain_bafle3.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle3.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle3.Name = "gain_bafle3"
        Me.gain_bafle3.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle3.TabIndex = 944
        Me.gain_bafle3.Tag = "3"
        '
        'gain_bafle2
        '
        Me.gain_bafle2.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle2.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle2.Location = New System.Drawing.Point(180, 68)
        Me.gain_bafle2.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle2.Name = "gain_bafle2"
        Me.gain_bafle2.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle2.TabIndex = 943
        Me.gain_bafle2.Tag = "2"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.ForeColor = System.Drawing.Color.Green
    End Sub

End Class
