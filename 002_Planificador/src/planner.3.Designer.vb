Partial Class planner
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(planner))
        Me.orientacion4.Visible = False
        Me.orientacion3.FormattingEnabled = True
        Me.orientacion3.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion3.Location = New System.Drawing.Point(37, -286)
        Me.orientacion3.Name = "orientacion3"
        Me.orientacion3.Size = New System.Drawing.Size(39, 21)
        Me.orientacion3.TabIndex = 1095
        Me.orientacion3.Text = "Vertical"
        Me.orientacion3.Visible = False
        '
        'orientacion2
        '
        Me.orientacion2.FormattingEnabled = True
        Me.orientacion2.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion2.Location = New System.Drawing.Point(37, -311)
        Me.orientacion2.Name = "orientacion2"
        Me.orientacion2.Size = New System.Drawing.Size(39, 21)
        Me.orientacion2.TabIndex = 1094
        Me.orientacion2.Text = "Vertical"
        Me.orientacion2.Visible = False
        '
        'orientacion1
        '
        Me.orientacion1.FormattingEnabled = True
        Me.orientacion1.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion1.Location = New System.Drawing.Point(37, -339)
        Me.orientacion1.Name = "orientacion1"
        Me.orientacion1.Size = New System.Drawing.Size(39, 21)
        Me.orientacion1.TabIndex = 1093
        Me.orientacion1.Text = "Vertical"
        Me.orientacion1.Visible = False
        '
        'eligemodelo10
        '
        Me.eligemodelo10.FormattingEnabled = True
        Me.eligemodelo10.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo10.Location = New System.Drawing.Point(3, -105)
        Me.eligemodelo10.Name = "eligemodelo10"
        Me.eligemodelo10.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo10.TabIndex = 1092
        Me.eligemodelo10.Text = "90x50"
        Me.eligemodelo10.Visible = False
        '
        'eligemodelo9
        '
        Me.eligemodelo9.FormattingEnabled = True
        Me.eligemodelo9.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo9.Location = New System.Drawing.Point(3, -132)
        Me.eligemodelo9.Name = "eligemodelo9"
        Me.eligemodelo9.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo9.TabIndex = 1091
        Me.eligemodelo9.Text = "90x50"
        Me.eligemodelo9.Visible = False
        '
        'eligemodelo8
        '
        Me.eligemodelo8.FormattingEnabled = True
        Me.eligemodelo8.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo8.Location = New System.Drawing.Point(3, -160)
        Me.eligemodelo8.Name = "eligemodelo8"
        Me.eligemodelo8.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo8.TabIndex = 1090
        Me.eligemodelo8.Text = "90x50"
        Me.eligemodelo8.Visible = False
        '
        'eligemodelo7
        '
        Me.eligemodelo7.FormattingEnabled = True
        Me.eligemodelo7.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo7.Location = New System.Drawing.Point(3, -187)
        Me.eligemodelo7.Name = "eligemodelo7"
        Me.eligemodelo7.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo7.TabIndex = 1089
        Me.eligemodelo7.Text = "90x50"
        Me.eligemodelo7.Visible = False
        '
        'eligemodelo6
        '
        Me.eligemodelo6.FormattingEnabled = True
        Me.eligemodelo6.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo6.Location = New System.Drawing.Point(3, -214)
        Me.eligemodelo6.Name = "eligemodelo6"
        Me.eligemodelo6.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo6.TabIndex = 1088
        Me.eligemodelo6.Text = "90x50"
        Me.eligemodelo6.Visible = False
        '
        'eligemodelo5
        '
        Me.eligemodelo5.FormattingEnabled = True
        Me.eligemodelo5.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo5.Location = New System.Drawing.Point(3, -240)
        Me.eligemodelo5.Name = "eligemodelo5"
        Me.eligemodelo5.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo5.TabIndex = 1087
        Me.eligemodelo5.Text = "90x50"
        Me.eligemodelo5.Visible = False
        '
        'eligemodelo4
        '
        Me.eligemodelo4.FormattingEnabled = True
        Me.eligemodelo4.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo4.Location = New System.Drawing.Point(3, -265)
        Me.eligemodelo4.Name = "eligemodelo4"
        Me.eligemodelo4.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo4.TabIndex = 1086
        Me.eligemodelo4.Text = "90x50"
        Me.eligemodelo4.Visible = False
        '
        'eligemodelo3
        '
        Me.eligemodelo3.FormattingEnabled = True
        Me.eligemodelo3.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo3.Location = New System.Drawing.Point(3, -291)
        Me.eligemodelo3.Name = "eligemodelo3"
        Me.eligemodelo3.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo3.TabIndex = 1085
        Me.eligemodelo3.Text = "90x50"
        Me.eligemodelo3.Visible = False
        '
        'eligemodelo2
        '
        Me.eligemodelo2.FormattingEnabled = True
        Me.eligemodelo2.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo2.Location = New System.Drawing.Point(3, -315)
        Me.eligemodelo2.Name = "eligemodelo2"
        Me.eligemodelo2.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo2.TabIndex = 1084
        Me.eligemodelo2.Text = "90x50"
        Me.eligemodelo2.Visible = False
        '
        'eligemodelo1
        '
        Me.eligemodelo1.FormattingEnabled = True
        Me.eligemodelo1.Items.AddRange(New Object() {"90x50", "60x40", "40x30", "omni"})
        Me.eligemodelo1.Location = New System.Drawing.Point(3, -342)
        Me.eligemodelo1.Name = "eligemodelo1"
        Me.eligemodelo1.Size = New System.Drawing.Size(28, 21)
        Me.eligemodelo1.TabIndex = 1083
        Me.eligemodelo1.Text = "90x50"
        Me.eligemodelo1.Visible = False
        '
        'modelo
        '
        Me.modelo.AutoSize = True
        Me.modelo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.modelo.Location = New System.Drawing.Point(18, 81)
        Me.modelo.Name = "modelo"
        Me.modelo.Size = New System.Drawing.Size(42, 13)
        Me.modelo.TabIndex = 1082
        Me.modelo.Text = "Modelo"
        Me.modelo.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.bloc)
        Me.TabControl1.Controls.Add(Me.proyecto_)
        Me.TabControl1.Controls.Add(Me.acerca_de)
        Me.TabControl1.Location = New System.Drawing.Point(594, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(428, 677)
        Me.TabControl1.TabIndex = 1068
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.panelbafles)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(420, 651)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Bafles"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.CheckBox5)
        Me.TabPage2.Controls.Add(Me.CheckBox4)
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(420, 651)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Configuración"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(127, 22)
        Me.Label7.TabIndex = 1086
        Me.Label7.Text = "Configuración"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(3, 134)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox5.TabIndex = 538
        Me.CheckBox5.Text = "Longitud de lineas"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(3, 111)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox4.TabIndex = 537
        Me.CheckBox4.Text = "Pintar cobertura"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(3, 88)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(46, 17)
        Me.CheckBox3.TabIndex = 536
        Me.CheckBox3.Text = "Ejes"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(3, 65)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(77, 17)
        Me.CheckBox2.TabIndex = 531
        Me.CheckBox2.Text = "Coberturas"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.tiempo_3)
        Me.TabPage3.Controls.Add(Me.distancia_3)
        Me.TabPage3.Controls.Add(Me.medirdistancia)
        Me.TabPage3.Controls.Add(Me.distancia_2)
        Me.TabPage3.Controls.Add(Me.tiempo)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.panel_modificando_linea)
        Me.TabPage3.Controls.Add(Me.panel_detecta_linea)
        Me.TabPage3.Controls.Add(Me.detecta_linea)
        Me.TabPage3.Controls.Add(Me.borrar)
        Me.TabPage3.Controls.Add(Me.dibujahumano)
        Me.TabPage3.Controls.Add(Me.dibujoactivado)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(420, 651)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Dibujo"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'tiempo_3
        '
        Me.tiempo_3.Enabled = False
        Me.tiempo_3.Location = New System.Drawing.Point(122, 108)
        Me.tiempo_3.Name = "tiempo_3"
        Me.tiempo_3.Size = New System.Drawing.Size(95, 20)
        Me.tiempo_3.TabIndex = 1089
        Me.tiempo_3.Visible = False
        '
        'distancia_3
        '
        Me.distancia_3.Enabled = False
        Me.distancia_3.Location = New System.Drawing.Point(122, 78)
        Me.distancia_3.Name = "distancia_3"
        Me.distancia_3.Size = New System.Drawing.Size(95, 20)
        Me.distancia_3.TabIndex = 1088
        Me.distancia_3.Visible = False
        '
        'medirdistancia
        '
        Me.medirdistancia.BackColor = System.Drawing.Color.Silver
        Me.medirdistancia.Location = New System.Drawing.Point(122, 47)
        Me.medirdistancia.Name = "medirdistancia"
        Me.medirdistancia.Size = New System.Drawing.Size(95, 23)
        Me.medirdistancia.TabIndex = 538
        Me.medirdistancia.Text = "Medir distancia"
        Me.medirdistancia.UseVisualStyleBackColor = False
        '
        'distancia_2
        '
        Me.distancia_2.AutoSize = True
        Me.distancia_2.Location = New System.Drawing.Point(314, 371)
        Me.distancia_2.Name = "distancia_2"
        Me.distancia_2.Size = New System.Drawing.Size(49, 13)
        Me.distancia_2.TabIndex = 1087
        Me.distancia_2.Text = "distancia"
        Me.distancia_2.Visible = False
        '
        'tiempo
        '
        Me.tiempo.AutoSize = True
        Me.tiempo.Location = New System.Drawing.Point(233, 371)
        Me.tiempo.Name = "tiempo"
        Me.tiempo.Size = New System.Drawing.Size(38, 13)
        Me.tiempo.TabIndex = 1086
        Me.tiempo.Text = "tiempo"
        Me.tiempo.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 22)
        Me.Label6.TabIndex = 1085
        Me.Label6.Text = "Controles de dibujo"
        '
        'panel_modificando_linea
        '
        Me.panel_modificando_linea.Controls.Add(Me.Button2)
        Me.panel_modificando_linea.Controls.Add(Me.modifica_linea)
        Me.panel_modificando_linea.Controls.Add(Me.y2_modifica_linea)
        Me.panel_modificando_linea.Controls.Add(Me.x2_modifica_linea)
        Me.panel_modificando_linea.Controls.Add(Me.y1_modifica_linea)
        Me.panel_modificando_linea.Controls.Add(Me.x1_modifica_linea)
        Me.panel_modificando_linea.Controls.Add(Me.Label4)
        Me.panel_modificando_linea.Location = New System.Drawing.Point(9, 196)
        Me.panel_modificando_linea.Name = "panel_modificando_linea"
        Me.panel_modificando_linea.Size = New System.Drawing.Size(388, 98)
        Me.panel_modificando_linea.TabIndex = 1084
        Me.panel_modificando_linea.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Location = New System.Drawing.Point(207, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(176, 23)
        Me.Button2.TabIndex = 1088
        Me.Button2.Text = "Cancelar"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'modifica_linea
        '
        Me.modifica_linea.BackColor = System.Drawing.Color.LightGray
        Me.modifica_linea.Location = New System.Drawing.Point(6, 64)
        Me.modifica_linea.Name = "modifica_linea"
        Me.modifica_linea.Size = New System.Drawing.Size(176, 23)
        Me.modifica_linea.TabIndex = 1085
        Me.modifica_linea.Text = "Modifica linea"
        Me.modifica_linea.UseVisualStyleBackColor = False
        '
        'y2_modifica_linea
        '
        Me.y2_modifica_linea.DecimalPlaces = 3
        Me.y2_modifica_linea.Location = New System.Drawing.Point(298, 38)
        Me.y2_modifica_linea.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.y2_modifica_linea.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.y2_modifica_linea.Name = "y2_modifica_linea"
        Me.y2_modifica_linea.Size = New System.Drawing.Size(85, 20)
        Me.y2_modifica_linea.TabIndex = 1087
        '
        'x2_modifica_linea
        '
        Me.x2_modifica_linea.DecimalPlaces = 3
        Me.x2_modifica_linea.Location = New System.Drawing.Point(207, 38)
        Me.x2_modifica_linea.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x2_modifica_linea.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.x2_modifica_linea.Name = "x2_modifica_linea"
        Me.x2_modifica_linea.Size = New System.Drawing.Size(85, 20)
        Me.x2_modifica_linea.TabIndex = 1086
        '
        'y1_modifica_linea
        '
        Me.y1_modifica_linea.DecimalPlaces = 3
        Me.y1_modifica_linea.Location = New System.Drawing.Point(97, 38)
        Me.y1_modifica_linea.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.y1_modifica_linea.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.y1_modifica_linea.Name = "y1_modifica_linea"
        Me.y1_modifica_linea.Size = New System.Drawing.Size(85, 20)
        Me.y1_modifica_linea.TabIndex = 1085
        '
        'x1_modifica_linea
        '
        Me.x1_modifica_linea.DecimalPlaces = 3
        Me.x1_modifica_linea.Location = New System.Drawing.Point(6, 38)
        Me.x1_modifica_linea.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.x1_modifica_linea.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.x1_modifica_linea.Name = "x1_modifica_linea"
        Me.x1_modifica_linea.Size = New System.Drawing.Size(85, 20)
        Me.x1_modifica_linea.TabIndex = 1084
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(316, 16)
        Me.Label4.TabIndex = 1083
        Me.Label4.Text = "Ingrese nuevas coordenadas para linea seleccionada:"
        '
        'panel_detecta_linea
        '
        Me.panel_detecta_linea.Controls.Add(Me.longitud_detectando)
        Me.panel_detecta_linea.Controls.Add(Me.Label8)
        Me.panel_detecta_linea.Controls.Add(Me.Label2)
        Me.panel_detecta_linea.Controls.Add(Me.numero_de_linea_detectada)
        Me.panel_detecta_linea.Controls.Add(Me.coordenadas_detectando)
        Me.panel_detecta_linea.Controls.Add(Me.Label1)
        Me.panel_detecta_linea.Location = New System.Drawing.Point(9, 134)
        Me.panel_detecta_linea.Name = "panel_detecta_linea"
        Me.panel_detecta_linea.Size = New System.Drawing.Size(388, 56)
        Me.panel_detecta_linea.TabIndex = 1083
        Me.panel_detecta_linea.Visible = False
        '
        'longitud_detectando
        '
        Me.longitud_detectando.AutoSize = True
        Me.longitud_detectando.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.longitud_detectando.Location = New System.Drawing.Point(97, 34)
        Me.longitud_detectando.Name = "longitud_detectando"
        Me.longitud_detectando.Size = New System.Drawing.Size(22, 16)
        Me.longitud_detectando.TabIndex = 1083
        Me.longitud_detectando.Text = "x1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 16)
        Me.Label8.TabIndex = 1084
        Me.Label8.Text = "Longitud:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 16)
        Me.Label2.TabIndex = 1081
        Me.Label2.Text = "Linea nº"
        '
        'numero_de_linea_detectada
        '
        Me.numero_de_linea_detectada.AutoSize = True
        Me.numero_de_linea_detectada.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numero_de_linea_detectada.Location = New System.Drawing.Point(55, 0)
        Me.numero_de_linea_detectada.Name = "numero_de_linea_detectada"
        Me.numero_de_linea_detectada.Size = New System.Drawing.Size(12, 16)
        Me.numero_de_linea_detectada.TabIndex = 1082
        Me.numero_de_linea_detectada.Text = "-"
        '
        'coordenadas_detectando
        '
        Me.coordenadas_detectando.AutoSize = True
        Me.coordenadas_detectando.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coordenadas_detectando.Location = New System.Drawing.Point(97, 16)
        Me.coordenadas_detectando.Name = "coordenadas_detectando"
        Me.coordenadas_detectando.Size = New System.Drawing.Size(22, 16)
        Me.coordenadas_detectando.TabIndex = 1076
        Me.coordenadas_detectando.Text = "x1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 1080
        Me.Label1.Text = "Coordenadas:"
        '
        'detecta_linea
        '
        Me.detecta_linea.BackColor = System.Drawing.Color.LightGray
        Me.detecta_linea.Location = New System.Drawing.Point(9, 105)
        Me.detecta_linea.Name = "detecta_linea"
        Me.detecta_linea.Size = New System.Drawing.Size(98, 23)
        Me.detecta_linea.TabIndex = 540
        Me.detecta_linea.Text = "Modificar linea"
        Me.detecta_linea.UseVisualStyleBackColor = False
        '
        'borrar
        '
        Me.borrar.BackColor = System.Drawing.Color.LightGray
        Me.borrar.Location = New System.Drawing.Point(9, 76)
        Me.borrar.Name = "borrar"
        Me.borrar.Size = New System.Drawing.Size(98, 23)
        Me.borrar.TabIndex = 539
        Me.borrar.Text = "Borrar elemento"
        Me.borrar.UseVisualStyleBackColor = False
        '
        'dibujahumano
        '
        Me.dibujahumano.BackColor = System.Drawing.Color.Silver
        Me.dibujahumano.Location = New System.Drawing.Point(326, 45)
        Me.dibujahumano.Name = "dibujahumano"
        Me.dibujahumano.Size = New System.Drawing.Size(98, 25)
        Me.dibujahumano.TabIndex = 537
        Me.dibujahumano.Text = "Dibuja  humano"
        Me.dibujahumano.UseVisualStyleBackColor = False
        Me.dibujahumano.Visible = False
        '
        'dibujoactivado
        '
        Me.dibujoactivado.BackColor = System.Drawing.Color.LightGray
        Me.dibujoactivado.Location = New System.Drawing.Point(8, 47)
        Me.dibujoactivado.Name = "dibujoactivado"
        Me.dibujoactivado.Size = New System.Drawing.Size(98, 23)
        Me.dibujoactivado.TabIndex = 536
        Me.dibujoactivado.Text = "Dibuja linea"
        Me.dibujoactivado.UseVisualStyleBackColor = False
        '
        'bloc
        '
        Me.bloc.Controls.Add(Me.Label12)
        Me.bloc.Controls.Add(Me.blocdenotas)
        Me.bloc.Location = New System.Drawing.Point(4, 22)
        Me.bloc.Name = "bloc"
        Me.bloc.Size = New System.Drawing.Size(420, 651)
        Me.bloc.TabIndex = 5
        Me.bloc.Text = "Bloc de notas"
        Me.bloc.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(15, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(126, 22)
        Me.Label12.TabIndex = 1086
        Me.Label12.Text = "Bloc de notas"
        '
        'blocdenotas
        '
        Me.blocdenotas.Location = New System.Drawing.Point(19, 39)
        Me.blocdenotas.Multiline = True
        Me.blocdenotas.Name = "blocdenotas"
        Me.blocdenotas.Size = New System.Drawing.Size(385, 193)
        Me.blocdenotas.TabIndex = 0
        '
        'proyecto_
        '
        Me.proyecto_.Controls.Add(Me.panelproyecto)
        Me.proyecto_.Location = New System.Drawing.Point(4, 22)
        Me.proyecto_.Name = "proyecto_"
        Me.proyecto_.Size = New System.Drawing.Size(420, 651)
        Me.proyecto_.TabIndex = 3
        Me.proyecto_.Text = "Proyecto"
        Me.proyecto_.UseVisualStyleBackColor = True
        '
        'panelproyecto
        '
        Me.panelproyecto.BackColor = System.Drawing.SystemColors.Control
        Me.panelproyecto.Controls.Add(Me.Button14)
        Me.panelproyecto.Controls.Add(Me.Button13)
        Me.panelproyecto.Controls.Add(Me.Label114)
        Me.panelproyecto.Controls.Add(Me.Button29)
        Me.panelproyecto.Controls.Add(Me.Button31)
        Me.panelproyecto.Location = New System.Drawing.Point(3, 3)
        Me.panelproyecto.Name = "panelproyecto"
        Me.panelproyecto.Size = New System.Drawing.Size(141, 143)
        Me.panelproyecto.TabIndex = 589
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LightGray
        Me.Button14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(11, 107)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(103, 23)
        Me.Button14.TabIndex = 574
        Me.Button14.Text = "Guardar como"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LightGray
        Me.Button13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(11, 35)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(104, 23)
        Me.Button13.TabIndex = 573
        Me.Button13.Text = "Nuevo"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(15, 3)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(86, 22)
        Me.Label114.TabIndex = 572
        Me.Label114.Text = "Proyecto"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LightGray
        Me.Button29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(11, 83)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(103, 23)
        Me.Button29.TabIndex = 528
        Me.Button29.Text = "Guardar"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.LightGray
        Me.Button31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(11, 59)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(104, 23)
        Me.Button31.TabIndex = 529
        Me.Button31.Text = "Abrir "
        Me.Button31.UseVisualStyleBackColor = False
        '
        'acerca_de
        '
        Me.acerca_de.Controls.Add(Me.TextBox1)
        Me.acerca_de.Controls.Add(Me.Label10)
        Me.acerca_de.Location = New System.Drawing.Point(4, 22)
        Me.acerca_de.Name = "acerca_de"
        Me.acerca_de.Size = New System.Drawing.Size(420, 651)
        Me.acerca_de.TabIndex = 4
        Me.acerca_de.Text = "Acerca de"
        Me.acerca_de.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(6, 51)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(288, 133)
        Me.TextBox1.TabIndex = 525
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(291, 18)
        Me.Label10.TabIndex = 524
        Me.Label10.Text = "Coverage planner - beta version - 1.0.0.1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(378, 210)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(179, 23)
        Me.Button1.TabIndex = 1070
        Me.Button1.Text = "Generar cubrimientos combinados"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.eligemodelo16)
        Me.Panel1.Controls.Add(Me.modelo)
        Me.Panel1.Controls.Add(Me.eligemodelo1)
        Me.Panel1.Controls.Add(Me.eligemodelo2)
        Me.Panel1.Controls.Add(Me.eligemodelo3)
        Me.Panel1.Controls.Add(Me.eligemodelo4)
        Me.Panel1.Controls.Add(Me.eligemodelo5)
        Me.Panel1.Controls.Add(Me.eligemodelo6)
        Me.Panel1.Controls.Add(Me.eligemodelo7)
        Me.Panel1.Controls.Add(Me.eligemodelo8)
        Me.Panel1.Controls.Add(Me.eligemodelo9)
        Me.Panel1.Controls.Add(Me.eligemodelo10)
        Me.Panel1.Controls.Add(Me.orientacion1)
        Me.Panel1.Controls.Add(Me.orientacion2)
        Me.Panel1.Controls.Add(Me.orientacion3)
        Me.Panel1.Controls.Add(Me.orientacion4)
        Me.Panel1.Controls.Add(Me.orientacion5)
        Me.Panel1.Controls.Add(Me.orientacion6)
        Me.Panel1.Controls.Add(Me.orientacion7)
        Me.Panel1.Controls.Add(Me.orientacion8)
        Me.Panel1.Controls.Add(Me.orientacion9)
        Me.Panel1.Controls.Add(Me.orientacion10)
        Me.Panel1.Controls.Add(Me.Position)
        Me.Panel1.Controls.Add(Me.eligemodelo11)
        Me.Panel1.Controls.Add(Me.eligemodelo12)
        Me.Panel1.Controls.Add(Me.eligemodelo13)
        Me.Panel1.Controls.Add(Me.eligemodelo14)
        Me.Panel1.Controls.Add(Me.eligemodelo15)
        Me.Panel1.Controls.Add(Me.orientacion11)
        Me.Panel1.Controls.Add(Me.orientacion12)
        Me.Panel1.Controls.Add(Me.orientacion13)
        Me.Panel1.Controls.Add(Me.orientacion14)
        Me.Panel1.Controls.Add(Me.orientacion15)
        Me.Panel1.Controls.Add(Me.orientacion16)
        Me.Panel1.Location = New System.Drawing.Point(1067, 753)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(87, 20)
        Me.Panel1.TabIndex = 1074
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.LOGUITO_para_c_p
        Me.PictureBox3.Location = New System.Drawing.Point(55, 7)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(498, 197)
        Me.PictureBox3.TabIndex = 1075
        Me.PictureBox3.TabStop = False
        '
        'colores
        '
        Me.colores.Image = My.Resources.Resources.barra_y
        Me.colores.InitialImage = Nothing
        Me.colores.Location = New System.Drawing.Point(563, 7)
        Me.colores.Name = "colores"
        Me.colores.Size = New System.Drawing.Size(25, 400)
        Me.colores.TabIndex = 529
        Me.colores.TabStop = False
        '
        'barray
        '
        Me.barray.Image = My.Resources.Resources.barra_y
        Me.barray.Location = New System.Drawing.Point(2, 239)
        Me.barray.Name = "barray"
        Me.barray.Size = New System.Drawing.Size(58, 400)
        Me.barray.TabIndex = 520
        Me.barray.TabStop = False
        '
        'barrax
        '
        Me.barrax.Image = My.Resources.Resources.barrax
        Me.barrax.Location = New System.Drawing.Point(57, 637)
        Me.barrax.Name = "barrax"
        Me.barrax.Size = New System.Drawing.Size(500, 24)
        Me.barrax.TabIndex = 525
        Me.barrax.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBox1.Image = My.Resources.Resources.base_picturebox_1
        Me.PictureBox1.Location = New System.Drawing.Point(57, 239)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(500, 400)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(57, 210)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(178, 23)
        Me.Button3.TabIndex = 1076
        Me.Button3.Text = "Generar SPL aproximado"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.mute_master_bafles)
        Me.Panel2.Controls.Add(Me.Label119)
        Me.Panel2.Controls.Add(Me.delay_master_bafles)
        Me.Panel2.Controls.Add(Me.Label118)
        Me.Panel2.Controls.Add(Me.gain_master_bafles)
        Me.Panel2.Controls.Add(Me.bafles_destruction)
        Me.Panel2.Location = New System.Drawing.Point(955, 752)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(83, 27)
        Me.Panel2.TabIndex = 1077
        Me.Panel2.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(944, 686)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 14)
        Me.Label9.TabIndex = 1078
        Me.Label9.Text = "Contoso Labs"
        '
        'inmediato_spl
        '
        Me.inmediato_spl.AutoSize = True
        Me.inmediato_spl.Location = New System.Drawing.Point(603, 725)
        Me.inmediato_spl.Name = "inmediato_spl"
        Me.inmediato_spl.Size = New System.Drawing.Size(45, 13)
        Me.inmediato_spl.TabIndex = 1079
        Me.inmediato_spl.Text = "Label12"
        '
        'splspl
        '
        Me.splspl.Location = New System.Drawing.Point(241, 685)
        Me.splspl.Name = "splspl"
        Me.splspl.Size = New System.Drawing.Size(118, 20)
        Me.splspl.TabIndex = 1080
        Me.splspl.Visible = False
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'planner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1202, 785)
        Me.Controls.Add(Me.splspl)
        Me.Controls.Add(Me.inmediato_spl)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.colores)
        Me.Controls.Add(Me.barray)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.barrax)
        Me.Controls.Add(Me.xinmediato)
        Me.Controls.Add(Me.yinmediato)
        Me.Controls.Add(Me.xmemoria)
        Me.Controls.Add(Me.ymemoria)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.polaridad_bafle1)
        Me.Controls.Add(Me.polaridad_bafle2)
        Me.Controls.Add(Me.polaridad_bafle3)
        Me.Controls.Add(Me.polaridad_bafle4)
        Me.Controls.Add(Me.polaridad_bafle5)
        Me.Controls.Add(Me.polaridad_bafle6)
        Me.Controls.Add(Me.polaridad_bafle7)
        Me.Controls.Add(Me.polaridad_bafle8)
        Me.Controls.Add(Me.polaridad_bafle9)
        Me.Controls.Add(Me.polaridad_bafle10)
        Me.Controls.Add(Me.polaridad_bafle11)
        Me.Controls.Add(Me.polaridad_bafle12)
        Me.Controls.Add(Me.polaridad_bafle13)
        Me.Controls.Add(Me.polaridad_bafle14)
        Me.Controls.Add(Me.polaridad_bafle15)
        Me.Controls.Add(Me.polaridad_bafle16)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.delay_bafle7)
        Me.Controls.Add(Me.delay_bafle8)
        Me.Controls.Add(Me.delay_bafle6)
        Me.Controls.Add(Me.delay_bafle5)
        Me.Controls.Add(Me.delay_bafle4)
        Me.Controls.Add(Me.delay_bafle3)
        Me.Controls.Add(Me.delay_bafle2)
        Me.Controls.Add(Me.delay_bafle1)
        Me.Controls.Add(Me.delay_bafle10)
        Me.Controls.Add(Me.delay_bafle9)
        Me.Controls.Add(Me.delay_bafle13)
        Me.Controls.Add(Me.delay_bafle14)
        Me.Controls.Add(Me.delay_bafle12)
        Me.Controls.Add(Me.delay_bafle11)
        Me.Controls.Add(Me.delay_bafle16)
        Me.Controls.Add(Me.delay_bafle15)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "planner"
        Me.Text = "Coverage Planner"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.panelbafles.ResumeLayout(False)
        Me.panelbafles.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cobertura8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bafley7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.baflex7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_bafle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rotacion_bafle8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_bafle7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delay_master_bafles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gain_master_bafles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.panel_modificando_linea.ResumeLayout(False)
        Me.panel_modificando_linea.PerformLayout()
        CType(Me.y2_modifica_linea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x2_modifica_linea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.y1_modifica_linea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x1_modifica_linea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel_detecta_linea.ResumeLayout(False)
        Me.panel_detecta_linea.PerformLayout()
        Me.bloc.ResumeLayout(False)
        Me.bloc.PerformLayout()
        Me.proyecto_.ResumeLayout(False)
        Me.panelproyecto.ResumeLayout(False)
        Me.panelproyecto.PerformLayout()
        Me.acerca_de.ResumeLayout(False)
        Me.acerca_de.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
