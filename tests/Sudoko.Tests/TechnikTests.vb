Public Class TechnikTests
    Inherits Bedienung

    ' A Show button that finds something turns red and enables its Bereinigen button.
    Private Sub Anzeigen(show As String, elim As String)
        Klick(Knopf(show))
        Assert.Equal(Color.Red, Knopf(show).ForeColor)
        Assert.True(Knopf(elim).Enabled)
    End Sub

    <Fact>
    Public Sub DirekteSperren_ZeigenDieLinienDerZifferUndXBlendetSieAus()
        Klick(f.btnBeispiel)
        Klick(f.btn7)

        ' The sample holds 7 in r3s8, r4s2, r8s1 and r9s6.
        Assert.True(f.LinieZ3.Visible And f.LinieZ4.Visible And f.LinieZ8.Visible And f.LinieZ9.Visible)
        Assert.True(f.LinieS8.Visible And f.LinieS2.Visible And f.LinieS1.Visible And f.LinieS6.Visible)
        Assert.False(f.LinieZ1.Visible Or f.LinieS3.Visible)
        Assert.True(f.btnFillScan.Enabled)

        Klick(f.btnX)
        Assert.False(f.LinieZ3.Visible Or f.LinieS8.Visible)
    End Sub

    <Fact>
    Public Sub EinzelKandidat_WirdRotAngezeigtUndEingesetzt()
        Klick(f.btnBeispiel)
        Klick(f.btn7)
        Klick(f.btnFillScan)
        Assert.Equal("7", Zelle(1, 3).Text)
        Assert.Equal(Color.Red, Zelle(1, 3).ForeColor)
        Assert.True(f.btnSetScan.Enabled)

        Klick(f.btnSetScan)
        Assert.Equal(Color.Black, Zelle(1, 3).ForeColor)
        Assert.Equal(24, Zelle(1, 3).Font.Size)
        Klick(f.btnShowKand)
        Assert.Equal("369 8 7 124569 129 2459 12346 346 12346", Zeile(1))
    End Sub

    ' Candidates after the sample, Kandidaten Anzeigen, Show and Bereinigen, row by row. Block>Zeile
    ' keeps block 7's 8 in r9s1 and r9s3 and takes the 3 that block 8 rules out of row 9;
    ' Block>Spalte keeps block 3's 8 in r3s7 and takes the 4 that block 6 rules out of column 7.
    <Theory>
    <InlineData("btnShowBZauss", "btnElimBZauss", 1, 3, 1, 4,
        "369 8 13467 124569 129 2459 12346 346 12346/36 1346 2 14678 178 4 5 9 1346/5 1469 146 12469 129 3 12468 7 1246/" &
        "3689 7 1368 589 4 59 369 2 369/29 259 5 3 279 6 479 1 8/4 2369 368 2789 2789 1 3679 5 3679/" &
        "1 2345 345 249 6 8 23479 34 234579/7 2346 9 124 5 24 123468 3468 12346/268 2456 4568 1249 1239 7 12469 46 124569")>
    <InlineData("btnShowBSauss", "btnElimBSauss", 4, 3, 1, 3,
        "369 8 3467 1245679 1279 2459 1236 346 12346/36 1346 2 14678 178 4 5 9 1346/5 1469 46 124689 1289 3 1268 7 1246/" &
        "3689 7 13568 589 4 59 369 2 369/29 259 5 3 279 6 479 1 8/4 2369 368 2789 2789 1 3679 5 3679/" &
        "1 2345 345 249 6 8 2379 34 234579/7 2346 9 124 5 24 1236 3468 12346/2368 23456 34568 1249 1239 7 12369 3468 1234569")>
    Public Sub BlockAusschluss_ImBeispiel(show As String, elim As String, rotZ As Integer, rotS As Integer, orangeZ As Integer, orangeS As Integer, bereinigt As String)
        Klick(f.btnBeispiel)
        Klick(f.btnShowKand)

        Anzeigen(show, elim)
        Assert.Equal(Color.Red, Zelle(rotZ, rotS).ForeColor)
        Assert.Equal(Color.Orange, Zelle(orangeZ, orangeS).ForeColor)

        Klick(Knopf(elim))
        Assert.Equal(bereinigt.Split("/"c), Enumerable.Range(1, 9).Select(AddressOf Zeile))
    End Sub

    ' Block 4 holds every digit but 1, all other cells every digit: a digit missing from a block
    ' rules nothing out, and Show stays black.
    <Fact>
    Public Sub BlockZeilenAusschluss_ZifferFehltImBlock_KeinFund()
        For z = 4 To 6
            For s = 1 To 3
                Eingeben(z, s, "23456789")
            Next
        Next

        Klick(f.btnShowBZauss)
        Assert.Equal(Color.Black, f.btnShowBZauss.ForeColor)
        Assert.False(f.btnElimBZauss.Enabled)
    End Sub

    ' In block 1 digit 1 lies only in the first line (row or column), digit 2 only in the
    ' second: each pattern's own cells are the other's to clean, and the third line loses both.
    <Theory>
    <InlineData("btnShowZBauss", "btnElimZBauss", False)>
    <InlineData("btnShowSBauss", "btnElimSBauss", True)>
    Public Sub LinienAusschluss_BereinigtZweiMusterImBlock(show As String, elim As String, spalten As Boolean)
        Dim feld = Function(linie As Integer, i As Integer) If(spalten, Zelle(i, linie), Zelle(linie, i))
        For i = 4 To 9
            For linie = 1 To 2
                Dim text = If(linie = 1, "23456789", "13456789")
                If spalten Then Eingeben(i, linie, text) Else Eingeben(linie, i, text)
            Next
        Next

        Anzeigen(show, elim)
        Assert.Equal(Color.Red, feld(2, 1).ForeColor)
        Assert.Equal(Color.Orange, feld(3, 1).ForeColor)

        Klick(Knopf(elim))
        For i = 1 To 3
            Assert.Equal("13456789", feld(1, i).Text)
            Assert.Equal("23456789", feld(2, i).Text)
            Assert.Equal("3456789", feld(3, i).Text)
            Assert.Equal("123456789", feld(3, i + 3).Text)
        Next
    End Sub

    ' Row 1 starts with a naked group, the pair and the triple inside block 1, the quadruple
    ' reaching into block 2; all other cells hold every digit.
    <Theory>
    <InlineData("btnShowDTwin", "btnElimDTwKand", "12 12", "3456789", "3456789")>
    <InlineData("btnShowDTriple", "btnElimDTrpKand", "123 12 23", "456789", "456789")>
    <InlineData("btnShowDQuad", "btnElimDQdKand", "1234 12 34 23", "56789", "123456789")>
    Public Sub DirekteGruppe_WirdMarkiertUndBereinigt(show As String, elim As String, gruppe As String, rest As String, block As String)
        Dim zellen = gruppe.Split(" "c)
        For s = 1 To zellen.Length
            Eingeben(1, s, zellen(s - 1))
        Next

        Anzeigen(show, elim)
        Assert.Equal(Color.Red, Zelle(1, 1).ForeColor)
        Assert.Equal(Color.Orange, Zelle(1, 9).ForeColor)

        Klick(Knopf(elim))
        Assert.Equal(String.Join(" ", zellen.Concat(Enumerable.Repeat(rest, 9 - zellen.Length))), Zeile(1))
        ' Block 1 outside row 1 loses the group's digits only where the group lies in the block.
        Assert.Equal(String.Join(" ", Enumerable.Repeat(block, 3).Concat(Enumerable.Repeat("123456789", 6))), Zeile(2))
    End Sub

    ' Row 1 starts with a hidden group; its other cells hold none of the group's digits.
    <Theory>
    <InlineData("btnShowVTwin", "btnElimVTwKand", "125 12", "3456789", "12 12")>
    <InlineData("btnShowVTriple", "btnElimVTrpKand", "125 12 236", "456789", "12 12 23")>
    <InlineData("btnShowVQuad", "btnElimVQdKand", "125 12 34 346", "56789", "12 12 34 34")>
    Public Sub VersteckteGruppe_WirdMarkiertUndBereinigt(show As String, elim As String, gruppe As String, rest As String, bereinigt As String)
        Dim zellen = gruppe.Split(" "c), nachher = bereinigt.Split(" "c)
        For s = 1 To 9
            Eingeben(1, s, If(s <= zellen.Length, zellen(s - 1), rest))
        Next

        Anzeigen(show, elim)
        For s = 1 To zellen.Length
            Assert.Equal(If(zellen(s - 1) = nachher(s - 1), Color.Red, Color.Orange), Zelle(1, s).ForeColor)
        Next
        Assert.Equal(Color.Black, Zelle(1, 9).ForeColor)

        Klick(Knopf(elim))
        Assert.Equal(String.Join(" ", nachher.Concat(Enumerable.Repeat(rest, 9 - zellen.Length))), Zeile(1))
        Assert.Equal("123456789", Zelle(2, 1).Text)
    End Sub

    ' Block 5 holds 1 and 2 only in r4s4 and r6s6, which share no row or column.
    <Fact>
    Public Sub VersteckterZwilling_ImBlock()
        For z = 4 To 6
            For s = 4 To 6
                Eingeben(z, s, "3456789")
            Next
        Next
        Eingeben(4, 4, "125")
        Eingeben(6, 6, "12")

        Klick(f.btnShowVTwin)
        Assert.Equal(Color.Orange, Zelle(4, 4).ForeColor)
        Assert.Equal(Color.Red, Zelle(6, 6).ForeColor)

        Klick(f.btnElimVTwKand)
        Assert.Equal("12", Zelle(4, 4).Text)
        Assert.Equal("3456789", Zelle(5, 5).Text)
    End Sub

    ' After Kandidaten Anzeigen r2s6 holds only 4 and r5s3 only 5: digits that stand placed make
    ' no hidden pair in their row, column or block, so only the six cells below change.
    <Fact>
    Public Sub VersteckteZwillinge_ImBeispiel_ÜbergehenGesetzteZiffern()
        Klick(f.btnBeispiel)
        Klick(f.btnShowKand)
        Dim felder = Function() Enumerable.Range(0, 81).Select(Function(i) Zelle(i \ 9 + 1, i Mod 9 + 1).Text).ToArray()
        Dim erwartet = felder()
        For Each änderung In {"1 6 59", "2 4 78", "2 5 78", "5 2 29", "5 5 7", "5 7 47"}
            Dim teil = änderung.Split(" "c)
            erwartet((CInt(teil(0)) - 1) * 9 + CInt(teil(1)) - 1) = teil(2)
        Next

        Anzeigen("btnShowVTwin", "btnElimVTwKand")
        Klick(f.btnElimVTwKand)
        Assert.Equal(erwartet, felder())
    End Sub
End Class
