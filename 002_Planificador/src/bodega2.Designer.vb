Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bodega2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.muteoff = New System.Windows.Forms.Button
        Me.muteon = New System.Windows.Forms.Button
        Me.barrayrespaldo = New System.Windows.Forms.PictureBox
        Me.barraxrespaldo = New System.Windows.Forms.PictureBox
        Me.borra = New System.Windows.Forms.PictureBox
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(561, 39)
        Me.Label1.TabIndex = 568
        Me.Label1.Text = "esta es la bodega de coverage plan"
        '
        'muteoff
        '
        Me.muteoff.Image = My.Resources.Resources.mute21
        Me.muteoff.Location = New System.Drawing.Point(245, 164)
        Me.muteoff.Name = "muteoff"
        Me.muteoff.Size = New System.Drawing.Size(20, 20)
        Me.muteoff.TabIndex = 569
        Me.muteoff.UseVisualStyleBackColor = True
        Me.muteoff.Visible = False
        '
        'muteon
        '
        Me.muteon.Image = My.Resources.Resources.mute1
        Me.muteon.Location = New System.Drawing.Point(284, 164)
        Me.muteon.Name = "muteon"
        Me.muteon.Size = New System.Drawing.Size(20, 20)
        Me.muteon.TabIndex = 570
        Me.muteon.UseVisualStyleBackColor = True
        Me.muteon.Visible = False
        '
        'barrayrespaldo
        '
        Me.barrayrespaldo.Image = My.Resources.Resources.barra_y
        Me.barrayrespaldo.Location = New System.Drawing.Point(472, 158)
        Me.barrayrespaldo.Name = "barrayrespaldo"
        Me.barrayrespaldo.Size = New System.Drawing.Size(21, 26)
        Me.barrayrespaldo.TabIndex = 567
        Me.barrayrespaldo.TabStop = False
        '
        'barraxrespaldo
        '
        Me.barraxrespaldo.Image = My.Resources.Resources.barrax
        Me.barraxrespaldo.Location = New System.Drawing.Point(472, 207)
        Me.barraxrespaldo.Name = "barraxrespaldo"
        Me.barraxrespaldo.Size = New System.Drawing.Size(24, 26)
        Me.barraxrespaldo.TabIndex = 566
        Me.barraxrespaldo.TabStop = False
        '
        'borra
        '
        Me.borra.Image = My.Resources.Resources.base_picturebox_1
        Me.borra.Location = New System.Drawing.Point(542, 79)
        Me.borra.Name = "borra"
        Me.borra.Size = New System.Drawing.Size(124, 105)
        Me.borra.TabIndex = 3
        Me.borra.TabStop = False
        '
        'bodega2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 347)
        Me.Controls.Add(Me.muteon)
        Me.Controls.Add(Me.muteoff)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.barrayrespaldo)
        Me.Controls.Add(Me.barraxrespaldo)
        Me.Controls.Add(Me.borra)
        Me.Name = "bodega2"
        Me.Text = "bodega"
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents borra As System.Windows.Forms.PictureBox
    Friend WithEvents barrayrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents barraxrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents muteon As System.Windows.Forms.Button
    Friend WithEvents muteoff As System.Windows.Forms.Button

End Class
