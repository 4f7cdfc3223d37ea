Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'orientacion13
        '
        Me.orientacion13.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion13.Location = New System.Drawing.Point(405, 664)
        Me.orientacion13.Name = "orientacion13"
        Me.orientacion13.Size = New System.Drawing.Size(70, 21)
        Me.orientacion13.TabIndex = 1113
        Me.orientacion13.Text = "Vertical"
        Me.orientacion13.Visible = False
        '
        'orientacion12
        '
        Me.orientacion12.FormattingEnabled = True
        Me.orientacion12.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion12.Location = New System.Drawing.Point(405, 638)
        Me.orientacion12.Name = "orientacion12"
        Me.orientacion12.Size = New System.Drawing.Size(70, 21)
        Me.orientacion12.TabIndex = 1112
        Me.orientacion12.Text = "Vertical"
        Me.orientacion12.Visible = False
        '
        'orientacion11
        '
        Me.orientacion11.FormattingEnabled = True
        Me.orientacion11.Items.AddRange(New Object() {"Vertical", "Horizontal"})
        Me.orientacion11.Location = New System.Drawing.Point(405, 613)
        Me.orientacion11.Name = "orientacion11"
        Me.orientacion11.Size = New System.Drawing.Size(70, 21)
        Me.orientacion11.TabIndex = 1111
        Me.orientacion11.Text = "Vertical"
        Me.orientacion11.Visible = False
        '
        'eligemodelo16
        '
        Me.eligemodelo16.FormattingEnabled = True
        Me.eligemodelo16.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo16.Location = New System.Drawing.Point(345, 746)
        Me.eligemodelo16.Name = "eligemodelo16"
        Me.eligemodelo16.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo16.TabIndex = 1109
        Me.eligemodelo16.Text = "90x50"
        Me.eligemodelo16.Visible = False
        '
        'eligemodelo15
        '
        Me.eligemodelo15.FormattingEnabled = True
        Me.eligemodelo15.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo15.Location = New System.Drawing.Point(345, 718)
        Me.eligemodelo15.Name = "eligemodelo15"
        Me.eligemodelo15.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo15.TabIndex = 1108
        Me.eligemodelo15.Text = "90x50"
        Me.eligemodelo15.Visible = False
        '
        'eligemodelo14
        '
        Me.eligemodelo14.FormattingEnabled = True
        Me.eligemodelo14.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo14.Location = New System.Drawing.Point(345, 689)
        Me.eligemodelo14.Name = "eligemodelo14"
        Me.eligemodelo14.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo14.TabIndex = 1107
        Me.eligemodelo14.Text = "90x50"
        Me.eligemodelo14.Visible = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.ForeColor = System.Drawing.Color.Red
        Me.Label132.Location = New System.Drawing.Point(7, 56)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(19, 13)
        Me.Label132.TabIndex = 925
        Me.Label132.Text = "Nº"
        '
        'polaridad_bafle1
        '
        Me.polaridad_bafle1.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle1.Location = New System.Drawing.Point(77, 71)
        Me.polaridad_bafle1.Name = "polaridad_bafle1"
        Me.polaridad_bafle1.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle1.TabIndex = 931
        Me.polaridad_bafle1.UseVisualStyleBackColor = True
        '
        'eligemodelo13
        '
        Me.eligemodelo13.FormattingEnabled = True
        Me.eligemodelo13.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo13.Location = New System.Drawing.Point(345, 664)
        Me.eligemodelo13.Name = "eligemodelo13"
        Me.eligemodelo13.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo13.TabIndex = 1106
        Me.eligemodelo13.Text = "90x50"
        Me.eligemodelo13.Visible = False
        '
        'set_bafle10
        '
        Me.set_bafle10.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set_bafle10.Location = New System.Drawing.Point(6, 311)
        Me.set_bafle10.Name = "set_bafle10"
        Me.set_bafle10.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle10.TabIndex = 1126
        Me.set_bafle10.Text = "10"
        Me.set_bafle10.UseVisualStyleBackColor = False
        '
        'eligemodelo12
        '
        Me.eligemodelo12.FormattingEnabled = True
        Me.eligemodelo12.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo12.Location = New System.Drawing.Point(345, 638)
        Me.eligemodelo12.Name = "eligemodelo12"
        Me.eligemodelo12.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo12.TabIndex = 1105
        Me.eligemodelo12.Text = "90x50"
        Me.eligemodelo12.Visible = False
        '
        'polaridad_bafle2
        '
        Me.polaridad_bafle2.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle2.Location = New System.Drawing.Point(77, 97)
        Me.polaridad_bafle2.Name = "polaridad_bafle2"
        Me.polaridad_bafle2.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle2.TabIndex = 932
        Me.polaridad_bafle2.UseVisualStyleBackColor = True
        '
        'eligemodelo11
        '
        Me.eligemodelo11.FormattingEnabled = True
        Me.eligemodelo11.Items.AddRange(New Object() {"90x50", "60x40", "40x30"})
        Me.eligemodelo11.Location = New System.Drawing.Point(345, 613)
        Me.eligemodelo11.Name = "eligemodelo11"
        Me.eligemodelo11.Size = New System.Drawing.Size(54, 21)
        Me.eligemodelo11.TabIndex = 1104
        Me.eligemodelo11.Text = "90x50"
        Me.eligemodelo11.Visible = False
        '
        'set_bafle9
        '
        Me.set_bafle9.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle9.Location = New System.Drawing.Point(6, 285)
        Me.set_bafle9.Name = "set_bafle9"
        Me.set_bafle9.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle9.TabIndex = 1125
        Me.set_bafle9.Text = "9"
        Me.set_bafle9.UseVisualStyleBackColor = False
        '
        'check_bafle_16
        '
        Me.check_bafle_16.AutoSize = True
        Me.check_bafle_16.Location = New System.Drawing.Point(323, 752)
        Me.check_bafle_16.Name = "check_bafle_16"
        Me.check_bafle_16.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_16.TabIndex = 1081
        Me.check_bafle_16.UseVisualStyleBackColor = True
        Me.check_bafle_16.Visible = False
        '
        'polaridad_bafle3
        '
        Me.polaridad_bafle3.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle3.Location = New System.Drawing.Point(77, 122)
        Me.polaridad_bafle3.Name = "polaridad_bafle3"
        Me.polaridad_bafle3.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle3.TabIndex = 933
        Me.polaridad_bafle3.UseVisualStyleBackColor = True
        '
        'check_bafle_15
        '
        Me.check_bafle_15.AutoSize = True
        Me.check_bafle_15.Location = New System.Drawing.Point(323, 726)
        Me.check_bafle_15.Name = "check_bafle_15"
        Me.check_bafle_15.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_15.TabIndex = 1080
        Me.check_bafle_15.UseVisualStyleBackColor = True
        Me.check_bafle_15.Visible = False
        '
        'set_bafle8
        '
        Me.set_bafle8.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle8.Location = New System.Drawing.Point(6, 257)
        Me.set_bafle8.Name = "set_bafle8"
        Me.set_bafle8.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle8.TabIndex = 1124
        Me.set_bafle8.Text = "8"
        Me.set_bafle8.UseVisualStyleBackColor = False
        '
        'check_bafle_14
        '
        Me.check_bafle_14.AutoSize = True
        Me.check_bafle_14.Location = New System.Drawing.Point(323, 699)
        Me.check_bafle_14.Name = "check_bafle_14"
        Me.check_bafle_14.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_14.TabIndex = 1079
        Me.check_bafle_14.UseVisualStyleBackColor = True
        Me.check_bafle_14.Visible = False
        '
        'polaridad_bafle4
        '
        Me.polaridad_bafle4.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle4.Location = New System.Drawing.Point(77, 149)
        Me.polaridad_bafle4.Name = "polaridad_bafle4"
        Me.polaridad_bafle4.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle4.TabIndex = 934
        Me.polaridad_bafle4.UseVisualStyleBackColor = True
        '
        'check_bafle_13
        '
        Me.check_bafle_13.AutoSize = True
        Me.check_bafle_13.Location = New System.Drawing.Point(324, 670)
        Me.check_bafle_13.Name = "check_bafle_13"
        Me.check_bafle_13.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_13.TabIndex = 1078
        Me.check_bafle_13.UseVisualStyleBackColor = True
        Me.check_bafle_13.Visible = False
        '
        'set_bafle7
        '
        Me.set_bafle7.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle7.Location = New System.Drawing.Point(6, 229)
        Me.set_bafle7.Name = "set_bafle7"
        Me.set_bafle7.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle7.TabIndex = 1123
        Me.set_bafle7.Text = "7"
        Me.set_bafle7.UseVisualStyleBackColor = False
        '
        'check_bafle_12
        '
        Me.check_bafle_12.AutoSize = True
        Me.check_bafle_12.Location = New System.Drawing.Point(324, 643)
        Me.check_bafle_12.Name = "check_bafle_12"
        Me.check_bafle_12.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_12.TabIndex = 1077
        Me.check_bafle_12.UseVisualStyleBackColor = True
        Me.check_bafle_12.Visible = False
        '
        'polaridad_bafle5
        '
        Me.polaridad_bafle5.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle5.Location = New System.Drawing.Point(77, 175)
        Me.polaridad_bafle5.Name = "polaridad_bafle5"
        Me.polaridad_bafle5.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle5.TabIndex = 935
        Me.polaridad_bafle5.UseVisualStyleBackColor = True
        '
        'check_bafle_11
        '
        Me.check_bafle_11.AutoSize = True
        Me.check_bafle_11.Location = New System.Drawing.Point(324, 617)
        Me.check_bafle_11.Name = "check_bafle_11"
        Me.check_bafle_11.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_11.TabIndex = 1076
        Me.check_bafle_11.UseVisualStyleBackColor = True
        Me.check_bafle_11.Visible = False
        '
        'set_bafle6
        '
        Me.set_bafle6.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle6.Location = New System.Drawing.Point(6, 202)
        Me.set_bafle6.Name = "set_bafle6"
        Me.set_bafle6.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle6.TabIndex = 1122
        Me.set_bafle6.Text = "6"
        Me.set_bafle6.UseVisualStyleBackColor = False
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(6, 3)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(279, 22)
        Me.Label120.TabIndex = 1058
        Me.Label120.Text = "Bafles de directividad constante"
        '
        'polaridad_bafle6
        '
        Me.polaridad_bafle6.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle6.Location = New System.Drawing.Point(77, 201)
        Me.polaridad_bafle6.Name = "polaridad_bafle6"
        Me.polaridad_bafle6.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle6.TabIndex = 936
        Me.polaridad_bafle6.UseVisualStyleBackColor = True
        '
        'bafley15
        '
        Me.bafley15.BackColor = System.Drawing.Color.Silver
        Me.bafley15.DecimalPlaces = 2
        Me.bafley15.Enabled = False
        Me.bafley15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley15.ForeColor = System.Drawing.Color.Black
        Me.bafley15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley15.Location = New System.Drawing.Point(120, 721)
        Me.bafley15.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley15.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley15.Name = "bafley15"
        Me.bafley15.Size = New System.Drawing.Size(48, 22)
        Me.bafley15.TabIndex = 1050
        Me.bafley15.Visible = False
        '
        'set_bafle5
        '
        Me.set_bafle5.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle5.Location = New System.Drawing.Point(6, 177)
        Me.set_bafle5.Name = "set_bafle5"
        Me.set_bafle5.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle5.TabIndex = 1121
        Me.set_bafle5.Text = "5"
        Me.set_bafle5.UseVisualStyleBackColor = False
        '
        'bafley16
        '
        Me.bafley16.BackColor = System.Drawing.Color.Silver
        Me.bafley16.DecimalPlaces = 2
        Me.bafley16.Enabled = False
        Me.bafley16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley16.ForeColor = System.Drawing.Color.Black
        Me.bafley16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley16.Location = New System.Drawing.Point(120, 750)
        Me.bafley16.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley16.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley16.Name = "bafley16"
        Me.bafley16.Size = New System.Drawing.Size(48, 22)
        Me.bafley16.TabIndex = 1051
        Me.bafley16.Visible = False
        '
        'polaridad_bafle7
        '
        Me.polaridad_bafle7.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle7.Location = New System.Drawing.Point(77, 226)
        Me.polaridad_bafle7.Name = "polaridad_bafle7"
        Me.polaridad_bafle7.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle7.TabIndex = 937
        Me.polaridad_bafle7.UseVisualStyleBackColor = True
        '
        'bafley11
        '
        Me.bafley11.BackColor = System.Drawing.Color.Silver
        Me.bafley11.DecimalPlaces = 2
        Me.bafley11.Enabled = False
        Me.bafley11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley11.ForeColor = System.Drawing.Color.Black
        Me.bafley11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley11.Location = New System.Drawing.Point(120, 616)
        Me.bafley11.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley11.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley11.Name = "bafley11"
        Me.bafley11.Size = New System.Drawing.Size(48, 22)
        Me.bafley11.TabIndex = 1046
        Me.bafley11.Visible = False
        '
        'set_bafle4
        '
        Me.set_bafle4.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle4.Location = New System.Drawing.Point(6, 151)
        Me.set_bafle4.Name = "set_bafle4"
        Me.set_bafle4.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle4.TabIndex = 1120
        Me.set_bafle4.Text = "4"
        Me.set_bafle4.UseVisualStyleBackColor = False
        '
        'bafley12
        '
        Me.bafley12.BackColor = System.Drawing.Color.Silver
        Me.bafley12.DecimalPlaces = 2
        Me.bafley12.Enabled = False
        Me.bafley12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley12.ForeColor = System.Drawing.Color.Black
        Me.bafley12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley12.Location = New System.Drawing.Point(120, 642)
        Me.bafley12.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley12.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley12.Name = "bafley12"
        Me.bafley12.Size = New System.Drawing.Size(48, 22)
        Me.bafley12.TabIndex = 1047
        Me.bafley12.Visible = False
        '
        'polaridad_bafle8
        '
        Me.polaridad_bafle8.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle8.Location = New System.Drawing.Point(77, 253)
        Me.polaridad_bafle8.Name = "polaridad_bafle8"
        Me.polaridad_bafle8.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle8.TabIndex = 938
        Me.polaridad_bafle8.UseVisualStyleBackColor = True
        '
        'bafley14
        '
        Me.bafley14.BackColor = System.Drawing.Color.Silver
        Me.bafley14.DecimalPlaces = 2
        Me.bafley14.Enabled = False
        Me.bafley14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley14.ForeColor = System.Drawing.Color.Black
        Me.bafley14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley14.Location = New System.Drawing.Point(120, 695)
        Me.bafley14.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley14.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley14.Name = "bafley14"
        Me.bafley14.Size = New System.Drawing.Size(48, 22)
        Me.bafley14.TabIndex = 1049
        Me.bafley14.Visible = False
        '
        'set_bafle3
        '
        Me.set_bafle3.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle3.Location = New System.Drawing.Point(6, 126)
        Me.set_bafle3.Name = "set_bafle3"
        Me.set_bafle3.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle3.TabIndex = 1119
        Me.set_bafle3.Text = "3"
        Me.set_bafle3.UseVisualStyleBackColor = False
        '
        'bafley13
        '
        Me.bafley13.BackColor = System.Drawing.Color.Silver
        Me.bafley13.DecimalPlaces = 2
        Me.bafley13.Enabled = False
        Me.bafley13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bafley13.ForeColor = System.Drawing.Color.Black
        Me.bafley13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.bafley13.Location = New System.Drawing.Point(120, 667)
        Me.bafley13.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.bafley13.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.bafley13.Name = "bafley13"
        Me.bafley13.Size = New System.Drawing.Size(48, 22)
        Me.bafley13.TabIndex = 1048
        Me.bafley13.Visible = False
        '
        'polaridad_bafle9
        '
        Me.polaridad_bafle9.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle9.Location = New System.Drawing.Point(77, 281)
        Me.polaridad_bafle9.Name = "polaridad_bafle9"
        Me.polaridad_bafle9.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle9.TabIndex = 939
        Me.polaridad_bafle9.UseVisualStyleBackColor = True
        '
        'baflex15
        '
        Me.baflex15.BackColor = System.Drawing.Color.Silver
        Me.baflex15.DecimalPlaces = 2
        Me.baflex15.Enabled = False
        Me.baflex15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex15.ForeColor = System.Drawing.Color.Black
        Me.baflex15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex15.Location = New System.Drawing.Point(70, 721)
        Me.baflex15.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex15.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex15.Name = "baflex15"
        Me.baflex15.Size = New System.Drawing.Size(47, 22)
        Me.baflex15.TabIndex = 1044
        Me.baflex15.Visible = False
        '
        'set_bafle2
        '
        Me.set_bafle2.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle2.Location = New System.Drawing.Point(6, 99)
        Me.set_bafle2.Name = "set_bafle2"
        Me.set_bafle2.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle2.TabIndex = 1118
        Me.set_bafle2.Text = "2"
        Me.set_bafle2.UseVisualStyleBackColor = False
        '
        'baflex16
        '
        Me.baflex16.BackColor = System.Drawing.Color.Silver
        Me.baflex16.DecimalPlaces = 2
        Me.baflex16.Enabled = False
        Me.baflex16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex16.ForeColor = System.Drawing.Color.Black
        Me.baflex16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex16.Location = New System.Drawing.Point(70, 750)
        Me.baflex16.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex16.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex16.Name = "baflex16"
        Me.baflex16.Size = New System.Drawing.Size(47, 22)
        Me.baflex16.TabIndex = 1045
        Me.baflex16.Visible = False
        '
        'polaridad_bafle10
        '
        Me.polaridad_bafle10.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle10.Location = New System.Drawing.Point(77, 309)
        Me.polaridad_bafle10.Name = "polaridad_bafle10"
        Me.polaridad_bafle10.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle10.TabIndex = 940
        Me.polaridad_bafle10.UseVisualStyleBackColor = True
        '
        'baflex11
        '
        Me.baflex11.BackColor = System.Drawing.Color.Silver
        Me.baflex11.DecimalPlaces = 2
        Me.baflex11.Enabled = False
        Me.baflex11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex11.ForeColor = System.Drawing.Color.Black
        Me.baflex11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex11.Location = New System.Drawing.Point(70, 616)
        Me.baflex11.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex11.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex11.Name = "baflex11"
        Me.baflex11.Size = New System.Drawing.Size(47, 22)
        Me.baflex11.TabIndex = 1040
        Me.baflex11.Visible = False
        '
        'set_bafle1
        '
        Me.set_bafle1.BackColor = System.Drawing.SystemColors.Control
        Me.set_bafle1.Location = New System.Drawing.Point(6, 75)
        Me.set_bafle1.Name = "set_bafle1"
        Me.set_bafle1.Size = New System.Drawing.Size(28, 20)
        Me.set_bafle1.TabIndex = 1117
        Me.set_bafle1.Text = "1"
        Me.set_bafle1.UseVisualStyleBackColor = False
        '
        'baflex12
        '
        Me.baflex12.BackColor = System.Drawing.Color.Silver
        Me.baflex12.DecimalPlaces = 2
        Me.baflex12.Enabled = False
        Me.baflex12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex12.ForeColor = System.Drawing.Color.Black
        Me.baflex12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex12.Location = New System.Drawing.Point(70, 642)
        Me.baflex12.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex12.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex12.Name = "baflex12"
        Me.baflex12.Size = New System.Drawing.Size(47, 22)
        Me.baflex12.TabIndex = 1041
        Me.baflex12.Visible = False
        '
        'mute_bafle1
        '
        Me.mute_bafle1.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle1.Location = New System.Drawing.Point(54, 71)
        Me.mute_bafle1.Name = "mute_bafle1"
        Me.mute_bafle1.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle1.TabIndex = 952
        Me.mute_bafle1.UseVisualStyleBackColor = True
        '
        'baflex14
        '
        Me.baflex14.BackColor = System.Drawing.Color.Silver
        Me.baflex14.DecimalPlaces = 2
        Me.baflex14.Enabled = False
        Me.baflex14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex14.ForeColor = System.Drawing.Color.Black
        Me.baflex14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex14.Location = New System.Drawing.Point(70, 695)
        Me.baflex14.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex14.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex14.Name = "baflex14"
        Me.baflex14.Size = New System.Drawing.Size(47, 22)
        Me.baflex14.TabIndex = 1043
        Me.baflex14.Visible = False
        '
        'mute_bafle2
        '
        Me.mute_bafle2.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle2.Location = New System.Drawing.Point(54, 97)
        Me.mute_bafle2.Name = "mute_bafle2"
        Me.mute_bafle2.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle2.TabIndex = 953
        Me.mute_bafle2.UseVisualStyleBackColor = True
        '
        'baflex13
        '
        Me.baflex13.BackColor = System.Drawing.Color.Silver
        Me.baflex13.DecimalPlaces = 2
        Me.baflex13.Enabled = False
        Me.baflex13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.baflex13.ForeColor = System.Drawing.Color.Black
        Me.baflex13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.baflex13.Location = New System.Drawing.Point(70, 667)
        Me.baflex13.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.baflex13.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.baflex13.Name = "baflex13"
        Me.baflex13.Size = New System.Drawing.Size(47, 22)
        Me.baflex13.TabIndex = 1042
        Me.baflex13.Visible = False
        '
        'mute_bafle3
        '
        Me.mute_bafle3.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle3.Location = New System.Drawing.Point(54, 122)
        Me.mute_bafle3.Name = "mute_bafle3"
        Me.mute_bafle3.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle3.TabIndex = 954
        Me.mute_bafle3.UseVisualStyleBackColor = True
        '
        'mute_bafle16
        '
        Me.mute_bafle16.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle16.Location = New System.Drawing.Point(24, 751)
        Me.mute_bafle16.Name = "mute_bafle16"
        Me.mute_bafle16.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle16.TabIndex = 1039
        Me.mute_bafle16.UseVisualStyleBackColor = True
        Me.mute_bafle16.Visible = False
        '
        'mute_bafle4
        '
        Me.mute_bafle4.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle4.Location = New System.Drawing.Point(54, 149)
        Me.mute_bafle4.Name = "mute_bafle4"
        Me.mute_bafle4.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle4.TabIndex = 955
        Me.mute_bafle4.UseVisualStyleBackColor = True
        '
        'mute_bafle15
        '
        Me.mute_bafle15.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle15.Location = New System.Drawing.Point(24, 724)
        Me.mute_bafle15.Name = "mute_bafle15"
        Me.mute_bafle15.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle15.TabIndex = 1038
        Me.mute_bafle15.UseVisualStyleBackColor = True
        Me.mute_bafle15.Visible = False
        '
        'mute_bafle5
        '
        Me.mute_bafle5.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle5.Location = New System.Drawing.Point(54, 175)
        Me.mute_bafle5.Name = "mute_bafle5"
        Me.mute_bafle5.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle5.TabIndex = 956
        Me.mute_bafle5.UseVisualStyleBackColor = True
        '
        'mute_bafle14
        '
        Me.mute_bafle14.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle14.Location = New System.Drawing.Point(24, 695)
        Me.mute_bafle14.Name = "mute_bafle14"
        Me.mute_bafle14.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle14.TabIndex = 1037
        Me.mute_bafle14.UseVisualStyleBackColor = True
        Me.mute_bafle14.Visible = False
        '
        'mute_bafle6
        '
        Me.mute_bafle6.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle6.Location = New System.Drawing.Point(54, 201)
        Me.mute_bafle6.Name = "mute_bafle6"
        Me.mute_bafle6.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle6.TabIndex = 957
        Me.mute_bafle6.UseVisualStyleBackColor = True
        '
        'mute_bafle13
        '
        Me.mute_bafle13.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle13.Location = New System.Drawing.Point(24, 668)
        Me.mute_bafle13.Name = "mute_bafle13"
        Me.mute_bafle13.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle13.TabIndex = 1036
        Me.mute_bafle13.UseVisualStyleBackColor = True
        Me.mute_bafle13.Visible = False
        '
        'mute_bafle7
        '
        Me.mute_bafle7.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle7.Location = New System.Drawing.Point(54, 226)
        Me.mute_bafle7.Name = "mute_bafle7"
        Me.mute_bafle7.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle7.TabIndex = 958
        Me.mute_bafle7.UseVisualStyleBackColor = True
        '
        'mute_bafle12
        '
        Me.mute_bafle12.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle12.Location = New System.Drawing.Point(24, 643)
        Me.mute_bafle12.Name = "mute_bafle12"
        Me.mute_bafle12.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle12.TabIndex = 1035
        Me.mute_bafle12.UseVisualStyleBackColor = True
        Me.mute_bafle12.Visible = False
        '
        'mute_bafle8
        '
        Me.mute_bafle8.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle8.Location = New System.Drawing.Point(54, 253)
        Me.mute_bafle8.Name = "mute_bafle8"
        Me.mute_bafle8.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle8.TabIndex = 959
        Me.mute_bafle8.UseVisualStyleBackColor = True
        '
        'mute_bafle11
        '
        Me.mute_bafle11.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle11.Location = New System.Drawing.Point(24, 617)
        Me.mute_bafle11.Name = "mute_bafle11"
        Me.mute_bafle11.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle11.TabIndex = 1034
        Me.mute_bafle11.UseVisualStyleBackColor = True
        Me.mute_bafle11.Visible = False
        '
        'mute_bafle9
        '
        Me.mute_bafle9.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle9.Location = New System.Drawing.Point(54, 282)
        Me.mute_bafle9.Name = "mute_bafle9"
        Me.mute_bafle9.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle9.TabIndex = 960
        Me.mute_bafle9.UseVisualStyleBackColor = True
        '
        'gain_bafle16
        '
        Me.gain_bafle16.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle16.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle16.Location = New System.Drawing.Point(174, 749)
        Me.gain_bafle16.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain_bafle16.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle16.Name = "gain_bafle16"
        Me.gain_bafle16.Size = New System.Drawing.Size(38, 22)
        Me.gain_bafle16.TabIndex = 1033
        Me.gain_bafle16.Visible = False
        '
        'mute_bafle10
        '
        Me.mute_bafle10.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_bafle10.Location = New System.Drawing.Point(54, 309)
        Me.mute_bafle10.Name = "mute_bafle10"
        Me.mute_bafle10.Size = New System.Drawing.Size(20, 20)
        Me.mute_bafle10.TabIndex = 961
        Me.mute_bafle10.UseVisualStyleBackColor = True
        '
        'gain_bafle15
        '
        Me.gain_bafle15.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle15.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle15.Location = New System.Drawing.Point(174, 720)
        Me.gain_bafle15.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain_bafle15.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle15.Name = "gain_bafle15"
        Me.gain_bafle15.Size = New System.Drawing.Size(38, 22)
        Me.gain_bafle15.TabIndex = 1032
        Me.gain_bafle15.Visible = False
        '
        'check_bafle_1
        '
        Me.check_bafle_1.AutoSize = True
        Me.check_bafle_1.Location = New System.Drawing.Point(40, 76)
        Me.check_bafle_1.Name = "check_bafle_1"
        Me.check_bafle_1.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_1.TabIndex = 1066
        Me.check_bafle_1.UseVisualStyleBackColor = True
        '
        'gain_bafle14
        '
        Me.gain_bafle14.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle14.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle14.Location = New System.Drawing.Point(174, 692)
        Me.gain_bafle14.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain_bafle14.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle14.Name = "gain_bafle14"
        Me.gain_bafle14.Size = New System.Drawing.Size(38, 22)
        Me.gain_bafle14.TabIndex = 1031
        Me.gain_bafle14.Visible = False
        '
        'check_bafle_2
        '
        Me.check_bafle_2.AutoSize = True
        Me.check_bafle_2.Location = New System.Drawing.Point(40, 100)
        Me.check_bafle_2.Name = "check_bafle_2"
        Me.check_bafle_2.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_2.TabIndex = 1067
        Me.check_bafle_2.UseVisualStyleBackColor = True
        '
        'gain_bafle13
        '
        Me.gain_bafle13.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle13.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle13.Location = New System.Drawing.Point(174, 666)
        Me.gain_bafle13.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain_bafle13.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle13.Name = "gain_bafle13"
        Me.gain_bafle13.Size = New System.Drawing.Size(38, 22)
        Me.gain_bafle13.TabIndex = 1030
        Me.gain_bafle13.Visible = False
        '
        'check_bafle_3
        '
        Me.check_bafle_3.AutoSize = True
        Me.check_bafle_3.Location = New System.Drawing.Point(40, 128)
        Me.check_bafle_3.Name = "check_bafle_3"
        Me.check_bafle_3.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_3.TabIndex = 1068
        Me.check_bafle_3.UseVisualStyleBackColor = True
        '
        'gain_bafle12
        '
        Me.gain_bafle12.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle12.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle12.Location = New System.Drawing.Point(174, 641)
        Me.gain_bafle12.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain_bafle12.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle12.Name = "gain_bafle12"
        Me.gain_bafle12.Size = New System.Drawing.Size(38, 22)
        Me.gain_bafle12.TabIndex = 1029
        Me.gain_bafle12.Visible = False
        '
        'check_bafle_4
        '
        Me.check_bafle_4.AutoSize = True
        Me.check_bafle_4.Location = New System.Drawing.Point(39, 153)
        Me.check_bafle_4.Name = "check_bafle_4"
        Me.check_bafle_4.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_4.TabIndex = 1069
        Me.check_bafle_4.UseVisualStyleBackColor = True
        '
        'gain_bafle11
        '
        Me.gain_bafle11.BackColor = System.Drawing.Color.Silver
        Me.gain_bafle11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_bafle11.ForeColor = System.Drawing.Color.Black
        Me.gain_bafle11.Location = New System.Drawing.Point(174, 615)
        Me.gain_bafle11.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain_bafle11.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_bafle11.Name = "gain_bafle11"
        Me.gain_bafle11.Size = New System.Drawing.Size(38, 22)
        Me.gain_bafle11.TabIndex = 1028
        Me.gain_bafle11.Visible = False
        '
        'check_bafle_5
        '
        Me.check_bafle_5.AutoSize = True
        Me.check_bafle_5.Location = New System.Drawing.Point(39, 181)
        Me.check_bafle_5.Name = "check_bafle_5"
        Me.check_bafle_5.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_5.TabIndex = 1070
        Me.check_bafle_5.UseVisualStyleBackColor = True
        '
        'polaridad_bafle16
        '
        Me.polaridad_bafle16.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle16.Location = New System.Drawing.Point(47, 751)
        Me.polaridad_bafle16.Name = "polaridad_bafle16"
        Me.polaridad_bafle16.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle16.TabIndex = 1027
        Me.polaridad_bafle16.UseVisualStyleBackColor = True
        Me.polaridad_bafle16.Visible = False
        '
        'check_bafle_6
        '
        Me.check_bafle_6.AutoSize = True
        Me.check_bafle_6.Location = New System.Drawing.Point(38, 206)
        Me.check_bafle_6.Name = "check_bafle_6"
        Me.check_bafle_6.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_6.TabIndex = 1071
        Me.check_bafle_6.UseVisualStyleBackColor = True
        '
        'polaridad_bafle15
        '
        Me.polaridad_bafle15.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle15.Location = New System.Drawing.Point(47, 723)
        Me.polaridad_bafle15.Name = "polaridad_bafle15"
        Me.polaridad_bafle15.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle15.TabIndex = 1026
        Me.polaridad_bafle15.UseVisualStyleBackColor = True
        Me.polaridad_bafle15.Visible = False
        '
        'check_bafle_7
        '
        Me.check_bafle_7.AutoSize = True
        Me.check_bafle_7.Location = New System.Drawing.Point(39, 231)
        Me.check_bafle_7.Name = "check_bafle_7"
        Me.check_bafle_7.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_7.TabIndex = 1072
        Me.check_bafle_7.UseVisualStyleBackColor = True
        '
        'polaridad_bafle14
        '
        Me.polaridad_bafle14.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle14.Location = New System.Drawing.Point(47, 695)
        Me.polaridad_bafle14.Name = "polaridad_bafle14"
        Me.polaridad_bafle14.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle14.TabIndex = 1025
        Me.polaridad_bafle14.UseVisualStyleBackColor = True
        Me.polaridad_bafle14.Visible = False
        '
        'check_bafle_8
        '
        Me.check_bafle_8.AutoSize = True
        Me.check_bafle_8.Location = New System.Drawing.Point(39, 259)
        Me.check_bafle_8.Name = "check_bafle_8"
        Me.check_bafle_8.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_8.TabIndex = 1073
        Me.check_bafle_8.UseVisualStyleBackColor = True
        '
        'polaridad_bafle13
        '
        Me.polaridad_bafle13.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle13.Location = New System.Drawing.Point(47, 668)
        Me.polaridad_bafle13.Name = "polaridad_bafle13"
        Me.polaridad_bafle13.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle13.TabIndex = 1024
        Me.polaridad_bafle13.UseVisualStyleBackColor = True
        Me.polaridad_bafle13.Visible = False
        '
        'check_bafle_9
        '
        Me.check_bafle_9.AutoSize = True
        Me.check_bafle_9.Location = New System.Drawing.Point(39, 287)
        Me.check_bafle_9.Name = "check_bafle_9"
        Me.check_bafle_9.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_9.TabIndex = 1074
        Me.check_bafle_9.UseVisualStyleBackColor = True
        '
        'polaridad_bafle12
        '
        Me.polaridad_bafle12.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle12.Location = New System.Drawing.Point(47, 643)
        Me.polaridad_bafle12.Name = "polaridad_bafle12"
        Me.polaridad_bafle12.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle12.TabIndex = 1023
        Me.polaridad_bafle12.UseVisualStyleBackColor = True
        Me.polaridad_bafle12.Visible = False
        '
        'check_bafle_10
        '
        Me.check_bafle_10.AutoSize = True
        Me.check_bafle_10.Location = New System.Drawing.Point(38, 316)
        Me.check_bafle_10.Name = "check_bafle_10"
        Me.check_bafle_10.Size = New System.Drawing.Size(15, 14)
        Me.check_bafle_10.TabIndex = 1075
        Me.check_bafle_10.UseVisualStyleBackColor = True
        '
        'polaridad_bafle11
        '
        Me.polaridad_bafle11.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.polaridad_bafle11.Location = New System.Drawing.Point(47, 617)
        Me.polaridad_bafle11.Name = "polaridad_bafle11"
        Me.polaridad_bafle11.Size = New System.Drawing.Size(17, 20)
        Me.polaridad_bafle11.TabIndex = 1022
        Me.polaridad_bafle11.UseVisualStyleBackColor = True
        Me.polaridad_bafle11.Visible = False
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(6, 725)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(19, 13)
        Me.Label121.TabIndex = 1012
        Me.Label121.Text = "15"
        Me.Label121.Visible = False
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(4, 753)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(19, 13)
        Me.Label122.TabIndex = 1014
        Me.Label122.Text = "16"
        Me.Label122.Visible = False
        '
        'rotacion_bafle15
        '
        Me.rotacion_bafle15.BackColor = System.Drawing.Color.Silver
        Me.rotacion_bafle15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion_bafle15.ForeColor = System.Drawing.Color.Black
        Me.rotacion_bafle15.Location = New System.Drawing.Point(274, 719)
        Me.rotacion_bafle15.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
    End Sub

End Class
