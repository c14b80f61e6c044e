Public Class TechnikTests
    Inherits Bedienung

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

        Klick(Knopf(show))
        Assert.Equal(Color.Red, Zelle(1, 1).ForeColor)
        Assert.Equal(Color.Orange, Zelle(1, 9).ForeColor)
        Assert.Equal(Color.Red, Knopf(show).ForeColor)
        Assert.True(Knopf(elim).Enabled)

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

        Klick(Knopf(show))
        For s = 1 To zellen.Length
            Assert.Equal(If(zellen(s - 1) = nachher(s - 1), Color.Red, Color.Orange), Zelle(1, s).ForeColor)
        Next
        Assert.Equal(Color.Black, Zelle(1, 9).ForeColor)
        Assert.Equal(Color.Red, Knopf(show).ForeColor)
        Assert.True(Knopf(elim).Enabled)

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
End Class
