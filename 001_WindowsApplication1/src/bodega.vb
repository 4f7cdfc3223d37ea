''' <summary>
''' Wires an empty handler to the base Load event, so loading runs no extra code.
''' </summary>
Public Class bodega

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
