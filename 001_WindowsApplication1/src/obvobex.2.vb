Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'cajay4
        '
        Me.cajay4.Size = New System.Drawing.Size(69, 26)
        Me.cajay4.TabIndex = 745
        '
        'cajax3
        '
        Me.cajax3.BackColor = System.Drawing.Color.Silver
        Me.cajax3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax3.Location = New System.Drawing.Point(46, 315)
        Me.cajax3.Name = "cajax3"
        Me.cajax3.Size = New System.Drawing.Size(69, 26)
        Me.cajax3.TabIndex = 746
        '
        'cajay2
        '
        Me.cajay2.BackColor = System.Drawing.Color.Silver
        Me.cajay2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay2.Location = New System.Drawing.Point(122, 281)
        Me.cajay2.Name = "cajay2"
        Me.cajay2.Size = New System.Drawing.Size(69, 26)
        Me.cajay2.TabIndex = 747
        '
        'rotacion1
        '
        Me.rotacion1.BackColor = System.Drawing.Color.Silver
        Me.rotacion1.DecimalPlaces = 3
        Me.rotacion1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion1.ForeColor = System.Drawing.Color.Black
        Me.rotacion1.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion1.Location = New System.Drawing.Point(296, 248)
        Me.rotacion1.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion1.Name = "rotacion1"
        Me.rotacion1.Size = New System.Drawing.Size(96, 26)
        Me.rotacion1.TabIndex = 756
        '
        'rotacion2
        '
        Me.rotacion2.BackColor = System.Drawing.Color.Silver
        Me.rotacion2.DecimalPlaces = 3
        Me.rotacion2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion2.ForeColor = System.Drawing.Color.Black
        Me.rotacion2.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion2.Location = New System.Drawing.Point(296, 280)
        Me.rotacion2.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion2.Name = "rotacion2"
        Me.rotacion2.Size = New System.Drawing.Size(96, 26)
        Me.rotacion2.TabIndex = 757
        '
        'rotacion3
        '
        Me.rotacion3.BackColor = System.Drawing.Color.Silver
        Me.rotacion3.DecimalPlaces = 3
        Me.rotacion3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion3.ForeColor = System.Drawing.Color.Black
        Me.rotacion3.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion3.Location = New System.Drawing.Point(295, 312)
        Me.rotacion3.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion3.Name = "rotacion3"
        Me.rotacion3.Size = New System.Drawing.Size(96, 26)
        Me.rotacion3.TabIndex = 758
        '
        'rotacion4
        '
        Me.rotacion4.BackColor = System.Drawing.Color.Silver
        Me.rotacion4.DecimalPlaces = 3
        Me.rotacion4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion4.ForeColor = System.Drawing.Color.Black
        Me.rotacion4.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion4.Location = New System.Drawing.Point(295, 344)
        Me.rotacion4.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion4.Name = "rotacion4"
        Me.rotacion4.Size = New System.Drawing.Size(96, 26)
        Me.rotacion4.TabIndex = 759
        '
        'rotacion5
        '
        Me.rotacion5.BackColor = System.Drawing.Color.Silver
        Me.rotacion5.DecimalPlaces = 3
        Me.rotacion5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion5.ForeColor = System.Drawing.Color.Black
        Me.rotacion5.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion5.Location = New System.Drawing.Point(295, 376)
        Me.rotacion5.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion5.Name = "rotacion5"
        Me.rotacion5.Size = New System.Drawing.Size(96, 26)
        Me.rotacion5.TabIndex = 760
        '
        'rotacion6
        '
        Me.rotacion6.BackColor = System.Drawing.Color.Silver
        Me.rotacion6.DecimalPlaces = 3
        Me.rotacion6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion6.ForeColor = System.Drawing.Color.Black
        Me.rotacion6.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion6.Location = New System.Drawing.Point(295, 407)
        Me.rotacion6.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion6.Name = "rotacion6"
        Me.rotacion6.Size = New System.Drawing.Size(96, 26)
        Me.rotacion6.TabIndex = 761
        '
        'rotacion7
        '
        Me.rotacion7.BackColor = System.Drawing.Color.Silver
        Me.rotacion7.DecimalPlaces = 3
        Me.rotacion7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion7.ForeColor = System.Drawing.Color.Black
        Me.rotacion7.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion7.Location = New System.Drawing.Point(295, 439)
        Me.rotacion7.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion7.Name = "rotacion7"
        Me.rotacion7.Size = New System.Drawing.Size(96, 26)
        Me.rotacion7.TabIndex = 762
        '
        'rotacion8
        '
        Me.rotacion8.BackColor = System.Drawing.Color.Silver
        Me.rotacion8.DecimalPlaces = 3
        Me.rotacion8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion8.ForeColor = System.Drawing.Color.Black
        Me.rotacion8.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion8.Location = New System.Drawing.Point(295, 471)
        Me.rotacion8.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion8.Name = "rotacion8"
        Me.rotacion8.Size = New System.Drawing.Size(96, 26)
        Me.rotacion8.TabIndex = 763
        '
        'fase16
        '
        Me.fase16.Image = My.Resources.Resources.desactivada
        Me.fase16.Location = New System.Drawing.Point(528, 560)
        Me.fase16.Name = "fase16"
        Me.fase16.Size = New System.Drawing.Size(17, 20)
        Me.fase16.TabIndex = 872
        Me.fase16.UseVisualStyleBackColor = True
        Me.fase16.Visible = False
        '
        'delay16
        '
        Me.delay16.BackColor = System.Drawing.Color.Silver
        Me.delay16.DecimalPlaces = 2
        Me.delay16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay16.ForeColor = System.Drawing.Color.Black
        Me.delay16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay16.Location = New System.Drawing.Point(503, 564)
        Me.delay16.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay16.Name = "delay16"
        Me.delay16.Size = New System.Drawing.Size(50, 22)
        Me.delay16.TabIndex = 871
        Me.delay16.Visible = False
        '
        'fase15
        '
        Me.fase15.Image = My.Resources.Resources.desactivada
        Me.fase15.Location = New System.Drawing.Point(528, 532)
        Me.fase15.Name = "fase15"
        Me.fase15.Size = New System.Drawing.Size(17, 20)
        Me.fase15.TabIndex = 859
        Me.fase15.UseVisualStyleBackColor = True
        Me.fase15.Visible = False
        '
        'fase14
        '
        Me.fase14.Image = My.Resources.Resources.desactivada
        Me.fase14.Location = New System.Drawing.Point(528, 507)
        Me.fase14.Name = "fase14"
        Me.fase14.Size = New System.Drawing.Size(17, 20)
        Me.fase14.TabIndex = 858
        Me.fase14.UseVisualStyleBackColor = True
        Me.fase14.Visible = False
        '
        'fase13
        '
        Me.fase13.Image = My.Resources.Resources.desactivada
        Me.fase13.Location = New System.Drawing.Point(528, 479)
        Me.fase13.Name = "fase13"
        Me.fase13.Size = New System.Drawing.Size(17, 20)
        Me.fase13.TabIndex = 857
        Me.fase13.UseVisualStyleBackColor = True
        Me.fase13.Visible = False
        '
        'delay13
        '
        Me.delay13.BackColor = System.Drawing.Color.Silver
        Me.delay13.DecimalPlaces = 2
        Me.delay13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay13.ForeColor = System.Drawing.Color.Black
        Me.delay13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay13.Location = New System.Drawing.Point(503, 481)
        Me.delay13.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay13.Name = "delay13"
        Me.delay13.Size = New System.Drawing.Size(50, 22)
        Me.delay13.TabIndex = 854
        Me.delay13.Visible = False
        '
        'delay14
        '
        Me.delay14.BackColor = System.Drawing.Color.Silver
        Me.delay14.DecimalPlaces = 2
        Me.delay14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay14.ForeColor = System.Drawing.Color.Black
        Me.delay14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay14.Location = New System.Drawing.Point(503, 510)
        Me.delay14.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay14.Name = "delay14"
        Me.delay14.Size = New System.Drawing.Size(50, 22)
        Me.delay14.TabIndex = 855
        Me.delay14.Visible = False
        '
        'delay15
        '
        Me.delay15.BackColor = System.Drawing.Color.Silver
        Me.delay15.DecimalPlaces = 2
        Me.delay15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay15.ForeColor = System.Drawing.Color.Black
        Me.delay15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay15.Location = New System.Drawing.Point(503, 536)
        Me.delay15.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay15.Name = "delay15"
        Me.delay15.Size = New System.Drawing.Size(50, 22)
        Me.delay15.TabIndex = 856
        Me.delay15.Visible = False
        '
        'fase12
        '
        Me.fase12.Image = My.Resources.Resources.desactivada
        Me.fase12.Location = New System.Drawing.Point(528, 451)
        Me.fase12.Name = "fase12"
        Me.fase12.Size = New System.Drawing.Size(17, 20)
        Me.fase12.TabIndex = 836
        Me.fase12.UseVisualStyleBackColor = True
        Me.fase12.Visible = False
        '
        'delay12
        '
        Me.delay12.BackColor = System.Drawing.Color.Silver
        Me.delay12.DecimalPlaces = 2
        Me.delay12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay12.ForeColor = System.Drawing.Color.Black
        Me.delay12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay12.Location = New System.Drawing.Point(503, 455)
        Me.delay12.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay12.Name = "delay12"
        Me.delay12.Size = New System.Drawing.Size(50, 22)
        Me.delay12.TabIndex = 835
        Me.delay12.Visible = False
        '
        'fase11
        '
        Me.fase11.Image = My.Resources.Resources.desactivada
        Me.fase11.Location = New System.Drawing.Point(528, 423)
        Me.fase11.Name = "fase11"
        Me.fase11.Size = New System.Drawing.Size(17, 20)
        Me.fase11.TabIndex = 806
        Me.fase11.UseVisualStyleBackColor = True
        Me.fase11.Visible = False
        '
        'fase10
        '
        Me.fase10.Image = My.Resources.Resources.desactivada
        Me.fase10.Location = New System.Drawing.Point(528, 398)
        Me.fase10.Name = "fase10"
        Me.fase10.Size = New System.Drawing.Size(17, 20)
        Me.fase10.TabIndex = 805
        Me.fase10.UseVisualStyleBackColor = True
        Me.fase10.Visible = False
        '
        'fase9
        '
        Me.fase9.Image = My.Resources.Resources.desactivada
        Me.fase9.Location = New System.Drawing.Point(528, 370)
        Me.fase9.Name = "fase9"
        Me.fase9.Size = New System.Drawing.Size(17, 20)
        Me.fase9.TabIndex = 804
        Me.fase9.UseVisualStyleBackColor = True
        Me.fase9.Visible = False
        '
        'fase8
        '
        Me.fase8.Image = My.Resources.Resources.desactivada
        Me.fase8.Location = New System.Drawing.Point(528, 342)
        Me.fase8.Name = "fase8"
        Me.fase8.Size = New System.Drawing.Size(17, 20)
        Me.fase8.TabIndex = 803
        Me.fase8.UseVisualStyleBackColor = True
        Me.fase8.Visible = False
        '
        'fase7
        '
        Me.fase7.Image = My.Resources.Resources.desactivada
        Me.fase7.Location = New System.Drawing.Point(528, 315)
        Me.fase7.Name = "fase7"
        Me.fase7.Size = New System.Drawing.Size(17, 20)
        Me.fase7.TabIndex = 802
        Me.fase7.UseVisualStyleBackColor = True
        Me.fase7.Visible = False
        '
        'fase6
        '
        Me.fase6.Image = My.Resources.Resources.desactivada
        Me.fase6.Location = New System.Drawing.Point(528, 290)
        Me.fase6.Name = "fase6"
        Me.fase6.Size = New System.Drawing.Size(17, 20)
        Me.fase6.TabIndex = 801
        Me.fase6.UseVisualStyleBackColor = True
        Me.fase6.Visible = False
        '
        'fase5
        '
        Me.fase5.Image = My.Resources.Resources.desactivada
        Me.fase5.Location = New System.Drawing.Point(528, 264)
        Me.fase5.Name = "fase5"
        Me.fase5.Size = New System.Drawing.Size(17, 20)
        Me.fase5.TabIndex = 800
        Me.fase5.UseVisualStyleBackColor = True
        Me.fase5.Visible = False
        '
        'fase4
        '
        Me.fase4.Image = My.Resources.Resources.desactivada
        Me.fase4.Location = New System.Drawing.Point(528, 238)
        Me.fase4.Name = "fase4"
        Me.fase4.Size = New System.Drawing.Size(17, 20)
        Me.fase4.TabIndex = 799
        Me.fase4.UseVisualStyleBackColor = True
        Me.fase4.Visible = False
        '
        'fase3
        '
        Me.fase3.Image = My.Resources.Resources.desactivada
        Me.fase3.Location = New System.Drawing.Point(528, 211)
        Me.fase3.Name = "fase3"
        Me.fase3.Size = New System.Drawing.Size(17, 20)
        Me.fase3.TabIndex = 798
        Me.fase3.UseVisualStyleBackColor = True
        Me.fase3.Visible = False
        '
        'fase2
        '
        Me.fase2.Image = My.Resources.Resources.desactivada
        Me.fase2.Location = New System.Drawing.Point(528, 186)
        Me.fase2.Name = "fase2"
        Me.fase2.Size = New System.Drawing.Size(17, 20)
        Me.fase2.TabIndex = 797
        Me.fase2.UseVisualStyleBackColor = True
        Me.fase2.Visible = False
        '
        'fase1
        '
        Me.fase1.Image = My.Resources.Resources.desactivada
        Me.fase1.Location = New System.Drawing.Point(528, 160)
        Me.fase1.Name = "fase1"
        Me.fase1.Size = New System.Drawing.Size(17, 20)
        Me.fase1.TabIndex = 796
        Me.fase1.UseVisualStyleBackColor = True
        Me.fase1.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Green
        Me.Label59.Location = New System.Drawing.Point(500, 148)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 13)
        Me.Label59.TabIndex = 793
        Me.Label59.Text = "Delay(ms)"
        Me.Label59.Visible = False
        '
        'delay9
        '
        Me.delay9.BackColor = System.Drawing.Color.Silver
        Me.delay9.DecimalPlaces = 2
        Me.delay9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9.ForeColor = System.Drawing.Color.Black
        Me.delay9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9.Location = New System.Drawing.Point(503, 372)
        Me.delay9.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay9.Name = "delay9"
        Me.delay9.Size = New System.Drawing.Size(50, 22)
        Me.delay9.TabIndex = 787
        Me.delay9.Visible = False
        '
        'delay10
        '
        Me.delay10.BackColor = System.Drawing.Color.Silver
        Me.delay10.DecimalPlaces = 2
        Me.delay10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10.ForeColor = System.Drawing.Color.Black
        Me.delay10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10.Location = New System.Drawing.Point(503, 401)
        Me.delay10.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay10.Name = "delay10"
        Me.delay10.Size = New System.Drawing.Size(50, 22)
        Me.delay10.TabIndex = 788
        Me.delay10.Visible = False
        '
        'delay11
        '
        Me.delay11.BackColor = System.Drawing.Color.Silver
        Me.delay11.DecimalPlaces = 2
        Me.delay11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay11.ForeColor = System.Drawing.Color.Black
        Me.delay11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay11.Location = New System.Drawing.Point(503, 427)
        Me.delay11.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay11.Name = "delay11"
        Me.delay11.Size = New System.Drawing.Size(50, 22)
        Me.delay11.TabIndex = 789
        Me.delay11.Visible = False
        '
        'delay1
        '
        Me.delay1.BackColor = System.Drawing.Color.Silver
        Me.delay1.DecimalPlaces = 2
        Me.delay1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1.ForeColor = System.Drawing.Color.Black
        Me.delay1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1.Location = New System.Drawing.Point(503, 163)
        Me.delay1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay1.Name = "delay1"
        Me.delay1.Size = New System.Drawing.Size(50, 22)
        Me.delay1.TabIndex = 764
        Me.delay1.Visible = False
        '
        'delay2
        '
        Me.delay2.BackColor = System.Drawing.Color.Silver
        Me.delay2.DecimalPlaces = 2
        Me.delay2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2.ForeColor = System.Drawing.Color.Black
        Me.delay2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2.Location = New System.Drawing.Point(503, 189)
        Me.delay2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay2.Name = "delay2"
        Me.delay2.Size = New System.Drawing.Size(50, 22)
        Me.delay2.TabIndex = 765
        Me.delay2.Visible = False
        '
        'delay3
        '
        Me.delay3.BackColor = System.Drawing.Color.Silver
        Me.delay3.DecimalPlaces = 2
        Me.delay3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3.ForeColor = System.Drawing.Color.Black
        Me.delay3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3.Location = New System.Drawing.Point(503, 214)
        Me.delay3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay3.Name = "delay3"
        Me.delay3.Size = New System.Drawing.Size(50, 22)
        Me.delay3.TabIndex = 766
        Me.delay3.Visible = False
        '
        'delay4
        '
        Me.delay4.BackColor = System.Drawing.Color.Silver
        Me.delay4.DecimalPlaces = 2
        Me.delay4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4.ForeColor = System.Drawing.Color.Black
        Me.delay4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4.Location = New System.Drawing.Point(503, 240)
        Me.delay4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay4.Name = "delay4"
        Me.delay4.Size = New System.Drawing.Size(50, 22)
        Me.delay4.TabIndex = 767
        Me.delay4.Visible = False
        '
        'delay5
        '
        Me.delay5.BackColor = System.Drawing.Color.Silver
        Me.delay5.DecimalPlaces = 2
        Me.delay5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5.ForeColor = System.Drawing.Color.Black
        Me.delay5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5.Location = New System.Drawing.Point(503, 267)
        Me.delay5.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay5.Name = "delay5"
        Me.delay5.Size = New System.Drawing.Size(50, 22)
        Me.delay5.TabIndex = 768
        Me.delay5.Visible = False
        '
        'delay6
        '
        Me.delay6.BackColor = System.Drawing.Color.Silver
        Me.delay6.DecimalPlaces = 2
        Me.delay6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6.ForeColor = System.Drawing.Color.Black
        Me.delay6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6.Location = New System.Drawing.Point(503, 293)
        Me.delay6.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay6.Name = "delay6"
        Me.delay6.Size = New System.Drawing.Size(50, 22)
        Me.delay6.TabIndex = 769
        Me.delay6.Visible = False
        '
        'delay8
        '
        Me.delay8.BackColor = System.Drawing.Color.Silver
        Me.delay8.DecimalPlaces = 2
        Me.delay8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8.ForeColor = System.Drawing.Color.Black
        Me.delay8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8.Location = New System.Drawing.Point(503, 346)
        Me.delay8.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay8.Name = "delay8"
        Me.delay8.Size = New System.Drawing.Size(50, 22)
        Me.delay8.TabIndex = 771
        Me.delay8.Visible = False
        '
        'delay7
        '
        Me.delay7.BackColor = System.Drawing.Color.Silver
        Me.delay7.DecimalPlaces = 2
        Me.delay7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7.ForeColor = System.Drawing.Color.Black
        Me.delay7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7.Location = New System.Drawing.Point(503, 318)
        Me.delay7.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay7.Name = "delay7"
        Me.delay7.Size = New System.Drawing.Size(50, 22)
        Me.delay7.TabIndex = 770
        Me.delay7.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.Green
        Me.Label54.Location = New System.Drawing.Point(286, 1)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(41, 13)
        Me.Label54.TabIndex = 1279
        Me.Label54.Text = "Grupos"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label53.Location = New System.Drawing.Point(331, 13)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 13)
        Me.Label53.TabIndex = 1278
        Me.Label53.Text = "4"
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(333, 541)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox63.TabIndex = 1277
        Me.CheckBox63.Tag = "20"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(333, 512)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox64.TabIndex = 1276
        Me.CheckBox64.Tag = "19"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(333, 484)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox65.TabIndex = 1275
        Me.CheckBox65.Tag = "18"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(333, 456)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox66.TabIndex = 1274
        Me.CheckBox66.Tag = "17"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(333, 431)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox67.TabIndex = 1273
        Me.CheckBox67.Tag = "16"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(333, 402)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox68.TabIndex = 1272
        Me.CheckBox68.Tag = "15"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(333, 374)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox69.TabIndex = 1271
        Me.CheckBox69.Tag = "14"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(333, 346)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox70.TabIndex = 1270
        Me.CheckBox70.Tag = "13"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(333, 321)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox71.TabIndex = 1269
        Me.CheckBox71.Tag = "12"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(333, 296)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox72.TabIndex = 1268
        Me.CheckBox72.Tag = "11"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(333, 269)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox73.TabIndex = 1267
        Me.CheckBox73.Tag = "10"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(333, 240)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox74.TabIndex = 1266
        Me.CheckBox74.Tag = "9"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(333, 212)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox75.TabIndex = 1265
        Me.CheckBox75.Tag = "8"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(333, 184)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox76.TabIndex = 1264
        Me.CheckBox76.Tag = "7"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(333, 159)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox77.TabIndex = 1263
        Me.CheckBox77.Tag = "6"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(333, 134)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox78.TabIndex = 1262
        Me.CheckBox78.Tag = "5"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(333, 106)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox79.TabIndex = 1261
        Me.CheckBox79.Tag = "4"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Location = New System.Drawing.Point(333, 81)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox80.TabIndex = 1260
        Me.CheckBox80.Tag = "3"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Location = New System.Drawing.Point(333, 53)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox81.TabIndex = 1259
        Me.CheckBox81.Tag = "2"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Location = New System.Drawing.Point(333, 29)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox82.TabIndex = 1258
        Me.CheckBox82.Tag = "1"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label52.Location = New System.Drawing.Point(310, 13)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 1257
        Me.Label52.Text = "3"
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(312, 541)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox43.TabIndex = 1256
        Me.CheckBox43.Tag = "20"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(312, 512)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox44.TabIndex = 1255
        Me.CheckBox44.Tag = "19"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(312, 484)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox45.TabIndex = 1254
        Me.CheckBox45.Tag = "18"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(312, 456)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox46.TabIndex = 1253
        Me.CheckBox46.Tag = "17"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(312, 431)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox47.TabIndex = 1252
        Me.CheckBox47.Tag = "16"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(312, 402)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox48.TabIndex = 1251
        Me.CheckBox48.Tag = "15"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(312, 374)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox49.TabIndex = 1250
        Me.CheckBox49.Tag = "14"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(312, 346)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox50.TabIndex = 1249
        Me.CheckBox50.Tag = "13"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(312, 321)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox51.TabIndex = 1248
        Me.CheckBox51.Tag = "12"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(312, 296)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox52.TabIndex = 1247
        Me.CheckBox52.Tag = "11"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(312, 269)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox53.TabIndex = 1246
        Me.CheckBox53.Tag = "10"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(312, 240)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox54.TabIndex = 1245
        Me.CheckBox54.Tag = "9"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(312, 212)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox55.TabIndex = 1244
        Me.CheckBox55.Tag = "8"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(312, 184)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox56.TabIndex = 1243
        Me.CheckBox56.Tag = "7"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(312, 159)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox57.TabIndex = 1242
        Me.CheckBox57.Tag = "6"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(312, 134)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox58.TabIndex = 1241
        Me.CheckBox58.Tag = "5"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(312, 106)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox59.TabIndex = 1240
        Me.CheckBox59.Tag = "4"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(312, 81)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox60.TabIndex = 1239
        Me.CheckBox60.Tag = "3"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(312, 53)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox61.TabIndex = 1238
        Me.CheckBox61.Tag = "2"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(312, 29)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox62.TabIndex = 1237
        Me.CheckBox62.Tag = "1"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label51.Location = New System.Drawing.Point(289, 14)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(13, 13)
        Me.Label51.TabIndex = 1236
        Me.Label51.Text = "2"
        '
        'grupo2_20
        '
        Me.grupo2_20.AutoSize = True
        Me.grupo2_20.Location = New System.Drawing.Point(291, 542)
        Me.grupo2_20.Name = "grupo2_20"
        Me.grupo2_20.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_20.TabIndex = 1235
        Me.grupo2_20.Tag = "20"
        Me.grupo2_20.UseVisualStyleBackColor = True
        '
        'grupo2_19
        '
        Me.grupo2_19.AutoSize = True
        Me.grupo2_19.Location = New System.Drawing.Point(291, 513)
        Me.grupo2_19.Name = "grupo2_19"
        Me.grupo2_19.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_19.TabIndex = 1234
        Me.grupo2_19.Tag = "19"
        Me.grupo2_19.UseVisualStyleBackColor = True
        '
        'grupo2_18
        '
        Me.grupo2_18.AutoSize = True
        Me.grupo2_18.Location = New System.Drawing.Point(291, 485)
        Me.grupo2_18.Name = "grupo2_18"
        Me.grupo2_18.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_18.TabIndex = 1233
        Me.grupo2_18.Tag = "18"
        Me.grupo2_18.UseVisualStyleBackColor = True
        '
        'grupo2_17
        '
        Me.grupo2_17.AutoSize = True
        Me.grupo2_17.Location = New System.Drawing.Point(291, 457)
        Me.grupo2_17.Name = "grupo2_17"
        Me.grupo2_17.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_17.TabIndex = 1232
        Me.grupo2_17.Tag = "17"
        Me.grupo2_17.UseVisualStyleBackColor = True
        '
        'grupo2_16
        '
        Me.grupo2_16.AutoSize = True
        Me.grupo2_16.Location = New System.Drawing.Point(291, 432)
        Me.grupo2_16.Name = "grupo2_16"
        Me.grupo2_16.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_16.TabIndex = 1231
        Me.grupo2_16.Tag = "16"
        Me.grupo2_16.UseVisualStyleBackColor = True
        '
        'grupo2_15
        '
        Me.grupo2_15.AutoSize = True
        Me.grupo2_15.Location = New System.Drawing.Point(291, 403)
        Me.grupo2_15.Name = "grupo2_15"
        Me.grupo2_15.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_15.TabIndex = 1230
        Me.grupo2_15.Tag = "15"
        Me.grupo2_15.UseVisualStyleBackColor = True
        '
        'grupo2_14
        '
        Me.grupo2_14.AutoSize = True
        Me.grupo2_14.Location = New System.Drawing.Point(291, 375)
        Me.grupo2_14.Name = "grupo2_14"
        Me.grupo2_14.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_14.TabIndex = 1229
        Me.grupo2_14.Tag = "14"
        Me.grupo2_14.UseVisualStyleBackColor = True
        '
        'grupo2_13
        '
        Me.grupo2_13.AutoSize = True
        Me.grupo2_13.Location = New System.Drawing.Point(291, 347)
        Me.grupo2_13.Name = "grupo2_13"
        Me.grupo2_13.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_13.TabIndex = 1228
        Me.grupo2_13.Tag = "13"
        Me.grupo2_13.UseVisualStyleBackColor = True
        '
        'grupo2_12
        '
        Me.grupo2_12.AutoSize = True
        Me.grupo2_12.Location = New System.Drawing.Point(291, 322)
        Me.grupo2_12.Name = "grupo2_12"
        Me.grupo2_12.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_12.TabIndex = 1227
        Me.grupo2_12.Tag = "12"
        Me.grupo2_12.UseVisualStyleBackColor = True
        '
        'grupo2_11
        '
        Me.grupo2_11.AutoSize = True
        Me.grupo2_11.Location = New System.Drawing.Point(291, 297)
        Me.grupo2_11.Name = "grupo2_11"
        Me.grupo2_11.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_11.TabIndex = 1226
        Me.grupo2_11.Tag = "11"
        Me.grupo2_11.UseVisualStyleBackColor = True
        '
        'grupo2_10
        '
        Me.grupo2_10.AutoSize = True
        Me.grupo2_10.Location = New System.Drawing.Point(291, 270)
        Me.grupo2_10.Name = "grupo2_10"
        Me.grupo2_10.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_10.TabIndex = 1225
        Me.grupo2_10.Tag = "10"
        Me.grupo2_10.UseVisualStyleBackColor = True
        '
        'grupo2_9
        '
        Me.grupo2_9.AutoSize = True
        Me.grupo2_9.Location = New System.Drawing.Point(291, 241)
        Me.grupo2_9.Name = "grupo2_9"
        Me.grupo2_9.Size = New System.Drawing.Size(15, 14)
        Me.grupo2_9.TabIndex = 1224
        Me.grupo2_9.Tag = "9"

    End Sub

End Class
