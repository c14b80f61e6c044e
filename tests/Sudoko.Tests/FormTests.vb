''' <summary>
''' Works the main form through the base class's clicks and keystrokes and checks what a user would
''' see: cell texts via Raster and Zeile, font size, colour, focus and button visibility. Each test
''' gets a fresh form from the base constructor. The base timer closes message boxes and keeps their
''' texts in Meldungen, so an expected warning is checked as that list's only entry.
''' </summary>
Public Class FormTests
    Inherits Bedienung

    ''' <summary>
    ''' The sample grid in Raster's format: 81 characters row by row, "." for an empty cell.
    ''' </summary>
    Private Const Beispiel As String = ".8.........2...59.5....3.7..7..4..2....3.6.184....1.5.1...68...7.9.5.........7..."

    <Fact>
    Public Sub Start_OeffnetFormMitDenDreiLinks()
        Assert.True(f.Visible)
        Assert.Equal("http://de.wikipedia.org/wiki/Sudoku#Regeln_und_Begriffe", f.LLwiki.Links(0).LinkData)
        Assert.Equal("http://www.raetselhilfe.example/sudoku.html", f.LLbleTro.Links(0).LinkData)
        Assert.Equal("http://www.loesungswege.example/solving.php", f.LLahr.Links(0).LinkData)
    End Sub

    <Fact>
    Public Sub Beispiel_SetztDieVorgabenUndVerschwindet()
        Klick(f.btnBeispiel)

        Assert.Equal(Beispiel, Raster())
        Assert.Equal(24, Zelle(1, 2).Font.Size)
        Assert.False(f.btnBeispiel.Visible)
    End Sub

    <Fact>
    Public Sub Ziffer_WirdGrossGesetztStreichtDieNachbarnUndEnterGehtWeiter()
        Eingeben(1, 1, "5")
        ' Enter moves the focus to the next cell in the row.
        Taste(Zelle(1, 1), Keys.Enter, ControlChars.Cr)

        Assert.Same(Zelle(1, 2), f.ActiveControl)
        Assert.Equal("5", Zelle(1, 1).Text)
        Assert.Equal(24, Zelle(1, 1).Font.Size)

        Eingeben(9, 9, "7")
        ' From the last cell, Enter wraps round to r1s1.
        Taste(Zelle(9, 9), Keys.Enter, ControlChars.Cr)
        Assert.Same(Zelle(1, 1), f.ActiveControl)

        Klick(f.btnShowKand)
        ' Row, column and block neighbours lose the 5, a cell outside all three keeps it.
        Assert.Equal("12346789", Zelle(1, 8).Text)
        Assert.Equal("12346789", Zelle(8, 1).Text)
        Assert.Equal("12346789", Zelle(3, 2).Text)
        Assert.Equal("123456789", Zelle(5, 5).Text)
        Assert.Empty(Meldungen)
    End Sub

    ''' <summary>
    ''' Each case first places 5 in r1s1. Then r1s9 clashes in its row, r9s1 in its column, r2s2 in
    ''' its block, and "a" is no digit.
    ''' </summary>
    <Theory>
    <InlineData(5, 5, "a", "ungültiges Zeichen")>
    <InlineData(1, 9, "5", "Fehler in Zeile")>
    <InlineData(9, 1, "5", "Fehler in Spalte")>
    <InlineData(2, 2, "5", "Fehler in Block")>
    Public Sub FalscheEingabe_WirdGemeldetUndRotGeleert(zeile As Integer, spalte As Integer, text As String, meldung As String)
        Eingeben(1, 1, "5")
        Eingeben(zeile, spalte, text)
        ' The click takes the focus, so the cell just typed into is checked.
        Klick(f.btnShowKand)

        Assert.Equal({meldung}, Meldungen)
        Assert.Equal(Color.Red, Zelle(zeile, spalte).ForeColor)
        Assert.Equal("", Zelle(zeile, spalte).Text)
        Assert.Same(Zelle(zeile, spalte), f.ActiveControl)
    End Sub

    <Fact>
    Public Sub Kandidaten_WerdenAngezeigtUndAusgeblendet()
        Klick(f.btnBeispiel)
        Klick(f.btnShowKand)
        Assert.Equal("369 8 13467 1245679 1279 2459 12346 346 12346", Zeile(1))

        Klick(f.btnHideKand)
        Assert.Equal(Beispiel, Raster())
    End Sub

    <Fact>
    Public Sub BildLeeren_LeertAllesUndZeigtBeispielWieder()
        Klick(f.btnBeispiel)
        Klick(f.btnLeeren)

        ' Clearing leaves all 81 cells empty.
        Assert.Equal(New String("."c, 81), Raster())
        Assert.True(f.btnBeispiel.Visible)
        Klick(f.btnShowKand)
        ' No given survives clearing, so r1s2 gets every candidate again.
        Assert.Equal("123456789", Zelle(1, 2).Text)
    End Sub

    <Fact>
    Public Sub Ende_SchliesstDieForm()
        Klick(f.btnEnde)
        Assert.True(f.IsDisposed)
    End Sub
End Class
