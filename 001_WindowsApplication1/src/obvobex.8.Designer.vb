Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'rotacion_bafle15
        '
        Me.rotacion_bafle15.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle15.Name = "rotacion_bafle15"
        Me.rotacion_bafle15.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle15.TabIndex = 1016
        Me.rotacion_bafle15.Visible = False
        '
        'rotacion_bafle16
        '
        Me.rotacion_bafle16.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle16.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle16.Location = New System.Drawing.Point(274, 749)
        Me.rotacion_bafle16.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle16.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle16.Name = "rotacion_bafle16"
        Me.rotacion_bafle16.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle16.TabIndex = 1017
        Me.rotacion_bafle16.Visible = False
        '
        'delay_bafle15
        '
        Me.delay_bafle15.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle15.DecimalPlaces = 2
        Me.delay_bafle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle15.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle15.Location = New System.Drawing.Point(218, 720)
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
        Me.delay_bafle16.Location = New System.Drawing.Point(218, 749)
        Me.delay_bafle16.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle16.Name = "delay_bafle16"
        Me.delay_bafle16.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle16.TabIndex = 1019
        Me.delay_bafle16.Visible = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(6, 699)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(19, 13)
        Me.Label123.TabIndex = 992
        Me.Label123.Text = "14"
        Me.Label123.Visible = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 673)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(19, 13)
        Me.Label124.TabIndex = 993
        Me.Label124.Text = "13"
        Me.Label124.Visible = False
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(6, 620)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(19, 13)
        Me.Label125.TabIndex = 994
        Me.Label125.Text = "11"
        Me.Label125.Visible = False
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(6, 649)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(19, 13)
        Me.Label126.TabIndex = 995
        Me.Label126.Text = "12"
        Me.Label126.Visible = False
        '
        'rotacion_bafle11
        '
        Me.rotacion_bafle11.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle11.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle11.Location = New System.Drawing.Point(274, 614)
        Me.rotacion_bafle11.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle11.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle11.Name = "rotacion_bafle11"
        Me.rotacion_bafle11.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle11.TabIndex = 1000
        Me.rotacion_bafle11.Visible = False
        '
        'rotacion_bafle12
        '
        Me.rotacion_bafle12.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle12.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle12.Location = New System.Drawing.Point(274, 640)
        Me.rotacion_bafle12.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle12.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle12.Name = "rotacion_bafle12"
        Me.rotacion_bafle12.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle12.TabIndex = 1001
        Me.rotacion_bafle12.Visible = False
        '
        'rotacion_bafle13
        '
        Me.rotacion_bafle13.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle13.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle13.Location = New System.Drawing.Point(274, 665)
        Me.rotacion_bafle13.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle13.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle13.Name = "rotacion_bafle13"
        Me.rotacion_bafle13.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle13.TabIndex = 1002
        Me.rotacion_bafle13.Visible = False
        '
        'rotacion_bafle14
        '
        Me.rotacion_bafle14.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle14.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle14.Location = New System.Drawing.Point(274, 693)
        Me.rotacion_bafle14.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion_bafle14.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion_bafle14.Name = "rotacion_bafle14"
        Me.rotacion_bafle14.Size = New System.Drawing.Size(45, 22)
        Me.rotacion_bafle14.TabIndex = 1003
        Me.rotacion_bafle14.Visible = False
        '
        'delay_bafle11
        '
        Me.delay_bafle11.BackColor = System.Drawing.Color.Silver
        Me.delay_bafle11.DecimalPlaces = 2
        Me.delay_bafle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_bafle11.ForeColor = System.Drawing.Color.Black
        Me.delay_bafle11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_bafle11.Location = New System.Drawing.Point(218, 615)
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
        Me.delay_bafle12.Location = New System.Drawing.Point(218, 641)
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
        Me.delay_bafle14.Location = New System.Drawing.Point(218, 694)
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
        Me.delay_bafle13.Location = New System.Drawing.Point(218, 666)
        Me.delay_bafle13.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay_bafle13.Name = "delay_bafle13"
        Me.delay_bafle13.Size = New System.Drawing.Size(50, 22)
        Me.delay_bafle13.TabIndex = 1006
        Me.delay_bafle13.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 428)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(274, 14)
        Me.Label5.TabIndex = 1065
        Me.Label5.Text = "Sección Master bafles de directividad constante:"
        '
        'mute_master_bafles
        '
        Me.mute_master_bafles.Image = My.Resources.Resources.mute2
        Me.mute_master_bafles.Location = New System.Drawing.Point(9, 469)
        Me.mute_master_bafles.Name = "mute_master_bafles"
        Me.mute_master_bafles.Size = New System.Drawing.Size(20, 20)
        Me.mute_master_bafles.TabIndex = 1061
        Me.mute_master_bafles.UseVisualStyleBackColor = True
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(138, 453)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(34, 14)
        Me.Label119.TabIndex = 1062
        Me.Label119.Text = "Delay"
        '
        'delay_master_bafles
        '
        Me.delay_master_bafles.BackColor = System.Drawing.Color.Silver
        Me.delay_master_bafles.DecimalPlaces = 3
        Me.delay_master_bafles.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master_bafles.ForeColor = System.Drawing.Color.Black
        Me.delay_master_bafles.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master_bafles.Location = New System.Drawing.Point(124, 470)
        Me.delay_master_bafles.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master_bafles.Name = "delay_master_bafles"
        Me.delay_master_bafles.Size = New System.Drawing.Size(86, 26)
        Me.delay_master_bafles.TabIndex = 1059
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(49, 453)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(53, 14)
        Me.Label118.TabIndex = 1063
        Me.Label118.Text = "Gain (dB)"
        '
        'gain_master_bafles
        '
        Me.gain_master_bafles.BackColor = System.Drawing.Color.Silver
        Me.gain_master_bafles.DecimalPlaces = 3
        Me.gain_master_bafles.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master_bafles.ForeColor = System.Drawing.Color.Black
        Me.gain_master_bafles.Location = New System.Drawing.Point(35, 469)
        Me.gain_master_bafles.Maximum = New Decimal(New Integer() {18, 0, 0, 0})
        Me.gain_master_bafles.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.gain_master_bafles.Name = "gain_master_bafles"
        Me.gain_master_bafles.Size = New System.Drawing.Size(86, 26)
        Me.gain_master_bafles.TabIndex = 1060
        '
        'bafles_destruction
        '
        Me.bafles_destruction.ForeColor = System.Drawing.Color.Black
        Me.bafles_destruction.Location = New System.Drawing.Point(216, 470)
        Me.bafles_destruction.Name = "bafles_destruction"
        Me.bafles_destruction.Size = New System.Drawing.Size(97, 20)
        Me.bafles_destruction.TabIndex = 1064
        Me.bafles_destruction.Text = "Desactivar todos"
        Me.bafles_destruction.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(144, 70)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(176, 22)
        Me.TextBox1.TabIndex = 1067
        Me.TextBox1.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(143, 42)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(171, 23)
        Me.Button7.TabIndex = 1068
        Me.Button7.Text = "detecta orden paneles"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Abrir Archivo G.P.A. Elipsis"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.reflexiones)
        Me.TabControl1.Location = New System.Drawing.Point(599, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(625, 666)
        Me.TabControl1.TabIndex = 1074
        Me.englisshh.SetToolTip(Me.TabControl1, "Double click to maximize/minimize")
        Me.castellano.SetToolTip(Me.TabControl1, "Doble click para maximizar/minimizar")
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panelarray)
        Me.TabPage1.Controls.Add(Me.panelvistaaerea)
        Me.TabPage1.Controls.Add(Me.Panelcreararray)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.delay7)
        Me.TabPage1.Controls.Add(Me.delay8)
        Me.TabPage1.Controls.Add(Me.delay6)
        Me.TabPage1.Controls.Add(Me.delay5)
        Me.TabPage1.Controls.Add(Me.delay4)
        Me.TabPage1.Controls.Add(Me.delay3)
        Me.TabPage1.Controls.Add(Me.delay2)
        Me.TabPage1.Controls.Add(Me.delay1)
        Me.TabPage1.Controls.Add(Me.delay11)
        Me.TabPage1.Controls.Add(Me.delay10)
        Me.TabPage1.Controls.Add(Me.delay9)
        Me.TabPage1.Controls.Add(Me.fase1)
        Me.TabPage1.Controls.Add(Me.fase2)
        Me.TabPage1.Controls.Add(Me.fase16)
        Me.TabPage1.Controls.Add(Me.fase3)
        Me.TabPage1.Controls.Add(Me.fase4)
        Me.TabPage1.Controls.Add(Me.fase5)
        Me.TabPage1.Controls.Add(Me.fase6)
        Me.TabPage1.Controls.Add(Me.fase7)
        Me.TabPage1.Controls.Add(Me.delay16)
        Me.TabPage1.Controls.Add(Me.fase8)
        Me.TabPage1.Controls.Add(Me.fase9)
        Me.TabPage1.Controls.Add(Me.fase10)
        Me.TabPage1.Controls.Add(Me.fase11)
        Me.TabPage1.Controls.Add(Me.delay12)
        Me.TabPage1.Controls.Add(Me.fase12)
        Me.TabPage1.Controls.Add(Me.delay15)
        Me.TabPage1.Controls.Add(Me.fase15)
        Me.TabPage1.Controls.Add(Me.delay14)
        Me.TabPage1.Controls.Add(Me.fase14)
        Me.TabPage1.Controls.Add(Me.delay13)
        Me.TabPage1.Controls.Add(Me.fase13)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(617, 640)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Array"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'panelvistaaerea
        '
        Me.panelvistaaerea.Controls.Add(Me.Label110)
        Me.panelvistaaerea.Controls.Add(Me.ProgressBar2)
        Me.panelvistaaerea.Controls.Add(Me.x3d)
        Me.panelvistaaerea.Controls.Add(Me.Label44)
        Me.panelvistaaerea.Controls.Add(Me.vista_aerea)
        Me.panelvistaaerea.Controls.Add(Me.barrax_aereo)
        Me.panelvistaaerea.Controls.Add(Me.y3d)
        Me.panelvistaaerea.Controls.Add(Me.Button5)
        Me.panelvistaaerea.Controls.Add(Me.barray_aereo)
        Me.panelvistaaerea.Controls.Add(Me.z3d)
        Me.panelvistaaerea.Controls.Add(Me.altura)
        Me.panelvistaaerea.Controls.Add(Me.Label6)
        Me.panelvistaaerea.Controls.Add(Me.Label100)
        Me.panelvistaaerea.Controls.Add(Me.NumericUpDown1)
        Me.panelvistaaerea.Controls.Add(Me.Label27)
        Me.panelvistaaerea.Controls.Add(Me.Label38)
        Me.panelvistaaerea.Controls.Add(Me.Label37)
        Me.panelvistaaerea.Location = New System.Drawing.Point(25, 443)
        Me.panelvistaaerea.Name = "panelvistaaerea"
        Me.panelvistaaerea.Size = New System.Drawing.Size(51, 38)
        Me.panelvistaaerea.TabIndex = 587
        Me.panelvistaaerea.Visible = False
        '
        'vista_aerea
        '
        Me.vista_aerea.Image = My.Resources.Resources.base
        Me.vista_aerea.Location = New System.Drawing.Point(79, 41)
        Me.vista_aerea.Name = "vista_aerea"
        Me.vista_aerea.Size = New System.Drawing.Size(500, 300)
        Me.vista_aerea.TabIndex = 0
        Me.vista_aerea.TabStop = False
        '
        'barrax_aereo
        '
        Me.barrax_aereo.Image = My.Resources.Resources.barra_clara_x
        Me.barrax_aereo.Location = New System.Drawing.Point(79, 341)
        Me.barrax_aereo.Name = "barrax_aereo"
        Me.barrax_aereo.Size = New System.Drawing.Size(500, 24)
        Me.barrax_aereo.TabIndex = 584
        Me.barrax_aereo.TabStop = False
        '
        'barray_aereo
        '
        Me.barray_aereo.Image = My.Resources.Resources.barra_clara_y
        Me.barray_aereo.Location = New System.Drawing.Point(21, 41)
        Me.barray_aereo.Name = "barray_aereo"
        Me.barray_aereo.Size = New System.Drawing.Size(58, 300)
        Me.barray_aereo.TabIndex = 593
        Me.barray_aereo.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel9)
        Me.TabPage2.Controls.Add(Me.Panel16)
        Me.TabPage2.Controls.Add(Me.Label171)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(617, 640)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Subs"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.AutoScroll = True
        Me.Panel16.Controls.Add(Me.TabControl2)
        Me.Panel16.Controls.Add(Me.mute10_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos1)
        Me.Panel16.Controls.Add(Me.mute9_bajos)
        Me.Panel16.Controls.Add(Me.Label41)
        Me.Panel16.Controls.Add(Me.fase11_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos1)
        Me.Panel16.Controls.Add(Me.mute8_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos2)
        Me.Panel16.Controls.Add(Me.fase12_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos3)
        Me.Panel16.Controls.Add(Me.mute7_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos4)
        Me.Panel16.Controls.Add(Me.fase13_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos5)
        Me.Panel16.Controls.Add(Me.mute6_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos6)
        Me.Panel16.Controls.Add(Me.fase14_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos7)
        Me.Panel16.Controls.Add(Me.mute5_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos8)
        Me.Panel16.Controls.Add(Me.fase15_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos9)
        Me.Panel16.Controls.Add(Me.mute4_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos10)
        Me.Panel16.Controls.Add(Me.fase16_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos2)
        Me.Panel16.Controls.Add(Me.mute3_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos3)
        Me.Panel16.Controls.Add(Me.mute11_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos4)
        Me.Panel16.Controls.Add(Me.mute2_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos5)
        Me.Panel16.Controls.Add(Me.mute12_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos6)
        Me.Panel16.Controls.Add(Me.mute1_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos7)
        Me.Panel16.Controls.Add(Me.mute13_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos8)
        Me.Panel16.Controls.Add(Me.fase10_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos9)
        Me.Panel16.Controls.Add(Me.mute14_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos10)
        Me.Panel16.Controls.Add(Me.fase9_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos11)
        Me.Panel16.Controls.Add(Me.mute15_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos12)
        Me.Panel16.Controls.Add(Me.fase8_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos13)
        Me.Panel16.Controls.Add(Me.mute16_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos14)
        Me.Panel16.Controls.Add(Me.fase7_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos15)
        Me.Panel16.Controls.Add(Me.fase17_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos16)
        Me.Panel16.Controls.Add(Me.fase6_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos11)
        Me.Panel16.Controls.Add(Me.fase18_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos12)
        Me.Panel16.Controls.Add(Me.fase5_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos13)
        Me.Panel16.Controls.Add(Me.fase19_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos14)
        Me.Panel16.Controls.Add(Me.fase4_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos15)
        Me.Panel16.Controls.Add(Me.fase20_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos16)
        Me.Panel16.Controls.Add(Me.fase3_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos17)
        Me.Panel16.Controls.Add(Me.mute17_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos18)
        Me.Panel16.Controls.Add(Me.fase2_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos19)
        Me.Panel16.Controls.Add(Me.mute18_bajos)
        Me.Panel16.Controls.Add(Me.check_bajos20)
        Me.Panel16.Controls.Add(Me.fase1_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos17)
        Me.Panel16.Controls.Add(Me.mute19_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos18)
        Me.Panel16.Controls.Add(Me.mute20_bajos)
        Me.Panel16.Controls.Add(Me.set_bajos19)
        Me.Panel16.Controls.Add(Me.set_bajos20)
        Me.Panel16.Location = New System.Drawing.Point(6, 30)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(551, 440)
        Me.Panel16.TabIndex = 1296
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.HotTrack = True
        Me.TabControl2.Location = New System.Drawing.Point(107, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(391, 676)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label54)
        Me.TabPage12.Controls.Add(Me.Label53)
        Me.TabPage12.Controls.Add(Me.cajax1_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox63)
        Me.TabPage12.Controls.Add(Me.rotacion8_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox64)
        Me.TabPage12.Controls.Add(Me.rotacion7_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox65)
        Me.TabPage12.Controls.Add(Me.rotacion6_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox66)
        Me.TabPage12.Controls.Add(Me.rotacion5_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox67)
        Me.TabPage12.Controls.Add(Me.rotacion4_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox68)
        Me.TabPage12.Controls.Add(Me.rotacion3_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox69)
        Me.TabPage12.Controls.Add(Me.rotacion2_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox70)
        Me.TabPage12.Controls.Add(Me.rotacion1_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox71)
        Me.TabPage12.Controls.Add(Me.rotacion10_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox72)
        Me.TabPage12.Controls.Add(Me.rotacion9_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox73)
        Me.TabPage12.Controls.Add(Me.Label40)
        Me.TabPage12.Controls.Add(Me.CheckBox74)
        Me.TabPage12.Controls.Add(Me.Label39)
        Me.TabPage12.Controls.Add(Me.CheckBox75)
        Me.TabPage12.Controls.Add(Me.Label35)
        Me.TabPage12.Controls.Add(Me.CheckBox76)
        Me.TabPage12.Controls.Add(Me.cajax7_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox77)
        Me.TabPage12.Controls.Add(Me.cajax8_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox78)
        Me.TabPage12.Controls.Add(Me.cajax6_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox79)
        Me.TabPage12.Controls.Add(Me.cajax5_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox80)
        Me.TabPage12.Controls.Add(Me.cajax4_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox81)
        Me.TabPage12.Controls.Add(Me.cajax3_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox82)
        Me.TabPage12.Controls.Add(Me.cajax2_bajos)
        Me.TabPage12.Controls.Add(Me.Label52)
        Me.TabPage12.Controls.Add(Me.cajax10_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox43)
        Me.TabPage12.Controls.Add(Me.cajax9_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox44)
        Me.TabPage12.Controls.Add(Me.cajay7_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox45)
        Me.TabPage12.Controls.Add(Me.cajay8_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox46)
        Me.TabPage12.Controls.Add(Me.cajay6_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox47)
        Me.TabPage12.Controls.Add(Me.cajay5_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox48)
        Me.TabPage12.Controls.Add(Me.cajay4_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox49)
        Me.TabPage12.Controls.Add(Me.cajay3_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox50)
        Me.TabPage12.Controls.Add(Me.cajay2_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox51)
        Me.TabPage12.Controls.Add(Me.cajay1_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox52)
        Me.TabPage12.Controls.Add(Me.cajay10_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox53)
        Me.TabPage12.Controls.Add(Me.cajay9_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox54)
        Me.TabPage12.Controls.Add(Me.rotacion14_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox55)
        Me.TabPage12.Controls.Add(Me.rotacion13_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox56)
        Me.TabPage12.Controls.Add(Me.rotacion12_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox57)
        Me.TabPage12.Controls.Add(Me.rotacion11_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox58)
        Me.TabPage12.Controls.Add(Me.rotacion16_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox59)
        Me.TabPage12.Controls.Add(Me.rotacion15_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox60)
        Me.TabPage12.Controls.Add(Me.cajax13_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox61)
        Me.TabPage12.Controls.Add(Me.cajax14_bajos)
        Me.TabPage12.Controls.Add(Me.CheckBox62)
        Me.TabPage12.Controls.Add(Me.cajax12_bajos)
        Me.TabPage12.Controls.Add(Me.Label51)
        Me.TabPage12.Controls.Add(Me.cajax11_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_20)
        Me.TabPage12.Controls.Add(Me.cajax16_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_19)
        Me.TabPage12.Controls.Add(Me.cajax15_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_18)
        Me.TabPage12.Controls.Add(Me.cajay13_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_17)
        Me.TabPage12.Controls.Add(Me.cajay14_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_16)
        Me.TabPage12.Controls.Add(Me.cajay12_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_15)
        Me.TabPage12.Controls.Add(Me.cajay11_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_14)
        Me.TabPage12.Controls.Add(Me.cajay16_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_13)
        Me.TabPage12.Controls.Add(Me.cajay15_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_12)
        Me.TabPage12.Controls.Add(Me.rotacion18_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_11)
        Me.TabPage12.Controls.Add(Me.rotacion17_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_10)
        Me.TabPage12.Controls.Add(Me.rotacion20_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_9)
        Me.TabPage12.Controls.Add(Me.rotacion19_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_8)
        Me.TabPage12.Controls.Add(Me.cajax17_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_7)
        Me.TabPage12.Controls.Add(Me.cajax18_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_6)
        Me.TabPage12.Controls.Add(Me.cajax20_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_5)
        Me.TabPage12.Controls.Add(Me.cajax19_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_4)
        Me.TabPage12.Controls.Add(Me.cajay17_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_3)
        Me.TabPage12.Controls.Add(Me.cajay18_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_2)
        Me.TabPage12.Controls.Add(Me.cajay20_bajos)
        Me.TabPage12.Controls.Add(Me.grupo2_1)
        Me.TabPage12.Controls.Add(Me.cajay19_bajos)
        Me.TabPage12.Controls.Add(Me.Label45)
        Me.TabPage12.Controls.Add(Me.grupo1_1)
        Me.TabPage12.Controls.Add(Me.grupo1_20)
        Me.TabPage12.Controls.Add(Me.grupo1_2)
        Me.TabPage12.Controls.Add(Me.grupo1_19)
        Me.TabPage12.Controls.Add(Me.grupo1_3)
        Me.TabPage12.Controls.Add(Me.grupo1_18)
        Me.TabPage12.Controls.Add(Me.grupo1_4)
        Me.TabPage12.Controls.Add(Me.grupo1_17)
        Me.TabPage12.Controls.Add(Me.grupo1_5)
        Me.TabPage12.Controls.Add(Me.grupo1_16)
        Me.TabPage12.Controls.Add(Me.grupo1_6)
        Me.TabPage12.Controls.Add(Me.grupo1_15)
        Me.TabPage12.Controls.Add(Me.grupo1_7)
        Me.TabPage12.Controls.Add(Me.grupo1_14)
        Me.TabPage12.Controls.Add(Me.grupo1_8)
        Me.TabPage12.Controls.Add(Me.grupo1_13)
        Me.TabPage12.Controls.Add(Me.grupo1_9)
        Me.TabPage12.Controls.Add(Me.grupo1_12)
        Me.TabPage12.Controls.Add(Me.grupo1_10)
        Me.TabPage12.Controls.Add(Me.grupo1_11)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(383, 650)
        Me.TabPage12.TabIndex = 0
        Me.TabPage12.Text = "Posición"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.ComboBox20)
        Me.TabPage13.Controls.Add(Me.ComboBox19)
        Me.TabPage13.Controls.Add(Me.ComboBox18)
        Me.TabPage13.Controls.Add(Me.ComboBox17)
        Me.TabPage13.Controls.Add(Me.ComboBox16)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.ComboBox12)
        Me.TabPage13.Controls.Add(Me.ComboBox11)
        Me.TabPage13.Controls.Add(Me.ComboBox10)
        Me.TabPage13.Controls.Add(Me.ComboBox9)
        Me.TabPage13.Controls.Add(Me.ComboBox8)
        Me.TabPage13.Controls.Add(Me.ComboBox7)
        Me.TabPage13.Controls.Add(Me.ComboBox6)
        Me.TabPage13.Controls.Add(Me.ComboBox5)
        Me.TabPage13.Controls.Add(Me.ComboBox4)
        Me.TabPage13.Controls.Add(Me.ComboBox3)
        Me.TabPage13.Controls.Add(Me.ComboBox2)
        Me.TabPage13.Controls.Add(Me.Label72)
        Me.TabPage13.Controls.Add(Me.ComboBox1)
        Me.TabPage13.Controls.Add(Me.gain20_bajos)
        Me.TabPage13.Controls.Add(Me.gain19_bajos)
        Me.TabPage13.Controls.Add(Me.gain18_bajos)
        Me.TabPage13.Controls.Add(Me.gain17_bajos)
        Me.TabPage13.Controls.Add(Me.delay19_bajos)
        Me.TabPage13.Controls.Add(Me.delay20_bajos)
        Me.TabPage13.Controls.Add(Me.delay18_bajos)
        Me.TabPage13.Controls.Add(Me.delay17_bajos)
        Me.TabPage13.Controls.Add(Me.gain16_bajos)
        Me.TabPage13.Controls.Add(Me.gain15_bajos)
        Me.TabPage13.Controls.Add(Me.gain14_bajos)
        Me.TabPage13.Controls.Add(Me.gain13_bajos)
        Me.TabPage13.Controls.Add(Me.gain12_bajos)
        Me.TabPage13.Controls.Add(Me.gain11_bajos)
        Me.TabPage13.Controls.Add(Me.delay15_bajos)
        Me.TabPage13.Controls.Add(Me.delay16_bajos)
        Me.TabPage13.Controls.Add(Me.delay11_bajos)
        Me.TabPage13.Controls.Add(Me.delay12_bajos)
        Me.TabPage13.Controls.Add(Me.delay14_bajos)
        Me.TabPage13.Controls.Add(Me.delay13_bajos)
        Me.TabPage13.Controls.Add(Me.gain10_bajos)
        Me.TabPage13.Controls.Add(Me.gain9_bajos)
        Me.TabPage13.Controls.Add(Me.gain8_bajos)
        Me.TabPage13.Controls.Add(Me.gain7_bajos)
        Me.TabPage13.Controls.Add(Me.gain6_bajos)
        Me.TabPage13.Controls.Add(Me.gain5_bajos)
        Me.TabPage13.Controls.Add(Me.gain4_bajos)
        Me.TabPage13.Controls.Add(Me.gain3_bajos)
        Me.TabPage13.Controls.Add(Me.gain2_bajos)
        Me.TabPage13.Controls.Add(Me.Label24)
        Me.TabPage13.Controls.Add(Me.gain1_bajos)
        Me.TabPage13.Controls.Add(Me.Label36)
        Me.TabPage13.Controls.Add(Me.delay9_bajos)
        Me.TabPage13.Controls.Add(Me.delay10_bajos)
        Me.TabPage13.Controls.Add(Me.delay1_bajos)
        Me.TabPage13.Controls.Add(Me.delay2_bajos)
        Me.TabPage13.Controls.Add(Me.delay3_bajos)
        Me.TabPage13.Controls.Add(Me.delay4_bajos)
        Me.TabPage13.Controls.Add(Me.delay5_bajos)
        Me.TabPage13.Controls.Add(Me.delay6_bajos)
        Me.TabPage13.Controls.Add(Me.delay8_bajos)
        Me.TabPage13.Controls.Add(Me.delay7_bajos)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(383, 650)
        Me.TabPage13.TabIndex = 1
        Me.TabPage13.Text = "Procesamiento"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'ComboBox20
        '
        Me.ComboBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(223, 533)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox20.TabIndex = 1318
        Me.ComboBox20.Text = "True-omni"
        '
        'ComboBox19
        '
        Me.ComboBox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(223, 506)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox19.TabIndex = 1317
        Me.ComboBox19.Text = "True-omni"
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(223, 480)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox18.TabIndex = 1316
        Me.ComboBox18.Text = "True-omni"
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(223, 452)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox17.TabIndex = 1315
        Me.ComboBox17.Text = "True-omni"
        '
        'ComboBox16
        '
        Me.ComboBox16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(224, 424)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox16.TabIndex = 1314
        Me.ComboBox16.Text = "True-omni"
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(223, 396)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox15.TabIndex = 1313
        Me.ComboBox15.Text = "True-omni"
        '
        'ComboBox14
        '
        Me.ComboBox14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(223, 369)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox14.TabIndex = 1312
        Me.ComboBox14.Text = "True-omni"
        '
        'ComboBox13
        '
        Me.ComboBox13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(223, 342)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox13.TabIndex = 1311
        Me.ComboBox13.Text = "True-omni"
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(223, 318)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox12.TabIndex = 1310
        Me.ComboBox12.Text = "True-omni"
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(223, 290)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox11.TabIndex = 1309
        Me.ComboBox11.Text = "True-omni"
        '
        'ComboBox10
        '
        Me.ComboBox10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(223, 263)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox10.TabIndex = 1308
        Me.ComboBox10.Text = "True-omni"
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(223, 234)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox9.TabIndex = 1307
        Me.ComboBox9.Text = "True-omni"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(223, 208)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox8.TabIndex = 1306
        Me.ComboBox8.Text = "True-omni"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(223, 180)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox7.TabIndex = 1305
        Me.ComboBox7.Text = "True-omni"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(223, 155)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 23)
        Me.ComboBox6.TabIndex = 1304
    End Sub

End Class
