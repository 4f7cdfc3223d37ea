' Declares the bodega2 class, whose Load handler has an empty body.
Imports System.Drawing.Imaging

Public Class bodega2

    Private Sub bodega2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
