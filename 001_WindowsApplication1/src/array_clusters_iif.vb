' Declares the controls of a Windows Forms window as Friend WithEvents fields: labels, text boxes,
' numeric spinners, buttons and two panels. Because the class is partial, these fields join with
' the other parts of array at compile time. WithEvents lets methods in the class handle these
' controls' events through Handles clauses. Assigning a new control to a field moves those
' handlers to the new control.
Partial Public Class array
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The oyo labels cover suffixes 0 to 10 but are declared out of numeric order, and nothing
    ''' here depends on that order.
    ''' </summary>
    Friend WithEvents oyo9 As System.Windows.Forms.Label
    Friend WithEvents oyo10 As System.Windows.Forms.Label
    Friend WithEvents oyo0 As System.Windows.Forms.Label
    Friend WithEvents oyo1 As System.Windows.Forms.Label
    Friend WithEvents oyo2 As System.Windows.Forms.Label
    Friend WithEvents oyo3 As System.Windows.Forms.Label
    Friend WithEvents oyo7 As System.Windows.Forms.Label
    Friend WithEvents oyo6 As System.Windows.Forms.Label
    Friend WithEvents oyo4 As System.Windows.Forms.Label
    Friend WithEvents oyo5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text box contents are strings, so the cajax and cajay boxes must be parsed before they are
    ''' used as numbers.
    ''' </summary>
    Friend WithEvents cajay2 As System.Windows.Forms.TextBox
    Friend WithEvents cajax2 As System.Windows.Forms.TextBox
    Friend WithEvents cajay1 As System.Windows.Forms.TextBox
    Friend WithEvents cajax1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown gives its Value as Decimal, so xsuperior, ysuperior and the other spinners
    ''' need converting before Integer or Double arithmetic.
    ''' </summary>
    Friend WithEvents xsuperior As System.Windows.Forms.NumericUpDown
    Friend WithEvents ysuperior As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numerodeclusters As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents rotaciontotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents nombrecaja11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The controls ending in 12 form one set of mute, gain, fase, cajax, cajay, rotacion and
    ''' delay, and the set ending in 16 repeats those seven kinds.
    ''' </summary>
    Friend WithEvents mute12 As System.Windows.Forms.Button
    Friend WithEvents gain12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents fase12 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cajay12 As System.Windows.Forms.TextBox
    Friend WithEvents cajax12 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents rotacion12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents mute16 As System.Windows.Forms.Button
    Friend WithEvents gain16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents fase16 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cajay16 As System.Windows.Forms.TextBox
    Friend WithEvents cajax16 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents rotacion16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay16 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The sets for 13 to 15 declare only mute, gain and fase, and only set 13 also has cajax and
    ''' cajay boxes.
    ''' </summary>
    Friend WithEvents mute15 As System.Windows.Forms.Button
    Friend WithEvents mute14 As System.Windows.Forms.Button
    Friend WithEvents mute13 As System.Windows.Forms.Button
    Friend WithEvents gain15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents fase15 As System.Windows.Forms.Button
    Friend WithEvents fase14 As System.Windows.Forms.Button
    Friend WithEvents fase13 As System.Windows.Forms.Button
    Friend WithEvents cajax13 As System.Windows.Forms.TextBox
    Friend WithEvents cajay13 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
End Class
