' Fills preset profiles held in fields of the form: concert_flat_omni and concert_10 through
' concert_110 in steps of 10. Each gets a name, a max_spl of 134 and the same 25-entry frequency
' table, and each concert_N profile also gets a reduccion curve. Each method writes only to its
' own field, so the methods can run in any order, but each profile's reductor arrays must already
' accept frequency indices 1 to 25 and reduccion indices up to 72. In every concert_N method the
' curve is built for each frequency index in three steps: a geometric drop from 0 to -5 over the
' first recorte indices, a straight fall from there to index 36, and a mirror copy of indices 0 to
' 35 into 72 down to 37. The methods differ only in recorte and in the slope of the straight part,
' and together these make the curve shallower as N grows.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets only the name, max_spl and frequency table of concert_flat_omni. Unlike the concert_N
    ''' methods below, it writes no reduccion values, so whatever that table already holds stays
    ''' untouched.
    ''' </summary>
    Sub zzzzzz_concert_flat_omni()
        concert_flat_omni.name = "concert_flat_omni"
        concert_flat_omni.max_spl = 134
        ' The count written here matches the last index filled below, which is 25. Index 0 of
        ' frecuencia is never written, so the table is used from 1.
        concert_flat_omni.reductor.numero_de_frecuencias = 25
        ' The frequencies rise from 15 to 16000 in the same order in every method of this file, so
        ' a given band index means the same frequency in each profile.
        concert_flat_omni.reductor.frecuencia(1) = 15
        concert_flat_omni.reductor.frecuencia(2) = 25
        concert_flat_omni.reductor.frecuencia(3) = 31
        concert_flat_omni.reductor.frecuencia(4) = 40
        concert_flat_omni.reductor.frecuencia(5) = 50
        concert_flat_omni.reductor.frecuencia(6) = 63
        concert_flat_omni.reductor.frecuencia(7) = 80
        concert_flat_omni.reductor.frecuencia(8) = 100
        concert_flat_omni.reductor.frecuencia(9) = 125
        concert_flat_omni.reductor.frecuencia(10) = 160
        concert_flat_omni.reductor.frecuencia(11) = 200
        concert_flat_omni.reductor.frecuencia(12) = 250
        concert_flat_omni.reductor.frecuencia(13) = 315
        concert_flat_omni.reductor.frecuencia(14) = 400
        concert_flat_omni.reductor.frecuencia(15) = 500
        concert_flat_omni.reductor.frecuencia(16) = 630
        concert_flat_omni.reductor.frecuencia(17) = 800
        concert_flat_omni.reductor.frecuencia(18) = 1000
        concert_flat_omni.reductor.frecuencia(19) = 1250
        concert_flat_omni.reductor.frecuencia(20) = 1600
        concert_flat_omni.reductor.frecuencia(21) = 6300
        concert_flat_omni.reductor.frecuencia(22) = 8000
        concert_flat_omni.reductor.frecuencia(23) = 10000
        concert_flat_omni.reductor.frecuencia(24) = 12500
        concert_flat_omni.reductor.frecuencia(25) = 16000
    End Sub

    ''' <summary>
    ''' Builds concert_10 with the steepest curve in this file. The first reduccion index is always
    ''' 1 here, the second is the band (1 to 25) and the third runs from 0 to 72.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_10()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_10.name = "concert_10"
        ' Every profile in this file gets max_spl 134, so apart from name only the reduccion table
        ' tells the concert_N profiles apart.
        concert_10.max_spl = 134
        concert_10.reductor.numero_de_frecuencias = 25
        concert_10.reductor.frecuencia(1) = 15
        concert_10.reductor.frecuencia(2) = 25
        concert_10.reductor.frecuencia(3) = 31
        concert_10.reductor.frecuencia(4) = 40
        concert_10.reductor.frecuencia(5) = 50
        concert_10.reductor.frecuencia(6) = 63
        concert_10.reductor.frecuencia(7) = 80
        concert_10.reductor.frecuencia(8) = 100
        concert_10.reductor.frecuencia(9) = 125
        concert_10.reductor.frecuencia(10) = 160
        concert_10.reductor.frecuencia(11) = 200
        concert_10.reductor.frecuencia(12) = 250
        concert_10.reductor.frecuencia(13) = 315
        concert_10.reductor.frecuencia(14) = 400
        concert_10.reductor.frecuencia(15) = 500
        concert_10.reductor.frecuencia(16) = 630
        concert_10.reductor.frecuencia(17) = 800
        concert_10.reductor.frecuencia(18) = 1000
        concert_10.reductor.frecuencia(19) = 1250
        concert_10.reductor.frecuencia(20) = 1600
        concert_10.reductor.frecuencia(21) = 6300
        concert_10.reductor.frecuencia(22) = 8000
        concert_10.reductor.frecuencia(23) = 10000
        concert_10.reductor.frecuencia(24) = 12500
        concert_10.reductor.frecuencia(25) = 16000

        recorte = 2 'cuanto mas menor es el numero menos se recorta
        ' / returns a Double, which VB converts back to Integer when it is stored. 2 / 2 gives
        ' exactly 1, but an odd starting value would be rounded to even: 3 / 2 = 1.5 becomes 2,
        ' and 5 / 2 = 2.5 also becomes 2.
        recorte = recorte / 2

        ' Nothing in the formulas depends on ref, so all 25 bands receive identical rows; the loop
        ' just repeats the same computation once per band.
        For ref = 1 To 25
            ' Geometric part: (6 ^ (1 / recorte)) ^ i equals 6 ^ (i / recorte), so the value
            ' starts at 1 - 1 = 0 for i = 0 and reaches 1 - 6 = -5 at i = recorte. With recorte =
            ' 1 this part holds only the two points 0 and -5.
            For i = 0 To recorte
                concert_10.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            ' Straight part: ^ is left-associative, so 6 ^ (1 / recorte) ^ recorte is (6 ^ (1 /
            ' recorte)) ^ recorte, which is 6. The value therefore continues from -5 without a
            ' jump and loses 5 per index: i = 2 gives -10, and i = 36 gives -5 + (1 - 36) * 5 =
            ' -180.
            For i = recorte + 1 To 36
                concert_10.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + (recorte - i) * 5
            Next
            ' Mirror step: index 36 + i copies index 36 - i, so 37 takes 35 and 72 takes 0, making
            ' the row symmetric about 36 with 0 at both ends. It must run after the two loops
            ' above for the same ref, because it reads the values they just wrote.
            For i = 1 To 36
                concert_10.reductor.reduccion(1, ref, (36 + i)) = concert_10.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same construction as concert_10 but with recorte 2 and a slope of 4 per index, so the drop
    ''' to -5 is wider and the deepest value less negative.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_20()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer

        concert_20.name = "concert_20"
        concert_20.max_spl = 134
        concert_20.reductor.numero_de_frecuencias = 25
        concert_20.reductor.frecuencia(1) = 15
        concert_20.reductor.frecuencia(2) = 25
        concert_20.reductor.frecuencia(3) = 31
        concert_20.reductor.frecuencia(4) = 40
        concert_20.reductor.frecuencia(5) = 50
        concert_20.reductor.frecuencia(6) = 63
        concert_20.reductor.frecuencia(7) = 80
        concert_20.reductor.frecuencia(8) = 100
        concert_20.reductor.frecuencia(9) = 125
        concert_20.reductor.frecuencia(10) = 160
        concert_20.reductor.frecuencia(11) = 200
        concert_20.reductor.frecuencia(12) = 250
        concert_20.reductor.frecuencia(13) = 315
        concert_20.reductor.frecuencia(14) = 400
        concert_20.reductor.frecuencia(15) = 500
        concert_20.reductor.frecuencia(16) = 630
        concert_20.reductor.frecuencia(17) = 800
        concert_20.reductor.frecuencia(18) = 1000
        concert_20.reductor.frecuencia(19) = 1250
        concert_20.reductor.frecuencia(20) = 1600
        concert_20.reductor.frecuencia(21) = 6300
        concert_20.reductor.frecuencia(22) = 8000
        concert_20.reductor.frecuencia(23) = 10000
        concert_20.reductor.frecuencia(24) = 12500
        concert_20.reductor.frecuencia(25) = 16000

        recorte = 4 'cuanto mas menor es el numero menos se recorta
        ' Halves to 2, which gives i = 0 → 0, i = 1 → 1 - √6 ≈ -1.449, and i = 2 → -5.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_20.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            ' Slope 4: i = 3 gives -5 + (2 - 3) * 4 = -9, and i = 36 gives -5 - 34 * 4 = -141,
            ' which is the deepest value of the row.
            For i = recorte + 1 To 36
                concert_20.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + (recorte - i) * 4
            Next
            ' Copies indices 35 down to 0 into 37 up to 72, so the -141 at index 36 stays the
            ' single lowest point.
            For i = 1 To 36
                concert_20.reductor.reduccion(1, ref, (36 + i)) = concert_20.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same construction with recorte 3 and a slope of 3 per index.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_30()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_30.name = "concert_30"
        concert_30.max_spl = 134
        concert_30.reductor.numero_de_frecuencias = 25
        concert_30.reductor.frecuencia(1) = 15
        concert_30.reductor.frecuencia(2) = 25
        concert_30.reductor.frecuencia(3) = 31
        concert_30.reductor.frecuencia(4) = 40
        concert_30.reductor.frecuencia(5) = 50
        concert_30.reductor.frecuencia(6) = 63
        concert_30.reductor.frecuencia(7) = 80
        concert_30.reductor.frecuencia(8) = 100
        concert_30.reductor.frecuencia(9) = 125
        concert_30.reductor.frecuencia(10) = 160
        concert_30.reductor.frecuencia(11) = 200
        concert_30.reductor.frecuencia(12) = 250
        concert_30.reductor.frecuencia(13) = 315
        concert_30.reductor.frecuencia(14) = 400
        concert_30.reductor.frecuencia(15) = 500
        concert_30.reductor.frecuencia(16) = 630
        concert_30.reductor.frecuencia(17) = 800
        concert_30.reductor.frecuencia(18) = 1000
        concert_30.reductor.frecuencia(19) = 1250
        concert_30.reductor.frecuencia(20) = 1600
        concert_30.reductor.frecuencia(21) = 6300
        concert_30.reductor.frecuencia(22) = 8000
        concert_30.reductor.frecuencia(23) = 10000
        concert_30.reductor.frecuencia(24) = 12500
        concert_30.reductor.frecuencia(25) = 16000

        recorte = 6 'cuanto mas menor es el numero menos se recorta
        ' Halves to 3, so 6 ^ (1 / 3) ≈ 1.817 is the ratio between steps: i = 1 → -0.817, i = 2 →
        ' 1 - 3.302 ≈ -2.302, and i = 3 → -5.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_30.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            ' Slope 3: i = 36 gives -5 + (3 - 36) * 3 = -104.
            For i = recorte + 1 To 36
                concert_30.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + (recorte - i) * 3
            Next
            For i = 1 To 36
                concert_30.reductor.reduccion(1, ref, (36 + i)) = concert_30.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same construction with recorte 4 and a slope of 2 per index.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_40()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_40.name = "concert_40"
        concert_40.max_spl = 134
        concert_40.reductor.numero_de_frecuencias = 25
        concert_40.reductor.frecuencia(1) = 15
        concert_40.reductor.frecuencia(2) = 25
        concert_40.reductor.frecuencia(3) = 31
        concert_40.reductor.frecuencia(4) = 40
        concert_40.reductor.frecuencia(5) = 50
        concert_40.reductor.frecuencia(6) = 63
        concert_40.reductor.frecuencia(7) = 80
        concert_40.reductor.frecuencia(8) = 100
        concert_40.reductor.frecuencia(9) = 125
        concert_40.reductor.frecuencia(10) = 160
        concert_40.reductor.frecuencia(11) = 200
        concert_40.reductor.frecuencia(12) = 250
        concert_40.reductor.frecuencia(13) = 315
        concert_40.reductor.frecuencia(14) = 400
        concert_40.reductor.frecuencia(15) = 500
        concert_40.reductor.frecuencia(16) = 630
        concert_40.reductor.frecuencia(17) = 800
        concert_40.reductor.frecuencia(18) = 1000
        concert_40.reductor.frecuencia(19) = 1250
        concert_40.reductor.frecuencia(20) = 1600
        concert_40.reductor.frecuencia(21) = 6300
        concert_40.reductor.frecuencia(22) = 8000
        concert_40.reductor.frecuencia(23) = 10000
        concert_40.reductor.frecuencia(24) = 12500
        concert_40.reductor.frecuencia(25) = 16000

        recorte = 8 'cuanto mas menor es el numero menos se recorta
        ' Halves to 4. At i = 2 the value is 1 - 6 ^ 0.5 ≈ -1.449, the point concert_20 reaches at
        ' i = 1, so the geometric drop is twice as wide.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_40.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            ' Slope 2: i = 36 gives -5 + (4 - 36) * 2 = -69.
            For i = recorte + 1 To 36
                concert_40.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + (recorte - i) * 2
            Next
            For i = 1 To 36
                concert_40.reductor.reduccion(1, ref, (36 + i)) = concert_40.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same construction with recorte 5 and the same slope of 2 as concert_40.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_50()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_50.name = "concert_50"
        concert_50.max_spl = 134
        concert_50.reductor.numero_de_frecuencias = 25
        concert_50.reductor.frecuencia(1) = 15
        concert_50.reductor.frecuencia(2) = 25
        concert_50.reductor.frecuencia(3) = 31
        concert_50.reductor.frecuencia(4) = 40
        concert_50.reductor.frecuencia(5) = 50
        concert_50.reductor.frecuencia(6) = 63
        concert_50.reductor.frecuencia(7) = 80
        concert_50.reductor.frecuencia(8) = 100
        concert_50.reductor.frecuencia(9) = 125
        concert_50.reductor.frecuencia(10) = 160
        concert_50.reductor.frecuencia(11) = 200
        concert_50.reductor.frecuencia(12) = 250
        concert_50.reductor.frecuencia(13) = 315
        concert_50.reductor.frecuencia(14) = 400
        concert_50.reductor.frecuencia(15) = 500
        concert_50.reductor.frecuencia(16) = 630
        concert_50.reductor.frecuencia(17) = 800
        concert_50.reductor.frecuencia(18) = 1000
        concert_50.reductor.frecuencia(19) = 1250
        concert_50.reductor.frecuencia(20) = 1600
        concert_50.reductor.frecuencia(21) = 6300
        concert_50.reductor.frecuencia(22) = 8000
        concert_50.reductor.frecuencia(23) = 10000
        concert_50.reductor.frecuencia(24) = 12500
        concert_50.reductor.frecuencia(25) = 16000

        recorte = 10 'cuanto mas menor es el numero menos se recorta
        ' Halves to 5, so the geometric part covers indices 0 to 5 and reaches -5 at i = 5.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_50.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            ' The straight part starts one index later than in concert_40: i = 36 gives -5 + (5 -
            ' 36) * 2 = -67.
            For i = recorte + 1 To 36
                concert_50.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + (recorte - i) * 2
            Next
            For i = 1 To 36
                concert_50.reductor.reduccion(1, ref, (36 + i)) = concert_50.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same construction with recorte 6 and a slope of 2; the stored name begins with a capital C.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_60()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_60.name = "Concert_60"
        concert_60.max_spl = 134
        concert_60.reductor.numero_de_frecuencias = 25
        concert_60.reductor.frecuencia(1) = 15
        concert_60.reductor.frecuencia(2) = 25
        concert_60.reductor.frecuencia(3) = 31
        concert_60.reductor.frecuencia(4) = 40
        concert_60.reductor.frecuencia(5) = 50
        concert_60.reductor.frecuencia(6) = 63
        concert_60.reductor.frecuencia(7) = 80
        concert_60.reductor.frecuencia(8) = 100
        concert_60.reductor.frecuencia(9) = 125
        concert_60.reductor.frecuencia(10) = 160
        concert_60.reductor.frecuencia(11) = 200
        concert_60.reductor.frecuencia(12) = 250
        concert_60.reductor.frecuencia(13) = 315
        concert_60.reductor.frecuencia(14) = 400
        concert_60.reductor.frecuencia(15) = 500
        concert_60.reductor.frecuencia(16) = 630
        concert_60.reductor.frecuencia(17) = 800
        concert_60.reductor.frecuencia(18) = 1000
        concert_60.reductor.frecuencia(19) = 1250
        concert_60.reductor.frecuencia(20) = 1600
        concert_60.reductor.frecuencia(21) = 6300
        concert_60.reductor.frecuencia(22) = 8000
        concert_60.reductor.frecuencia(23) = 10000
        concert_60.reductor.frecuencia(24) = 12500
        concert_60.reductor.frecuencia(25) = 16000

        recorte = 12 'cuanto mas menor es el numero menos se recorta
        ' Halves to 6. At i = 3, half of recorte, the value is 1 - √6 ≈ -1.449.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_60.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            ' i = 36 gives -5 + (6 - 36) * 2 = -65. Concert_40, concert_50 and this method share
            ' the slope and differ only in where the straight part starts.
            For i = recorte + 1 To 36
                concert_60.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + (recorte - i) * 2
            Next
            For i = 1 To 36
                concert_60.reductor.reduccion(1, ref, (36 + i)) = concert_60.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' From this method through concert_110 the straight part falls by 1 per index instead of by a
    ''' multiple.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_70()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_70.name = "concert_70"
        concert_70.max_spl = 134
        concert_70.reductor.numero_de_frecuencias = 25
        concert_70.reductor.frecuencia(1) = 15
        concert_70.reductor.frecuencia(2) = 25
        concert_70.reductor.frecuencia(3) = 31
        concert_70.reductor.frecuencia(4) = 40
        concert_70.reductor.frecuencia(5) = 50
        concert_70.reductor.frecuencia(6) = 63
        concert_70.reductor.frecuencia(7) = 80
        concert_70.reductor.frecuencia(8) = 100
        concert_70.reductor.frecuencia(9) = 125
        concert_70.reductor.frecuencia(10) = 160
        concert_70.reductor.frecuencia(11) = 200
        concert_70.reductor.frecuencia(12) = 250
        concert_70.reductor.frecuencia(13) = 315
        concert_70.reductor.frecuencia(14) = 400
        concert_70.reductor.frecuencia(15) = 500
        concert_70.reductor.frecuencia(16) = 630
        concert_70.reductor.frecuencia(17) = 800
        concert_70.reductor.frecuencia(18) = 1000
        concert_70.reductor.frecuencia(19) = 1250
        concert_70.reductor.frecuencia(20) = 1600
        concert_70.reductor.frecuencia(21) = 6300
        concert_70.reductor.frecuencia(22) = 8000
        concert_70.reductor.frecuencia(23) = 10000
        concert_70.reductor.frecuencia(24) = 12500
        concert_70.reductor.frecuencia(25) = 16000

        recorte = 14 'cuanto mas menor es el numero menos se recorta
        ' Halves to 7, so the geometric part spans indices 0 to 7.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_70.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            For i = recorte + 1 To 36
                ' + recorte - i is evaluated left to right with no multiplier, so i = 8 gives -6
                ' and i = 36 gives -5 + 7 - 36 = -34.
                concert_70.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + recorte - i
            Next
            For i = 1 To 36
                concert_70.reductor.reduccion(1, ref, (36 + i)) = concert_70.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same construction with recorte 8 and a slope of 1.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_80()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_80.name = "concert_80"
        concert_80.max_spl = 134
        concert_80.reductor.numero_de_frecuencias = 25
        concert_80.reductor.frecuencia(1) = 15
        concert_80.reductor.frecuencia(2) = 25
        concert_80.reductor.frecuencia(3) = 31
        concert_80.reductor.frecuencia(4) = 40
        concert_80.reductor.frecuencia(5) = 50
        concert_80.reductor.frecuencia(6) = 63
        concert_80.reductor.frecuencia(7) = 80
        concert_80.reductor.frecuencia(8) = 100
        concert_80.reductor.frecuencia(9) = 125
        concert_80.reductor.frecuencia(10) = 160
        concert_80.reductor.frecuencia(11) = 200
        concert_80.reductor.frecuencia(12) = 250
        concert_80.reductor.frecuencia(13) = 315
        concert_80.reductor.frecuencia(14) = 400
        concert_80.reductor.frecuencia(15) = 500
        concert_80.reductor.frecuencia(16) = 630
        concert_80.reductor.frecuencia(17) = 800
        concert_80.reductor.frecuencia(18) = 1000
        concert_80.reductor.frecuencia(19) = 1250
        concert_80.reductor.frecuencia(20) = 1600
        concert_80.reductor.frecuencia(21) = 6300
        concert_80.reductor.frecuencia(22) = 8000
        concert_80.reductor.frecuencia(23) = 10000
        concert_80.reductor.frecuencia(24) = 12500
        concert_80.reductor.frecuencia(25) = 16000

        recorte = 16 'cuanto mas menor es el numero menos se recorta
        ' Halves to 8. At i = 4 the value is 1 - 6 ^ 0.5 ≈ -1.449.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_80.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            For i = recorte + 1 To 36
                ' i = 36 gives -5 + 8 - 36 = -33.
                concert_80.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + recorte - i
            Next
            For i = 1 To 36
                concert_80.reductor.reduccion(1, ref, (36 + i)) = concert_80.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same construction with recorte 9 and a slope of 1.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_90()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_90.name = "concert_90"
        concert_90.max_spl = 134
        concert_90.reductor.numero_de_frecuencias = 25
        concert_90.reductor.frecuencia(1) = 15
        concert_90.reductor.frecuencia(2) = 25
        concert_90.reductor.frecuencia(3) = 31
        concert_90.reductor.frecuencia(4) = 40
        concert_90.reductor.frecuencia(5) = 50
        concert_90.reductor.frecuencia(6) = 63
        concert_90.reductor.frecuencia(7) = 80
        concert_90.reductor.frecuencia(8) = 100
        concert_90.reductor.frecuencia(9) = 125
        concert_90.reductor.frecuencia(10) = 160
        concert_90.reductor.frecuencia(11) = 200
        concert_90.reductor.frecuencia(12) = 250
        concert_90.reductor.frecuencia(13) = 315
        concert_90.reductor.frecuencia(14) = 400
        concert_90.reductor.frecuencia(15) = 500
        concert_90.reductor.frecuencia(16) = 630
        concert_90.reductor.frecuencia(17) = 800
        concert_90.reductor.frecuencia(18) = 1000
        concert_90.reductor.frecuencia(19) = 1250
        concert_90.reductor.frecuencia(20) = 1600
        concert_90.reductor.frecuencia(21) = 6300
        concert_90.reductor.frecuencia(22) = 8000
        concert_90.reductor.frecuencia(23) = 10000
        concert_90.reductor.frecuencia(24) = 12500
        concert_90.reductor.frecuencia(25) = 16000

        recorte = 18 'cuanto mas menor es el numero menos se recorta
        ' Halves to 9. At i = 3 the value is 1 - 6 ^ (1 / 3) ≈ -0.817, and at i = 6 it is about
        ' -2.302.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_90.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            For i = recorte + 1 To 36
                ' i = 36 gives -5 + 9 - 36 = -32.
                concert_90.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + recorte - i
            Next
            For i = 1 To 36
                concert_90.reductor.reduccion(1, ref, (36 + i)) = concert_90.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same construction with recorte 10 and a slope of 1.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_100()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_100.name = "concert_100"
        concert_100.max_spl = 134
        concert_100.reductor.numero_de_frecuencias = 25
        concert_100.reductor.frecuencia(1) = 15
        concert_100.reductor.frecuencia(2) = 25
        concert_100.reductor.frecuencia(3) = 31
        concert_100.reductor.frecuencia(4) = 40
        concert_100.reductor.frecuencia(5) = 50
        concert_100.reductor.frecuencia(6) = 63
        concert_100.reductor.frecuencia(7) = 80
        concert_100.reductor.frecuencia(8) = 100
        concert_100.reductor.frecuencia(9) = 125
        concert_100.reductor.frecuencia(10) = 160
        concert_100.reductor.frecuencia(11) = 200
        concert_100.reductor.frecuencia(12) = 250
        concert_100.reductor.frecuencia(13) = 315
        concert_100.reductor.frecuencia(14) = 400
        concert_100.reductor.frecuencia(15) = 500
        concert_100.reductor.frecuencia(16) = 630
        concert_100.reductor.frecuencia(17) = 800
        concert_100.reductor.frecuencia(18) = 1000
        concert_100.reductor.frecuencia(19) = 1250
        concert_100.reductor.frecuencia(20) = 1600
        concert_100.reductor.frecuencia(21) = 6300
        concert_100.reductor.frecuencia(22) = 8000
        concert_100.reductor.frecuencia(23) = 10000
        concert_100.reductor.frecuencia(24) = 12500
        concert_100.reductor.frecuencia(25) = 16000

        recorte = 20 'cuanto mas menor es el numero menos se recorta
        ' Halves to 10. At i = 5 the value is about -1.449, and the geometric part reaches -5 at
        ' index 10.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_100.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            For i = recorte + 1 To 36
                ' i = 36 gives -5 + 10 - 36 = -31.
                concert_100.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + recorte - i
            Next
            For i = 1 To 36
                concert_100.reductor.reduccion(1, ref, (36 + i)) = concert_100.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds the shallowest curve in this file, with recorte 11 and a slope of 1.
    ''' </summary>
    Sub zzzzzz_concert_configuracion_concert_110()
        Dim i As Integer
        Dim ref As Integer
        Dim recorte As Integer


        concert_110.name = "concert_110"
        concert_110.max_spl = 134
        concert_110.reductor.numero_de_frecuencias = 25
        concert_110.reductor.frecuencia(1) = 15
        concert_110.reductor.frecuencia(2) = 25
        concert_110.reductor.frecuencia(3) = 31
        concert_110.reductor.frecuencia(4) = 40
        concert_110.reductor.frecuencia(5) = 50
        concert_110.reductor.frecuencia(6) = 63
        concert_110.reductor.frecuencia(7) = 80
        concert_110.reductor.frecuencia(8) = 100
        concert_110.reductor.frecuencia(9) = 125
        concert_110.reductor.frecuencia(10) = 160
        concert_110.reductor.frecuencia(11) = 200
        concert_110.reductor.frecuencia(12) = 250
        concert_110.reductor.frecuencia(13) = 315
        concert_110.reductor.frecuencia(14) = 400
        concert_110.reductor.frecuencia(15) = 500
        concert_110.reductor.frecuencia(16) = 630
        concert_110.reductor.frecuencia(17) = 800
        concert_110.reductor.frecuencia(18) = 1000
        concert_110.reductor.frecuencia(19) = 1250
        concert_110.reductor.frecuencia(20) = 1600
        concert_110.reductor.frecuencia(21) = 6300
        concert_110.reductor.frecuencia(22) = 8000
        concert_110.reductor.frecuencia(23) = 10000
        concert_110.reductor.frecuencia(24) = 12500
        concert_110.reductor.frecuencia(25) = 16000

        recorte = 22 'cuanto mas menor es el numero menos se recorta
        ' Halves to 11, so the geometric part covers indices 0 to 11 and the straight part runs
        ' from 12 to 36.
        recorte = recorte / 2

        For ref = 1 To 25
            For i = 0 To recorte
                concert_110.reductor.reduccion(1, ref, i) = 1 - ((6 ^ (1 / recorte)) ^ i)
            Next
            For i = recorte + 1 To 36
                ' i = 36 gives -5 + 11 - 36 = -30. From concert_70 on, each step of 2 in the
                ' starting recorte raises the deepest value by 1.
                concert_110.reductor.reduccion(1, ref, i) = 1 - (6 ^ (1 / recorte) ^ recorte) + recorte - i
            Next
            For i = 1 To 36
                ' Mirrors indices 0 to 35 into 72 down to 37, so this row also runs from 0 at
                ' index 0 down to -30 at index 36 and back to 0 at index 72.
                concert_110.reductor.reduccion(1, ref, (36 + i)) = concert_110.reductor.reduccion(1, ref, (36 - i))
            Next
        Next
    End Sub


End Class
