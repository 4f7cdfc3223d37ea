Partial Class planner
    Inherits System.Windows.Forms.Form

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(planner))
        Me.Label127.Location = New System.Drawing.Point(174, 27)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(51, 13)
        Me.Label127.TabIndex = 942
        Me.Label127.Text = "Gain (dB)"
        Me.gain_bafle1.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle1.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle1.Location = New System.Drawing.Point(180, 42)
        Me.gain_bafle1.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_bafle1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle1.Name = "gain_bafle1"
        Me.gain_bafle1.Size = New System.Drawing.Size(45, 22)
        Me.gain_bafle1.TabIndex = 941
        Me.gain_bafle1.Tag = "1"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.ForeColor = System.Drawing.Color.Honeydew
        Me.Label128.Location = New System.Drawing.Point(140, 26)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(14, 13)
        Me.Label128.TabIndex = 929
        Me.Label128.Text = "Y"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.ForeColor = System.Drawing.Color.Green
        Me.Label130.Location = New System.Drawing.Point(232, 26)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(40, 13)
        Me.Label130.TabIndex = 927
        Me.Label130.Text = "Angulo"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.ForeColor = System.Drawing.Color.Honeydew
        Me.Label131.Location = New System.Drawing.Point(86, 27)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 13)
        Me.Label131.TabIndex = 926
        Me.Label131.Text = "X"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.ForeColor = System.Drawing.Color.Red
        Me.Label132.Location = New System.Drawing.Point(3, 29)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(19, 13)
        Me.Label132.TabIndex = 925
        Me.Label132.Text = "Nº"
        '
        'rotacion_bafle9
        '
        Me.rotacion_bafle9.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle9.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle9.Location = New System.Drawing.Point(231, 339)
        Me.rotacion_bafle9.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle9.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle9.Name = "rotacion_bafle9"
        Me.rotacion_bafle9.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle9.TabIndex = 919
        Me.rotacion_bafle9.Tag = "9"
        '
        'rotacion_bafle10
        '
        Me.rotacion_bafle10.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle10.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle10.Location = New System.Drawing.Point(231, 369)
        Me.rotacion_bafle10.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle10.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle10.Name = "rotacion_bafle10"
        Me.rotacion_bafle10.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle10.TabIndex = 920
        Me.rotacion_bafle10.Tag = "10"
        '
        'rotacion_bafle1
        '
        Me.rotacion_bafle1.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle1.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle1.Location = New System.Drawing.Point(231, 42)
        Me.rotacion_bafle1.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle1.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle1.Name = "rotacion_bafle1"
        Me.rotacion_bafle1.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle1.TabIndex = 891
        Me.rotacion_bafle1.Tag = "1"
        '
        'rotacion_bafle2
        '
        Me.rotacion_bafle2.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle2.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle2.Location = New System.Drawing.Point(231, 68)
        Me.rotacion_bafle2.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle2.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle2.Name = "rotacion_bafle2"
        Me.rotacion_bafle2.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle2.TabIndex = 892
        Me.rotacion_bafle2.Tag = "2"
        '
        'rotacion_bafle3
        '
        Me.rotacion_bafle3.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle3.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle3.Location = New System.Drawing.Point(231, 93)
        Me.rotacion_bafle3.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle3.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle3.Name = "rotacion_bafle3"
        Me.rotacion_bafle3.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle3.TabIndex = 893
        Me.rotacion_bafle3.Tag = "3"
        '
        'rotacion_bafle4
        '
        Me.rotacion_bafle4.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle4.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle4.Location = New System.Drawing.Point(231, 119)
        Me.rotacion_bafle4.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle4.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle4.Name = "rotacion_bafle4"
        Me.rotacion_bafle4.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle4.TabIndex = 894
        Me.rotacion_bafle4.Tag = "4"
        '
        'rotacion_bafle5
        '
        Me.rotacion_bafle5.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle5.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle5.Location = New System.Drawing.Point(231, 190)
        Me.rotacion_bafle5.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle5.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle5.Name = "rotacion_bafle5"
        Me.rotacion_bafle5.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle5.TabIndex = 895
        Me.rotacion_bafle5.Tag = "5"
        '
        'rotacion_bafle6
        '
        Me.rotacion_bafle6.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle6.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle6.Location = New System.Drawing.Point(231, 216)
        Me.rotacion_bafle6.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle6.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle6.Name = "rotacion_bafle6"
        Me.rotacion_bafle6.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle6.TabIndex = 896
        Me.rotacion_bafle6.Tag = "6"
        '
        'rotacion_bafle7
        '
        Me.rotacion_bafle7.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle7.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle7.Location = New System.Drawing.Point(231, 241)
        Me.rotacion_bafle7.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle7.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle7.Name = "rotacion_bafle7"
        Me.rotacion_bafle7.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle7.TabIndex = 897
        Me.rotacion_bafle7.Tag = "7"
        '
        'rotacion_bafle8
        '
        Me.rotacion_bafle8.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle8.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle8.Location = New System.Drawing.Point(231, 269)
        Me.rotacion_bafle8.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle8.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle8.Name = "rotacion_bafle8"
        Me.rotacion_bafle8.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle8.TabIndex = 898
        Me.rotacion_bafle8.Tag = "8"
        '
        'polaridad_bafle16
        '
        Me.polaridad_bafle16.Image = CType(resources.GetObject("polaridad_bafle16.Image"), System.Drawing.Image)
        Me.polaridad_bafle16.Location = New System.Drawing.Point(1126, 608)
        Me.polaridad_bafle16.Name = "polaridad_bafle16"
        Me.polaridad_bafle16.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle16.TabIndex = 1027
        Me.polaridad_bafle16.UseVisualStyleBackColor = True
        Me.polaridad_bafle16.Visible = False
        '
        'polaridad_bafle15
        '
        Me.polaridad_bafle15.Image = CType(resources.GetObject("polaridad_bafle15.Image"), System.Drawing.Image)
        Me.polaridad_bafle15.Location = New System.Drawing.Point(1126, 580)
        Me.polaridad_bafle15.Name = "polaridad_bafle15"
        Me.polaridad_bafle15.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle15.TabIndex = 1026
        Me.polaridad_bafle15.UseVisualStyleBackColor = True
        Me.polaridad_bafle15.Visible = False
        '
        'polaridad_bafle14
        '
        Me.polaridad_bafle14.Image = CType(resources.GetObject("polaridad_bafle14.Image"), System.Drawing.Image)
        Me.polaridad_bafle14.Location = New System.Drawing.Point(1126, 552)
        Me.polaridad_bafle14.Name = "polaridad_bafle14"
        Me.polaridad_bafle14.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle14.TabIndex = 1025
        Me.polaridad_bafle14.UseVisualStyleBackColor = True
        Me.polaridad_bafle14.Visible = False
        '
        'polaridad_bafle13
        '
        Me.polaridad_bafle13.Image = CType(resources.GetObject("polaridad_bafle13.Image"), System.Drawing.Image)
        Me.polaridad_bafle13.Location = New System.Drawing.Point(1126, 525)
        Me.polaridad_bafle13.Name = "polaridad_bafle13"
        Me.polaridad_bafle13.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle13.TabIndex = 1024
        Me.polaridad_bafle13.UseVisualStyleBackColor = True
        Me.polaridad_bafle13.Visible = False
        '
        'polaridad_bafle12
        '
        Me.polaridad_bafle12.Image = CType(resources.GetObject("polaridad_bafle12.Image"), System.Drawing.Image)
        Me.polaridad_bafle12.Location = New System.Drawing.Point(1126, 455)
        Me.polaridad_bafle12.Name = "polaridad_bafle12"
        Me.polaridad_bafle12.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle12.TabIndex = 1023
        Me.polaridad_bafle12.UseVisualStyleBackColor = True
        Me.polaridad_bafle12.Visible = False
        '
        'polaridad_bafle11
        '
        Me.polaridad_bafle11.Image = CType(resources.GetObject("polaridad_bafle11.Image"), System.Drawing.Image)
        Me.polaridad_bafle11.Location = New System.Drawing.Point(1126, 429)
        Me.polaridad_bafle11.Name = "polaridad_bafle11"
        Me.polaridad_bafle11.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle11.TabIndex = 1022
        Me.polaridad_bafle11.UseVisualStyleBackColor = True
        Me.polaridad_bafle11.Visible = False
        '
        'delay_bafle15
        '
        Me.delay_bafle15.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle15.DecimalPlaces = 2
        Me.delay_bafle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle15.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle15.Location = New System.Drawing.Point(1140, 593)
        Me.delay_bafle15.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle15.Name = "delay_bafle15"
        Me.delay_bafle15.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle15.TabIndex = 1018
        Me.delay_bafle15.Visible = False
        '
        'delay_bafle16
        '
        Me.delay_bafle16.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle16.DecimalPlaces = 2
        Me.delay_bafle16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle16.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle16.Location = New System.Drawing.Point(1140, 622)
        Me.delay_bafle16.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle16.Name = "delay_bafle16"
        Me.delay_bafle16.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle16.TabIndex = 1019
        Me.delay_bafle16.Visible = False
        '
        'delay_bafle11
        '
        Me.delay_bafle11.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle11.DecimalPlaces = 2
        Me.delay_bafle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle11.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle11.Location = New System.Drawing.Point(1140, 443)
        Me.delay_bafle11.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle11.Name = "delay_bafle11"
        Me.delay_bafle11.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle11.TabIndex = 1004
        Me.delay_bafle11.Visible = False
        '
        'delay_bafle12
        '
        Me.delay_bafle12.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle12.DecimalPlaces = 2
        Me.delay_bafle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle12.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle12.Location = New System.Drawing.Point(1140, 469)
        Me.delay_bafle12.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle12.Name = "delay_bafle12"
        Me.delay_bafle12.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle12.TabIndex = 1005
        Me.delay_bafle12.Visible = False
        '
        'delay_bafle14
        '
        Me.delay_bafle14.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle14.DecimalPlaces = 2
        Me.delay_bafle14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle14.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle14.Location = New System.Drawing.Point(1140, 567)
        Me.delay_bafle14.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle14.Name = "delay_bafle14"
        Me.delay_bafle14.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle14.TabIndex = 1007
        Me.delay_bafle14.Visible = False
        '
        'delay_bafle13
        '
        Me.delay_bafle13.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle13.DecimalPlaces = 2
        Me.delay_bafle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle13.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle13.Location = New System.Drawing.Point(1140, 539)
        Me.delay_bafle13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle13.Name = "delay_bafle13"
        Me.delay_bafle13.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle13.TabIndex = 1006
        Me.delay_bafle13.Visible = False
        '
        'polaridad_bafle10
        '
        Me.polaridad_bafle10.Image = CType(resources.GetObject("polaridad_bafle10.Image"), System.Drawing.Image)
        Me.polaridad_bafle10.Location = New System.Drawing.Point(1126, 403)
        Me.polaridad_bafle10.Name = "polaridad_bafle10"
        Me.polaridad_bafle10.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle10.TabIndex = 940
        Me.polaridad_bafle10.UseVisualStyleBackColor = True
        Me.polaridad_bafle10.Visible = False
        '
        'polaridad_bafle9
        '
        Me.polaridad_bafle9.Image = CType(resources.GetObject("polaridad_bafle9.Image"), System.Drawing.Image)
        Me.polaridad_bafle9.Location = New System.Drawing.Point(1126, 375)
        Me.polaridad_bafle9.Name = "polaridad_bafle9"
        Me.polaridad_bafle9.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle9.TabIndex = 939
        Me.polaridad_bafle9.UseVisualStyleBackColor = True
        Me.polaridad_bafle9.Visible = False
        '
        'polaridad_bafle8
        '
        Me.polaridad_bafle8.Image = CType(resources.GetObject("polaridad_bafle8.Image"), System.Drawing.Image)
        Me.polaridad_bafle8.Location = New System.Drawing.Point(1126, 303)
        Me.polaridad_bafle8.Name = "polaridad_bafle8"
        Me.polaridad_bafle8.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle8.TabIndex = 938
        Me.polaridad_bafle8.UseVisualStyleBackColor = True
        Me.polaridad_bafle8.Visible = False
        '
        'polaridad_bafle7
        '
        Me.polaridad_bafle7.Image = CType(resources.GetObject("polaridad_bafle7.Image"), System.Drawing.Image)
        Me.polaridad_bafle7.Location = New System.Drawing.Point(1126, 276)
        Me.polaridad_bafle7.Name = "polaridad_bafle7"
        Me.polaridad_bafle7.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle7.TabIndex = 937
        Me.polaridad_bafle7.UseVisualStyleBackColor = True
        Me.polaridad_bafle7.Visible = False
        '
        'polaridad_bafle6
        '
        Me.polaridad_bafle6.Image = CType(resources.GetObject("polaridad_bafle6.Image"), System.Drawing.Image)
        Me.polaridad_bafle6.Location = New System.Drawing.Point(1126, 251)
        Me.polaridad_bafle6.Name = "polaridad_bafle6"
        Me.polaridad_bafle6.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle6.TabIndex = 936
        Me.polaridad_bafle6.UseVisualStyleBackColor = True
        Me.polaridad_bafle6.Visible = False
        '
        'polaridad_bafle5
        '
        Me.polaridad_bafle5.Image = CType(resources.GetObject("polaridad_bafle5.Image"), System.Drawing.Image)
        Me.polaridad_bafle5.Location = New System.Drawing.Point(1126, 225)
        Me.polaridad_bafle5.Name = "polaridad_bafle5"
        Me.polaridad_bafle5.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle5.TabIndex = 935
        Me.polaridad_bafle5.UseVisualStyleBackColor = True
        Me.polaridad_bafle5.Visible = False
        '
        'polaridad_bafle4
        '
        Me.polaridad_bafle4.Image = CType(resources.GetObject("polaridad_bafle4.Image"), System.Drawing.Image)
        Me.polaridad_bafle4.Location = New System.Drawing.Point(1126, 153)
        Me.polaridad_bafle4.Name = "polaridad_bafle4"
        Me.polaridad_bafle4.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle4.TabIndex = 934
        Me.polaridad_bafle4.UseVisualStyleBackColor = True
        Me.polaridad_bafle4.Visible = False
        '
        'polaridad_bafle3
        '
        Me.polaridad_bafle3.Image = CType(resources.GetObject("polaridad_bafle3.Image"), System.Drawing.Image)
        Me.polaridad_bafle3.Location = New System.Drawing.Point(1126, 126)
        Me.polaridad_bafle3.Name = "polaridad_bafle3"
        Me.polaridad_bafle3.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle3.TabIndex = 933
        Me.polaridad_bafle3.UseVisualStyleBackColor = True
        Me.polaridad_bafle3.Visible = False
        '
        'polaridad_bafle2
        '
        Me.polaridad_bafle2.Image = CType(resources.GetObject("polaridad_bafle2.Image"), System.Drawing.Image)
        Me.polaridad_bafle2.Location = New System.Drawing.Point(1126, 101)
        Me.polaridad_bafle2.Name = "polaridad_bafle2"
        Me.polaridad_bafle2.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle2.TabIndex = 932
        Me.polaridad_bafle2.UseVisualStyleBackColor = True
        Me.polaridad_bafle2.Visible = False
        '
        'polaridad_bafle1
        '
        Me.polaridad_bafle1.Image = CType(resources.GetObject("polaridad_bafle1.Image"), System.Drawing.Image)
        Me.polaridad_bafle1.Location = New System.Drawing.Point(1126, 75)
        Me.polaridad_bafle1.Name = "polaridad_bafle1"
        Me.polaridad_bafle1.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle1.TabIndex = 931
        Me.polaridad_bafle1.UseVisualStyleBackColor = True
        Me.polaridad_bafle1.Visible = False
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.ForeColor = System.Drawing.Color.Green
        Me.Label129.Location = New System.Drawing.Point(1140, 75)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(53, 13)
        Me.Label129.TabIndex = 928
        Me.Label129.Text = "Delay(ms)"
        Me.Label129.Visible = False
        '
        'delay_bafle9
        '
        Me.delay_bafle9.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle9.DecimalPlaces = 2
        Me.delay_bafle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle9.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle9.Location = New System.Drawing.Point(1140, 388)
        Me.delay_bafle9.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle9.Name = "delay_bafle9"
        Me.delay_bafle9.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle9.TabIndex = 921
        Me.delay_bafle9.Visible = False
        '
        'delay_bafle10
        '
        Me.delay_bafle10.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle10.DecimalPlaces = 2
        Me.delay_bafle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle10.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle10.Location = New System.Drawing.Point(1140, 417)
        Me.delay_bafle10.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle10.Name = "delay_bafle10"
        Me.delay_bafle10.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle10.TabIndex = 922
        Me.delay_bafle10.Visible = False
        '
        'delay_bafle1
        '
        Me.delay_bafle1.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle1.DecimalPlaces = 2
        Me.delay_bafle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle1.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle1.Location = New System.Drawing.Point(1140, 89)
        Me.delay_bafle1.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle1.Name = "delay_bafle1"
        Me.delay_bafle1.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle1.TabIndex = 899
        Me.delay_bafle1.Visible = False
        '
        'delay_bafle2
        '
        Me.delay_bafle2.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle2.DecimalPlaces = 2
        Me.delay_bafle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle2.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle2.Location = New System.Drawing.Point(1140, 115)
        Me.delay_bafle2.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle2.Name = "delay_bafle2"
        Me.delay_bafle2.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle2.TabIndex = 900
        Me.delay_bafle2.Visible = False
        '
        'delay_bafle3
        '
        Me.delay_bafle3.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle3.DecimalPlaces = 2
        Me.delay_bafle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle3.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle3.Location = New System.Drawing.Point(1140, 140)
        Me.delay_bafle3.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle3.Name = "delay_bafle3"
        Me.delay_bafle3.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle3.TabIndex = 901
        Me.delay_bafle3.Visible = False
        '
        'delay_bafle4
        '
        Me.delay_bafle4.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle4.DecimalPlaces = 2
        Me.delay_bafle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle4.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle4.Location = New System.Drawing.Point(1140, 166)
        Me.delay_bafle4.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle4.Name = "delay_bafle4"
        Me.delay_bafle4.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle4.TabIndex = 902
        Me.delay_bafle4.Visible = False
        '
        'delay_bafle5
        '
        Me.delay_bafle5.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle5.DecimalPlaces = 2
        Me.delay_bafle5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle5.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle5.Location = New System.Drawing.Point(1140, 239)
        Me.delay_bafle5.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle5.Name = "delay_bafle5"
        Me.delay_bafle5.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle5.TabIndex = 903
        Me.delay_bafle5.Visible = False
        '
        'delay_bafle6
        '
        Me.delay_bafle6.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle6.DecimalPlaces = 2
        Me.delay_bafle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle6.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle6.Location = New System.Drawing.Point(1140, 265)
        Me.delay_bafle6.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle6.Name = "delay_bafle6"
        Me.delay_bafle6.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle6.TabIndex = 904
        Me.delay_bafle6.Visible = False
        '
        'delay_bafle8
        '
        Me.delay_bafle8.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle8.DecimalPlaces = 2
        Me.delay_bafle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle8.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle8.Location = New System.Drawing.Point(1140, 318)
        Me.delay_bafle8.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle8.Name = "delay_bafle8"
        Me.delay_bafle8.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle8.TabIndex = 906
        Me.delay_bafle8.Visible = False
        '
        'delay_bafle7
        '
        Me.delay_bafle7.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle7.DecimalPlaces = 2
        Me.delay_bafle7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle7.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle7.Location = New System.Drawing.Point(1140, 290)
        Me.delay_bafle7.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle7.Name = "delay_bafle7"
        Me.delay_bafle7.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle7.TabIndex = 905
        Me.delay_bafle7.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(11, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(274, 14)
        Me.Label5.TabIndex = 1065
        Me.Label5.Text = "Sección Master bafles de directividad constante:"
        Me.Label5.Visible = False
        '
        'mute_master_bafles
        '
        Me.mute_master_bafles.Image = My.Resources.Resources.mute2
        Me.mute_master_bafles.Location = New System.Drawing.Point(27, 47)
        Me.mute_master_bafles.Name = "mute_master_bafles"
        Me.mute_master_bafles.Size = New System.Drawing.Size(20, 20)
        Me.mute_master_bafles.TabIndex = 1061
        Me.mute_master_bafles.UseVisualStyleBackColor = True
        Me.mute_master_bafles.Visible = False
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(14, 30)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(34, 14)
        Me.Label119.TabIndex = 1062
        Me.Label119.Text = "Delay"
        Me.Label119.Visible = False
        '
        'delay_master_bafles
        '
        Me.delay_master_bafles.BackColor = System.Drawing.Color.Silver
        Me.delay_master_bafles.DecimalPlaces = 2
        Me.delay_master_bafles.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master_bafles.ForeColor = System.Drawing.Color.Black
        Me.delay_master_bafles.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master_bafles.Location = New System.Drawing.Point(17, 47)
        Me.delay_master_bafles.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master_bafles.Name = "delay_master_bafles"
        Me.delay_master_bafles.Size = New System.Drawing.Size(50, 22)
        Me.delay_master_bafles.TabIndex = 1059
        Me.delay_master_bafles.Visible = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(73, 36)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(53, 14)
        Me.Label118.TabIndex = 1063
        Me.Label118.Text = "Gain (dB)"
        Me.Label118.Visible = False
        '
        'gain_master_bafles
        '
        Me.gain_master_bafles.BackColor = System.Drawing.Color.Silver
        Me.gain_master_bafles.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master_bafles.ForeColor = System.Drawing.Color.Black
        Me.gain_master_bafles.Location = New System.Drawing.Point(132, 30)
        Me.gain_master_bafles.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gain_master_bafles.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master_bafles.Name = "gain_master_bafles"
        Me.gain_master_bafles.Size = New System.Drawing.Size(50, 22)
        Me.gain_master_bafles.TabIndex = 1060
        Me.gain_master_bafles.Visible = False
        '
        'bafles_destruction
        '
        Me.bafles_destruction.ForeColor = System.Drawing.Color.Black
        Me.bafles_destruction.Location = New System.Drawing.Point(188, 30)
        Me.bafles_destruction.Name = "bafles_destruction"
        Me.bafles_destruction.Size = New System.Drawing.Size(97, 20)
        Me.bafles_destruction.TabIndex = 1064
        Me.bafles_destruction.Text = "Desactivar todos"
        Me.bafles_destruction.UseVisualStyleBackColor = True
        Me.bafles_destruction.Visible = False
        '
        'orientacion16
        '
        Me.orientacion16.FormattingEnabled = True
        Me.orientacion16.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion16.Location = New System.Drawing.Point(37, 57)
        Me.orientacion16.Name = "orientacion16"
        Me.orientacion16.Size = New System.Drawing.Size(39, 21)
        Me.orientacion16.TabIndex = 1116
        Me.orientacion16.Text = "Vertical"
        Me.orientacion16.Visible = False
        '
        'orientacion15
        '
        Me.orientacion15.FormattingEnabled = True
        Me.orientacion15.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion15.Location = New System.Drawing.Point(37, 29)
        Me.orientacion15.Name = "orientacion15"
        Me.orientacion15.Size = New System.Drawing.Size(39, 21)
        Me.orientacion15.TabIndex = 1115
        Me.orientacion15.Text = "Vertical"
        Me.orientacion15.Visible = False
        '
        'orientacion14
        '
        Me.orientacion14.FormattingEnabled = True
        Me.orientacion14.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion14.Location = New System.Drawing.Point(37, 1)
        Me.orientacion14.Name = "orientacion14"
        Me.orientacion14.Size = New System.Drawing.Size(39, 21)
        Me.orientacion14.TabIndex = 1114
        Me.orientacion14.Text = "Vertical"
        Me.orientacion14.Visible = False
        '
        'orientacion13
        '
        Me.orientacion13.FormattingEnabled = True
        Me.orientacion13.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion13.Location = New System.Drawing.Point(37, -24)
        Me.orientacion13.Name = "orientacion13"
        Me.orientacion13.Size = New System.Drawing.Size(39, 21)
        Me.orientacion13.TabIndex = 1113
        Me.orientacion13.Text = "Vertical"
        Me.orientacion13.Visible = False
        '
        'orientacion12
        '
        Me.orientacion12.FormattingEnabled = True
        Me.orientacion12.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion12.Location = New System.Drawing.Point(37, -51)
        Me.orientacion12.Name = "orientacion12"
        Me.orientacion12.Size = New System.Drawing.Size(39, 21)
        Me.orientacion12.TabIndex = 1112
        Me.orientacion12.Text = "Vertical"
        Me.orientacion12.Visible = False
        '
        'orientacion11
        '
        Me.orientacion11.FormattingEnabled = True
        Me.orientacion11.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion11.Location = New System.Drawing.Point(37, -76)
        Me.orientacion11.Name = "orientacion11"
        Me.orientacion11.Size = New System.Drawing.Size(39, 21)
        Me.orientacion11.TabIndex = 1111
        Me.orientacion11.Text = "Vertical"
        Me.orientacion11.Visible = False
        '
        'eligemodelo16
        '
        Me.eligemodelo16.FormattingEnabled = True
        Me.eligemodelo16.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo16.Location = New System.Drawing.Point(3, 56)
        Me.eligemodelo16.Name = "eligemodelo16"
        Me.eligemodelo16.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo16.TabIndex = 1109
        Me.eligemodelo16.Text = "90x50"
        Me.eligemodelo16.Visible = False
        '
        'eligemodelo15
        '
        Me.eligemodelo15.FormattingEnabled = True
        Me.eligemodelo15.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo15.Location = New System.Drawing.Point(3, 28)
        Me.eligemodelo15.Name = "eligemodelo15"
        Me.eligemodelo15.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo15.TabIndex = 1108
        Me.eligemodelo15.Text = "90x50"
        Me.eligemodelo15.Visible = False
        '
        'eligemodelo14
        '
        Me.eligemodelo14.FormattingEnabled = True
        Me.eligemodelo14.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo14.Location = New System.Drawing.Point(3, -1)
        Me.eligemodelo14.Name = "eligemodelo14"
        Me.eligemodelo14.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo14.TabIndex = 1107
        Me.eligemodelo14.Text = "90x50"
        Me.eligemodelo14.Visible = False
        '
        'eligemodelo13
        '
        Me.eligemodelo13.FormattingEnabled = True
        Me.eligemodelo13.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo13.Location = New System.Drawing.Point(3, -26)
        Me.eligemodelo13.Name = "eligemodelo13"
        Me.eligemodelo13.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo13.TabIndex = 1106
        Me.eligemodelo13.Text = "90x50"
        Me.eligemodelo13.Visible = False
        '
        'eligemodelo12
        '
        Me.eligemodelo12.FormattingEnabled = True
        Me.eligemodelo12.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo12.Location = New System.Drawing.Point(3, -52)
        Me.eligemodelo12.Name = "eligemodelo12"
        Me.eligemodelo12.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo12.TabIndex = 1105
        Me.eligemodelo12.Text = "90x50"
        Me.eligemodelo12.Visible = False
        '
        'eligemodelo11
        '
        Me.eligemodelo11.FormattingEnabled = True
        Me.eligemodelo11.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo11.Location = New System.Drawing.Point(3, -79)
        Me.eligemodelo11.Name = "eligemodelo11"
        Me.eligemodelo11.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo11.TabIndex = 1104
        Me.eligemodelo11.Text = "90x50"
        Me.eligemodelo11.Visible = False
        '
        'Position
        '
        Me.Position.AutoSize = True
        Me.Position.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Position.Location = New System.Drawing.Point(18, -358)
        Me.Position.Name = "Position"
        Me.Position.Size = New System.Drawing.Size(61, 13)
        Me.Position.TabIndex = 1103
        Me.Position.Text = "Orientación"
        Me.Position.Visible = False
        '
        'orientacion10
        '
        Me.orientacion10.FormattingEnabled = True
        Me.orientacion10.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion10.Location = New System.Drawing.Point(37, -103)
        Me.orientacion10.Name = "orientacion10"
        Me.orientacion10.Size = New System.Drawing.Size(39, 21)
        Me.orientacion10.TabIndex = 1102
        Me.orientacion10.Text = "Vertical"
        Me.orientacion10.Visible = False
        '
        'orientacion9
        '
        Me.orientacion9.FormattingEnabled = True
        Me.orientacion9.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion9.Location = New System.Drawing.Point(37, -130)
        Me.orientacion9.Name = "orientacion9"
        Me.orientacion9.Size = New System.Drawing.Size(39, 21)
        Me.orientacion9.TabIndex = 1101
        Me.orientacion9.Text = "Vertical"
        Me.orientacion9.Visible = False
        '
        'orientacion8
        '
        Me.orientacion8.FormattingEnabled = True
        Me.orientacion8.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion8.Location = New System.Drawing.Point(37, -158)
        Me.orientacion8.Name = "orientacion8"
        Me.orientacion8.Size = New System.Drawing.Size(39, 21)
        Me.orientacion8.TabIndex = 1100
        Me.orientacion8.Text = "Vertical"
        Me.orientacion8.Visible = False
        '
        'orientacion7
        '
        Me.orientacion7.FormattingEnabled = True
        Me.orientacion7.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion7.Location = New System.Drawing.Point(37, -184)
        Me.orientacion7.Name = "orientacion7"
        Me.orientacion7.Size = New System.Drawing.Size(39, 21)
        Me.orientacion7.TabIndex = 1099
        Me.orientacion7.Text = "Vertical"
        Me.orientacion7.Visible = False
        '
        'orientacion6
        '
        Me.orientacion6.FormattingEnabled = True
        Me.orientacion6.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion6.Location = New System.Drawing.Point(37, -211)
        Me.orientacion6.Name = "orientacion6"
        Me.orientacion6.Size = New System.Drawing.Size(39, 21)
        Me.orientacion6.TabIndex = 1098
        Me.orientacion6.Text = "Vertical"
        Me.orientacion6.Visible = False
        '
        'orientacion5
        '
        Me.orientacion5.FormattingEnabled = True
        Me.orientacion5.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion5.Location = New System.Drawing.Point(37, -237)
        Me.orientacion5.Name = "orientacion5"
        Me.orientacion5.Size = New System.Drawing.Size(39, 21)
        Me.orientacion5.TabIndex = 1097
        Me.orientacion5.Text = "Vertical"
        Me.orientacion5.Visible = False
        '
        'orientacion4
        '
        Me.orientacion4.FormattingEnabled = True
        Me.orientacion4.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion4.Location = New System.Drawing.Point(37, -262)
        Me.orientacion4.Name = "orientacion4"
        Me.orientacion4.Size = New System.Drawing.Size(39, 21)
        Me.orientacion4.TabIndex = 1096
        Me.orientacion4.Text = "Vertical"
    End Sub
End Class
