' Sets the reductor settings of two objects: each Sub writes a frequency count and a 1-based list
' of frequencies. The second Sub also builds a reduction table for rows 3 and 4, then mirrors it
' around index 36. Every value is a constant or comes from constants, so running a Sub again gives
' the same state.
Option Strict Off
Option Explicit On
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Sub zzz_configuracion_true_omni()

        ' This count matches the 25 entries set below; index 0 of frecuencia is not written here.
        obvobex_true_omni.reductor.numero_de_frecuencias = 25

        obvobex_true_omni.reductor.frecuencia(1) = 15
        obvobex_true_omni.reductor.frecuencia(2) = 80
        obvobex_true_omni.reductor.frecuencia(3) = 100
        obvobex_true_omni.reductor.frecuencia(4) = 125
        obvobex_true_omni.reductor.frecuencia(5) = 160
        obvobex_true_omni.reductor.frecuencia(6) = 200
        obvobex_true_omni.reductor.frecuencia(7) = 250
        obvobex_true_omni.reductor.frecuencia(8) = 315
        obvobex_true_omni.reductor.frecuencia(9) = 400
        obvobex_true_omni.reductor.frecuencia(10) = 500
        obvobex_true_omni.reductor.frecuencia(11) = 630
        obvobex_true_omni.reductor.frecuencia(12) = 800
        obvobex_true_omni.reductor.frecuencia(13) = 1000
        obvobex_true_omni.reductor.frecuencia(14) = 1250
        obvobex_true_omni.reductor.frecuencia(15) = 1600
        obvobex_true_omni.reductor.frecuencia(16) = 2000
        obvobex_true_omni.reductor.frecuencia(17) = 2500
        obvobex_true_omni.reductor.frecuencia(18) = 3150
        obvobex_true_omni.reductor.frecuencia(19) = 4000
        obvobex_true_omni.reductor.frecuencia(20) = 5000
        obvobex_true_omni.reductor.frecuencia(21) = 6300
        obvobex_true_omni.reductor.frecuencia(22) = 8000
        obvobex_true_omni.reductor.frecuencia(23) = 10000
        obvobex_true_omni.reductor.frecuencia(24) = 12500
        obvobex_true_omni.reductor.frecuencia(25) = 16000
    End Sub

    Sub zzz_configuracion_obvobex_1()
        'asignamos las frecuencias a que se sacaran datos, y cuantas habra
        obvobex_1.reductor.numero_de_frecuencias = 5

        ' These five values rise in order and match numero_de_frecuencias.
        obvobex_1.reductor.frecuencia(1) = 15
        obvobex_1.reductor.frecuencia(2) = 100
        obvobex_1.reductor.frecuencia(3) = 1000
        obvobex_1.reductor.frecuencia(4) = 20000
        obvobex_1.reductor.frecuencia(5) = 21000

        ' For indices 0 to 5 the curve starts at zero. a = 0 gives -(1) + 1 = 0. a = 5 gives about
        ' 1 - 5.98 = -4.98 in row 3, and 1 - 1024 = -1023 in row 4.
        For a = 0 To 5
            obvobex_1.reductor.reduccion(1, 3, a) = -(1.43 ^ a) + 1
        Next
        For a = 0 To 5
            obvobex_1.reductor.reduccion(1, 4, a) = -(4 ^ a) + 1
        Next

        ' From index 6 on the +1 is dropped, so row 3 goes from -4.98 at index 5 to about -6.05 at
        ' index 6.
        For a = 6 To 36
            obvobex_1.reductor.reduccion(1, 3, a) = -(1.35 ^ a)
        Next
        For a = 6 To 36
            obvobex_1.reductor.reduccion(1, 4, a) = -(4 ^ a)
        Next

        ' Index 36 - a is copied to 36 + a, so index 37 gets index 35's value and index 72 gets
        ' index 0's. Rows 3 and 4 must be filled first, or old values would be mirrored. Rows 1, 2
        ' and 5 mirror whatever they already hold.
        For a = 1 To 36
            obvobex_1.reductor.reduccion(1, 1, 36 + a) = obvobex_1.reductor.reduccion(1, 1, 36 - a)
        Next
        For a = 1 To 36
            obvobex_1.reductor.reduccion(1, 2, 36 + a) = obvobex_1.reductor.reduccion(1, 2, 36 - a)
        Next

        For a = 1 To 36
            obvobex_1.reductor.reduccion(1, 3, 36 + a) = obvobex_1.reductor.reduccion(1, 3, 36 - a)
        Next
        For a = 1 To 36
            obvobex_1.reductor.reduccion(1, 4, 36 + a) = obvobex_1.reductor.reduccion(1, 4, 36 - a)
        Next
        For a = 1 To 36
            obvobex_1.reductor.reduccion(1, 5, 36 + a) = obvobex_1.reductor.reduccion(1, 5, 36 - a)
        Next

        obvobex_1.reductor.correccion_guia_de_onda = True

    End Sub

End Class
