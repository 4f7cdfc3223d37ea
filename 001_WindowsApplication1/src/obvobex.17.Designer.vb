Partial Class obvobex
    Inherits System.Windows.Forms.Form

    Friend WithEvents cajax4_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax5_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax6_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax8_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax7_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents rotacion9_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion10_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion1_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion2_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion3_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion4_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion5_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion6_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion7_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion8_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajay13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panelcreararray As System.Windows.Forms.Panel
    Friend WithEvents angulacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents numerodeclusters_creararray As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents y As System.Windows.Forms.NumericUpDown
    Friend WithEvents x As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents aceptar_creararray As System.Windows.Forms.Button
    Friend WithEvents recipiente As System.Windows.Forms.PictureBox
    Friend WithEvents barray_instalacion As System.Windows.Forms.PictureBox

End Class
