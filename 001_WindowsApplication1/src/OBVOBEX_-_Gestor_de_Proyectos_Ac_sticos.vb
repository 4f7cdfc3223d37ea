Imports System
Imports System.Drawing.Color
Imports System.Runtime.InteropServices
Imports System.Math
Imports usaro_con_micro

Imports System.Drawing.Drawing2D

Partial Public Class obvobex


    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'español
        '
        Me.español.Text = "Español"
        Me.español.UseVisualStyleBackColor = False
        '
        'inviertecolores
        '
        Me.inviertecolores.AutoSize = True
        Me.inviertecolores.Location = New System.Drawing.Point(9, 192)
        Me.inviertecolores.Name = "inviertecolores"
        Me.inviertecolores.Size = New System.Drawing.Size(140, 17)
        Me.inviertecolores.TabIndex = 586
        Me.inviertecolores.Text = "Invertir colores de fondo"
        Me.inviertecolores.UseVisualStyleBackColor = True
        '
        'rayos
        '
        Me.rayos.AutoSize = True
        Me.rayos.Location = New System.Drawing.Point(9, 170)
        Me.rayos.Name = "rayos"
        Me.rayos.Size = New System.Drawing.Size(132, 17)
        Me.rayos.TabIndex = 585
        Me.rayos.Text = "Dibujar rayos line array"
        Me.rayos.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(9, 147)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(223, 17)
        Me.CheckBox2.TabIndex = 584
        Me.CheckBox2.Text = "Dibujar grilla de Respuesta de Frecuencia"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(9, 124)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(171, 17)
        Me.CheckBox1.TabIndex = 583
        Me.CheckBox1.Text = "Dibujar grilla de Campo Sonoro"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(15, 3)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(92, 22)
        Me.Label106.TabIndex = 582
        Me.Label106.Text = "Opciones"
        '
        'check_automaticamente
        '
        Me.check_automaticamente.AutoSize = True
        Me.check_automaticamente.Checked = True
        Me.check_automaticamente.CheckState = System.Windows.Forms.CheckState.Checked
        Me.check_automaticamente.Location = New System.Drawing.Point(9, 32)
        Me.check_automaticamente.Name = "check_automaticamente"
        Me.check_automaticamente.Size = New System.Drawing.Size(278, 17)
        Me.check_automaticamente.TabIndex = 540
        Me.check_automaticamente.Text = "Actualiza Respuesta de Frecuencia automáticamente"
        Me.check_automaticamente.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Controls.Add(Me.Label101)
        Me.Panel6.Controls.Add(Me.Label102)
        Me.Panel6.Controls.Add(Me.Label103)
        Me.Panel6.Controls.Add(Me.Label104)
        Me.Panel6.Controls.Add(Me.Label105)
        Me.Panel6.Controls.Add(Me.presicionvelocidad)
        Me.Panel6.Location = New System.Drawing.Point(9, 53)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(312, 64)
        Me.Panel6.TabIndex = 536
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(57, 42)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(211, 16)
        Me.Label101.TabIndex = 537
        Me.Label101.Text = "Precisión/Rapidez (Campo Sonoro)"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(255, 3)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(36, 13)
        Me.Label102.TabIndex = 536
        Me.Label102.Text = "Mayor"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(3, 5)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(36, 13)
        Me.Label103.TabIndex = 535
        Me.Label103.Text = "Mayor"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(255, 16)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(54, 13)
        Me.Label104.TabIndex = 534
        Me.Label104.Text = "Velocidad"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(3, 18)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(60, 13)
        Me.Label105.TabIndex = 533
        Me.Label105.Text = "Resolución"
        '
        'presicionvelocidad
        '
        Me.presicionvelocidad.Location = New System.Drawing.Point(61, 6)
        Me.presicionvelocidad.Maximum = 5
        Me.presicionvelocidad.Minimum = 1
        Me.presicionvelocidad.Name = "presicionvelocidad"
        Me.presicionvelocidad.Size = New System.Drawing.Size(200, 42)
        Me.presicionvelocidad.TabIndex = 532
        Me.presicionvelocidad.Value = 2
        '
        'panel_vista_aerea
        '
        Me.panel_vista_aerea.BackColor = System.Drawing.Color.YellowGreen
        Me.panel_vista_aerea.Location = New System.Drawing.Point(7, 15)
        Me.panel_vista_aerea.Name = "panel_vista_aerea"
        Me.panel_vista_aerea.Size = New System.Drawing.Size(41, 34)
        Me.panel_vista_aerea.TabIndex = 582
        Me.panel_vista_aerea.Visible = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label110.Location = New System.Drawing.Point(31, 14)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(105, 22)
        Me.Label110.TabIndex = 592
        Me.Label110.Text = "Vista aerea"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(42, 399)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(19, 16)
        Me.Label100.TabIndex = 591
        Me.Label100.Text = "x:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(133, 398)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 16)
        Me.Label38.TabIndex = 590
        Me.Label38.Text = "y:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(220, 398)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 16)
        Me.Label37.TabIndex = 589
        Me.Label37.Text = "z:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(303, 397)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(50, 16)
        Me.Label27.TabIndex = 588
        Me.Label27.Text = "zabajo:"
        Me.Label27.Visible = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.DecimalPlaces = 1
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1.Location = New System.Drawing.Point(358, 394)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(84, 22)
        Me.NumericUpDown1.TabIndex = 587
        Me.NumericUpDown1.Value = New Decimal(New Integer() {15, 0, 0, -2147483648})
        Me.NumericUpDown1.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(41, 368)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(221, 16)
        Me.Label6.TabIndex = 586
        Me.Label6.Text = "altura del plano paralelo al suelo (m):"
        '
        'altura
        '
        Me.altura.BackColor = System.Drawing.Color.White
        Me.altura.DecimalPlaces = 1
        Me.altura.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.altura.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.altura.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.altura.Location = New System.Drawing.Point(268, 368)
        Me.altura.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.altura.Name = "altura"
        Me.altura.Size = New System.Drawing.Size(72, 22)
        Me.altura.TabIndex = 585
        Me.altura.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'z3d
        '
        Me.z3d.AccessibleDescription = """hola"""
        Me.z3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.z3d.BackColor = System.Drawing.Color.White
        Me.z3d.Location = New System.Drawing.Point(240, 398)
        Me.z3d.Name = "z3d"
        Me.z3d.Size = New System.Drawing.Size(57, 20)
        Me.z3d.TabIndex = 586
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightGray
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(453, 393)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 24)
        Me.Button5.TabIndex = 584
        Me.Button5.Text = "Generar "
        Me.Button5.UseVisualStyleBackColor = False
        '
        'y3d
        '
        Me.y3d.AccessibleDescription = """hola"""
        Me.y3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.y3d.BackColor = System.Drawing.Color.White
        Me.y3d.Location = New System.Drawing.Point(155, 397)
        Me.y3d.Name = "y3d"
        Me.y3d.Size = New System.Drawing.Size(57, 20)
        Me.y3d.TabIndex = 585
        '
        'x3d
        '
        Me.x3d.AccessibleDescription = """hola"""
        Me.x3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.x3d.BackColor = System.Drawing.Color.White
        Me.x3d.Location = New System.Drawing.Point(67, 398)
        Me.x3d.Name = "x3d"
        Me.x3d.Size = New System.Drawing.Size(57, 20)
        Me.x3d.TabIndex = 584
        '
        'panelrespuesta
        '
        Me.panelrespuesta.BackColor = System.Drawing.SystemColors.Control
        Me.panelrespuesta.Controls.Add(Me.PictureBox5)
        Me.panelrespuesta.Controls.Add(Me.elijesmoothing)
        Me.panelrespuesta.Controls.Add(Me.Label13)
        Me.panelrespuesta.Controls.Add(Me.Label2)
        Me.panelrespuesta.Controls.Add(Me.rejilla_db)
        Me.panelrespuesta.Controls.Add(Me.actualiza_resp_frecuencia)
        Me.panelrespuesta.Controls.Add(Me.respfrecuencia)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato)
        Me.panelrespuesta.Controls.Add(Me.frecinmediata)
        Me.panelrespuesta.Controls.Add(Me.Label16)
        Me.panelrespuesta.Controls.Add(Me.Label17)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato2)
        Me.panelrespuesta.Controls.Add(Me.Label21)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato3)
        Me.panelrespuesta.Controls.Add(Me.Label31)
        Me.panelrespuesta.Controls.Add(Me.rejilla_frecuencias)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato5)
        Me.panelrespuesta.Controls.Add(Me.Label63)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato4)
        Me.panelrespuesta.Controls.Add(Me.Label69)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato6)
        Me.panelrespuesta.Controls.Add(Me.Label77)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato7)
        Me.panelrespuesta.Controls.Add(Me.Label75)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato8)
        Me.panelrespuesta.Controls.Add(Me.Label73)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato10)
        Me.panelrespuesta.Controls.Add(Me.Label71)
        Me.panelrespuesta.Controls.Add(Me.npsfinmediato9)
        Me.panelrespuesta.Controls.Add(Me.Label68)
        Me.panelrespuesta.Location = New System.Drawing.Point(25, 373)
        Me.panelrespuesta.Name = "panelrespuesta"
        Me.panelrespuesta.Size = New System.Drawing.Size(570, 269)
        Me.panelrespuesta.TabIndex = 586
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.boton_guardar
        Me.PictureBox5.Location = New System.Drawing.Point(533, 171)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(19, 19)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 598
        Me.PictureBox5.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label2.Location = New System.Drawing.Point(15, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(222, 22)
        Me.Label2.TabIndex = 559
        Me.Label2.Text = "Respuesta de frecuencia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'rejilla_db
        '
        Me.rejilla_db.Cursor = System.Windows.Forms.Cursors.NoMoveVert
        Me.rejilla_db.Image = My.Resources.Resources.db_claro
        Me.rejilla_db.Location = New System.Drawing.Point(2, 31)
        Me.rejilla_db.Name = "rejilla_db"
        Me.rejilla_db.Size = New System.Drawing.Size(50, 140)
        Me.rejilla_db.TabIndex = 554
        Me.rejilla_db.TabStop = False
        '
        'respfrecuencia
        '
        Me.respfrecuencia.BackColor = System.Drawing.Color.PapayaWhip
        Me.respfrecuencia.Cursor = System.Windows.Forms.Cursors.Cross
        Me.respfrecuencia.Image = My.Resources.Resources.base_respfrecuenciagood
        Me.respfrecuencia.Location = New System.Drawing.Point(52, 31)
        Me.respfrecuencia.Name = "respfrecuencia"
        Me.respfrecuencia.Size = New System.Drawing.Size(500, 140)
        Me.respfrecuencia.TabIndex = 179
        Me.respfrecuencia.TabStop = False
        '
        'rejilla_frecuencias
        '
        Me.rejilla_frecuencias.Cursor = System.Windows.Forms.Cursors.Cross
        Me.rejilla_frecuencias.Image = My.Resources.Resources.rejillafrecuencias_clara
        Me.rejilla_frecuencias.Location = New System.Drawing.Point(52, 171)
        Me.rejilla_frecuencias.Name = "rejilla_frecuencias"
        Me.rejilla_frecuencias.Size = New System.Drawing.Size(500, 28)
        Me.rejilla_frecuencias.TabIndex = 536
        Me.rejilla_frecuencias.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.guarda_campo)
        Me.Panel1.Controls.Add(Me.Label112)
        Me.Panel1.Controls.Add(Me.botongenerar)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.barray)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.label_instantaneo)
        Me.Panel1.Controls.Add(Me.label_memoria)
        Me.Panel1.Controls.Add(Me.cajafrecuencia)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.anchobanda)
        Me.Panel1.Controls.Add(Me.barrax)
        Me.Panel1.Controls.Add(Me.xinmediato)
        Me.Panel1.Controls.Add(Me.yinmediato)
        Me.Panel1.Controls.Add(Me.xmemoria)
        Me.Panel1.Controls.Add(Me.ymemoria)
        Me.Panel1.Location = New System.Drawing.Point(25, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(570, 323)
        Me.Panel1.TabIndex = 587
        '
        'guarda_campo
        '
        Me.guarda_campo.Image = My.Resources.Resources.boton_guardar
        Me.guarda_campo.Location = New System.Drawing.Point(542, 256)
        Me.guarda_campo.Name = "guarda_campo"
        Me.guarda_campo.Size = New System.Drawing.Size(19, 19)
        Me.guarda_campo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.guarda_campo.TabIndex = 597
        Me.guarda_campo.TabStop = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(15, 3)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(215, 22)
        Me.Label112.TabIndex = 571
        Me.Label112.Text = "Predicción - Perfil lateral"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.MistyRose
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBox1.Image = My.Resources.Resources.base_picturebox1
        Me.PictureBox1.Location = New System.Drawing.Point(61, 56)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(500, 200)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'barray
        '
        Me.barray.BackColor = System.Drawing.Color.DarkOrchid
        Me.barray.Image = My.Resources.Resources.barra_clara_y
        Me.barray.Location = New System.Drawing.Point(3, 56)
        Me.barray.Name = "barray"
        Me.barray.Size = New System.Drawing.Size(58, 200)
        Me.barray.TabIndex = 75
        Me.barray.TabStop = False
        '
        'barrax
        '
        Me.barrax.Image = My.Resources.Resources.barra_clara_x
        Me.barrax.Location = New System.Drawing.Point(61, 256)
        Me.barrax.Name = "barrax"
        Me.barrax.Size = New System.Drawing.Size(499, 24)
        Me.barrax.TabIndex = 496
        Me.barrax.TabStop = False
        '
        'onoffvistaaerea
        '
        Me.onoffvistaaerea.AutoSize = True
        Me.onoffvistaaerea.Location = New System.Drawing.Point(1265, 687)
        Me.onoffvistaaerea.Name = "onoffvistaaerea"
        Me.onoffvistaaerea.Size = New System.Drawing.Size(15, 14)
        Me.onoffvistaaerea.TabIndex = 594
        Me.onoffvistaaerea.UseVisualStyleBackColor = True
        Me.onoffvistaaerea.Visible = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.BackColor = System.Drawing.Color.White
        Me.ProgressBar2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Yellow
        Me.ProgressBar2.Location = New System.Drawing.Point(343, 368)
        Me.ProgressBar2.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(235, 20)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 596
        Me.ProgressBar2.UseWaitCursor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(349, 24)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(230, 14)
        Me.Label44.TabIndex = 595
        Me.Label44.Text = "(Beta Version - only subs and omni-line array)"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LightGray
        Me.Button14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(6, 109)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(301, 23)
        Me.Button14.TabIndex = 574
        Me.Button14.Text = "Guardar como"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LightGray
        Me.Button13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(6, 37)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(302, 23)
        Me.Button13.TabIndex = 573
        Me.Button13.Text = "Nuevo"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(10, 5)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(86, 22)
        Me.Label114.TabIndex = 572
        Me.Label114.Text = "Proyecto"
        '
        'panelsuperficies
        '
        Me.panelsuperficies.BackColor = System.Drawing.SystemColors.Control
        Me.panelsuperficies.Controls.Add(Me.borrar2)
        Me.panelsuperficies.Controls.Add(Me.Label34)
        Me.panelsuperficies.Controls.Add(Me.dibujasuperficie)
        Me.panelsuperficies.Controls.Add(Me.Panel2)
        Me.panelsuperficies.Controls.Add(Me.borra_todas_sup)
        Me.panelsuperficies.Location = New System.Drawing.Point(535, 290)
        Me.panelsuperficies.Name = "panelsuperficies"
        Me.panelsuperficies.Size = New System.Drawing.Size(45, 25)
        Me.panelsuperficies.TabIndex = 589
        Me.panelsuperficies.Visible = False
        '
        'borrar2
        '
        Me.borrar2.BackColor = System.Drawing.Color.Silver
        Me.borrar2.Location = New System.Drawing.Point(2, 155)
        Me.borrar2.Name = "borrar2"
        Me.borrar2.Size = New System.Drawing.Size(245, 21)
        Me.borrar2.TabIndex = 888
        Me.borrar2.Text = "Borrar elemento"
        Me.borrar2.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(15, 3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(199, 22)
        Me.Label34.TabIndex = 887
        Me.Label34.Text = "Superficies de público"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(10, 178)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(140, 22)
        Me.Label117.TabIndex = 887
        Me.Label117.Text = "Block de notas:"
        '
        'panelbafles
        '
        Me.panelbafles.BackColor = System.Drawing.SystemColors.Control
        Me.panelbafles.Controls.Add(Me.ubicacion_bafles)
        Me.panelbafles.Controls.Add(Me.orientacion16)
        Me.panelbafles.Controls.Add(Me.orientacion15)
        Me.panelbafles.Controls.Add(Me.orientacion14)
        Me.panelbafles.Controls.Add(Me.orientacion13)
        Me.panelbafles.Controls.Add(Me.orientacion12)
        Me.panelbafles.Controls.Add(Me.orientacion11)
        Me.panelbafles.Controls.Add(Me.eligemodelo16)
        Me.panelbafles.Controls.Add(Me.eligemodelo15)
        Me.panelbafles.Controls.Add(Me.eligemodelo14)
        Me.panelbafles.Controls.Add(Me.Label132)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle1)
        Me.panelbafles.Controls.Add(Me.eligemodelo13)
        Me.panelbafles.Controls.Add(Me.set_bafle10)
        Me.panelbafles.Controls.Add(Me.eligemodelo12)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle2)
        Me.panelbafles.Controls.Add(Me.eligemodelo11)
        Me.panelbafles.Controls.Add(Me.set_bafle9)
        Me.panelbafles.Controls.Add(Me.check_bafle_16)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle3)
        Me.panelbafles.Controls.Add(Me.check_bafle_15)
        Me.panelbafles.Controls.Add(Me.set_bafle8)
        Me.panelbafles.Controls.Add(Me.check_bafle_14)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle4)
        Me.panelbafles.Controls.Add(Me.check_bafle_13)
        Me.panelbafles.Controls.Add(Me.set_bafle7)
        Me.panelbafles.Controls.Add(Me.check_bafle_12)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle5)
        Me.panelbafles.Controls.Add(Me.check_bafle_11)
        Me.panelbafles.Controls.Add(Me.set_bafle6)
        Me.panelbafles.Controls.Add(Me.Label120)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle6)
        Me.panelbafles.Controls.Add(Me.bafley15)
        Me.panelbafles.Controls.Add(Me.set_bafle5)
        Me.panelbafles.Controls.Add(Me.bafley16)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle7)
        Me.panelbafles.Controls.Add(Me.bafley11)
        Me.panelbafles.Controls.Add(Me.set_bafle4)
        Me.panelbafles.Controls.Add(Me.bafley12)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle8)
        Me.panelbafles.Controls.Add(Me.bafley14)
        Me.panelbafles.Controls.Add(Me.set_bafle3)
        Me.panelbafles.Controls.Add(Me.bafley13)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle9)
        Me.panelbafles.Controls.Add(Me.baflex15)
        Me.panelbafles.Controls.Add(Me.set_bafle2)
        Me.panelbafles.Controls.Add(Me.baflex16)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle10)
        Me.panelbafles.Controls.Add(Me.baflex11)
        Me.panelbafles.Controls.Add(Me.set_bafle1)
        Me.panelbafles.Controls.Add(Me.baflex12)
        Me.panelbafles.Controls.Add(Me.mute_bafle1)
        Me.panelbafles.Controls.Add(Me.baflex14)
        Me.panelbafles.Controls.Add(Me.mute_bafle2)
        Me.panelbafles.Controls.Add(Me.baflex13)
        Me.panelbafles.Controls.Add(Me.mute_bafle3)
        Me.panelbafles.Controls.Add(Me.mute_bafle16)
        Me.panelbafles.Controls.Add(Me.mute_bafle4)
        Me.panelbafles.Controls.Add(Me.mute_bafle15)
        Me.panelbafles.Controls.Add(Me.mute_bafle5)
        Me.panelbafles.Controls.Add(Me.mute_bafle14)
        Me.panelbafles.Controls.Add(Me.mute_bafle6)
        Me.panelbafles.Controls.Add(Me.mute_bafle13)
        Me.panelbafles.Controls.Add(Me.mute_bafle7)
        Me.panelbafles.Controls.Add(Me.mute_bafle12)
        Me.panelbafles.Controls.Add(Me.mute_bafle8)
        Me.panelbafles.Controls.Add(Me.mute_bafle11)
        Me.panelbafles.Controls.Add(Me.mute_bafle9)
        Me.panelbafles.Controls.Add(Me.gain_bafle16)
        Me.panelbafles.Controls.Add(Me.mute_bafle10)
        Me.panelbafles.Controls.Add(Me.gain_bafle15)
        Me.panelbafles.Controls.Add(Me.check_bafle_1)
        Me.panelbafles.Controls.Add(Me.gain_bafle14)
        Me.panelbafles.Controls.Add(Me.check_bafle_2)
        Me.panelbafles.Controls.Add(Me.gain_bafle13)
        Me.panelbafles.Controls.Add(Me.check_bafle_3)
        Me.panelbafles.Controls.Add(Me.gain_bafle12)
        Me.panelbafles.Controls.Add(Me.check_bafle_4)
        Me.panelbafles.Controls.Add(Me.gain_bafle11)
        Me.panelbafles.Controls.Add(Me.check_bafle_5)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle16)
        Me.panelbafles.Controls.Add(Me.check_bafle_6)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle15)
        Me.panelbafles.Controls.Add(Me.check_bafle_7)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle14)
        Me.panelbafles.Controls.Add(Me.check_bafle_8)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle13)
        Me.panelbafles.Controls.Add(Me.check_bafle_9)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle12)
        Me.panelbafles.Controls.Add(Me.check_bafle_10)
        Me.panelbafles.Controls.Add(Me.polaridad_bafle11)
        Me.panelbafles.Controls.Add(Me.Label121)
        Me.panelbafles.Controls.Add(Me.Label122)
        Me.panelbafles.Controls.Add(Me.rotacion_bafle15)
        Me.panelbafles.Controls.Add(Me.rotacion_bafle16)
        Me.panelbafles.Controls.Add(Me.delay_bafle15)
        Me.panelbafles.Controls.Add(Me.delay_bafle16)
        Me.panelbafles.Controls.Add(Me.Label123)
        Me.panelbafles.Controls.Add(Me.Label124)
        Me.panelbafles.Controls.Add(Me.Label125)
        Me.panelbafles.Controls.Add(Me.Label126)
        Me.panelbafles.Controls.Add(Me.rotacion_bafle11)
        Me.panelbafles.Controls.Add(Me.rotacion_bafle12)
        Me.panelbafles.Controls.Add(Me.rotacion_bafle13)
        Me.panelbafles.Controls.Add(Me.rotacion_bafle14)
        Me.panelbafles.Controls.Add(Me.delay_bafle11)
        Me.panelbafles.Controls.Add(Me.delay_bafle12)
        Me.panelbafles.Controls.Add(Me.delay_bafle14)
        Me.panelbafles.Controls.Add(Me.delay_bafle13)
        Me.panelbafles.Location = New System.Drawing.Point(4, 4)
        Me.panelbafles.Name = "panelbafles"
        Me.panelbafles.Size = New System.Drawing.Size(514, 412)
        Me.panelbafles.TabIndex = 1066
        '
        'ubicacion_bafles
        '
        Me.ubicacion_bafles.Controls.Add(Me.TabPage9)
        Me.ubicacion_bafles.Controls.Add(Me.procesamiento_bafles)
        Me.ubicacion_bafles.Location = New System.Drawing.Point(100, 28)
        Me.ubicacion_bafles.Multiline = True
        Me.ubicacion_bafles.Name = "ubicacion_bafles"
        Me.ubicacion_bafles.SelectedIndex = 0
        Me.ubicacion_bafles.Size = New System.Drawing.Size(356, 381)
        Me.ubicacion_bafles.TabIndex = 1136
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.baflex1)
        Me.TabPage9.Controls.Add(Me.Label131)
        Me.TabPage9.Controls.Add(Me.Label128)
        Me.TabPage9.Controls.Add(Me.baflex7)
        Me.TabPage9.Controls.Add(Me.baflex8)
        Me.TabPage9.Controls.Add(Me.baflex6)
        Me.TabPage9.Controls.Add(Me.baflex5)
        Me.TabPage9.Controls.Add(Me.baflex4)
        Me.TabPage9.Controls.Add(Me.baflex3)
        Me.TabPage9.Controls.Add(Me.baflex2)
        Me.TabPage9.Controls.Add(Me.baflex10)
        Me.TabPage9.Controls.Add(Me.baflex9)
        Me.TabPage9.Controls.Add(Me.bafley7)
        Me.TabPage9.Controls.Add(Me.bafley8)
        Me.TabPage9.Controls.Add(Me.bafley6)
        Me.TabPage9.Controls.Add(Me.bafley5)
        Me.TabPage9.Controls.Add(Me.bafley4)
        Me.TabPage9.Controls.Add(Me.bafley3)
        Me.TabPage9.Controls.Add(Me.bafley2)
        Me.TabPage9.Controls.Add(Me.bafley1)
        Me.TabPage9.Controls.Add(Me.bafley10)
        Me.TabPage9.Controls.Add(Me.bafley9)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle1)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle8)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle7)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle6)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle5)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle4)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle3)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle2)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle10)
        Me.TabPage9.Controls.Add(Me.rotacion_bafle9)
        Me.TabPage9.Controls.Add(Me.Label130)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(348, 355)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Ubicación"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'baflex1
        '
        Me.baflex1.BackColor = System.Drawing.Color.Silver
        Me.baflex1.DecimalPlaces = 3
        Me.baflex1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex1.ForeColor = System.Drawing.Color.Black
        Me.baflex1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex1.Location = New System.Drawing.Point(6, 21)
        Me.baflex1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex1.Name = "baflex1"
        Me.baflex1.Size = New System.Drawing.Size(87, 26)
        Me.baflex1.TabIndex = 962
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.ForeColor = System.Drawing.Color.Honeydew
        Me.Label131.Location = New System.Drawing.Point(34, 3)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 13)
        Me.Label131.TabIndex = 926
        Me.Label131.Text = "X"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.ForeColor = System.Drawing.Color.Honeydew
        Me.Label128.Location = New System.Drawing.Point(130, 3)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(14, 13)
        Me.Label128.TabIndex = 929
        Me.Label128.Text = "Y"
        '
        'baflex7
        '
        Me.baflex7.BackColor = System.Drawing.Color.Silver
        Me.baflex7.DecimalPlaces = 3
        Me.baflex7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex7.ForeColor = System.Drawing.Color.Black
        Me.baflex7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex7.Location = New System.Drawing.Point(6, 176)
        Me.baflex7.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex7.Name = "baflex7"
        Me.baflex7.Size = New System.Drawing.Size(87, 26)
        Me.baflex7.TabIndex = 968
        '
        'baflex8
        '
        Me.baflex8.BackColor = System.Drawing.Color.Silver
        Me.baflex8.DecimalPlaces = 3
        Me.baflex8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex8.ForeColor = System.Drawing.Color.Black
        Me.baflex8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex8.Location = New System.Drawing.Point(6, 204)
        Me.baflex8.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex8.Name = "baflex8"
        Me.baflex8.Size = New System.Drawing.Size(87, 26)
        Me.baflex8.TabIndex = 969
        '
        'baflex6
        '
        Me.baflex6.BackColor = System.Drawing.Color.Silver
        Me.baflex6.DecimalPlaces = 3
        Me.baflex6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex6.ForeColor = System.Drawing.Color.Black
        Me.baflex6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex6.Location = New System.Drawing.Point(6, 151)
        Me.baflex6.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex6.Name = "baflex6"
        Me.baflex6.Size = New System.Drawing.Size(87, 26)
        Me.baflex6.TabIndex = 967
        '
        'baflex5
        '
        Me.baflex5.BackColor = System.Drawing.Color.Silver
        Me.baflex5.DecimalPlaces = 3
        Me.baflex5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex5.ForeColor = System.Drawing.Color.Black
        Me.baflex5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex5.Location = New System.Drawing.Point(6, 125)
        Me.baflex5.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex5.Name = "baflex5"
        Me.baflex5.Size = New System.Drawing.Size(87, 26)
        Me.baflex5.TabIndex = 966
        '
        'baflex4
        '
        Me.baflex4.BackColor = System.Drawing.Color.Silver
        Me.baflex4.DecimalPlaces = 3
        Me.baflex4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex4.ForeColor = System.Drawing.Color.Black
        Me.baflex4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex4.Location = New System.Drawing.Point(6, 98)
        Me.baflex4.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex4.Name = "baflex4"
        Me.baflex4.Size = New System.Drawing.Size(87, 26)
        Me.baflex4.TabIndex = 965
        '
        'baflex3
        '
        Me.baflex3.BackColor = System.Drawing.Color.Silver
        Me.baflex3.DecimalPlaces = 3
        Me.baflex3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex3.ForeColor = System.Drawing.Color.Black
        Me.baflex3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex3.Location = New System.Drawing.Point(6, 72)
        Me.baflex3.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex3.Name = "baflex3"
        Me.baflex3.Size = New System.Drawing.Size(87, 26)
        Me.baflex3.TabIndex = 964
        '
        'baflex2
        '
        Me.baflex2.BackColor = System.Drawing.Color.Silver
        Me.baflex2.DecimalPlaces = 3
        Me.baflex2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex2.ForeColor = System.Drawing.Color.Black
        Me.baflex2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex2.Location = New System.Drawing.Point(6, 47)
        Me.baflex2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex2.Name = "baflex2"
        Me.baflex2.Size = New System.Drawing.Size(87, 26)
        Me.baflex2.TabIndex = 963
        '
        'baflex10
        '
        Me.baflex10.BackColor = System.Drawing.Color.Silver
        Me.baflex10.DecimalPlaces = 3
        Me.baflex10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex10.ForeColor = System.Drawing.Color.Black
        Me.baflex10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex10.Location = New System.Drawing.Point(6, 259)
        Me.baflex10.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex10.Name = "baflex10"
        Me.baflex10.Size = New System.Drawing.Size(87, 26)
        Me.baflex10.TabIndex = 971
        '
        'baflex9
        '
        Me.baflex9.BackColor = System.Drawing.Color.Silver
        Me.baflex9.DecimalPlaces = 3
        Me.baflex9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex9.ForeColor = System.Drawing.Color.Black
        Me.baflex9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex9.Location = New System.Drawing.Point(6, 230)
        Me.baflex9.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex9.Name = "baflex9"
        Me.baflex9.Size = New System.Drawing.Size(87, 26)
        Me.baflex9.TabIndex = 970
        '
        'bafley7
        '
        Me.bafley7.BackColor = System.Drawing.Color.Silver
        Me.bafley7.DecimalPlaces = 3
        Me.bafley7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley7.ForeColor = System.Drawing.Color.Black
        Me.bafley7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley7.Location = New System.Drawing.Point(99, 176)
        Me.bafley7.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley7.Name = "bafley7"
        Me.bafley7.Size = New System.Drawing.Size(87, 26)
        Me.bafley7.TabIndex = 978
        '
        'bafley8
        '
        Me.bafley8.BackColor = System.Drawing.Color.Silver
        Me.bafley8.DecimalPlaces = 3
        Me.bafley8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley8.ForeColor = System.Drawing.Color.Black
        Me.bafley8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley8.Location = New System.Drawing.Point(99, 204)
        Me.bafley8.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley8.Name = "bafley8"
        Me.bafley8.Size = New System.Drawing.Size(87, 26)
        Me.bafley8.TabIndex = 979
        '
        'bafley6
        '
        Me.bafley6.BackColor = System.Drawing.Color.Silver
        Me.bafley6.DecimalPlaces = 3
        Me.bafley6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley6.ForeColor = System.Drawing.Color.Black
        Me.bafley6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley6.Location = New System.Drawing.Point(99, 151)
        Me.bafley6.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley6.Name = "bafley6"
    End Sub

End Class
