' Validates what is typed into the 9x9 grid of text boxes and keeps the parallel arrFeld string
' array in step: a one-character entry is a solved cell, and a longer string holds that cell's
' remaining candidates. check_eingabe handles one cell's entry. It resets the solving buttons,
' rejects a digit already solved in the same row, column or 3x3 block, and otherwise stores the
' text and updates the box's font and colour and the neighbours' candidates. fill_Kandidaten
' rebuilds a cell's candidates from its solved neighbours. show_BZauss finds digits confined to
' one row of a block. All grid indices run from 1 to 9.
Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called at the start of every cell check, so each entry leaves every Show button black and
    ''' every Elim button disabled, whether or not the entry is accepted.
    ''' </summary>
    Private Sub black_Buttons()
        btnBeispiel.Visible = False '"Beipiel I - landet auf Knopf 'Laden'
        btnFillScan.ForeColor = Color.Black '"Kanditaten eintragen - FILL"

        btnSetScan.ForeColor = Color.Black '"Scan/Eintrag - FILL"

        '"Bei Zeilenausschluß ScanKand markierte Zeilen"
        btnShowBZauss.ForeColor = Color.Black
        btnElimBZauss.Enabled = False : btnElimBZauss.ForeColor = Color.Black
        '"Bei Spaltenausschluß ScanKand markierte Spalten"
        btnShowBSauss.ForeColor = Color.Black
        btnElimBSauss.Enabled = False : btnElimBSauss.ForeColor = Color.Black

        '"Bei  Zeilen-  und Spaltenausschluß  def.blockfreie Kand. löschen"
        btnShowZBauss.ForeColor = Color.Black
        btnElimZBauss.Enabled = False : btnElimZBauss.ForeColor = Color.Black
        '"Bei  Zeilen- und  Spaltenausschluß bl.freie  Kand. löschen"
        btnShowSBauss.ForeColor = Color.Black
        btnElimSBauss.Enabled = False : btnElimSBauss.ForeColor = Color.Black

        '"Zweierkombination 'Twin' l. im Block markieren und raus"
        btnShowDTwin.ForeColor = Color.Black
        btnElimDTwKand.Enabled = False : btnElimDTwKand.ForeColor = Color.Black
        btnShowVTwin.ForeColor = Color.Black
        btnElimVTwKand.Enabled = False : btnElimVTwKand.ForeColor = Color.Black

        '"Dreierkombination 'Triple' l. im Block markieren und raus"
        btnShowDTriple.ForeColor = Color.Black
        btnElimDTrpKand.Enabled = False : btnElimDTrpKand.ForeColor = Color.Black
        btnShowVTriple.ForeColor = Color.Black
        btnElimVTrpKand.Enabled = False : btnElimVTrpKand.ForeColor = Color.Black

        '"Viererkombination 'Quad' l. im Block markieren und raus"
        btnShowDQuad.ForeColor = Color.Black
        btnElimDQdKand.Enabled = False : btnElimDQdKand.ForeColor = Color.Black
        btnShowVQuad.ForeColor = Color.Black
        btnElimVQdKand.Enabled = False : btnElimVQdKand.ForeColor = Color.Black
    End Sub

#Region "Handling und Berechnung"

    ''' <summary>
    ''' Resets all 81 cell boxes to black, clearing orange or red marks such as those show_BZauss
    ''' sets.
    ''' </summary>
    Private Sub black_Kandidaten()
        Dim i, j As Integer
        For i = 1 To 9
            For j = 1 To 9
                arrTBox(i, j).ForeColor = Color.Black
            Next
        Next
    End Sub

    ''' <summary>
    ''' Applies the entry typed into tBox at (zeile, spalte) and returns True when it was rejected.
    ''' A lone space means the cell was cleared, so its candidates are rebuilt; otherwise every
    ''' character must be a digit from 1 to 9.
    ''' </summary>
    Private Function check_eingabe(ByVal tBox As System.Windows.Forms.TextBox, _
                                   ByVal zeile As Integer, ByVal spalte As Integer) As Boolean

        Dim i, j, p, q, block_Zeile, block_Spalte As Integer
        Dim fehler As Boolean

        black_Buttons()

'"tBox besteht aus 1 Zeichen oder " ' = gelöscht"
        If tBox.Text = " " Then
            fill_Kandidaten(zeile, spalte, tBox)
        Else '"Inhalt loeschen"
            ' Each character is tested, so a string such as "357" passes and is later stored as
            ' the cell's candidate list, while "3a" raises a message for each bad character.
            For i = 0 To tBox.Text.Length - 1
                If tBox.Text.Substring(i, 1) < "1" Or tBox.Text.Substring(i, 1) > "9" Then
                fehler = True : MsgBox("ungültiges Zeichen") : End If
            Next

            ' Only a single digit is compared with the grid; a multi-digit candidate string skips
            ' the row, column and block tests.
            If tBox.Text.Length = 1 Then '"fehlerfreien tBox-Eintrag prüfen"
                If Not fehler Then '"Prüfung auf Fehler in Zeile"
                    For p = 1 To 9
                        If p <> spalte Then
                            ' Only solved neighbours count, since a longer string still holds
                            ' candidates.
                            If arrFeld(zeile, p).length = 1 Then
                                If arrFeld(zeile, p) = tBox.Text Then fehler = True : MsgBox("Fehler in Zeile")
                            End If
                        End If
                    Next
                End If
                If Not fehler Then '"Prüfung auf Fehler in Spalte"
                    For q = 1 To 9
                        If q <> zeile Then
                            If arrFeld(q, spalte).length = 1 Then
                                If arrFeld(q, spalte) = tBox.Text Then fehler = True : MsgBox("Fehler in Spalte")
                            End If
                        End If
                    Next
                End If
                If Not fehler Then '"Prüfung auf Fehler im theor. Block"
                    ' Top-left corner of the cell's block: for zeile 5 this gives 5 - (4 Mod 3) =
                    ' 4, so rows 4 to 6 are scanned; spalte is handled the same way.
                    block_Zeile = zeile - (zeile - 1) Mod 3
                    block_Spalte = spalte - (spalte - 1) Mod 3
                    For q = block_Zeile To block_Zeile + 2
                        For p = block_Spalte To block_Spalte + 2
                            ' Cells sharing the row or column were compared above, so only the
                            ' four block cells in other rows and columns are visited.
                            If q <> zeile And p <> spalte Then
                                If arrFeld(q, p).length = 1 Then
                                    If arrFeld(q, p) = tBox.Text Then fehler = True : MsgBox("Fehler in Block")
                                End If
                            End If
                        Next
                    Next
                End If
            ElseIf tBox.Text.Length = 0 Then : fill_Kandidaten(zeile, spalte, tBox)
                ' An emptied box is rebuilt from its neighbours; if that leaves it a single
                ' character, every unsolved cell in the grid has its candidates rebuilt too.
                If arrFeld(zeile, spalte).length = 1 Then
                    For i = 1 To 9
                        For j = 1 To 9
                            If arrFeld(i, j).length <> 1 Then
                                fill_Kandidaten(i, j, arrTBox(i, j))
                            End If
                        Next
                    Next
                End If
            End If
        End If

        ' A rejected entry is wiped and left in large red type; arrFeld is not written on this
        ' path.
        If fehler Then
            tBox.Font = Font20.Font
            tBox.ForeColor = Color.Red
            tBox.Text = "" '= fehlerhafte Eingabe löschen
        Else '"kein Fehler"
            ' This string comparison stores any text sorting above a single space, which excludes
            ' an empty box and a lone space.
            If tBox.Text > " " Then
                tBox.ForeColor = Color.Black
                arrFeld(zeile, spalte) = tBox.Text
            End If
            ' A single digit is a solved cell: reduce_NachbarKand is called for its position, and
            ' the box takes the large font and the value from arrFeld.
            If tBox.Text.Length = 1 And tBox.Text <> " " Then
                reduce_NachbarKand(zeile, spalte)
                tBox.Text = arrFeld(zeile, spalte)
                tBox.Font = Font20.Font
            Else '"tBox.Text = leerer String"
                ' Candidate strings and cleared boxes use the small multiline font; with
                ' candidates hidden the box shows just a space, the marker the first branch treats
                ' as a cleared cell.
                If _KandVisible Then
                    tBox.Text = arrFeld(zeile, spalte)
                Else 'nur leeren String eintragen
                    tBox.Text = " "
                End If
                tBox.Font = Font10.Font
                tBox.Multiline = True
            End If
        End If
        Return fehler
    End Function

    ''' <summary>
    ''' Recomputes one cell's candidates from scratch: it starts from all nine digits and hands each
    ''' solved digit in the cell's row, column and block to erase_Kandidat, together with the cell's
    ''' string, its position and its box. Any solved value or candidate list the cell held before is
    ''' overwritten.
    ''' </summary>
    Private Sub fill_Kandidaten(ByVal zeile As Integer, ByVal spalte As Integer, ByVal tBox As System.Windows.Forms.TextBox)
        Dim zz, sp As Integer
        Dim p, q As Integer
        Dim block_Zeile As Integer
        Dim block_Spalte As Integer

        arrFeld(zeile, spalte) = "123456789"
        For sp = 1 To 9
            If sp <> spalte Then
                If arrFeld(zeile, sp).length = 1 Then
                    erase_Kandidat(arrFeld(zeile, sp), arrFeld(zeile, spalte), zeile, spalte, arrTBox(zeile, spalte))
                End If
            End If
        Next
        For zz = 1 To 9
            If zz <> zeile Then
                If arrFeld(zz, spalte).length = 1 Then
                    erase_Kandidat(arrFeld(zz, spalte), arrFeld(zeile, spalte), zeile, spalte, arrTBox(zeile, spalte))
                End If
            End If
        Next
        ' Same block corner as in check_eingabe; block cells in the cell's row or column are
        ' skipped because the two loops above already covered them.
        block_Zeile = zeile - (zeile - 1) Mod 3
        block_Spalte = spalte - (spalte - 1) Mod 3
        For q = block_Zeile To block_Zeile + 2
            For p = block_Spalte To block_Spalte + 2
                If q <> zeile And p <> spalte Then
                    If arrFeld(q, p).length = 1 Then
                        erase_Kandidat(arrFeld(q, p), arrFeld(zeile, spalte), zeile, spalte, arrTBox(zeile, spalte))
                    End If
                End If
            Next
        Next

        ' The box is refreshed only while candidates are shown; otherwise arrFeld changes but the
        ' box keeps its text.
        If _KandVisible Then
            tBox.Text = arrFeld(zeile, spalte)
            tBox.Font = Font10.Font
            tBox.ForeColor = Color.Black
            tBox.Multiline = True
        End If
    End Sub

    ''' <summary>
    ''' Parameterless overload that calls fill_Kandidat for each of the 81 cells, row by row.
    ''' </summary>
    Private Sub fill_Kandidaten()
        Dim zeile, spalte As Integer

        For zeile = 1 To 9
            For spalte = 1 To 9
                fill_Kandidat(zeile, spalte)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Checks each block and digit for a row confinement: every block cell where find_Ziffer
    ''' returns 1 lies in one row, and that row holds the digit in unsolved cells outside the block.
    ''' With delete False those outside cells turn orange and the in-block ones red; with delete
    ''' True the outside candidates are erased and the in-block boxes set black.
    ''' </summary>
    Private Function show_BZauss(ByVal delete As Boolean) As Boolean
        Dim zz, sp, ziffer, aktBlock As Integer
        Dim eintrag, gefunden As Boolean

        Dim p, q As Integer
        Dim block_Zeile As Integer
        Dim block_Spalte As Integer

        ' Counts indexed by grid coordinate; only the current block's three indices are used, and
        ' index 0 never is.
        Dim arrZeile As Array = Array.CreateInstance(GetType(Integer), 10)
        Dim arrSpalte As Array = Array.CreateInstance(GetType(Integer), 10)

        For aktBlock = 1 To 9
            ' For example, aktBlock 5 gives row Int(4/3)*3+1 = 4 and column (4 Mod 3)*3+1 = 4.
            block_Zeile = Int((aktBlock - 1) / 3) * 3 + 1 '= obere Koordinate jeden Blocks
            block_Spalte = ((aktBlock - 1) Mod 3) * 3 + 1 '= linke Koordinate jeden Blocks
            For ziffer = 1 To 9
                Array.Clear(arrZeile, 1, 9)
                Array.Clear(arrSpalte, 1, 9)
                ' A digit with no cell in the block leaves zz on the block's top row, whose count 0
                ' rules the block out below.
                zz = block_Zeile

                For q = block_Zeile To block_Zeile + 2
                    For p = block_Spalte To block_Spalte + 2
                        ' Counts the digit per block row and keeps the last row holding it in zz.
                        If find_Ziffer(ziffer.ToString, q, p) = 1 Then
                            arrZeile(q) += 1 : zz = q
                            arrSpalte(p) += 1 : sp = p
                        End If
                    Next
                Next

                ' eintrag True rules the block out for this digit.
                eintrag = False

                For q = block_Zeile To block_Zeile + 2
                    ' The block qualifies only when row zz holds the digit and no other block row
                    ' does; counts 0, 2, 1 over rows 1 to 3 leave zz at 3 and are rejected because
                    ' row 2 is non-zero.
                    If q = zz And arrZeile(q) = 0 Then eintrag = True Else If q <> zz And arrZeile(q) > 0 Then eintrag = True
                Next

                Dim Faktor As Integer = 0
                For p = 1 To 9
                    Faktor += find_Ziffer(ziffer.ToString, zz, p)
                Next
                ' If the whole row's total equals the block part's count, there is nothing outside
                ' the block to eliminate.
                If Faktor = arrZeile(zz) Then eintrag = True

                If Not eintrag Then
                    Dim Faktor_oZ As Integer = 0
                    Dim Faktor_uZ As Integer = 0

                    ' The same comparison over unsolved cells only. Example: digit 7 at (2,1) and
                    ' (2,3) in block 1 and also at (2,8) gives Faktor_oZ 3 against Faktor_uZ 2, so
                    ' (2,8) is the target.
                    For p = 1 To 9
                        If arrFeld(zz, p).length > 1 Then Faktor_oZ += find_Ziffer(ziffer.ToString, zz, p)
                    Next
                    For p = block_Spalte To block_Spalte + 2
                        If arrFeld(zz, p).length > 1 Then Faktor_uZ += find_Ziffer(ziffer.ToString, zz, p)
                    Next

                    If Faktor_oZ > Faktor_uZ Then '= Block-Zeilenausschluß
                        '"Kand. eintragen"
                        For p = 1 To 9
                            If find_Ziffer(ziffer.ToString, zz, p) = 1 And arrFeld(zz, p).length > 1 Then
                                If Not delete Then
                                    arrTBox(zz, p).forecolor = Color.Orange
                                Else
                                    ' Only candidates outside the block are erased, those the
                                    ' marking pass colours orange. In-block cells prove the rule.
                                    If p < block_Spalte Or p > block_Spalte + 2 Then
                                        erase_Kandidat(ziffer.ToString, arrFeld(zz, p), zz, p, arrTBox(zz, p))
                                    End If
                                End If
                            End If
                        Next
                        For p = block_Spalte To block_Spalte + 2
                            If find_Ziffer(ziffer.ToString, zz, p) = 1 And arrFeld(zz, p).length > 1 Then
                                If Not delete Then
                                    arrTBox(zz, p).forecolor = Color.Red
                                Else
                                    arrTBox(zz, p).forecolor = Color.Black
                                End If
                            End If
                        Next

                        ' Once any block and digit qualify, gefunden stays True, so the result
                        ' tells whether anything was found across the grid.
                        gefunden = True
                    End If
                End If
            Next
        Next
        Return gefunden
    End Function

#End Region

End Class
