Partial Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'xsuperior
        '
        Me.xsuperior.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.xsuperior.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.xsuperior.Name = "xsuperior"
        Me.xsuperior.Size = New System.Drawing.Size(96, 26)
        Me.xsuperior.TabIndex = 876
        '
        'ysuperior
        '
        Me.ysuperior.BackColor = System.Drawing.Color.Silver
        Me.ysuperior.DecimalPlaces = 3
        Me.ysuperior.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ysuperior.ForeColor = System.Drawing.Color.Black
        Me.ysuperior.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ysuperior.Location = New System.Drawing.Point(199, 63)
        Me.ysuperior.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ysuperior.Minimum = New Decimal(New Integer() {500, 0, 0, -2147483648})
        Me.ysuperior.Name = "ysuperior"
        Me.ysuperior.Size = New System.Drawing.Size(96, 26)
        Me.ysuperior.TabIndex = 877
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(-2, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 13)
        Me.Label22.TabIndex = 878
        Me.Label22.Text = "Número de cajas:"
        '
        'numerodeclusters
        '
        Me.numerodeclusters.BackColor = System.Drawing.Color.Silver
        Me.numerodeclusters.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodeclusters.ForeColor = System.Drawing.Color.Black
        Me.numerodeclusters.Location = New System.Drawing.Point(97, 97)
        Me.numerodeclusters.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numerodeclusters.Name = "numerodeclusters"
        Me.numerodeclusters.Size = New System.Drawing.Size(96, 26)
        Me.numerodeclusters.TabIndex = 879
        '
        'rotaciontotal
        '
        Me.rotaciontotal.BackColor = System.Drawing.Color.Silver
        Me.rotaciontotal.DecimalPlaces = 2
        Me.rotaciontotal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotaciontotal.ForeColor = System.Drawing.Color.Black
        Me.rotaciontotal.Location = New System.Drawing.Point(97, 130)
        Me.rotaciontotal.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.rotaciontotal.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.rotaciontotal.Name = "rotaciontotal"
        Me.rotaciontotal.Size = New System.Drawing.Size(96, 26)
        Me.rotaciontotal.TabIndex = 880
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(11, 132)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(79, 13)
        Me.Label23.TabIndex = 881
        Me.Label23.Text = "Rotación total :"
        '
        'mute16
        '
        Me.mute16.Image = My.Resources.Resources.mute2
        Me.mute16.Location = New System.Drawing.Point(22, 728)
        Me.mute16.Name = "mute16"
        Me.mute16.Size = New System.Drawing.Size(20, 20)
        Me.mute16.TabIndex = 874
        Me.mute16.UseVisualStyleBackColor = True
        '
        'gain16
        '
        Me.gain16.BackColor = System.Drawing.Color.Silver
        Me.gain16.DecimalPlaces = 3
        Me.gain16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain16.ForeColor = System.Drawing.Color.Black
        Me.gain16.Location = New System.Drawing.Point(196, 726)
        Me.gain16.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain16.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain16.Name = "gain16"
        Me.gain16.Size = New System.Drawing.Size(96, 26)
        Me.gain16.TabIndex = 873
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(4, 733)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 866
        Me.Label26.Text = "16"
        '
        'cajay16
        '
        Me.cajay16.BackColor = System.Drawing.Color.Silver
        Me.cajay16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay16.Location = New System.Drawing.Point(121, 728)
        Me.cajay16.Name = "cajay16"
        Me.cajay16.Size = New System.Drawing.Size(69, 26)
        Me.cajay16.TabIndex = 867
        '
        'cajax16
        '
        Me.cajax16.BackColor = System.Drawing.Color.Silver
        Me.cajax16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax16.Location = New System.Drawing.Point(47, 729)
        Me.cajax16.Name = "cajax16"
        Me.cajax16.Size = New System.Drawing.Size(69, 26)
        Me.cajax16.TabIndex = 868
        '
        'rotacion16
        '
        Me.rotacion16.BackColor = System.Drawing.Color.Silver
        Me.rotacion16.DecimalPlaces = 3
        Me.rotacion16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion16.ForeColor = System.Drawing.Color.Black
        Me.rotacion16.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion16.Location = New System.Drawing.Point(295, 726)
        Me.rotacion16.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion16.Name = "rotacion16"
        Me.rotacion16.Size = New System.Drawing.Size(96, 26)
        Me.rotacion16.TabIndex = 870
        '
        'mute15
        '
        Me.mute15.Image = My.Resources.Resources.mute2
        Me.mute15.Location = New System.Drawing.Point(22, 696)
        Me.mute15.Name = "mute15"
        Me.mute15.Size = New System.Drawing.Size(20, 20)
        Me.mute15.TabIndex = 865
        Me.mute15.UseVisualStyleBackColor = True
        '
        'mute14
        '
        Me.mute14.Image = My.Resources.Resources.mute2
        Me.mute14.Location = New System.Drawing.Point(22, 664)
        Me.mute14.Name = "mute14"
        Me.mute14.Size = New System.Drawing.Size(20, 20)
        Me.mute14.TabIndex = 864
        Me.mute14.UseVisualStyleBackColor = True
        '
        'mute13
        '
        Me.mute13.Image = My.Resources.Resources.mute2
        Me.mute13.Location = New System.Drawing.Point(22, 632)
        Me.mute13.Name = "mute13"
        Me.mute13.Size = New System.Drawing.Size(20, 20)
        Me.mute13.TabIndex = 863
        Me.mute13.UseVisualStyleBackColor = True
        '
        'gain15
        '
        Me.gain15.BackColor = System.Drawing.Color.Silver
        Me.gain15.DecimalPlaces = 3
        Me.gain15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain15.ForeColor = System.Drawing.Color.Black
        Me.gain15.Location = New System.Drawing.Point(196, 694)
        Me.gain15.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain15.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain15.Name = "gain15"
        Me.gain15.Size = New System.Drawing.Size(96, 26)
        Me.gain15.TabIndex = 862
        '
        'gain14
        '
        Me.gain14.BackColor = System.Drawing.Color.Silver
        Me.gain14.DecimalPlaces = 3
        Me.gain14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain14.ForeColor = System.Drawing.Color.Black
        Me.gain14.Location = New System.Drawing.Point(196, 660)
        Me.gain14.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain14.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain14.Name = "gain14"
        Me.gain14.Size = New System.Drawing.Size(96, 26)
        Me.gain14.TabIndex = 861
        '
        'gain13
        '
        Me.gain13.BackColor = System.Drawing.Color.Silver
        Me.gain13.DecimalPlaces = 3
        Me.gain13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain13.ForeColor = System.Drawing.Color.Black
        Me.gain13.Location = New System.Drawing.Point(196, 629)
        Me.gain13.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain13.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain13.Name = "gain13"
        Me.gain13.Size = New System.Drawing.Size(96, 26)
        Me.gain13.TabIndex = 860
        '
        'cajax13
        '
        Me.cajax13.BackColor = System.Drawing.Color.Silver
        Me.cajax13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax13.Location = New System.Drawing.Point(47, 632)
        Me.cajax13.Name = "cajax13"
        Me.cajax13.Size = New System.Drawing.Size(69, 26)
        Me.cajax13.TabIndex = 839
        '
        'cajay13
        '
        Me.cajay13.BackColor = System.Drawing.Color.Silver
        Me.cajay13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay13.Location = New System.Drawing.Point(121, 631)
        Me.cajay13.Name = "cajay13"
        Me.cajay13.Size = New System.Drawing.Size(69, 26)
        Me.cajay13.TabIndex = 840
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(5, 637)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 841
        Me.Label28.Text = "13"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 669)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 842
        Me.Label3.Text = "14"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 702)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 843
        Me.Label4.Text = "15"
        '
        'cajax14
        '
        Me.cajax14.BackColor = System.Drawing.Color.Silver
        Me.cajax14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax14.Location = New System.Drawing.Point(47, 663)
        Me.cajax14.Name = "cajax14"
        Me.cajax14.Size = New System.Drawing.Size(69, 26)
        Me.cajax14.TabIndex = 844
        '
        'cajay15
        '
        Me.cajay15.BackColor = System.Drawing.Color.Silver
        Me.cajay15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay15.Location = New System.Drawing.Point(121, 696)
        Me.cajay15.Name = "cajay15"
        Me.cajay15.Size = New System.Drawing.Size(69, 26)
        Me.cajay15.TabIndex = 845
        '
        'cajax15
        '
        Me.cajax15.BackColor = System.Drawing.Color.Silver
        Me.cajax15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax15.Location = New System.Drawing.Point(47, 697)
        Me.cajax15.Name = "cajax15"
        Me.cajax15.Size = New System.Drawing.Size(69, 26)
        Me.cajax15.TabIndex = 846
        '
        'cajay14
        '
        Me.cajay14.BackColor = System.Drawing.Color.Silver
        Me.cajay14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay14.Location = New System.Drawing.Point(121, 662)
        Me.cajay14.Name = "cajay14"
        Me.cajay14.Size = New System.Drawing.Size(69, 26)
        Me.cajay14.TabIndex = 847
        '
        'rotacion13
        '
        Me.rotacion13.BackColor = System.Drawing.Color.Silver
        Me.rotacion13.DecimalPlaces = 3
        Me.rotacion13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion13.ForeColor = System.Drawing.Color.Black
        Me.rotacion13.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion13.Location = New System.Drawing.Point(295, 630)
        Me.rotacion13.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion13.Name = "rotacion13"
        Me.rotacion13.Size = New System.Drawing.Size(96, 26)
        Me.rotacion13.TabIndex = 851
        '
        'rotacion14
        '
        Me.rotacion14.BackColor = System.Drawing.Color.Silver
        Me.rotacion14.DecimalPlaces = 3
        Me.rotacion14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion14.ForeColor = System.Drawing.Color.Black
        Me.rotacion14.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion14.Location = New System.Drawing.Point(295, 662)
        Me.rotacion14.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion14.Name = "rotacion14"
        Me.rotacion14.Size = New System.Drawing.Size(96, 26)
        Me.rotacion14.TabIndex = 852
        '
        'rotacion15
        '
        Me.rotacion15.BackColor = System.Drawing.Color.Silver
        Me.rotacion15.DecimalPlaces = 3
        Me.rotacion15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion15.ForeColor = System.Drawing.Color.Black
        Me.rotacion15.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion15.Location = New System.Drawing.Point(295, 694)
        Me.rotacion15.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion15.Name = "rotacion15"
        Me.rotacion15.Size = New System.Drawing.Size(96, 26)
        Me.rotacion15.TabIndex = 853
        '
        'mute12
        '
        Me.mute12.Image = My.Resources.Resources.mute2
        Me.mute12.Location = New System.Drawing.Point(22, 600)
        Me.mute12.Name = "mute12"
        Me.mute12.Size = New System.Drawing.Size(20, 20)
        Me.mute12.TabIndex = 838
        Me.mute12.UseVisualStyleBackColor = True
        '
        'gain12
        '
        Me.gain12.BackColor = System.Drawing.Color.Silver
        Me.gain12.DecimalPlaces = 3
        Me.gain12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain12.ForeColor = System.Drawing.Color.Black
        Me.gain12.Location = New System.Drawing.Point(196, 598)
        Me.gain12.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain12.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain12.Name = "gain12"
        Me.gain12.Size = New System.Drawing.Size(96, 26)
        Me.gain12.TabIndex = 837
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 608)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 830
        Me.Label15.Text = "12"
        '
        'cajay12
        '
        Me.cajay12.BackColor = System.Drawing.Color.Silver
        Me.cajay12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay12.Location = New System.Drawing.Point(121, 600)
        Me.cajay12.Name = "cajay12"
        Me.cajay12.Size = New System.Drawing.Size(69, 26)
        Me.cajay12.TabIndex = 831
        '
        'cajax12
        '
        Me.cajax12.BackColor = System.Drawing.Color.Silver
        Me.cajax12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax12.Location = New System.Drawing.Point(47, 601)
        Me.cajax12.Name = "cajax12"
        Me.cajax12.Size = New System.Drawing.Size(69, 26)
        Me.cajax12.TabIndex = 832
        '
        'rotacion12
        '
        Me.rotacion12.BackColor = System.Drawing.Color.Silver
        Me.rotacion12.DecimalPlaces = 3
        Me.rotacion12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion12.ForeColor = System.Drawing.Color.Black
        Me.rotacion12.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion12.Location = New System.Drawing.Point(295, 598)
        Me.rotacion12.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion12.Name = "rotacion12"
        Me.rotacion12.Size = New System.Drawing.Size(96, 26)
        Me.rotacion12.TabIndex = 834
        '
        'mute11
        '
        Me.mute11.Image = My.Resources.Resources.mute2
        Me.mute11.Location = New System.Drawing.Point(22, 568)
        Me.mute11.Name = "mute11"
        Me.mute11.Size = New System.Drawing.Size(20, 20)
        Me.mute11.TabIndex = 829
        Me.mute11.UseVisualStyleBackColor = True
        '
        'mute10
        '
        Me.mute10.Image = My.Resources.Resources.mute2
        Me.mute10.Location = New System.Drawing.Point(21, 534)
        Me.mute10.Name = "mute10"
        Me.mute10.Size = New System.Drawing.Size(20, 20)
        Me.mute10.TabIndex = 828
        Me.mute10.UseVisualStyleBackColor = True
        '
        'mute9
        '
        Me.mute9.Image = My.Resources.Resources.mute2
        Me.mute9.Location = New System.Drawing.Point(19, 504)
        Me.mute9.Name = "mute9"
        Me.mute9.Size = New System.Drawing.Size(20, 20)
        Me.mute9.TabIndex = 827
        Me.mute9.UseVisualStyleBackColor = True
        '
        'mute8
        '
        Me.mute8.Image = My.Resources.Resources.mute2
        Me.mute8.Location = New System.Drawing.Point(20, 473)
        Me.mute8.Name = "mute8"
        Me.mute8.Size = New System.Drawing.Size(20, 20)
        Me.mute8.TabIndex = 826
        Me.mute8.UseVisualStyleBackColor = True
        '
        'mute7
        '
        Me.mute7.Image = My.Resources.Resources.mute2
        Me.mute7.Location = New System.Drawing.Point(20, 442)
        Me.mute7.Name = "mute7"
        Me.mute7.Size = New System.Drawing.Size(20, 20)
        Me.mute7.TabIndex = 825
        Me.mute7.UseVisualStyleBackColor = True
        '
        'mute6
        '
        Me.mute6.Image = My.Resources.Resources.mute2
        Me.mute6.Location = New System.Drawing.Point(20, 410)
        Me.mute6.Name = "mute6"
        Me.mute6.Size = New System.Drawing.Size(20, 20)
        Me.mute6.TabIndex = 824
        Me.mute6.UseVisualStyleBackColor = True
        '
        'mute5
        '
        Me.mute5.Image = My.Resources.Resources.mute2
        Me.mute5.Location = New System.Drawing.Point(20, 379)
        Me.mute5.Name = "mute5"
        Me.mute5.Size = New System.Drawing.Size(20, 20)
        Me.mute5.TabIndex = 823
        Me.mute5.UseVisualStyleBackColor = True
        '
        'mute4
        '
        Me.mute4.Image = My.Resources.Resources.mute2
        Me.mute4.Location = New System.Drawing.Point(20, 348)
        Me.mute4.Name = "mute4"
        Me.mute4.Size = New System.Drawing.Size(20, 20)
        Me.mute4.TabIndex = 822
        Me.mute4.UseVisualStyleBackColor = True
        '
        'mute3
        '
        Me.mute3.Image = My.Resources.Resources.mute2
        Me.mute3.Location = New System.Drawing.Point(20, 315)
        Me.mute3.Name = "mute3"
        Me.mute3.Size = New System.Drawing.Size(20, 20)
        Me.mute3.TabIndex = 821
        Me.mute3.UseVisualStyleBackColor = True
        '
        'mute2
        '
        Me.mute2.Image = My.Resources.Resources.mute2
        Me.mute2.Location = New System.Drawing.Point(21, 283)
        Me.mute2.Name = "mute2"
        Me.mute2.Size = New System.Drawing.Size(20, 20)
        Me.mute2.TabIndex = 820
        Me.mute2.UseVisualStyleBackColor = True
        '
        'mute1
        '
        Me.mute1.Image = My.Resources.Resources.mute2
        Me.mute1.Location = New System.Drawing.Point(21, 251)
        Me.mute1.Name = "mute1"
        Me.mute1.Size = New System.Drawing.Size(20, 20)
        Me.mute1.TabIndex = 819
        Me.mute1.UseVisualStyleBackColor = True
        '
        'gain11
        '
        Me.gain11.BackColor = System.Drawing.Color.Silver
        Me.gain11.DecimalPlaces = 3
        Me.gain11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain11.ForeColor = System.Drawing.Color.Black
        Me.gain11.Location = New System.Drawing.Point(196, 566)
        Me.gain11.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain11.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain11.Name = "gain11"
        Me.gain11.Size = New System.Drawing.Size(96, 26)
        Me.gain11.TabIndex = 818
        '
        'gain10
        '
        Me.gain10.BackColor = System.Drawing.Color.Silver
        Me.gain10.DecimalPlaces = 3
        Me.gain10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10.ForeColor = System.Drawing.Color.Black
        Me.gain10.Location = New System.Drawing.Point(196, 532)
        Me.gain10.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain10.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain10.Name = "gain10"
        Me.gain10.Size = New System.Drawing.Size(96, 26)
        Me.gain10.TabIndex = 817
        '
        'gain9
        '
        Me.gain9.BackColor = System.Drawing.Color.Silver
        Me.gain9.DecimalPlaces = 3
        Me.gain9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9.ForeColor = System.Drawing.Color.Black
        Me.gain9.Location = New System.Drawing.Point(196, 501)
        Me.gain9.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain9.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain9.Name = "gain9"
        Me.gain9.Size = New System.Drawing.Size(96, 26)
        Me.gain9.TabIndex = 816
        '
        'gain8
        '
        Me.gain8.BackColor = System.Drawing.Color.Silver
        Me.gain8.DecimalPlaces = 3
        Me.gain8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8.ForeColor = System.Drawing.Color.Black
        Me.gain8.Location = New System.Drawing.Point(196, 471)
        Me.gain8.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain8.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain8.Name = "gain8"
        Me.gain8.Size = New System.Drawing.Size(96, 26)
        Me.gain8.TabIndex = 815
        '
        'gain7
        '
        Me.gain7.BackColor = System.Drawing.Color.Silver
        Me.gain7.DecimalPlaces = 3
        Me.gain7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7.ForeColor = System.Drawing.Color.Black
        Me.gain7.Location = New System.Drawing.Point(196, 438)
        Me.gain7.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain7.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain7.Name = "gain7"
        Me.gain7.Size = New System.Drawing.Size(96, 26)
        Me.gain7.TabIndex = 814
        '
        'gain6
        '
        Me.gain6.BackColor = System.Drawing.Color.Silver
        Me.gain6.DecimalPlaces = 3
        Me.gain6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6.ForeColor = System.Drawing.Color.Black
        Me.gain6.Location = New System.Drawing.Point(196, 406)
        Me.gain6.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain6.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain6.Name = "gain6"
        Me.gain6.Size = New System.Drawing.Size(96, 26)
        Me.gain6.TabIndex = 813
        '
        'gain5
        '
        Me.gain5.BackColor = System.Drawing.Color.Silver
        Me.gain5.DecimalPlaces = 3
        Me.gain5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5.ForeColor = System.Drawing.Color.Black
        Me.gain5.Location = New System.Drawing.Point(196, 375)
        Me.gain5.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain5.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain5.Name = "gain5"
        Me.gain5.Size = New System.Drawing.Size(96, 26)
        Me.gain5.TabIndex = 812
        '
        'gain4
        '
        Me.gain4.BackColor = System.Drawing.Color.Silver
        Me.gain4.DecimalPlaces = 3
        Me.gain4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4.ForeColor = System.Drawing.Color.Black
        Me.gain4.Location = New System.Drawing.Point(196, 344)
        Me.gain4.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain4.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain4.Name = "gain4"
        Me.gain4.Size = New System.Drawing.Size(96, 26)
        Me.gain4.TabIndex = 811
        '
        'gain3
        '
        Me.gain3.BackColor = System.Drawing.Color.Silver
        Me.gain3.DecimalPlaces = 3
        Me.gain3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3.ForeColor = System.Drawing.Color.Black
        Me.gain3.Location = New System.Drawing.Point(196, 312)
        Me.gain3.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain3.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain3.Name = "gain3"
        Me.gain3.Size = New System.Drawing.Size(96, 26)
        Me.gain3.TabIndex = 810
        '
        'gain2
        '
        Me.gain2.BackColor = System.Drawing.Color.Silver
        Me.gain2.DecimalPlaces = 3
        Me.gain2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2.ForeColor = System.Drawing.Color.Black
        Me.gain2.Location = New System.Drawing.Point(197, 280)
        Me.gain2.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain2.Name = "gain2"
        Me.gain2.Size = New System.Drawing.Size(96, 26)
        Me.gain2.TabIndex = 809
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Green
        Me.Label62.Location = New System.Drawing.Point(220, 234)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 13)
        Me.Label62.TabIndex = 808
        Me.Label62.Text = "Gain (dB)"
        '
        'gain1
        '
        Me.gain1.BackColor = System.Drawing.Color.Silver
        Me.gain1.DecimalPlaces = 3
        Me.gain1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1.ForeColor = System.Drawing.Color.Black
        Me.gain1.Location = New System.Drawing.Point(197, 248)
        Me.gain1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain1.Name = "gain1"
        Me.gain1.Size = New System.Drawing.Size(96, 26)
        Me.gain1.TabIndex = 807
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(39, 34)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 16)
        Me.Label61.TabIndex = 795
        Me.Label61.Text = "Modelo:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Honeydew
        Me.Label60.Location = New System.Drawing.Point(149, 233)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(14, 13)
        Me.Label60.TabIndex = 794
        Me.Label60.Text = "Y"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Green
        Me.Label58.Location = New System.Drawing.Point(320, 233)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(40, 13)
        Me.Label58.TabIndex = 792
        Me.Label58.Text = "Angulo"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Honeydew
        Me.Label47.Location = New System.Drawing.Point(75, 234)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 13)
        Me.Label47.TabIndex = 791
        Me.Label47.Text = "X"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(5, 235)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(18, 13)
        Me.Label46.TabIndex = 790
        Me.Label46.Text = "N."
        '
        'cajax9
        '
        Me.cajax9.BackColor = System.Drawing.Color.Silver
        Me.cajax9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax9.Location = New System.Drawing.Point(46, 504)
        Me.cajax9.Name = "cajax9"
        Me.cajax9.Size = New System.Drawing.Size(69, 26)
        Me.cajax9.TabIndex = 772
        '
        'cajay9
        '
        Me.cajay9.BackColor = System.Drawing.Color.Silver
        Me.cajay9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay9.Location = New System.Drawing.Point(121, 503)
        Me.cajay9.Name = "cajay9"
        Me.cajay9.Size = New System.Drawing.Size(69, 26)
        Me.cajay9.TabIndex = 773
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(3, 507)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 774
        Me.Label48.Text = "9"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(5, 539)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 775
        Me.Label49.Text = "10"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(4, 576)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(19, 13)
        Me.Label50.TabIndex = 776
        Me.Label50.Text = "11"
        '
        'cajax10
        '
        Me.cajax10.BackColor = System.Drawing.Color.Silver
        Me.cajax10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax10.Location = New System.Drawing.Point(47, 533)
        Me.cajax10.Name = "cajax10"
        Me.cajax10.Size = New System.Drawing.Size(69, 26)
        Me.cajax10.TabIndex = 777
        '
        'cajay11
        '
        Me.cajay11.BackColor = System.Drawing.Color.Silver
        Me.cajay11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay11.Location = New System.Drawing.Point(121, 566)
        Me.cajay11.Name = "cajay11"
        Me.cajay11.Size = New System.Drawing.Size(69, 26)
        Me.cajay11.TabIndex = 778
        '
        'cajax11
        '
        Me.cajax11.BackColor = System.Drawing.Color.Silver
        Me.cajax11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax11.Location = New System.Drawing.Point(47, 566)
        Me.cajax11.Name = "cajax11"
        Me.cajax11.Size = New System.Drawing.Size(69, 26)
        Me.cajax11.TabIndex = 779
        '
        'cajay10
        '
        Me.cajay10.BackColor = System.Drawing.Color.Silver
        Me.cajay10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay10.Location = New System.Drawing.Point(121, 532)
        Me.cajay10.Name = "cajay10"
        Me.cajay10.Size = New System.Drawing.Size(69, 26)
        Me.cajay10.TabIndex = 780
        '
        'rotacion9
        '
        Me.rotacion9.BackColor = System.Drawing.Color.Silver
        Me.rotacion9.DecimalPlaces = 3
        Me.rotacion9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion9.ForeColor = System.Drawing.Color.Black
        Me.rotacion9.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion9.Location = New System.Drawing.Point(295, 502)
        Me.rotacion9.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion9.Name = "rotacion9"
        Me.rotacion9.Size = New System.Drawing.Size(96, 26)
        Me.rotacion9.TabIndex = 784
        '
        'rotacion10
        '
        Me.rotacion10.BackColor = System.Drawing.Color.Silver
        Me.rotacion10.DecimalPlaces = 3
        Me.rotacion10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion10.ForeColor = System.Drawing.Color.Black
        Me.rotacion10.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion10.Location = New System.Drawing.Point(295, 534)
        Me.rotacion10.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion10.Name = "rotacion10"
        Me.rotacion10.Size = New System.Drawing.Size(96, 26)
        Me.rotacion10.TabIndex = 785
        '
        'rotacion11
        '
        Me.rotacion11.BackColor = System.Drawing.Color.Silver
        Me.rotacion11.DecimalPlaces = 3
        Me.rotacion11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion11.ForeColor = System.Drawing.Color.Black
        Me.rotacion11.Increment = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.rotacion11.Location = New System.Drawing.Point(295, 566)
        Me.rotacion11.Maximum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.rotacion11.Name = "rotacion11"
        Me.rotacion11.Size = New System.Drawing.Size(96, 26)
        Me.rotacion11.TabIndex = 786
        '
        'cajax1
        '
        Me.cajax1.AccessibleDescription = """hola"""
        Me.cajax1.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.cajax1.BackColor = System.Drawing.Color.Silver
        Me.cajax1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax1.Location = New System.Drawing.Point(47, 250)
        Me.cajax1.Name = "cajax1"
        Me.cajax1.Size = New System.Drawing.Size(69, 26)
        Me.cajax1.TabIndex = 724
        '
        'cajay1
        '
        Me.cajay1.BackColor = System.Drawing.Color.Silver
        Me.cajay1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay1.Location = New System.Drawing.Point(122, 249)
        Me.cajay1.Name = "cajay1"
        Me.cajay1.Size = New System.Drawing.Size(69, 26)
        Me.cajay1.TabIndex = 725
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 257)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 726
        Me.Label7.Text = "1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 289)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 727
        Me.Label8.Text = "2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 323)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 728
        Me.Label9.Text = "3"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 355)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 729
        Me.Label10.Text = "4"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(4, 480)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 730
        Me.Label11.Text = "8"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 450)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 731
        Me.Label12.Text = "7"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(4, 387)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 732
        Me.Label18.Text = "5"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(4, 417)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 733
        Me.Label19.Text = "6"
        '
        'cajay5
        '
        Me.cajay5.BackColor = System.Drawing.Color.Silver
        Me.cajay5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay5.Location = New System.Drawing.Point(121, 377)
        Me.cajay5.Name = "cajay5"
        Me.cajay5.Size = New System.Drawing.Size(69, 26)
        Me.cajay5.TabIndex = 734
        '
        'cajax7
        '
        Me.cajax7.BackColor = System.Drawing.Color.Silver
        Me.cajax7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax7.Location = New System.Drawing.Point(46, 442)
        Me.cajax7.Name = "cajax7"
        Me.cajax7.Size = New System.Drawing.Size(69, 26)
        Me.cajax7.TabIndex = 735
        '
        'cajax8
        '
        Me.cajax8.BackColor = System.Drawing.Color.Silver
        Me.cajax8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax8.Location = New System.Drawing.Point(46, 472)
        Me.cajax8.Name = "cajax8"
        Me.cajax8.Size = New System.Drawing.Size(69, 26)
        Me.cajax8.TabIndex = 736
        '
        'cajax6
        '
        Me.cajax6.BackColor = System.Drawing.Color.Silver
        Me.cajax6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax6.Location = New System.Drawing.Point(46, 409)
        Me.cajax6.Name = "cajax6"
        Me.cajax6.Size = New System.Drawing.Size(69, 26)
        Me.cajax6.TabIndex = 737
        '
        'cajax4
        '
        Me.cajax4.BackColor = System.Drawing.Color.Silver
        Me.cajax4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax4.Location = New System.Drawing.Point(46, 347)
        Me.cajax4.Name = "cajax4"
        Me.cajax4.Size = New System.Drawing.Size(69, 26)
        Me.cajax4.TabIndex = 738
        '
        'cajay6
        '
        Me.cajay6.BackColor = System.Drawing.Color.Silver
        Me.cajay6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay6.Location = New System.Drawing.Point(121, 408)
        Me.cajay6.Name = "cajay6"
        Me.cajay6.Size = New System.Drawing.Size(69, 26)
        Me.cajay6.TabIndex = 739
        '
        'cajay7
        '
        Me.cajay7.BackColor = System.Drawing.Color.Silver
        Me.cajay7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay7.Location = New System.Drawing.Point(121, 441)
        Me.cajay7.Name = "cajay7"
        Me.cajay7.Size = New System.Drawing.Size(69, 26)
        Me.cajay7.TabIndex = 740
        '
        'cajay8
        '
        Me.cajay8.BackColor = System.Drawing.Color.Silver
        Me.cajay8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay8.Location = New System.Drawing.Point(121, 471)
        Me.cajay8.Name = "cajay8"
        Me.cajay8.Size = New System.Drawing.Size(69, 26)
        Me.cajay8.TabIndex = 741
        '
        'cajax2
        '
        Me.cajax2.BackColor = System.Drawing.Color.Silver
        Me.cajax2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax2.Location = New System.Drawing.Point(47, 282)
        Me.cajax2.Name = "cajax2"
        Me.cajax2.Size = New System.Drawing.Size(69, 26)
        Me.cajax2.TabIndex = 742
        '
        'cajax5
        '
        Me.cajax5.BackColor = System.Drawing.Color.Silver
        Me.cajax5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax5.Location = New System.Drawing.Point(46, 378)
        Me.cajax5.Name = "cajax5"
        Me.cajax5.Size = New System.Drawing.Size(69, 26)
        Me.cajax5.TabIndex = 743
        '
        'cajay3
        '
        Me.cajay3.BackColor = System.Drawing.Color.Silver
        Me.cajay3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay3.Location = New System.Drawing.Point(121, 314)
        Me.cajay3.Name = "cajay3"
        Me.cajay3.Size = New System.Drawing.Size(69, 26)
        Me.cajay3.TabIndex = 744
        '
        'cajay4
        '
        Me.cajay4.BackColor = System.Drawing.Color.Silver
        Me.cajay4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay4.Location = New System.Drawing.Point(121, 346)
        Me.cajay4.Name = "cajay4"
    End Sub
End Class
