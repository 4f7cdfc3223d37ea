' Fills four records (concert_120, concert_130, concert_140 and concert_150) with a name, a
' max_spl of 134, the same 25-entry frequency list and a reduccion table indexed by band and by
' position 0 to 72. Each method writes only its own record and reads nothing from the others, so
' they can be called in any order. Each table is built per band in three passes: an exponential
' drop from 0 to -5 over the first n positions, a linear tail down to index 36, and a mirror that
' copies indices 0 to 35 onto 37 to 72. The four methods differ only in n (12, 13, 14, 15), and
' concert_150 also uses a tail with half the slope.
Partial Public Class obvobex
    Inherits Form

    ''' <summary>
    ''' The band index x never appears in the formulas below, so all 25 bands get the same curve;
    ''' with n = 12 it reaches -5 at index 12 and bottoms out at -29 at index 36.
    ''' </summary>
    Public Sub zzzzzz_concert_configuracion_concert_120()
        concert_120.name = "concert_120"
        concert_120.max_spl = 134.0
        ' The 25 frequencies go into indices 1 to 25, and index 0 of frecuencia is not written
        ' here; the x loop below also assumes exactly 25 bands.
        concert_120.reductor.numero_de_frecuencias = 25
        concert_120.reductor.frecuencia(1) = 15.0
        concert_120.reductor.frecuencia(2) = 25
        concert_120.reductor.frecuencia(3) = 31.0
        concert_120.reductor.frecuencia(4) = 40.0
        concert_120.reductor.frecuencia(5) = 50.0
        concert_120.reductor.frecuencia(6) = 63.0
        concert_120.reductor.frecuencia(7) = 80.0
        concert_120.reductor.frecuencia(8) = 100.0
        concert_120.reductor.frecuencia(9) = 125.0
        concert_120.reductor.frecuencia(10) = 160.0
        concert_120.reductor.frecuencia(11) = 200.0
        concert_120.reductor.frecuencia(12) = 250.0
        concert_120.reductor.frecuencia(13) = 315.0
        concert_120.reductor.frecuencia(14) = 400.0
        concert_120.reductor.frecuencia(15) = 500.0
        concert_120.reductor.frecuencia(16) = 630.0
        concert_120.reductor.frecuencia(17) = 800.0
        concert_120.reductor.frecuencia(18) = 1000.0
        concert_120.reductor.frecuencia(19) = 1250.0
        concert_120.reductor.frecuencia(20) = 1600.0
        concert_120.reductor.frecuencia(21) = 6300.0
        concert_120.reductor.frecuencia(22) = 8000.0
        concert_120.reductor.frecuencia(23) = 10000.0
        concert_120.reductor.frecuencia(24) = 12500.0
        concert_120.reductor.frecuencia(25) = 16000.0

        ' Only the difference matters: 48 - 24 = 24, halved below to 12, which sets how many
        ' indices the exponential segment spans; the other methods start from 50, 52 and 54.
        Dim numero_de_grados_visuales_por_banda As Integer = 48 - 24
        Dim x, y As Integer

        ' The / operator yields a Double that is converted back to Integer with banker's rounding;
        ' every difference used here is even, so the result is exact, but an odd one such as 25
        ' would give 12, since 12.5 rounds to even.
        numero_de_grados_visuales_por_banda = numero_de_grados_visuales_por_banda / 2
        For x = 1 To 25
            For y = 0 To numero_de_grados_visuales_por_banda
                ' Equals 1 - 6^(y/n): 0 at y = 0, 1 - sqrt(6) ≈ -1.449 at y = 6, and -5 at y = n =
                ' 12, falling faster toward the end.
                concert_120.reductor.reduccion(1, x, y) = 1 - (6 ^ (1 / numero_de_grados_visuales_por_banda)) ^ y
            Next
            '        ^ ^ ^ ^ ^ ^ ^ ^ ^
            '    por seis              este numero cuadruplica su frecuencia y esto es la mitad
            '          de octava         de los grados hasta llegar al programa

            For y = numero_de_grados_visuales_por_banda + 1 To 36
                ' Precedence makes this 1 - 6 + n - y, with the powered term ≈ 6, so the value is
                ' n - 5 - y and drops one unit per index: y = 13 gives -6, one step below the -5
                ' left at y = 12, and y = 36 gives -29.
                concert_120.reductor.reduccion(1, x, y) = 1 - (6 ^ (1 / numero_de_grados_visuales_por_banda)) ^ numero_de_grados_visuales_por_banda + numero_de_grados_visuales_por_banda - y
            Next
            ' Must run after the two loops above for the same x, because it reads indices 35 down
            ' to 0; index 37 copies 35 and index 72 copies 0, so the table is symmetric about
            ' index 36, which keeps the deepest value and is not copied.
            For y = 1 To 36
                concert_120.reductor.reduccion(1, x, 36 + y) = concert_120.reductor.reduccion(1, x, 36 - y)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Same as concert_120 except for n = 13: the curve reaches -5 at index 13, and the tail ends
    ''' at 13 - 41 = -28 at index 36.
    ''' </summary>
    Public Sub zzzzzz_concert_configuracion_concert_130()

        concert_130.name = "concert_130"
        concert_130.max_spl = 134.0
        concert_130.reductor.numero_de_frecuencias = 25
        concert_130.reductor.frecuencia(1) = 15.0
        concert_130.reductor.frecuencia(2) = 25
        concert_130.reductor.frecuencia(3) = 31.0
        concert_130.reductor.frecuencia(4) = 40.0
        concert_130.reductor.frecuencia(5) = 50.0
        concert_130.reductor.frecuencia(6) = 63.0
        concert_130.reductor.frecuencia(7) = 80.0
        concert_130.reductor.frecuencia(8) = 100.0
        concert_130.reductor.frecuencia(9) = 125.0
        concert_130.reductor.frecuencia(10) = 160.0
        concert_130.reductor.frecuencia(11) = 200.0
        concert_130.reductor.frecuencia(12) = 250.0
        concert_130.reductor.frecuencia(13) = 315.0
        concert_130.reductor.frecuencia(14) = 400.0
        concert_130.reductor.frecuencia(15) = 500.0
        concert_130.reductor.frecuencia(16) = 630.0
        concert_130.reductor.frecuencia(17) = 800.0
        concert_130.reductor.frecuencia(18) = 1000.0
        concert_130.reductor.frecuencia(19) = 1250.0
        concert_130.reductor.frecuencia(20) = 1600.0
        concert_130.reductor.frecuencia(21) = 6300.0
        concert_130.reductor.frecuencia(22) = 8000.0
        concert_130.reductor.frecuencia(23) = 10000.0
        concert_130.reductor.frecuencia(24) = 12500.0
        concert_130.reductor.frecuencia(25) = 16000.0

        ' 50 - 24 = 26, halved below to 13 with no rounding.
        Dim numero_de_grados_visuales_por_banda As Integer = 50 - 24
        Dim x, y As Integer


        numero_de_grados_visuales_por_banda = numero_de_grados_visuales_por_banda / 2
        For x = 1 To 25
            For y = 0 To numero_de_grados_visuales_por_banda
                concert_130.reductor.reduccion(1, x, y) = 1 - (6 ^ (1 / numero_de_grados_visuales_por_banda)) ^ y
            Next
            '        ^ ^ ^ ^ ^ ^ ^ ^ ^
            '    por seis              este numero cuadruplica su frecuencia y esto es la mitad
            '          de octava         de los grados hasta llegar al programa

            For y = numero_de_grados_visuales_por_banda + 1 To 36
                concert_130.reductor.reduccion(1, x, y) = 1 - (6 ^ (1 / numero_de_grados_visuales_por_banda)) ^ numero_de_grados_visuales_por_banda + numero_de_grados_visuales_por_banda - y
            Next
            For y = 1 To 36
                concert_130.reductor.reduccion(1, x, 36 + y) = concert_130.reductor.reduccion(1, x, 36 - y)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Same construction with n = 14, so the curve reaches -5 at index 14 and index 36 holds -27.
    ''' </summary>
    Public Sub zzzzzz_concert_configuracion_concert_140()

        concert_140.name = "concert_140"
        concert_140.max_spl = 134.0
        concert_140.reductor.numero_de_frecuencias = 25
        concert_140.reductor.frecuencia(1) = 15.0
        concert_140.reductor.frecuencia(2) = 25
        concert_140.reductor.frecuencia(3) = 31.0
        concert_140.reductor.frecuencia(4) = 40.0
        concert_140.reductor.frecuencia(5) = 50.0
        concert_140.reductor.frecuencia(6) = 63.0
        concert_140.reductor.frecuencia(7) = 80.0
        concert_140.reductor.frecuencia(8) = 100.0
        concert_140.reductor.frecuencia(9) = 125.0
        concert_140.reductor.frecuencia(10) = 160.0
        concert_140.reductor.frecuencia(11) = 200.0
        concert_140.reductor.frecuencia(12) = 250.0
        concert_140.reductor.frecuencia(13) = 315.0
        concert_140.reductor.frecuencia(14) = 400.0
        concert_140.reductor.frecuencia(15) = 500.0
        concert_140.reductor.frecuencia(16) = 630.0
        concert_140.reductor.frecuencia(17) = 800.0
        concert_140.reductor.frecuencia(18) = 1000.0
        concert_140.reductor.frecuencia(19) = 1250.0
        concert_140.reductor.frecuencia(20) = 1600.0
        concert_140.reductor.frecuencia(21) = 6300.0
        concert_140.reductor.frecuencia(22) = 8000.0
        concert_140.reductor.frecuencia(23) = 10000.0
        concert_140.reductor.frecuencia(24) = 12500.0
        concert_140.reductor.frecuencia(25) = 16000.0

        ' 52 - 24 = 28, halved below to 14.
        Dim numero_de_grados_visuales_por_banda As Integer = 52 - 24
        Dim x, y As Integer


        numero_de_grados_visuales_por_banda = numero_de_grados_visuales_por_banda / 2
        For x = 1 To 25
            For y = 0 To numero_de_grados_visuales_por_banda
                concert_140.reductor.reduccion(1, x, y) = 1 - (6 ^ (1 / numero_de_grados_visuales_por_banda)) ^ y
            Next
            '        ^ ^ ^ ^ ^ ^ ^ ^ ^
            '    por seis              este numero cuadruplica su frecuencia y esto es la mitad
            '          de octava         de los grados hasta llegar al programa

            For y = numero_de_grados_visuales_por_banda + 1 To 36
                concert_140.reductor.reduccion(1, x, y) = 1 - (6 ^ (1 / numero_de_grados_visuales_por_banda)) ^ numero_de_grados_visuales_por_banda + numero_de_grados_visuales_por_banda - y
            Next
            For y = 1 To 36
                concert_140.reductor.reduccion(1, x, 36 + y) = concert_140.reductor.reduccion(1, x, 36 - y)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Same construction with n = 15, but the tail after index 15 falls at half the rate of the
    ''' other three records.
    ''' </summary>
    Public Sub zzzzzz_concert_configuracion_concert_150()

        concert_150.name = "concert_150"
        concert_150.max_spl = 134.0
        concert_150.reductor.numero_de_frecuencias = 25
        concert_150.reductor.frecuencia(1) = 15.0
        concert_150.reductor.frecuencia(2) = 25
        concert_150.reductor.frecuencia(3) = 31.0
        concert_150.reductor.frecuencia(4) = 40.0
        concert_150.reductor.frecuencia(5) = 50.0
        concert_150.reductor.frecuencia(6) = 63.0
        concert_150.reductor.frecuencia(7) = 80.0
        concert_150.reductor.frecuencia(8) = 100.0
        concert_150.reductor.frecuencia(9) = 125.0
        concert_150.reductor.frecuencia(10) = 160.0
        concert_150.reductor.frecuencia(11) = 200.0
        concert_150.reductor.frecuencia(12) = 250.0
        concert_150.reductor.frecuencia(13) = 315.0
        concert_150.reductor.frecuencia(14) = 400.0
        concert_150.reductor.frecuencia(15) = 500.0
        concert_150.reductor.frecuencia(16) = 630.0
        concert_150.reductor.frecuencia(17) = 800.0
        concert_150.reductor.frecuencia(18) = 1000.0
        concert_150.reductor.frecuencia(19) = 1250.0
        concert_150.reductor.frecuencia(20) = 1600.0
        concert_150.reductor.frecuencia(21) = 6300.0
        concert_150.reductor.frecuencia(22) = 8000.0
        concert_150.reductor.frecuencia(23) = 10000.0
        concert_150.reductor.frecuencia(24) = 12500.0
        concert_150.reductor.frecuencia(25) = 16000.0

        ' 54 - 24 = 30, halved below to 15.
        Dim numero_de_grados_visuales_por_banda As Integer = 54 - 24
        Dim x, y As Integer


        numero_de_grados_visuales_por_banda = numero_de_grados_visuales_por_banda / 2
        For x = 1 To 25
            For y = 0 To numero_de_grados_visuales_por_banda
                concert_150.reductor.reduccion(1, x, y) = 1 - (6 ^ (1 / numero_de_grados_visuales_por_banda)) ^ y
            Next
            '        ^ ^ ^ ^ ^ ^ ^ ^ ^
            '    por seis              este numero cuadruplica su frecuencia y esto es la mitad
            '          de octava         de los grados hasta llegar al programa

            For y = numero_de_grados_visuales_por_banda + 1 To 36
                ' The parentheses around (n - y) / 2 halve the tail slope: with n = 15, y = 16
                ' gives -5.5 and y = 36 gives -5 - 21/2 = -15.5, so this table is much shallower
                ' at index 36 than the others.
                concert_150.reductor.reduccion(1, x, y) = 1 - (6 ^ (1 / numero_de_grados_visuales_por_banda)) ^ numero_de_grados_visuales_por_banda + (numero_de_grados_visuales_por_banda - y) / 2
            Next
            ' As in the other methods, this mirrors indices 35 down to 0 onto 37 to 72, so index
            ' 72 holds 0 and the shallow tail appears on both sides of index 36.
            For y = 1 To 36
                concert_150.reductor.reduccion(1, x, 36 + y) = concert_150.reductor.reduccion(1, x, 36 - y)
            Next
        Next
    End Sub
End Class
