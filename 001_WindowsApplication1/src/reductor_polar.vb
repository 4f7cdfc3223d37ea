''' <summary>
''' Polar data of one box model: reduccion(orientation 1..2, band 1..31, angle step of 5 degrees
''' 0..73) in dB, and the centre frequency of each band in Hz.
''' </summary>
Public Class reductor_polar
    Public reduccion(2, 31, 73) As Double
    Public frecuencia(31) As Double
    Public numero_de_frecuencias As Integer = 31
    Public correccion_guia_de_onda As Boolean
End Class
