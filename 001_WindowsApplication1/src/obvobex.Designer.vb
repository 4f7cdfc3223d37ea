Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'acercade
        '
        Me.acercade.Name = "acercade"
        Me.acercade.Size = New System.Drawing.Size(301, 23)
        Me.acercade.TabIndex = 527
        Me.acercade.Text = "Acerca de"
        Me.acercade.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LightGray
        Me.Button29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(6, 85)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(301, 23)
        Me.Button29.TabIndex = 528
        Me.Button29.Text = "Guardar"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.LightGray
        Me.Button31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(6, 61)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(302, 23)
        Me.Button31.TabIndex = 529
        Me.Button31.Text = "Abrir "
        Me.Button31.UseVisualStyleBackColor = False
        '
        'panelmicrofonos
        '
        Me.panelmicrofonos.BackColor = System.Drawing.SystemColors.Control
        Me.panelmicrofonos.Controls.Add(Me.Label1)
        Me.panelmicrofonos.Controls.Add(Me.my10)
        Me.panelmicrofonos.Controls.Add(Me.mx10)
        Me.panelmicrofonos.Controls.Add(Me.my9)
        Me.panelmicrofonos.Controls.Add(Me.mx9)
        Me.panelmicrofonos.Controls.Add(Me.my8)
        Me.panelmicrofonos.Controls.Add(Me.mx8)
        Me.panelmicrofonos.Controls.Add(Me.my7)
        Me.panelmicrofonos.Controls.Add(Me.mx7)
        Me.panelmicrofonos.Controls.Add(Me.my6)
        Me.panelmicrofonos.Controls.Add(Me.mx6)
        Me.panelmicrofonos.Controls.Add(Me.my5)
        Me.panelmicrofonos.Controls.Add(Me.mx5)
        Me.panelmicrofonos.Controls.Add(Me.my4)
        Me.panelmicrofonos.Controls.Add(Me.mx4)
        Me.panelmicrofonos.Controls.Add(Me.my3)
        Me.panelmicrofonos.Controls.Add(Me.mx3)
        Me.panelmicrofonos.Controls.Add(Me.my2)
        Me.panelmicrofonos.Controls.Add(Me.mx2)
        Me.panelmicrofonos.Controls.Add(Me.my1)
        Me.panelmicrofonos.Controls.Add(Me.mx1)
        Me.panelmicrofonos.Controls.Add(Me.borramic10)
        Me.panelmicrofonos.Controls.Add(Me.borramic9)
        Me.panelmicrofonos.Controls.Add(Me.borramic8)
        Me.panelmicrofonos.Controls.Add(Me.borramic5)
        Me.panelmicrofonos.Controls.Add(Me.borramic6)
        Me.panelmicrofonos.Controls.Add(Me.borramic7)
        Me.panelmicrofonos.Controls.Add(Me.borramic4)
        Me.panelmicrofonos.Controls.Add(Me.borramic1)
        Me.panelmicrofonos.Controls.Add(Me.borramic2)
        Me.panelmicrofonos.Controls.Add(Me.borramic3)
        Me.panelmicrofonos.Controls.Add(Me.check_mic10)
        Me.panelmicrofonos.Controls.Add(Me.mico10)
        Me.panelmicrofonos.Controls.Add(Me.check_mic9)
        Me.panelmicrofonos.Controls.Add(Me.mico9)
        Me.panelmicrofonos.Controls.Add(Me.check_mic8)
        Me.panelmicrofonos.Controls.Add(Me.check_mic7)
        Me.panelmicrofonos.Controls.Add(Me.check_mic6)
        Me.panelmicrofonos.Controls.Add(Me.check_mic5)
        Me.panelmicrofonos.Controls.Add(Me.check_mic4)
        Me.panelmicrofonos.Controls.Add(Me.mico7)
        Me.panelmicrofonos.Controls.Add(Me.mico8)
        Me.panelmicrofonos.Controls.Add(Me.mico4)
        Me.panelmicrofonos.Controls.Add(Me.mico5)
        Me.panelmicrofonos.Controls.Add(Me.mico6)
        Me.panelmicrofonos.Controls.Add(Me.mico1)
        Me.panelmicrofonos.Controls.Add(Me.mico2)
        Me.panelmicrofonos.Controls.Add(Me.mico3)
        Me.panelmicrofonos.Controls.Add(Me.check_mic1)
        Me.panelmicrofonos.Controls.Add(Me.check_mic2)
        Me.panelmicrofonos.Controls.Add(Me.check_mic3)
        Me.panelmicrofonos.Location = New System.Drawing.Point(2, 4)
        Me.panelmicrofonos.Name = "panelmicrofonos"
        Me.panelmicrofonos.Size = New System.Drawing.Size(579, 633)
        Me.panelmicrofonos.TabIndex = 532
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 22)
        Me.Label1.TabIndex = 570
        Me.Label1.Text = "Micrófonos"
        '
        'my10
        '
        Me.my10.DecimalPlaces = 2
        Me.my10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my10.Location = New System.Drawing.Point(211, 331)
        Me.my10.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my10.Name = "my10"
        Me.my10.Size = New System.Drawing.Size(110, 26)
        Me.my10.TabIndex = 551
        '
        'mx10
        '
        Me.mx10.DecimalPlaces = 2
        Me.mx10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx10.Location = New System.Drawing.Point(95, 331)
        Me.mx10.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx10.Name = "mx10"
        Me.mx10.Size = New System.Drawing.Size(110, 26)
        Me.mx10.TabIndex = 550
        '
        'my9
        '
        Me.my9.DecimalPlaces = 2
        Me.my9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my9.Location = New System.Drawing.Point(211, 297)
        Me.my9.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my9.Name = "my9"
        Me.my9.Size = New System.Drawing.Size(110, 26)
        Me.my9.TabIndex = 549
        '
        'mx9
        '
        Me.mx9.DecimalPlaces = 2
        Me.mx9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx9.Location = New System.Drawing.Point(95, 297)
        Me.mx9.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx9.Name = "mx9"
        Me.mx9.Size = New System.Drawing.Size(110, 26)
        Me.mx9.TabIndex = 548
        '
        'my8
        '
        Me.my8.DecimalPlaces = 2
        Me.my8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my8.Location = New System.Drawing.Point(211, 265)
        Me.my8.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my8.Name = "my8"
        Me.my8.Size = New System.Drawing.Size(110, 26)
        Me.my8.TabIndex = 547
        '
        'mx8
        '
        Me.mx8.DecimalPlaces = 2
        Me.mx8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx8.Location = New System.Drawing.Point(95, 265)
        Me.mx8.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx8.Name = "mx8"
        Me.mx8.Size = New System.Drawing.Size(110, 26)
        Me.mx8.TabIndex = 546
        '
        'my7
        '
        Me.my7.DecimalPlaces = 2
        Me.my7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my7.Location = New System.Drawing.Point(211, 233)
        Me.my7.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my7.Name = "my7"
        Me.my7.Size = New System.Drawing.Size(110, 26)
        Me.my7.TabIndex = 545
        '
        'mx7
        '
        Me.mx7.DecimalPlaces = 2
        Me.mx7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx7.Location = New System.Drawing.Point(95, 233)
        Me.mx7.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx7.Name = "mx7"
        Me.mx7.Size = New System.Drawing.Size(110, 26)
        Me.mx7.TabIndex = 544
        '
        'my6
        '
        Me.my6.DecimalPlaces = 2
        Me.my6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my6.Location = New System.Drawing.Point(211, 200)
        Me.my6.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my6.Name = "my6"
        Me.my6.Size = New System.Drawing.Size(110, 26)
        Me.my6.TabIndex = 543
        '
        'mx6
        '
        Me.mx6.DecimalPlaces = 2
        Me.mx6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx6.Location = New System.Drawing.Point(95, 200)
        Me.mx6.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx6.Name = "mx6"
        Me.mx6.Size = New System.Drawing.Size(110, 26)
        Me.mx6.TabIndex = 542
        '
        'my5
        '
        Me.my5.DecimalPlaces = 2
        Me.my5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my5.Location = New System.Drawing.Point(211, 167)
        Me.my5.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my5.Name = "my5"
        Me.my5.Size = New System.Drawing.Size(110, 26)
        Me.my5.TabIndex = 541
        '
        'mx5
        '
        Me.mx5.DecimalPlaces = 2
        Me.mx5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx5.Location = New System.Drawing.Point(95, 167)
        Me.mx5.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx5.Name = "mx5"
        Me.mx5.Size = New System.Drawing.Size(110, 26)
        Me.mx5.TabIndex = 540
        '
        'my4
        '
        Me.my4.DecimalPlaces = 2
        Me.my4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my4.Location = New System.Drawing.Point(211, 135)
        Me.my4.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my4.Name = "my4"
        Me.my4.Size = New System.Drawing.Size(110, 26)
        Me.my4.TabIndex = 539
        '
        'mx4
        '
        Me.mx4.DecimalPlaces = 2
        Me.mx4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx4.Location = New System.Drawing.Point(95, 135)
        Me.mx4.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx4.Name = "mx4"
        Me.mx4.Size = New System.Drawing.Size(110, 26)
        Me.mx4.TabIndex = 538
        '
        'my3
        '
        Me.my3.DecimalPlaces = 2
        Me.my3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my3.Location = New System.Drawing.Point(211, 103)
        Me.my3.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my3.Name = "my3"
        Me.my3.Size = New System.Drawing.Size(110, 26)
        Me.my3.TabIndex = 537
        '
        'mx3
        '
        Me.mx3.DecimalPlaces = 2
        Me.mx3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx3.Location = New System.Drawing.Point(95, 103)
        Me.mx3.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx3.Name = "mx3"
        Me.mx3.Size = New System.Drawing.Size(110, 26)
        Me.mx3.TabIndex = 536
        '
        'my2
        '
        Me.my2.DecimalPlaces = 2
        Me.my2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my2.Location = New System.Drawing.Point(211, 71)
        Me.my2.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my2.Name = "my2"
        Me.my2.Size = New System.Drawing.Size(110, 26)
        Me.my2.TabIndex = 535
        '
        'mx2
        '
        Me.mx2.DecimalPlaces = 2
        Me.mx2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx2.Location = New System.Drawing.Point(95, 71)
        Me.mx2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx2.Name = "mx2"
        Me.mx2.Size = New System.Drawing.Size(110, 26)
        Me.mx2.TabIndex = 534
        '
        'my1
        '
        Me.my1.DecimalPlaces = 2
        Me.my1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my1.Location = New System.Drawing.Point(211, 37)
        Me.my1.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my1.Name = "my1"
        Me.my1.Size = New System.Drawing.Size(110, 26)
        Me.my1.TabIndex = 533
        '
        'mx1
        '
        Me.mx1.DecimalPlaces = 2
        Me.mx1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx1.Location = New System.Drawing.Point(95, 37)
        Me.mx1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx1.Name = "mx1"
        Me.mx1.Size = New System.Drawing.Size(110, 26)
        Me.mx1.TabIndex = 532
        '
        'borramic10
        '
        Me.borramic10.BackColor = System.Drawing.Color.LightGray
        Me.borramic10.Location = New System.Drawing.Point(348, 273)
        Me.borramic10.Name = "borramic10"
        Me.borramic10.Size = New System.Drawing.Size(15, 20)
        Me.borramic10.TabIndex = 511
        Me.borramic10.Text = "X"
        Me.borramic10.UseVisualStyleBackColor = False
        Me.borramic10.Visible = False
        '
        'borramic9
        '
        Me.borramic9.BackColor = System.Drawing.Color.LightGray
        Me.borramic9.Location = New System.Drawing.Point(348, 247)
        Me.borramic9.Name = "borramic9"
        Me.borramic9.Size = New System.Drawing.Size(15, 20)
        Me.borramic9.TabIndex = 510
        Me.borramic9.Text = "X"
        Me.borramic9.UseVisualStyleBackColor = False
        Me.borramic9.Visible = False
        '
        'borramic8
        '
        Me.borramic8.BackColor = System.Drawing.Color.LightGray
        Me.borramic8.Location = New System.Drawing.Point(348, 220)
        Me.borramic8.Name = "borramic8"
        Me.borramic8.Size = New System.Drawing.Size(15, 20)
        Me.borramic8.TabIndex = 509
        Me.borramic8.Text = "X"
        Me.borramic8.UseVisualStyleBackColor = False
        Me.borramic8.Visible = False
        '
        'borramic5
        '
        Me.borramic5.BackColor = System.Drawing.Color.LightGray
        Me.borramic5.Location = New System.Drawing.Point(347, 143)
        Me.borramic5.Name = "borramic5"
        Me.borramic5.Size = New System.Drawing.Size(15, 20)
        Me.borramic5.TabIndex = 506
        Me.borramic5.Text = "X"
        Me.borramic5.UseVisualStyleBackColor = False
        Me.borramic5.Visible = False
        '
        'borramic6
        '
        Me.borramic6.BackColor = System.Drawing.Color.LightGray
        Me.borramic6.Location = New System.Drawing.Point(347, 170)
        Me.borramic6.Name = "borramic6"
        Me.borramic6.Size = New System.Drawing.Size(15, 20)
        Me.borramic6.TabIndex = 507
        Me.borramic6.Text = "X"
        Me.borramic6.UseVisualStyleBackColor = False
        Me.borramic6.Visible = False
        '
        'borramic7
        '
        Me.borramic7.BackColor = System.Drawing.Color.LightGray
        Me.borramic7.Location = New System.Drawing.Point(347, 194)
        Me.borramic7.Name = "borramic7"
        Me.borramic7.Size = New System.Drawing.Size(15, 20)
        Me.borramic7.TabIndex = 508
        Me.borramic7.Text = "X"
        Me.borramic7.UseVisualStyleBackColor = False
        Me.borramic7.Visible = False
        '
        'borramic4
        '
        Me.borramic4.BackColor = System.Drawing.Color.LightGray
        Me.borramic4.Location = New System.Drawing.Point(347, 117)
        Me.borramic4.Name = "borramic4"
        Me.borramic4.Size = New System.Drawing.Size(15, 20)
        Me.borramic4.TabIndex = 505
        Me.borramic4.Text = "X"
        Me.borramic4.UseVisualStyleBackColor = False
        Me.borramic4.Visible = False
        '
        'borramic1
        '
        Me.borramic1.BackColor = System.Drawing.Color.LightGray
        Me.borramic1.Location = New System.Drawing.Point(347, 39)
        Me.borramic1.Name = "borramic1"
        Me.borramic1.Size = New System.Drawing.Size(15, 20)
        Me.borramic1.TabIndex = 502
        Me.borramic1.Text = "X"
        Me.borramic1.UseVisualStyleBackColor = False
        Me.borramic1.Visible = False
        '
        'borramic2
        '
        Me.borramic2.BackColor = System.Drawing.Color.LightGray
        Me.borramic2.Location = New System.Drawing.Point(347, 66)
        Me.borramic2.Name = "borramic2"
        Me.borramic2.Size = New System.Drawing.Size(15, 20)
        Me.borramic2.TabIndex = 503
        Me.borramic2.Text = "X"
        Me.borramic2.UseVisualStyleBackColor = False
        Me.borramic2.Visible = False
        '
        'borramic3
        '
        Me.borramic3.BackColor = System.Drawing.Color.LightGray
        Me.borramic3.Location = New System.Drawing.Point(347, 92)
        Me.borramic3.Name = "borramic3"
        Me.borramic3.Size = New System.Drawing.Size(15, 20)
        Me.borramic3.TabIndex = 504
        Me.borramic3.Text = "X"
        Me.borramic3.UseVisualStyleBackColor = False
        Me.borramic3.Visible = False
        '
        'check_mic10
        '
        Me.check_mic10.AutoSize = True
        Me.check_mic10.BackColor = System.Drawing.Color.Lime
        Me.check_mic10.Location = New System.Drawing.Point(3, 337)
        Me.check_mic10.Name = "check_mic10"
        Me.check_mic10.Size = New System.Drawing.Size(15, 14)
        Me.check_mic10.TabIndex = 463
        Me.check_mic10.UseVisualStyleBackColor = False
        '
        'mico10
        '
        Me.mico10.BackColor = System.Drawing.Color.Lime
        Me.mico10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico10.Location = New System.Drawing.Point(25, 333)
        Me.mico10.Name = "mico10"
        Me.mico10.Size = New System.Drawing.Size(65, 25)
        Me.mico10.TabIndex = 491
        Me.mico10.Text = "Mic 10"
        Me.mico10.UseVisualStyleBackColor = False
        '
        'check_mic9
        '
        Me.check_mic9.AutoSize = True
        Me.check_mic9.BackColor = System.Drawing.Color.White
        Me.check_mic9.Location = New System.Drawing.Point(3, 303)
        Me.check_mic9.Name = "check_mic9"
        Me.check_mic9.Size = New System.Drawing.Size(15, 14)
        Me.check_mic9.TabIndex = 464
        Me.check_mic9.UseVisualStyleBackColor = False
        '
        'mico9
        '
        Me.mico9.BackColor = System.Drawing.Color.White
        Me.mico9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico9.Location = New System.Drawing.Point(25, 299)
        Me.mico9.Name = "mico9"
        Me.mico9.Size = New System.Drawing.Size(65, 25)
        Me.mico9.TabIndex = 490
        Me.mico9.Text = "Mic 9"
        Me.mico9.UseVisualStyleBackColor = False
        '
        'check_mic8
        '
        Me.check_mic8.AutoSize = True
        Me.check_mic8.BackColor = System.Drawing.Color.CadetBlue
        Me.check_mic8.Location = New System.Drawing.Point(3, 272)
        Me.check_mic8.Name = "check_mic8"
        Me.check_mic8.Size = New System.Drawing.Size(15, 14)
        Me.check_mic8.TabIndex = 465
        Me.check_mic8.UseVisualStyleBackColor = False
        '
        'check_mic7
        '
        Me.check_mic7.AutoSize = True
        Me.check_mic7.BackColor = System.Drawing.Color.Fuchsia
        Me.check_mic7.Location = New System.Drawing.Point(3, 239)
        Me.check_mic7.Name = "check_mic7"
        Me.check_mic7.Size = New System.Drawing.Size(15, 14)
        Me.check_mic7.TabIndex = 466
        Me.check_mic7.UseVisualStyleBackColor = False
        '
        'check_mic6
        '
        Me.check_mic6.AutoSize = True
        Me.check_mic6.BackColor = System.Drawing.Color.Pink
        Me.check_mic6.Location = New System.Drawing.Point(3, 207)
        Me.check_mic6.Name = "check_mic6"
        Me.check_mic6.Size = New System.Drawing.Size(15, 14)
        Me.check_mic6.TabIndex = 467
        Me.check_mic6.UseVisualStyleBackColor = False
        '
        'check_mic5
        '
        Me.check_mic5.AutoSize = True
        Me.check_mic5.BackColor = System.Drawing.Color.Cyan
        Me.check_mic5.Location = New System.Drawing.Point(3, 174)
        Me.check_mic5.Name = "check_mic5"
        Me.check_mic5.Size = New System.Drawing.Size(15, 14)
        Me.check_mic5.TabIndex = 468
        Me.check_mic5.UseVisualStyleBackColor = False
        '
        'check_mic4
        '
        Me.check_mic4.AutoSize = True
        Me.check_mic4.BackColor = System.Drawing.Color.Red
        Me.check_mic4.Location = New System.Drawing.Point(3, 141)
        Me.check_mic4.Name = "check_mic4"
        Me.check_mic4.Size = New System.Drawing.Size(15, 14)
        Me.check_mic4.TabIndex = 469
        Me.check_mic4.UseVisualStyleBackColor = False
        '
        'mico7
        '
        Me.mico7.BackColor = System.Drawing.Color.Fuchsia
        Me.mico7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico7.Location = New System.Drawing.Point(25, 235)
        Me.mico7.Name = "mico7"
        Me.mico7.Size = New System.Drawing.Size(65, 25)
        Me.mico7.TabIndex = 482
        Me.mico7.Text = "Mic 7"
        Me.mico7.UseVisualStyleBackColor = False
        '
        'mico8
        '
        Me.mico8.BackColor = System.Drawing.Color.CadetBlue
        Me.mico8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico8.Location = New System.Drawing.Point(25, 268)
        Me.mico8.Name = "mico8"
        Me.mico8.Size = New System.Drawing.Size(65, 25)
        Me.mico8.TabIndex = 483
        Me.mico8.Text = "Mic 8"
        Me.mico8.UseVisualStyleBackColor = False
        '
        'mico4
        '
        Me.mico4.BackColor = System.Drawing.Color.OrangeRed
        Me.mico4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico4.Location = New System.Drawing.Point(25, 137)
        Me.mico4.Name = "mico4"
        Me.mico4.Size = New System.Drawing.Size(65, 25)
        Me.mico4.TabIndex = 479
        Me.mico4.Text = "Mic 4"
        Me.mico4.UseVisualStyleBackColor = False
        '
        'mico5
        '
        Me.mico5.BackColor = System.Drawing.Color.Cyan
        Me.mico5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico5.Location = New System.Drawing.Point(25, 170)
        Me.mico5.Name = "mico5"
        Me.mico5.Size = New System.Drawing.Size(65, 25)
        Me.mico5.TabIndex = 480
        Me.mico5.Text = "Mic 5"
        Me.mico5.UseVisualStyleBackColor = False
        '
        'mico6
        '
        Me.mico6.BackColor = System.Drawing.Color.Pink
        Me.mico6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico6.Location = New System.Drawing.Point(25, 203)
        Me.mico6.Name = "mico6"
        Me.mico6.Size = New System.Drawing.Size(65, 25)
        Me.mico6.TabIndex = 481
        Me.mico6.Text = "Mic 6"
        Me.mico6.UseVisualStyleBackColor = False
        '
        'mico1
        '
        Me.mico1.BackColor = System.Drawing.Color.Red
        Me.mico1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico1.Location = New System.Drawing.Point(24, 39)
        Me.mico1.Name = "mico1"
        Me.mico1.Size = New System.Drawing.Size(65, 25)
        Me.mico1.TabIndex = 272
        Me.mico1.Text = "Mic 1"
        Me.mico1.UseVisualStyleBackColor = False
        '
        'mico2
        '
        Me.mico2.BackColor = System.Drawing.Color.Green
        Me.mico2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico2.Location = New System.Drawing.Point(24, 73)
        Me.mico2.Name = "mico2"
        Me.mico2.Size = New System.Drawing.Size(65, 25)
        Me.mico2.TabIndex = 273
        Me.mico2.Text = "Mic 2"
        Me.mico2.UseVisualStyleBackColor = False
        '
        'mico3
        '
        Me.mico3.BackColor = System.Drawing.Color.Yellow
        Me.mico3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico3.Location = New System.Drawing.Point(24, 105)
        Me.mico3.Name = "mico3"
        Me.mico3.Size = New System.Drawing.Size(65, 25)
        Me.mico3.TabIndex = 274
        Me.mico3.Text = "Mic 3"
        Me.mico3.UseVisualStyleBackColor = False
        '
        'check_mic1
        '
        Me.check_mic1.AutoSize = True
        Me.check_mic1.BackColor = System.Drawing.Color.Blue
        Me.check_mic1.Location = New System.Drawing.Point(3, 43)
        Me.check_mic1.Name = "check_mic1"
        Me.check_mic1.Size = New System.Drawing.Size(15, 14)
        Me.check_mic1.TabIndex = 336
        Me.check_mic1.UseVisualStyleBackColor = False
        '
        'check_mic2
        '
        Me.check_mic2.AutoSize = True
        Me.check_mic2.BackColor = System.Drawing.Color.Green
        Me.check_mic2.Location = New System.Drawing.Point(3, 77)
        Me.check_mic2.Name = "check_mic2"
        Me.check_mic2.Size = New System.Drawing.Size(15, 14)
        Me.check_mic2.TabIndex = 335
        Me.check_mic2.UseVisualStyleBackColor = False
        '
        'check_mic3
        '
        Me.check_mic3.AutoSize = True
        Me.check_mic3.BackColor = System.Drawing.Color.Yellow
        Me.check_mic3.Location = New System.Drawing.Point(3, 109)
        Me.check_mic3.Name = "check_mic3"
        Me.check_mic3.Size = New System.Drawing.Size(15, 14)
        Me.check_mic3.TabIndex = 334
        Me.check_mic3.UseVisualStyleBackColor = False
        '
        'actualiza_resp_frecuencia
        '
        Me.actualiza_resp_frecuencia.Location = New System.Drawing.Point(52, 242)
        Me.actualiza_resp_frecuencia.Name = "actualiza_resp_frecuencia"
        Me.actualiza_resp_frecuencia.Size = New System.Drawing.Size(188, 21)
        Me.actualiza_resp_frecuencia.TabIndex = 558
        Me.actualiza_resp_frecuencia.Text = "Actualiza Respuesta Frecuencia"
        Me.actualiza_resp_frecuencia.UseVisualStyleBackColor = True
        Me.actualiza_resp_frecuencia.Visible = False
        '
        'Panelarray
        '
        Me.Panelarray.AutoScroll = True
        Me.Panelarray.BackColor = System.Drawing.SystemColors.Control
        Me.Panelarray.Controls.Add(Me.elige_tipo_de_array)
        Me.Panelarray.Controls.Add(Me.Label113)
        Me.Panelarray.Controls.Add(Me.autoangulamiento)
        Me.Panelarray.Controls.Add(Me.gain_master)
        Me.Panelarray.Controls.Add(Me.Label32)
        Me.Panelarray.Controls.Add(Me.delay_master)
        Me.Panelarray.Controls.Add(Me.Label33)
        Me.Panelarray.Controls.Add(Me.mute_master)
        Me.Panelarray.Controls.Add(Me.Label20)
        Me.Panelarray.Controls.Add(Me.xsuperior)
        Me.Panelarray.Controls.Add(Me.ysuperior)
        Me.Panelarray.Controls.Add(Me.Label22)
        Me.Panelarray.Controls.Add(Me.numerodeclusters)
        Me.Panelarray.Controls.Add(Me.rotaciontotal)
        Me.Panelarray.Controls.Add(Me.Label23)
        Me.Panelarray.Controls.Add(Me.mute16)
        Me.Panelarray.Controls.Add(Me.gain16)
        Me.Panelarray.Controls.Add(Me.Label26)
        Me.Panelarray.Controls.Add(Me.cajay16)
        Me.Panelarray.Controls.Add(Me.cajax16)
        Me.Panelarray.Controls.Add(Me.rotacion16)
        Me.Panelarray.Controls.Add(Me.mute15)
        Me.Panelarray.Controls.Add(Me.mute14)
        Me.Panelarray.Controls.Add(Me.mute13)
        Me.Panelarray.Controls.Add(Me.gain15)
        Me.Panelarray.Controls.Add(Me.gain14)
        Me.Panelarray.Controls.Add(Me.gain13)
        Me.Panelarray.Controls.Add(Me.cajax13)
        Me.Panelarray.Controls.Add(Me.cajay13)
        Me.Panelarray.Controls.Add(Me.Label28)
        Me.Panelarray.Controls.Add(Me.Label3)
        Me.Panelarray.Controls.Add(Me.Label4)
        Me.Panelarray.Controls.Add(Me.cajax14)
        Me.Panelarray.Controls.Add(Me.cajay15)
        Me.Panelarray.Controls.Add(Me.cajax15)
        Me.Panelarray.Controls.Add(Me.cajay14)
        Me.Panelarray.Controls.Add(Me.rotacion13)
        Me.Panelarray.Controls.Add(Me.rotacion14)
        Me.Panelarray.Controls.Add(Me.rotacion15)
        Me.Panelarray.Controls.Add(Me.mute12)
        Me.Panelarray.Controls.Add(Me.gain12)
        Me.Panelarray.Controls.Add(Me.Label15)
        Me.Panelarray.Controls.Add(Me.cajay12)
        Me.Panelarray.Controls.Add(Me.cajax12)
        Me.Panelarray.Controls.Add(Me.rotacion12)
        Me.Panelarray.Controls.Add(Me.mute11)
        Me.Panelarray.Controls.Add(Me.mute10)
        Me.Panelarray.Controls.Add(Me.mute9)
        Me.Panelarray.Controls.Add(Me.mute8)
        Me.Panelarray.Controls.Add(Me.mute7)
        Me.Panelarray.Controls.Add(Me.mute6)
        Me.Panelarray.Controls.Add(Me.mute5)
        Me.Panelarray.Controls.Add(Me.mute4)
        Me.Panelarray.Controls.Add(Me.mute3)
        Me.Panelarray.Controls.Add(Me.mute2)
        Me.Panelarray.Controls.Add(Me.mute1)
        Me.Panelarray.Controls.Add(Me.gain11)
        Me.Panelarray.Controls.Add(Me.gain10)
        Me.Panelarray.Controls.Add(Me.gain9)
        Me.Panelarray.Controls.Add(Me.gain8)
        Me.Panelarray.Controls.Add(Me.gain7)
        Me.Panelarray.Controls.Add(Me.gain6)
        Me.Panelarray.Controls.Add(Me.gain5)
        Me.Panelarray.Controls.Add(Me.gain4)
        Me.Panelarray.Controls.Add(Me.gain3)
        Me.Panelarray.Controls.Add(Me.gain2)
        Me.Panelarray.Controls.Add(Me.Label62)
        Me.Panelarray.Controls.Add(Me.gain1)
        Me.Panelarray.Controls.Add(Me.Label61)
        Me.Panelarray.Controls.Add(Me.Label60)
        Me.Panelarray.Controls.Add(Me.Label58)
        Me.Panelarray.Controls.Add(Me.Label47)
        Me.Panelarray.Controls.Add(Me.Label46)
        Me.Panelarray.Controls.Add(Me.cajax9)
        Me.Panelarray.Controls.Add(Me.cajay9)
        Me.Panelarray.Controls.Add(Me.Label48)
        Me.Panelarray.Controls.Add(Me.Label49)
        Me.Panelarray.Controls.Add(Me.Label50)
        Me.Panelarray.Controls.Add(Me.cajax10)
        Me.Panelarray.Controls.Add(Me.cajay11)
        Me.Panelarray.Controls.Add(Me.cajax11)
        Me.Panelarray.Controls.Add(Me.cajay10)
        Me.Panelarray.Controls.Add(Me.rotacion9)
        Me.Panelarray.Controls.Add(Me.rotacion10)
        Me.Panelarray.Controls.Add(Me.rotacion11)
        Me.Panelarray.Controls.Add(Me.cajax1)
        Me.Panelarray.Controls.Add(Me.cajay1)
        Me.Panelarray.Controls.Add(Me.Label7)
        Me.Panelarray.Controls.Add(Me.Label8)
        Me.Panelarray.Controls.Add(Me.Label9)
        Me.Panelarray.Controls.Add(Me.Label10)
        Me.Panelarray.Controls.Add(Me.Label11)
        Me.Panelarray.Controls.Add(Me.Label12)
        Me.Panelarray.Controls.Add(Me.Label18)
        Me.Panelarray.Controls.Add(Me.Label19)
        Me.Panelarray.Controls.Add(Me.cajay5)
        Me.Panelarray.Controls.Add(Me.cajax7)
        Me.Panelarray.Controls.Add(Me.cajax8)
        Me.Panelarray.Controls.Add(Me.cajax6)
        Me.Panelarray.Controls.Add(Me.cajax4)
        Me.Panelarray.Controls.Add(Me.cajay6)
        Me.Panelarray.Controls.Add(Me.cajay7)
        Me.Panelarray.Controls.Add(Me.cajay8)
        Me.Panelarray.Controls.Add(Me.cajax2)
        Me.Panelarray.Controls.Add(Me.cajax5)
        Me.Panelarray.Controls.Add(Me.cajay3)
        Me.Panelarray.Controls.Add(Me.cajay4)
        Me.Panelarray.Controls.Add(Me.cajax3)
        Me.Panelarray.Controls.Add(Me.cajay2)
        Me.Panelarray.Controls.Add(Me.rotacion1)
        Me.Panelarray.Controls.Add(Me.rotacion2)
        Me.Panelarray.Controls.Add(Me.rotacion3)
        Me.Panelarray.Controls.Add(Me.rotacion4)
        Me.Panelarray.Controls.Add(Me.rotacion5)
        Me.Panelarray.Controls.Add(Me.rotacion6)
        Me.Panelarray.Controls.Add(Me.rotacion7)
        Me.Panelarray.Controls.Add(Me.rotacion8)
        Me.Panelarray.Location = New System.Drawing.Point(3, 3)
        Me.Panelarray.Name = "Panelarray"
        Me.Panelarray.Size = New System.Drawing.Size(464, 625)
        Me.Panelarray.TabIndex = 573
        Me.Panelarray.Visible = False
        '
        'elige_tipo_de_array
        '
        Me.elige_tipo_de_array.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elige_tipo_de_array.FormattingEnabled = True
        Me.elige_tipo_de_array.Items.AddRange(New Object() {"G.P.A. Array 1", "True-Omni", "Jbl Vertec 4887", "Jbl Vertec 4889", "Tasso kf-210", "D.A.S. Aero28a", "D.A.S. Aero12", "D.A.S. Aero50", "D.A.S. Aero48"})
        Me.elige_tipo_de_array.Location = New System.Drawing.Point(99, 31)
        Me.elige_tipo_de_array.Name = "elige_tipo_de_array"
        Me.elige_tipo_de_array.Size = New System.Drawing.Size(196, 26)
        Me.elige_tipo_de_array.TabIndex = 1067
        Me.elige_tipo_de_array.Text = "G.P.A. Array 1"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(15, 3)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(92, 22)
        Me.Label113.TabIndex = 572
        Me.Label113.Text = "Line array"
        '
        'autoangulamiento
        '
        Me.autoangulamiento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoangulamiento.ForeColor = System.Drawing.Color.Black
        Me.autoangulamiento.Location = New System.Drawing.Point(170, 10)
        Me.autoangulamiento.Name = "autoangulamiento"
        Me.autoangulamiento.Size = New System.Drawing.Size(116, 19)
        Me.autoangulamiento.TabIndex = 665
        Me.autoangulamiento.Text = "Auto - Angulamiento"
        Me.autoangulamiento.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.autoangulamiento.UseVisualStyleBackColor = True
        Me.autoangulamiento.Visible = False
        '
        'gain_master
        '
        Me.gain_master.BackColor = System.Drawing.Color.Silver
        Me.gain_master.DecimalPlaces = 3
        Me.gain_master.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master.ForeColor = System.Drawing.Color.Black
        Me.gain_master.Location = New System.Drawing.Point(97, 162)
        Me.gain_master.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.gain_master.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master.Name = "gain_master"
        Me.gain_master.Size = New System.Drawing.Size(96, 26)
        Me.gain_master.TabIndex = 883
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(39, 166)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 13)
        Me.Label32.TabIndex = 886
        Me.Label32.Text = "Gain (dB)"
        '
        'delay_master
        '
        Me.delay_master.BackColor = System.Drawing.Color.Silver
        Me.delay_master.DecimalPlaces = 3
        Me.delay_master.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master.ForeColor = System.Drawing.Color.Black
        Me.delay_master.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master.Location = New System.Drawing.Point(97, 196)
        Me.delay_master.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master.Name = "delay_master"
        Me.delay_master.Size = New System.Drawing.Size(96, 26)
        Me.delay_master.TabIndex = 882
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(35, 201)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 13)
        Me.Label33.TabIndex = 885
        Me.Label33.Text = "Delay(ms)"
        '
        'mute_master
        '
        Me.mute_master.Image = My.Resources.Resources.mute2
        Me.mute_master.Location = New System.Drawing.Point(199, 161)
        Me.mute_master.Name = "mute_master"
        Me.mute_master.Size = New System.Drawing.Size(96, 27)
        Me.mute_master.TabIndex = 884
        Me.mute_master.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(29, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 13)
        Me.Label20.TabIndex = 875
        Me.Label20.Text = "Ubicación"
        '
        'xsuperior
        '
        Me.xsuperior.BackColor = System.Drawing.Color.Silver
        Me.xsuperior.DecimalPlaces = 3
        Me.xsuperior.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xsuperior.ForeColor = System.Drawing.Color.Black
        Me.xsuperior.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xsuperior.Location = New System.Drawing.Point(97, 63)
    End Sub

End Class
