Partial Public Class obvobex
    Inherits Form

    ''' <summary>
    ''' Fills every field of sub_obvobex_1 in place: name, max_spl, the outline and the reduction table.
    ''' Nothing here is read back or checked, so each count set below has to agree with the highest
    ''' index written after it.
    ''' </summary>
    Public Sub zzzzzz_configuracion_sub_obvobex_1()
        '---------------
        '---- Sub 1 ----
        '---------------
        sub_obvobex_1.name = "Sub Obvobex 1"

        ' Imagen
        sub_obvobex_1.max_spl = 134
        ' Vertices are written at indices 1 to 7, so this count must equal the highest vertex
        ' index used. Index 0 is never set here.
        sub_obvobex_1.imagen.numero_de_puntos = 7
        ' Five pairs are set below, at indices 1 to 5. Add or remove a pair only together with
        ' this count.
        sub_obvobex_1.imagen.numero_de_lineas = 5

        ' Vertex 1 sits at the origin and appears in no pair below, so no line is drawn from it.
        ' It lies at the middle of the x = 0 edge, halfway between vertices 2 and 3.
        sub_obvobex_1.imagen.vertice(1).X = 0
        ' Every other vertex lies at or to the left of this point's X and within 0.25 of its Y, so
        ' the outline fills x from -0.8 to 0 and y from -0.25 to 0.25.
        sub_obvobex_1.imagen.vertice(1).Y = 0

        ' Vertices 2 to 5 are the corners of a 0.8 by 0.5 rectangle on the negative X side of the
        ' origin. Its x = 0 edge runs from y = -0.25 to y = 0.25.
        sub_obvobex_1.imagen.vertice(2).X = 0
        ' Vertex 2 is the corner shared by pair 1, the x = 0 edge, and pair 4, the y = -0.25 side,
        ' so changing only its Y would tilt both of those lines.
        sub_obvobex_1.imagen.vertice(2).Y = -0.25

        ' Vertex 3 is the corner shared by pair 1, the x = 0 edge, and pair 2, the y = 0.25 side.
        sub_obvobex_1.imagen.vertice(3).X = 0
        ' The 0.5 gap between this Y and vertex 2's -0.25 is the box height, and vertices 6 and 7
        ' reuse these same two Y values so that the ends of the inner line land on the two long
        ' sides.
        sub_obvobex_1.imagen.vertice(3).Y = 0.25

        ' Vertices 4 and 5 form the far edge at x = -0.8, with the same Y values as vertices 2 and
        ' 3.
        sub_obvobex_1.imagen.vertice(4).X = -0.8
        ' Vertex 4 joins pair 3, the x = -0.8 edge, and pair 4, the lower side. Because its Y
        ' matches vertex 2's, pair 4 stays horizontal and runs 0.8 long, from x = -0.8 to x = 0.
        sub_obvobex_1.imagen.vertice(4).Y = -0.25

        ' Vertex 5 is the corner diagonally opposite vertex 2, and it is the first index of both
        ' pair 2 and pair 3.
        sub_obvobex_1.imagen.vertice(5).X = -0.8
        ' This Y equals vertex 3's, so pair 2, from vertex 5 to vertex 3, is a horizontal side of
        ' length 0 - (-0.8) = 0.8.
        sub_obvobex_1.imagen.vertice(5).Y = 0.25

        ' Vertices 6 and 7 sit at x = -0.1, at the Y values of the two long edges. The line
        ' between them crosses the box parallel to its x = 0 edge and 0.1 inside it.
        sub_obvobex_1.imagen.vertice(6).X = -0.1
        ' This Y matches vertices 3 and 5, so vertex 6 sits on the y = 0.25 side, 0.1 from its x =
        ' 0 end and 0.7 from its x = -0.8 end. That side is still the single pair 5-3, so no pair
        ' splits it at vertex 6.
        sub_obvobex_1.imagen.vertice(6).Y = 0.25

        ' Vertex 7 shares vertex 6's X, so pair 5 is vertical. Moving only one of the two X values
        ' would slant the inner line.
        sub_obvobex_1.imagen.vertice(7).X = -0.1
        ' Vertex 7 lies on the lower side drawn by pair 4. Here 6 is the upper end and 7 the lower
        ' one, the reverse of how 3 and 2 are numbered on the x = 0 edge, and the inner line is
        ' 0.25 - (-0.25) = 0.5 long.
        sub_obvobex_1.imagen.vertice(7).Y = -0.25

        ' Each pair holds two vertex indices to be joined by a line, and both must lie between 1
        ' and numero_de_puntos. Pairs 1 to 4 close the rectangle: 2-3 is the x = 0 edge, 5-3 is
        ' the side at y = 0.25, 5-4 is the x = -0.8 edge and 2-4 is the side at y = -0.25.
        sub_obvobex_1.imagen.par_de_puntos(1).numero_1 = 2
        ' Pair 1 lists the lower index first, but pairs 2 and 3 start from vertex 5, the higher
        ' one. The pairs therefore keep no rule about which of their two numbers is smaller.
        sub_obvobex_1.imagen.par_de_puntos(1).numero_2 = 3

        ' Across pairs 1 to 4, each of the corner indices 2, 3, 4 and 5 appears exactly twice,
        ' once for each side it touches, as a closed four-sided loop needs.
        sub_obvobex_1.imagen.par_de_puntos(2).numero_1 = 5
        ' Pair 2 ends at vertex 3, which pair 1 also uses, so the x = 0 edge and the upper side
        ' meet at (0, 0.25).
        sub_obvobex_1.imagen.par_de_puntos(2).numero_2 = 3

        ' Pair 3 starts at vertex 5 again. Vertices 5 and 4 differ only in Y, 0.25 against -0.25,
        ' which gives the far edge its 0.5 length.
        sub_obvobex_1.imagen.par_de_puntos(3).numero_1 = 5
        ' Vertex 4, used here and in pair 4, joins the far edge to the lower side at (-0.8,
        ' -0.25).
        sub_obvobex_1.imagen.par_de_puntos(3).numero_2 = 4

        ' Pair 4 returns to vertex 2, where pair 1 began. Following pairs 1 to 4 through their
        ' shared vertices visits 2, 3, 5, 4 and comes back to 2.
        sub_obvobex_1.imagen.par_de_puntos(4).numero_1 = 2
        ' Both ends of this pair have Y = -0.25, so it is the lower long side, and vertex 7 lies
        ' on it at x = -0.1.
        sub_obvobex_1.imagen.par_de_puntos(4).numero_2 = 4

        ' Pair 5 is the inner line between vertices 6 and 7, the only segment not on the
        ' rectangle's border.
        sub_obvobex_1.imagen.par_de_puntos(5).numero_1 = 6
        ' Index 7 is the highest vertex named by any pair and equals numero_de_puntos. A pair
        ' naming 8 would point past every vertex set in this method.
        sub_obvobex_1.imagen.par_de_puntos(5).numero_2 = 7

        ' This call comes after all seven vertices and five pairs are set, so it sees the finished
        ' outline. Any change to the shape belongs above this line.
        sub_obvobex_1.imagen.actualizar_puntos()

        ' Reductor
        sub_obvobex_1.reductor.numero_de_frecuencias = 25
        ' Frequencies are stored at indices 1 to 25, matching numero_de_frecuencias, and their
        ' values rise with the index. The second index of reduccion below also runs 1 to 25,
        ' giving one row per entry here.
        sub_obvobex_1.reductor.frecuencia(1) = 15
        ' Index 2 holds 25. Under the one-row-per-entry link with reduccion, indices 1 to 3 (15,
        ' 25 and 31) match rows 1 to 3, all of which are zero.
        sub_obvobex_1.reductor.frecuencia(2) = 25
        sub_obvobex_1.reductor.frecuencia(3) = 31
        ' Index 4, value 40, is the first index whose reduccion row gets its shape from the loops.
        ' Every lower index keeps a zero row.
        sub_obvobex_1.reductor.frecuencia(4) = 40
        ' Each value from index 3 to 20, and again from 22 to 25, is about 1.24 to 1.29 times the
        ' one before it, for example 40, 50, 63, 80, 100.
        sub_obvobex_1.reductor.frecuencia(5) = 50
        sub_obvobex_1.reductor.frecuencia(6) = 63
        sub_obvobex_1.reductor.frecuencia(7) = 80
        sub_obvobex_1.reductor.frecuencia(8) = 100
        sub_obvobex_1.reductor.frecuencia(9) = 125
        sub_obvobex_1.reductor.frecuencia(10) = 160
        sub_obvobex_1.reductor.frecuencia(11) = 200
        sub_obvobex_1.reductor.frecuencia(12) = 250
        ' From index 13, value 315, through index 19, value 1250, the matching rows all use the
        ' deepest shape, with k = 16.
        sub_obvobex_1.reductor.frecuencia(13) = 315
        sub_obvobex_1.reductor.frecuencia(14) = 400
        sub_obvobex_1.reductor.frecuencia(15) = 500
        sub_obvobex_1.reductor.frecuencia(16) = 630
        sub_obvobex_1.reductor.frecuencia(17) = 800
        sub_obvobex_1.reductor.frecuencia(18) = 1000
        ' Index 19, value 1250, is the highest index whose reduccion row is nonzero.
        sub_obvobex_1.reductor.frecuencia(19) = 1250
        ' Index 20, value 1600, is the first of the six top indices whose rows are all zero, one
        ' index above the last shaped row.
        sub_obvobex_1.reductor.frecuencia(20) = 1600
        ' The step from 1600 to 6300 is 4700, far larger than any earlier step between neighbours,
        ' so adjacent indices are not always close in value.
        sub_obvobex_1.reductor.frecuencia(21) = 6300
        sub_obvobex_1.reductor.frecuencia(22) = 8000
        sub_obvobex_1.reductor.frecuencia(23) = 10000
        sub_obvobex_1.reductor.frecuencia(24) = 12500
        ' Index 25 is the last index counted by numero_de_frecuencias. A 26th value would also
        ' need that count raised and a matching reduccion row.
        sub_obvobex_1.reductor.frecuencia(25) = 16000

        ' reduccion(1, b, i) holds the level change for row b at step i, with i running 0 to 72
        ' (73 entries). The table must accept row 25 and step 72, the highest indices written in
        ' this method. Rows 1 to 3 are 0 at every step, so those rows show no change anywhere.
        sub_obvobex_1.reductor.reduccion(1, 1, 0) = 0
        ' The first index of reduccion is 1 in every assignment in this method, so only that slice
        ' of the table is filled here.
        sub_obvobex_1.reductor.reduccion(1, 1, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 17) = 0
        ' At step 18 this row stays 0, while row 4 will hold -0.5 and row 13 will hold -8 at the
        ' same step.
        sub_obvobex_1.reductor.reduccion(1, 1, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 35) = 0
        ' Step 36 is the middle of the 73 steps and the point where every shaped row is lowest.
        ' This row stays 0 there, as it does at every step.
        sub_obvobex_1.reductor.reduccion(1, 1, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 47) = 0
        ' At step 48, twelve steps past the middle, the shaped rows are climbing back toward 0.
        ' Row 4 holds -2/3 there, copied from step 24, while this row holds 0.
        sub_obvobex_1.reductor.reduccion(1, 1, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 1, 71) = 0
        ' At step 72, as at step 0, even the shaped rows are 0, so all 25 rows agree at both ends
        ' of the step range.
        sub_obvobex_1.reductor.reduccion(1, 1, 72) = 0
        ' Row 2 is 0 at all 73 steps, like row 1.
        sub_obvobex_1.reductor.reduccion(1, 2, 0) = 0
        ' Row 2 is the row for frecuencia(2), 25, under the one-row-per-entry link.
        sub_obvobex_1.reductor.reduccion(1, 2, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 35) = 0
        ' At step 36, row 5, three rows further down, reaches -2, while row 2 keeps 0.
        sub_obvobex_1.reductor.reduccion(1, 2, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 43) = 0
        ' In the shaped rows, step 44 copies step 28, giving -28/36 * k, about -12.444 for k = 16.
        ' Here it is 0.
        sub_obvobex_1.reductor.reduccion(1, 2, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 47) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 2, 71) = 0
        ' Like every row, row 2 runs to step 72. The shaped rows reach the same 73 steps through 0
        ' To 36 followed by the mirror's 1 To 36.
        sub_obvobex_1.reductor.reduccion(1, 2, 72) = 0
        ' Row 3 is 0 at all 73 steps, like rows 1 and 2.
        sub_obvobex_1.reductor.reduccion(1, 3, 0) = 0
        ' Row 3 is the row for frecuencia(3), 31, the highest value below the shaped block whose
        ' row is zero.
        sub_obvobex_1.reductor.reduccion(1, 3, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 35) = 0
        ' At step 36 this row is 0 and row 4 is -1, so the depth goes from 0 to 1 between these
        ' two neighbouring rows.
        sub_obvobex_1.reductor.reduccion(1, 3, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 47) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 71) = 0
        sub_obvobex_1.reductor.reduccion(1, 3, 72) = 0
        ' Row 4 is written again by the loop further down, which replaces all 73 of these values.
        ' The values that take effect for row 4 are the ones that loop sets.
        sub_obvobex_1.reductor.reduccion(1, 4, 0) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 35) = 0
        ' This zero at step 36 gives way to -1, row 4's lowest value, once the row-4 ramp loop
        ' runs.
        sub_obvobex_1.reductor.reduccion(1, 4, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 47) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 71) = 0
        sub_obvobex_1.reductor.reduccion(1, 4, 72) = 0

        ' One counter is shared by every row loop below. Each For sets its own start value, so
        ' nothing carries over from one loop to the next.
        Dim contador As Integer

        ' Rows 4 to 19 share one shape. Step 0 is 0, the value falls in a straight line to -k at
        ' step 36, and the mirror loop then brings it back up to 0 at step 72. Row 4 uses k = 1,
        ' so each step lowers the value by 1/36, about 0.0278.
        For contador = 0 To 36
            ' In VB, / always yields a Double, so the result is a fraction and is never truncated.
            ' Unary minus binds first: step 9 gives -9 / 36 = -0.25 and step 36 gives -1.
            sub_obvobex_1.reductor.reduccion(1, 4, contador) = -contador / 36.0#
        Next contador

        ' Mirror loop: step 36 + c takes the value of step 36 - c, so the row is symmetric about
        ' step 36 and step 72 equals step 0, which is 0. This loop must run after the loop above
        ' because it reads the values that loop writes. Step 36 itself is not touched. Example:
        ' step 50 copies step 22, which is -22 / 36, about -0.611.
        For contador = 1 To 36
            ' For c = 1 this copies step 35 into step 37, about -0.972 for row 4, and for c = 36
            ' it reads step 0 and writes step 72. If this loop ran before the ramp, steps 37 to 72
            ' would copy the zeros written for row 4 above.
            sub_obvobex_1.reductor.reduccion(1, 4, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 4, 36 - contador)
        Next contador

        ' Row 5 uses k = 2. The expression groups as ((-contador) / 36) * 2, so step 18 gives -1
        ' and step 36 gives -2.
        For contador = 0 To 36
            ' Step 1 gives about -0.056 here, twice row 4's -0.028, because every step of a shaped
            ' row is the row-4 value times k.
            sub_obvobex_1.reductor.reduccion(1, 5, contador) = -contador / 36.0# * 2
        Next contador

        ' This is the same mirror as for row 4. It reads and writes only row 5, so the rows stay
        ' independent of each other.
        For contador = 1 To 36
            ' Each copy takes a value already stored rather than computing it again, so steps 36 -
            ' c and 36 + c hold equal numbers. For c = 9, steps 27 and 45 both hold -1.5.
            sub_obvobex_1.reductor.reduccion(1, 5, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 5, 36 - contador)
        Next contador

        ' Row 6 uses k = 3. Step 12 gives -12 / 36 * 3 = -1, and step 36 gives -3.
        For contador = 0 To 36
            ' With k = 3 each step lowers the value by 1/12, about 0.083, so step 1 gives about
            ' -0.083.
            sub_obvobex_1.reductor.reduccion(1, 6, contador) = -contador / 36.0# * 3
        Next contador

        ' The loop starts at c = 1 because c = 0 would only copy step 36 onto itself.
        For contador = 1 To 36
            ' For c = 18 this copies step 18, which is -1.5, into step 54.
            sub_obvobex_1.reductor.reduccion(1, 6, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 6, 36 - contador)
        Next contador

        ' Row 7 uses k = 5. The deepest value is -5 at step 36, and step 18 gives -2.5.
        For contador = 0 To 36
            ' Step 1 gives about -0.139 here. Row 7 is the first row whose depth grows by 2 over
            ' the row before it, from 3 to 5.
            sub_obvobex_1.reductor.reduccion(1, 7, contador) = -contador / 36.0# * 5
        Next contador

        ' Over all 73 steps a row of depth k sums to -36k: -18.5k for steps 0 to 36 and -17.5k for
        ' steps 37 to 72, which copy steps 0 to 35. For row 7 that is -180.
        For contador = 1 To 36
            ' For c = 6 this copies step 30, -30/36 * 5 or about -4.167, into step 42.
            sub_obvobex_1.reductor.reduccion(1, 7, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 7, 36 - contador)
        Next contador

        ' Row 8 uses k = 6. Step 6 gives -1 and step 36 gives -6.
        For contador = 0 To 36
            ' With k = 6 each step lowers the value by 1/6, about 0.167, so step 3 gives -0.5 and
            ' step 30 gives -5.
            sub_obvobex_1.reductor.reduccion(1, 8, contador) = -contador / 36.0# * 6
        Next contador

        ' Using the -36k total, row 8 sums to -216, so its mean over the 73 steps is about -2.96.
        For contador = 1 To 36
            ' For c = 12 this copies step 24, which is -4, into step 48.
            sub_obvobex_1.reductor.reduccion(1, 8, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 8, 36 - contador)
        Next contador

        ' Row 9 uses k = 8. Step 9 gives -2 and step 36 gives -8.
        For contador = 0 To 36
            ' With k = 8 each step lowers the value by 2/9, about 0.222. Step 18 gives -4, half
            ' the depth, as step 18 does in every shaped row.
            sub_obvobex_1.reductor.reduccion(1, 9, contador) = -contador / 36.0# * 8
        Next contador

        ' By the -36k rule, row 9 totals -288 over its 73 steps.
        For contador = 1 To 36
            ' For c = 9 this copies step 27, which is -6, into step 45.
            sub_obvobex_1.reductor.reduccion(1, 9, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 9, 36 - contador)
        Next contador

        ' Row 10 uses k = 10. Step 18 gives -5 and step 36 gives -10.
        For contador = 0 To 36
            ' Step 9 gives -2.5 and step 27 gives -7.5, three quarters of the depth of 10.
            sub_obvobex_1.reductor.reduccion(1, 10, contador) = -contador / 36.0# * 10
        Next contador

        For contador = 1 To 36
            ' For c = 3 this copies step 33, about -9.167, into step 39.
            sub_obvobex_1.reductor.reduccion(1, 10, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 10, 36 - contador)
        Next contador

        ' Row 11 uses k = 12. Step 3 gives -1 and step 36 gives -12.
        For contador = 0 To 36
            ' With k = 12 each step lowers the value by 1/3, so step 6 gives -2 and step 18 gives
            ' -6.
            sub_obvobex_1.reductor.reduccion(1, 11, contador) = -contador / 36.0# * 12
        Next contador

        For contador = 1 To 36
            ' For c = 12 this copies step 24, which is -8, into step 48.
            sub_obvobex_1.reductor.reduccion(1, 11, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 11, 36 - contador)
        Next contador

        ' Row 12 uses k = 14. Step 18 gives -7 and step 36 gives -14.
        For contador = 0 To 36
            ' With k = 14 each step lowers the value by 7/18, about 0.389, so step 9 gives -3.5.
            sub_obvobex_1.reductor.reduccion(1, 12, contador) = -contador / 36.0# * 14
        Next contador

        ' By the -36k rule, row 12 totals -504 over its 73 steps.
        For contador = 1 To 36
            ' For c = 27 this copies step 9, which is -3.5, into step 63.
            sub_obvobex_1.reductor.reduccion(1, 12, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 12, 36 - contador)
        Next contador

        ' From row 13 through row 19, k stays at 16, so the shape stops deepening at this row. The
        ' deepest value is -16 at step 36, step 9 gives -4, and step 27 gives -12.
        For contador = 0 To 36
            ' With k = 16 each step lowers the value by 4/9, about 0.444, so step 1 gives about
            ' -0.444 and step 18 gives -8.
            sub_obvobex_1.reductor.reduccion(1, 13, contador) = -contador / 36.0# * 16
        Next contador

        ' Row 13 totals -576 over its 73 steps, a mean of about -7.89. Rows 14 to 19 share that
        ' mean, the most negative of any row.
        For contador = 1 To 36
            ' For c = 18 this copies step 18, which is -8, into step 54.
            sub_obvobex_1.reductor.reduccion(1, 13, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 13, 36 - contador)
        Next contador

        ' Row 14 has the same values as row 13, with k = 16.
        For contador = 0 To 36
            ' Each of rows 13 to 19 is built by its own pair of loops, so changing the depth of
            ' one row means editing only that row's expression.
            sub_obvobex_1.reductor.reduccion(1, 14, contador) = -contador / 36.0# * 16
        Next contador

        For contador = 1 To 36
            ' The mirror for row 14 reads only row 14, so its result is the same whether or not
            ' rows 13 or 15 have been filled yet.
            sub_obvobex_1.reductor.reduccion(1, 14, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 14, 36 - contador)
        Next contador

        ' Row 15 has the same values as row 13, with k = 16.
        For contador = 0 To 36
            ' Step 12 in this row gives -16/3, about -5.333.
            sub_obvobex_1.reductor.reduccion(1, 15, contador) = -contador / 36.0# * 16
        Next contador

        For contador = 1 To 36
            ' For c = 24 this copies step 12, about -5.333, into step 60.
            sub_obvobex_1.reductor.reduccion(1, 15, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 15, 36 - contador)
        Next contador

        ' Row 16 has the same values as row 13, with k = 16.
        For contador = 0 To 36
            ' Row 16 is the row for frecuencia(16), 630, under the one-row-per-entry link.
            sub_obvobex_1.reductor.reduccion(1, 16, contador) = -contador / 36.0# * 16
        Next contador

        For contador = 1 To 36
            sub_obvobex_1.reductor.reduccion(1, 16, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 16, 36 - contador)
        Next contador

        ' Row 17 has the same values as row 13, with k = 16.
        For contador = 0 To 36
            ' Row 17 is the row for frecuencia(17), 800. Its step 30 gives about -13.333.
            sub_obvobex_1.reductor.reduccion(1, 17, contador) = -contador / 36.0# * 16
        Next contador

        For contador = 1 To 36
            ' For c = 6 this copies step 30, about -13.333, into step 42.
            sub_obvobex_1.reductor.reduccion(1, 17, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 17, 36 - contador)
        Next contador

        ' Row 18 has the same values as row 13, with k = 16.
        For contador = 0 To 36
            ' Row 18 is the row for frecuencia(18), 1000. Its step 35 gives about -15.556, just
            ' above the -16 at step 36.
            sub_obvobex_1.reductor.reduccion(1, 18, contador) = -contador / 36.0# * 16
        Next contador

        For contador = 1 To 36
            ' For c = 1 this copies step 35, about -15.556, into step 37, so the lowest point at
            ' step 36 has equal values on either side.
            sub_obvobex_1.reductor.reduccion(1, 18, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 18, 36 - contador)
        Next contador

        ' Row 19 is the last row built by the loops and has the same values as row 13, with k =
        ' 16. After its mirror loop, every row from 4 to 19 holds all 73 steps.
        For contador = 0 To 36
            ' Row 19 is the row for frecuencia(19), 1250, the highest index with a nonzero row.
            sub_obvobex_1.reductor.reduccion(1, 19, contador) = -contador / 36.0# * 16
        Next contador

        ' When this loop ends, contador holds 37, one past its limit, and nothing after it reads
        ' contador.
        For contador = 1 To 36
            ' For c = 36 this copies step 0, which is 0, into step 72. It is the last write to a
            ' shaped row in this method.
            sub_obvobex_1.reductor.reduccion(1, 19, 36 + contador) = sub_obvobex_1.reductor.reduccion(1, 19, 36 - contador)
        Next contador

        ' Rows 20 to 25 are 0 at every step, as rows 1 to 3 are, so none of these six rows changes
        ' the level at any step. Only rows 4 to 19 carry a nonzero change.
        sub_obvobex_1.reductor.reduccion(1, 20, 0) = 0
        ' Row 20 is the row for frecuencia(20), 1600. The shaped rows end at row 19, so the depth
        ' drops from 16 to 0 between these neighbouring rows.
        sub_obvobex_1.reductor.reduccion(1, 20, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 35) = 0
        ' At step 36 row 19 holds -16 and this row holds 0. That gap of 16 is the largest between
        ' any two neighbouring rows at any step.
        sub_obvobex_1.reductor.reduccion(1, 20, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 47) = 0
        ' In row 19, step 48 holds about -10.667, copied from step 24, while row 20 holds 0 here.
        sub_obvobex_1.reductor.reduccion(1, 20, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 71) = 0
        sub_obvobex_1.reductor.reduccion(1, 20, 72) = 0
        ' Row 21 is 0 at all 73 steps, like row 20.
        sub_obvobex_1.reductor.reduccion(1, 21, 0) = 0
        ' Row 21 is the row for frecuencia(21), 6300, the first value after the large jump in the
        ' list.
        sub_obvobex_1.reductor.reduccion(1, 21, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 35) = 0
        ' Step 36 stays 0 in this row, as it does in each of rows 20 to 25.
        sub_obvobex_1.reductor.reduccion(1, 21, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 47) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 71) = 0
        sub_obvobex_1.reductor.reduccion(1, 21, 72) = 0
        ' Row 22 is 0 at all 73 steps, like row 20.
        sub_obvobex_1.reductor.reduccion(1, 22, 0) = 0
        ' Row 22 is the row for frecuencia(22), 8000.
        sub_obvobex_1.reductor.reduccion(1, 22, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 35) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 47) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 71) = 0
        sub_obvobex_1.reductor.reduccion(1, 22, 72) = 0
        ' Row 23 is 0 at all 73 steps, like row 20.
        sub_obvobex_1.reductor.reduccion(1, 23, 0) = 0
        ' Row 23 is the row for frecuencia(23), 10000.
        sub_obvobex_1.reductor.reduccion(1, 23, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 35) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 47) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 71) = 0
        sub_obvobex_1.reductor.reduccion(1, 23, 72) = 0
        ' Row 24 is 0 at all 73 steps, like row 20.
        sub_obvobex_1.reductor.reduccion(1, 24, 0) = 0
        ' Row 24 is the row for frecuencia(24), 12500.
        sub_obvobex_1.reductor.reduccion(1, 24, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 35) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 47) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 71) = 0
        sub_obvobex_1.reductor.reduccion(1, 24, 72) = 0
        ' Row 25 is the last row, matching numero_de_frecuencias = 25. It is 0 at all 73 steps.
        sub_obvobex_1.reductor.reduccion(1, 25, 0) = 0
        ' Row 25 is the row for frecuencia(25), 16000, the highest value in the list.
        sub_obvobex_1.reductor.reduccion(1, 25, 1) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 2) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 3) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 4) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 5) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 6) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 7) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 8) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 9) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 10) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 11) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 12) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 13) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 14) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 15) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 16) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 17) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 18) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 19) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 20) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 21) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 22) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 23) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 24) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 25) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 26) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 27) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 28) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 29) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 30) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 31) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 32) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 33) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 34) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 35) = 0
        ' Like every zero row, row 25 is 0 at the middle step 36, where the shaped rows are
        ' deepest.
        sub_obvobex_1.reductor.reduccion(1, 25, 36) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 37) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 38) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 39) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 40) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 41) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 42) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 43) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 44) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 45) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 46) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 47) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 48) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 49) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 50) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 51) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 52) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 53) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 54) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 55) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 56) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 57) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 58) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 59) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 60) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 61) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 62) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 63) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 64) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 65) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 66) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 67) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 68) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 69) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 70) = 0
        sub_obvobex_1.reductor.reduccion(1, 25, 71) = 0
        ' This is the method's last statement. Nothing after it in this method reads the table, so
        ' every value stands as written here until other code changes it.
        sub_obvobex_1.reductor.reduccion(1, 25, 72) = 0

    End Sub
End Class
