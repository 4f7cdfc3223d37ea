Imports System
Imports System.Math
Imports System.Drawing.Pen
Imports System.Drawing.Drawing2D
Imports System.Drawing

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
