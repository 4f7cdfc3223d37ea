<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bodega
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dubujasuperficie_boton_on = New System.Windows.Forms.Button()
        Me.medirdistancia_boton_on = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.dibujoactivado_boton_on = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.borrar_boton_on = New System.Windows.Forms.Button()
        Me.dibujahumano_boton_on = New System.Windows.Forms.Button()
        Me.dubujasuperficie_boton = New System.Windows.Forms.Button()
        Me.medirdistancia_boton = New System.Windows.Forms.Button()
        Me.borra_todos_humanos_boton = New System.Windows.Forms.Button()
        Me.dibujoactivado_boton = New System.Windows.Forms.Button()
        Me.borrar_todas_lineas_boton = New System.Windows.Forms.Button()
        Me.borrar_boton = New System.Windows.Forms.Button()
        Me.dibujahumano_boton = New System.Windows.Forms.Button()
        Me.borra_grande = New System.Windows.Forms.PictureBox()
        Me.borra_chico = New System.Windows.Forms.PictureBox()
        Me.barrax_grande = New System.Windows.Forms.PictureBox()
        Me.barray_chica = New System.Windows.Forms.PictureBox()
        Me.barray_grande = New System.Windows.Forms.PictureBox()
        Me.barrax_chica = New System.Windows.Forms.PictureBox()
        Me.borra_aereo = New System.Windows.Forms.PictureBox()
        Me.barrax_aereo_borrador = New System.Windows.Forms.PictureBox()
        Me.barray_aereo_borrador = New System.Windows.Forms.PictureBox()
        Me.borradorcolores2 = New System.Windows.Forms.PictureBox()
        Me.respaldo_db = New System.Windows.Forms.PictureBox()
        Me.respaldofrecuencias = New System.Windows.Forms.PictureBox()
        Me.borradorcolores = New System.Windows.Forms.PictureBox()
        Me.respaldo_resp_frecuencia = New System.Windows.Forms.PictureBox()
        Me.barrayrespaldo = New System.Windows.Forms.PictureBox()
        Me.barraxrespaldo = New System.Windows.Forms.PictureBox()
        Me.memoriavisual = New System.Windows.Forms.PictureBox()
        Me.borra = New System.Windows.Forms.PictureBox()
        Me.muteon = New System.Windows.Forms.Button()
        Me.muteoff = New System.Windows.Forms.Button()
        Me.faseok = New System.Windows.Forms.Button()
        Me.faseinv = New System.Windows.Forms.Button()
        Me.memoria1 = New System.Windows.Forms.PictureBox()
        Me.memoria2 = New System.Windows.Forms.PictureBox()
        CType(Me.borra_grande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borra_chico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax_grande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_chica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_grande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax_chica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borra_aereo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax_aereo_borrador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_aereo_borrador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borradorcolores2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldo_db, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldofrecuencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borradorcolores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldo_resp_frecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoriavisual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoria1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoria2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dubujasuperficie_boton_on
        '
        Me.dubujasuperficie_boton_on.BackColor = System.Drawing.SystemColors.Control
        Me.dubujasuperficie_boton_on.Image = My.Resources.Resources.Copia_de_boton_linea_de_audiencia
        Me.dubujasuperficie_boton_on.Location = New System.Drawing.Point(132, 188)
        Me.dubujasuperficie_boton_on.Name = "dubujasuperficie_boton_on"
        Me.dubujasuperficie_boton_on.Size = New System.Drawing.Size(20, 20)
        Me.dubujasuperficie_boton_on.TabIndex = 1107
        Me.dubujasuperficie_boton_on.UseVisualStyleBackColor = False
        '
        'medirdistancia_boton_on
        '
        Me.medirdistancia_boton_on.BackColor = System.Drawing.SystemColors.Control
        Me.medirdistancia_boton_on.Image = My.Resources.Resources.Copia_de_boton_medir
        Me.medirdistancia_boton_on.Location = New System.Drawing.Point(112, 188)
        Me.medirdistancia_boton_on.Name = "medirdistancia_boton_on"
        Me.medirdistancia_boton_on.Size = New System.Drawing.Size(20, 20)
        Me.medirdistancia_boton_on.TabIndex = 1106
        Me.medirdistancia_boton_on.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Image = My.Resources.Resources.boton_borra_todos_los_humano2
        Me.Button3.Location = New System.Drawing.Point(92, 188)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(20, 20)
        Me.Button3.TabIndex = 1105
        Me.Button3.UseVisualStyleBackColor = False
        '
        'dibujoactivado_boton_on
        '
        Me.dibujoactivado_boton_on.BackColor = System.Drawing.SystemColors.Control
        Me.dibujoactivado_boton_on.Image = My.Resources.Resources.Copia_de_boton_linea_de_paint
        Me.dibujoactivado_boton_on.Location = New System.Drawing.Point(32, 188)
        Me.dibujoactivado_boton_on.Name = "dibujoactivado_boton_on"
        Me.dibujoactivado_boton_on.Size = New System.Drawing.Size(20, 20)
        Me.dibujoactivado_boton_on.TabIndex = 1101
        Me.dibujoactivado_boton_on.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Image = My.Resources.Resources.boton_borra_todas_lineas
        Me.Button5.Location = New System.Drawing.Point(72, 188)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(20, 20)
        Me.Button5.TabIndex = 1104
        Me.Button5.UseVisualStyleBackColor = False
        '
        'borrar_boton_on
        '
        Me.borrar_boton_on.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_boton_on.Image = My.Resources.Resources.Copia_de_boton_goma
        Me.borrar_boton_on.Location = New System.Drawing.Point(12, 188)
        Me.borrar_boton_on.Name = "borrar_boton_on"
        Me.borrar_boton_on.Size = New System.Drawing.Size(20, 20)
        Me.borrar_boton_on.TabIndex = 1102
        Me.borrar_boton_on.UseVisualStyleBackColor = False
        '
        'dibujahumano_boton_on
        '
        Me.dibujahumano_boton_on.BackColor = System.Drawing.SystemColors.Control
        Me.dibujahumano_boton_on.Image = My.Resources.Resources.Copia_de_boton_humano2
        Me.dibujahumano_boton_on.Location = New System.Drawing.Point(52, 188)
        Me.dibujahumano_boton_on.Name = "dibujahumano_boton_on"
        Me.dibujahumano_boton_on.Size = New System.Drawing.Size(20, 20)
        Me.dibujahumano_boton_on.TabIndex = 1103
        Me.dibujahumano_boton_on.UseVisualStyleBackColor = False
        '
        'dubujasuperficie_boton
        '
        Me.dubujasuperficie_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dubujasuperficie_boton.Image = My.Resources.Resources.boton_linea_de_audiencia
        Me.dubujasuperficie_boton.Location = New System.Drawing.Point(132, 162)
        Me.dubujasuperficie_boton.Name = "dubujasuperficie_boton"
        Me.dubujasuperficie_boton.Size = New System.Drawing.Size(20, 20)
        Me.dubujasuperficie_boton.TabIndex = 1100
        Me.dubujasuperficie_boton.UseVisualStyleBackColor = False
        '
        'medirdistancia_boton
        '
        Me.medirdistancia_boton.BackColor = System.Drawing.SystemColors.Control
        Me.medirdistancia_boton.Image = My.Resources.Resources.boton_medir
        Me.medirdistancia_boton.Location = New System.Drawing.Point(112, 162)
        Me.medirdistancia_boton.Name = "medirdistancia_boton"
        Me.medirdistancia_boton.Size = New System.Drawing.Size(20, 20)
        Me.medirdistancia_boton.TabIndex = 1099
        Me.medirdistancia_boton.UseVisualStyleBackColor = False
        '
        'borra_todos_humanos_boton
        '
        Me.borra_todos_humanos_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borra_todos_humanos_boton.Image = My.Resources.Resources.boton_borra_todos_los_humano2
        Me.borra_todos_humanos_boton.Location = New System.Drawing.Point(92, 162)
        Me.borra_todos_humanos_boton.Name = "borra_todos_humanos_boton"
        Me.borra_todos_humanos_boton.Size = New System.Drawing.Size(20, 20)
        Me.borra_todos_humanos_boton.TabIndex = 1098
        Me.borra_todos_humanos_boton.UseVisualStyleBackColor = False
        '
        'dibujoactivado_boton
        '
        Me.dibujoactivado_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dibujoactivado_boton.Image = My.Resources.Resources.boton_linea_de_paint1
        Me.dibujoactivado_boton.Location = New System.Drawing.Point(32, 162)
        Me.dibujoactivado_boton.Name = "dibujoactivado_boton"
        Me.dibujoactivado_boton.Size = New System.Drawing.Size(20, 20)
        Me.dibujoactivado_boton.TabIndex = 1094
        Me.dibujoactivado_boton.UseVisualStyleBackColor = False
        '
        'borrar_todas_lineas_boton
        '
        Me.borrar_todas_lineas_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_todas_lineas_boton.Image = My.Resources.Resources.boton_borra_todas_lineas
        Me.borrar_todas_lineas_boton.Location = New System.Drawing.Point(72, 162)
        Me.borrar_todas_lineas_boton.Name = "borrar_todas_lineas_boton"
        Me.borrar_todas_lineas_boton.Size = New System.Drawing.Size(20, 20)
        Me.borrar_todas_lineas_boton.TabIndex = 1097
        Me.borrar_todas_lineas_boton.UseVisualStyleBackColor = False
        '
        'borrar_boton
        '
        Me.borrar_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_boton.Image = My.Resources.Resources.boton_goma2
        Me.borrar_boton.Location = New System.Drawing.Point(12, 162)
        Me.borrar_boton.Name = "borrar_boton"
        Me.borrar_boton.Size = New System.Drawing.Size(20, 20)
        Me.borrar_boton.TabIndex = 1095
        Me.borrar_boton.UseVisualStyleBackColor = False
        '
        'dibujahumano_boton
        '
        Me.dibujahumano_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dibujahumano_boton.Image = My.Resources.Resources.boton_humano2
        Me.dibujahumano_boton.Location = New System.Drawing.Point(52, 162)
        Me.dibujahumano_boton.Name = "dibujahumano_boton"
        Me.dibujahumano_boton.Size = New System.Drawing.Size(20, 20)
        Me.dibujahumano_boton.TabIndex = 1096
        Me.dibujahumano_boton.UseVisualStyleBackColor = False
        '
        'borra_grande
        '
        Me.borra_grande.Cursor = System.Windows.Forms.Cursors.Cross
        Me.borra_grande.Image = My.Resources.Resources.grande_base_picturebox1
        Me.borra_grande.Location = New System.Drawing.Point(102, 297)
        Me.borra_grande.Name = "borra_grande"
        Me.borra_grande.Size = New System.Drawing.Size(39, 28)
        Me.borra_grande.TabIndex = 602
        Me.borra_grande.TabStop = False
        Me.borra_grande.Visible = False
        '
        'borra_chico
        '
        Me.borra_chico.Cursor = System.Windows.Forms.Cursors.Cross
        Me.borra_chico.Image = My.Resources.Resources.base_picturebox1
        Me.borra_chico.Location = New System.Drawing.Point(57, 297)
        Me.borra_chico.Name = "borra_chico"
        Me.borra_chico.Size = New System.Drawing.Size(39, 28)
        Me.borra_chico.TabIndex = 601
        Me.borra_chico.TabStop = False
        Me.borra_chico.Visible = False
        '
        'barrax_grande
        '
        Me.barrax_grande.Image = My.Resources.Resources.grande_barra_clara_x
        Me.barrax_grande.Location = New System.Drawing.Point(481, 212)
        Me.barrax_grande.Name = "barrax_grande"
        Me.barrax_grande.Size = New System.Drawing.Size(24, 26)
        Me.barrax_grande.TabIndex = 600
        Me.barrax_grande.TabStop = False
        '
        'barray_chica
        '
        Me.barray_chica.Image = My.Resources.Resources.barra_clara_y
        Me.barray_chica.Location = New System.Drawing.Point(451, 244)
        Me.barray_chica.Name = "barray_chica"
        Me.barray_chica.Size = New System.Drawing.Size(24, 26)
        Me.barray_chica.TabIndex = 599
        Me.barray_chica.TabStop = False
        '
        'barray_grande
        '
        Me.barray_grande.Image = My.Resources.Resources.grande_barra_clara_y
        Me.barray_grande.Location = New System.Drawing.Point(481, 244)
        Me.barray_grande.Name = "barray_grande"
        Me.barray_grande.Size = New System.Drawing.Size(24, 26)
        Me.barray_grande.TabIndex = 598
        Me.barray_grande.TabStop = False
        '
        'barrax_chica
        '
        Me.barrax_chica.Image = My.Resources.Resources.barra_clara_x
        Me.barrax_chica.Location = New System.Drawing.Point(451, 212)
        Me.barrax_chica.Name = "barrax_chica"
        Me.barrax_chica.Size = New System.Drawing.Size(24, 26)
        Me.barrax_chica.TabIndex = 597
        Me.barrax_chica.TabStop = False
        '
        'borra_aereo
        '
        Me.borra_aereo.Cursor = System.Windows.Forms.Cursors.Cross
        Me.borra_aereo.Image = My.Resources.Resources.base
        Me.borra_aereo.Location = New System.Drawing.Point(326, 244)
        Me.borra_aereo.Name = "borra_aereo"
        Me.borra_aereo.Size = New System.Drawing.Size(22, 20)
        Me.borra_aereo.TabIndex = 596
        Me.borra_aereo.TabStop = False
        Me.borra_aereo.Visible = False
        '
        'barrax_aereo_borrador
        '
        Me.barrax_aereo_borrador.Image = My.Resources.Resources.barra_clara_x
        Me.barrax_aereo_borrador.Location = New System.Drawing.Point(76, 29)
        Me.barrax_aereo_borrador.Name = "barrax_aereo_borrador"
        Me.barrax_aereo_borrador.Size = New System.Drawing.Size(145, 24)
        Me.barrax_aereo_borrador.TabIndex = 595
        Me.barrax_aereo_borrador.TabStop = False
        '
        'barray_aereo_borrador
        '
        Me.barray_aereo_borrador.Image = My.Resources.Resources.barra_clara_y
        Me.barray_aereo_borrador.Location = New System.Drawing.Point(12, 21)
        Me.barray_aereo_borrador.Name = "barray_aereo_borrador"
        Me.barray_aereo_borrador.Size = New System.Drawing.Size(58, 32)
        Me.barray_aereo_borrador.TabIndex = 594
        Me.barray_aereo_borrador.TabStop = False
        '
        'borradorcolores2
        '
        Me.borradorcolores2.Image = My.Resources.Resources.barra6coloresLISTA
        Me.borradorcolores2.InitialImage = Nothing
        Me.borradorcolores2.Location = New System.Drawing.Point(344, 87)
        Me.borradorcolores2.Name = "borradorcolores2"
        Me.borradorcolores2.Size = New System.Drawing.Size(30, 47)
        Me.borradorcolores2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.borradorcolores2.TabIndex = 572
        Me.borradorcolores2.TabStop = False
        Me.borradorcolores2.Visible = False
        '
        'respaldo_db
        '
        Me.respaldo_db.Image = My.Resources.Resources.db_claro
        Me.respaldo_db.Location = New System.Drawing.Point(382, 106)
        Me.respaldo_db.Name = "respaldo_db"
        Me.respaldo_db.Size = New System.Drawing.Size(22, 32)
        Me.respaldo_db.TabIndex = 571
        Me.respaldo_db.TabStop = False
        '
        'respaldofrecuencias
        '
        Me.respaldofrecuencias.Cursor = System.Windows.Forms.Cursors.Cross
        Me.respaldofrecuencias.Image = My.Resources.Resources.rejillafrecuencias_clara
        Me.respaldofrecuencias.Location = New System.Drawing.Point(351, 140)
        Me.respaldofrecuencias.Name = "respaldofrecuencias"
        Me.respaldofrecuencias.Size = New System.Drawing.Size(48, 17)
        Me.respaldofrecuencias.TabIndex = 570
        Me.respaldofrecuencias.TabStop = False
        '
        'borradorcolores
        '
        Me.borradorcolores.Image = My.Resources.Resources.barra2
        Me.borradorcolores.InitialImage = Nothing
        Me.borradorcolores.Location = New System.Drawing.Point(308, 87)
        Me.borradorcolores.Name = "borradorcolores"
        Me.borradorcolores.Size = New System.Drawing.Size(30, 47)
        Me.borradorcolores.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.borradorcolores.TabIndex = 569
        Me.borradorcolores.TabStop = False
        Me.borradorcolores.Visible = False
        '
        'respaldo_resp_frecuencia
        '
        Me.respaldo_resp_frecuencia.Cursor = System.Windows.Forms.Cursors.Cross
        Me.respaldo_resp_frecuencia.Image = My.Resources.Resources.base_respfrecuenciagood
        Me.respaldo_resp_frecuencia.Location = New System.Drawing.Point(299, 190)
        Me.respaldo_resp_frecuencia.Name = "respaldo_resp_frecuencia"
        Me.respaldo_resp_frecuencia.Size = New System.Drawing.Size(49, 37)
        Me.respaldo_resp_frecuencia.TabIndex = 566
        Me.respaldo_resp_frecuencia.TabStop = False
        Me.respaldo_resp_frecuencia.Visible = False
        '
        'barrayrespaldo
        '
        Me.barrayrespaldo.Image = My.Resources.Resources.barra_clara_y
        Me.barrayrespaldo.Location = New System.Drawing.Point(421, 244)
        Me.barrayrespaldo.Name = "barrayrespaldo"
        Me.barrayrespaldo.Size = New System.Drawing.Size(21, 26)
        Me.barrayrespaldo.TabIndex = 565
        Me.barrayrespaldo.TabStop = False
        '
        'barraxrespaldo
        '
        Me.barraxrespaldo.Image = My.Resources.Resources.barra_clara_x
        Me.barraxrespaldo.Location = New System.Drawing.Point(421, 212)
        Me.barraxrespaldo.Name = "barraxrespaldo"
        Me.barraxrespaldo.Size = New System.Drawing.Size(24, 26)
        Me.barraxrespaldo.TabIndex = 564
        Me.barraxrespaldo.TabStop = False
        '
        'memoriavisual
        '
        Me.memoriavisual.Cursor = System.Windows.Forms.Cursors.Cross
        Me.memoriavisual.Image = My.Resources.Resources.base
        Me.memoriavisual.Location = New System.Drawing.Point(236, 162)
        Me.memoriavisual.Name = "memoriavisual"
        Me.memoriavisual.Size = New System.Drawing.Size(22, 20)
        Me.memoriavisual.TabIndex = 563
        Me.memoriavisual.TabStop = False
        Me.memoriavisual.Visible = False
        '
        'borra
        '
        Me.borra.Cursor = System.Windows.Forms.Cursors.Cross
        Me.borra.Image = My.Resources.Resources.base_picturebox1
        Me.borra.Location = New System.Drawing.Point(12, 297)
        Me.borra.Name = "borra"
        Me.borra.Size = New System.Drawing.Size(39, 28)
        Me.borra.TabIndex = 562
        Me.borra.TabStop = False
        Me.borra.Visible = False
        '
        'muteon
        '
        Me.muteon.Image = My.Resources.Resources.mute1
        Me.muteon.Location = New System.Drawing.Point(273, 210)
        Me.muteon.Name = "muteon"
        Me.muteon.Size = New System.Drawing.Size(20, 20)
        Me.muteon.TabIndex = 561
        Me.muteon.UseVisualStyleBackColor = True
        Me.muteon.Visible = False
        '
        'muteoff
        '
        Me.muteoff.Image = My.Resources.Resources.mute2
        Me.muteoff.Location = New System.Drawing.Point(253, 210)
        Me.muteoff.Name = "muteoff"
        Me.muteoff.Size = New System.Drawing.Size(20, 20)
        Me.muteoff.TabIndex = 560
        Me.muteoff.UseVisualStyleBackColor = True
        Me.muteoff.Visible = False
        '
        'faseok
        '
        Me.faseok.Image = My.Resources.Resources.desactivada
        Me.faseok.Location = New System.Drawing.Point(212, 207)
        Me.faseok.Name = "faseok"
        Me.faseok.Size = New System.Drawing.Size(17, 20)
        Me.faseok.TabIndex = 558
        Me.faseok.UseVisualStyleBackColor = True
        Me.faseok.Visible = False
        '
        'faseinv
        '
        Me.faseinv.Image = My.Resources.Resources.activada
        Me.faseinv.Location = New System.Drawing.Point(233, 207)
        Me.faseinv.Name = "faseinv"
        Me.faseinv.Size = New System.Drawing.Size(17, 20)
        Me.faseinv.TabIndex = 559
        Me.faseinv.UseVisualStyleBackColor = True
        Me.faseinv.Visible = False
        '
        'memoria1
        '
        Me.memoria1.BackColor = System.Drawing.Color.MistyRose
        Me.memoria1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.memoria1.Image = My.Resources.Resources.base_picturebox1
        Me.memoria1.Location = New System.Drawing.Point(481, 369)
        Me.memoria1.Name = "memoria1"
        Me.memoria1.Size = New System.Drawing.Size(55, 48)
        Me.memoria1.TabIndex = 1108
        Me.memoria1.TabStop = False
        '
        'memoria2
        '
        Me.memoria2.BackColor = System.Drawing.Color.MistyRose
        Me.memoria2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.memoria2.Image = My.Resources.Resources.base_picturebox1
        Me.memoria2.Location = New System.Drawing.Point(542, 369)
        Me.memoria2.Name = "memoria2"
        Me.memoria2.Size = New System.Drawing.Size(55, 48)
        Me.memoria2.TabIndex = 1109
        Me.memoria2.TabStop = False
        '
        'bodega
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(833, 468)
        Me.Controls.Add(Me.memoria2)
        Me.Controls.Add(Me.memoria1)
        Me.Controls.Add(Me.dubujasuperficie_boton_on)
        Me.Controls.Add(Me.medirdistancia_boton_on)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.dibujoactivado_boton_on)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.borrar_boton_on)
        Me.Controls.Add(Me.dibujahumano_boton_on)
        Me.Controls.Add(Me.dubujasuperficie_boton)
        Me.Controls.Add(Me.medirdistancia_boton)
        Me.Controls.Add(Me.borra_todos_humanos_boton)
        Me.Controls.Add(Me.dibujoactivado_boton)
        Me.Controls.Add(Me.borrar_todas_lineas_boton)
        Me.Controls.Add(Me.borrar_boton)
        Me.Controls.Add(Me.dibujahumano_boton)
        Me.Controls.Add(Me.borra_grande)
        Me.Controls.Add(Me.borra_chico)
        Me.Controls.Add(Me.barrax_grande)
        Me.Controls.Add(Me.barray_chica)
        Me.Controls.Add(Me.barray_grande)
        Me.Controls.Add(Me.barrax_chica)
        Me.Controls.Add(Me.borra_aereo)
        Me.Controls.Add(Me.barrax_aereo_borrador)
        Me.Controls.Add(Me.barray_aereo_borrador)
        Me.Controls.Add(Me.borradorcolores2)
        Me.Controls.Add(Me.respaldo_db)
        Me.Controls.Add(Me.respaldofrecuencias)
        Me.Controls.Add(Me.borradorcolores)
        Me.Controls.Add(Me.respaldo_resp_frecuencia)
        Me.Controls.Add(Me.barrayrespaldo)
        Me.Controls.Add(Me.barraxrespaldo)
        Me.Controls.Add(Me.memoriavisual)
        Me.Controls.Add(Me.borra)
        Me.Controls.Add(Me.muteon)
        Me.Controls.Add(Me.muteoff)
        Me.Controls.Add(Me.faseok)
        Me.Controls.Add(Me.faseinv)
        Me.Name = "bodega"
        Me.Text = "bodega"
        CType(Me.borra_grande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borra_chico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrax_grande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barray_chica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barray_grande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrax_chica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borra_aereo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrax_aereo_borrador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barray_aereo_borrador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borradorcolores2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldo_db, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldofrecuencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borradorcolores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldo_resp_frecuencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoriavisual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoria1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoria2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents respaldo_resp_frecuencia As System.Windows.Forms.PictureBox
    Friend WithEvents barrayrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents barraxrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents memoriavisual As System.Windows.Forms.PictureBox
    Friend WithEvents borra As System.Windows.Forms.PictureBox
    Friend WithEvents muteon As System.Windows.Forms.Button
    Friend WithEvents muteoff As System.Windows.Forms.Button
    Friend WithEvents faseok As System.Windows.Forms.Button
    Friend WithEvents faseinv As System.Windows.Forms.Button
    Friend WithEvents borradorcolores2 As System.Windows.Forms.PictureBox
    Friend WithEvents respaldo_db As System.Windows.Forms.PictureBox
    Friend WithEvents respaldofrecuencias As System.Windows.Forms.PictureBox
    Friend WithEvents borradorcolores As System.Windows.Forms.PictureBox
    Friend WithEvents barray_aereo_borrador As System.Windows.Forms.PictureBox
    Friend WithEvents barrax_aereo_borrador As System.Windows.Forms.PictureBox
    Friend WithEvents borra_aereo As System.Windows.Forms.PictureBox
    Friend WithEvents barrax_chica As System.Windows.Forms.PictureBox
    Friend WithEvents barray_grande As System.Windows.Forms.PictureBox
    Friend WithEvents barray_chica As System.Windows.Forms.PictureBox
    Friend WithEvents barrax_grande As System.Windows.Forms.PictureBox
    Friend WithEvents borra_chico As System.Windows.Forms.PictureBox
    Friend WithEvents borra_grande As System.Windows.Forms.PictureBox
    Friend WithEvents dubujasuperficie_boton As System.Windows.Forms.Button
    Friend WithEvents medirdistancia_boton As System.Windows.Forms.Button
    Friend WithEvents borra_todos_humanos_boton As System.Windows.Forms.Button
    Friend WithEvents dibujoactivado_boton As System.Windows.Forms.Button
    Friend WithEvents borrar_todas_lineas_boton As System.Windows.Forms.Button
    Friend WithEvents borrar_boton As System.Windows.Forms.Button
    Friend WithEvents dibujahumano_boton As System.Windows.Forms.Button
    Friend WithEvents dubujasuperficie_boton_on As System.Windows.Forms.Button
    Friend WithEvents medirdistancia_boton_on As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents dibujoactivado_boton_on As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents borrar_boton_on As System.Windows.Forms.Button
    Friend WithEvents dibujahumano_boton_on As System.Windows.Forms.Button
    Friend WithEvents memoria1 As System.Windows.Forms.PictureBox
    Friend WithEvents memoria2 As System.Windows.Forms.PictureBox
End Class
