' Holds the candidate-digit logic of a Sudoku form: each of the 81 cells keeps a string of its
' remaining candidate digits in arrFeld, mirrored in a TextBox in arrTBox at the same index, and a
' string of length one counts as a solved cell. Count_Kandidaten searches rows, columns and blocks
' for hidden singles and can mark them in red through red_TBox. reduce_NachbarKand removes a
' solved digit from every peer cell through erase_Kandidat, which calls erase_KandZiffer and also
' redraws the box. All methods read and write the shared grid directly, so the grid and the
' TextBoxes must be filled before any of them is called. tooltips assigns the help texts for the
' solving buttons.
Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid of candidate strings, indexed 1 to 9 in both dimensions; index 0 is allocated but never
    ''' read by the loops here. Declaring it as Array makes element access late-bound, so calls like
    ''' .length on a cell are resolved at run time.
    ''' </summary>
    Private arrFeld As Array = Array.CreateInstance(GetType(String), 10, 10)
    ''' <summary>
    ''' TextBox shown for each grid cell, using the same 1-to-9 indices as arrFeld.
    ''' </summary>
    Private arrTBox As Array = Array.CreateInstance(GetType(TextBox), 10, 10)
    Private arrAusschluss As Array = Array.CreateInstance(GetType(Boolean), 10, 10)
    ''' <summary>
    ''' One ToolTip component shared by all the buttons set up in tooltips.
    ''' </summary>
    Private toolTipp As ToolTip = New ToolTip

    'Wird vom Windows Form-Designer benötigt.

    Public Sub New()
        ' Field initializers run right after MyBase.New, so the grid arrays exist before
        ' InitializeComponent builds the controls.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Releases the designer's components container only on an explicit dispose, then lets the Form
    ''' base class release its own resources.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Returns True as soon as any character of Kand2 also occurs in Kand1, so "37" and "179" give
    ''' True because of the shared 7. If either string is empty, no comparison runs and the result
    ''' is False.
    ''' </summary>
    Private Function check_SchnittMenge(ByVal Kand1 As String, ByVal Kand2 As String) As Boolean
        Dim j As Integer, i As Integer, ch As Boolean
        For i = 0 To Kand2.Length - 1
            For j = 0 To Kand1.Length - 1
                If Kand1.Substring(j, 1) = Kand2.Substring(i, 1) Then
                    ch = True
                    Exit For
                End If
            Next
            ' Leaves the outer loop too, because the inner Exit For only ends the loop over Kand1.
            If ch Then Exit For
        Next
        Return ch
    End Function

    ''' <summary>
    ''' Looks for hidden singles of one digit. A row, column or block qualifies when exactly one
    ''' unsolved cell there still lists the digit. It returns True if any unit qualifies, so with
    ''' show False it only tests and leaves the grid unchanged.
    ''' </summary>
    Private Function Count_Kandidaten(ByVal ziffer As String, ByVal show As Boolean) As Boolean
        Dim i As Integer, kBlock As Integer, kSpalte As Integer, cntKand As Integer, ko As Boolean
        Dim zi As Integer, sp As Integer, kZeile As Integer, k As Integer, j As Integer
        For i = 1 To 9
            cntKand = 0
            For j = 1 To 9
                For k = 0 To arrFeld(i, j).length - 1
                    If arrFeld(i, j).substring(k, 1) = ziffer Then
                        If arrFeld(i, j).length > 1 Then
                            cntKand += 1
                            zi = i : sp = j
                        Else
                            ' A solved cell that already holds the digit pushes the count to 9,
                            ' and later increments only raise it further, so the unit can never
                            ' reach exactly 1.
                            cntKand = 9
                        End If
                    End If
                Next
            Next
            ' With a count of 1, zi and sp still hold the single matching cell. When show is True,
            ' that cell is solved at once. A later column or block pass then sees it as a solved
            ' cell, which stops the same cell from being reported a second time.
            If cntKand = 1 Then
                ko = True
                If show Then
                    arrFeld(zi, sp) = ziffer
                    red_TBox(ziffer, zi, sp)
                End If
            End If
        Next
        For j = 1 To 9
            cntKand = 0
            For i = 1 To 9
                For k = 0 To arrFeld(i, j).length - 1
                    If arrFeld(i, j).substring(k, 1) = ziffer Then
                        If arrFeld(i, j).length > 1 Then
                            cntKand += 1
                            zi = i : sp = j
                        Else
                            cntKand = 9
                        End If
                    End If
                Next
            Next
            If cntKand = 1 Then
                ko = True
                If show Then
                    arrFeld(zi, sp) = ziffer
                    red_TBox(ziffer, zi, sp)
                End If
            End If
        Next
        For kBlock = 1 To 9
            cntKand = 0
            ' Maps block numbers 1 to 9 to their top-left cell in reading order. For kBlock 5,
            ' Int(4/3)*3+1 gives row 4 and (4 Mod 3)*3+1 gives column 4. For kBlock 9 the result
            ' is row 7, column 7.
            kZeile = Int((kBlock - 1) / 3) * 3 + 1
            kSpalte = ((kBlock - 1) Mod 3) * 3 + 1
            For i = kZeile To kZeile + 2
                For j = kSpalte To kSpalte + 2
                    For k = 0 To arrFeld(i, j).length - 1
                        If arrFeld(i, j).substring(k, 1) = ziffer Then
                            If arrFeld(i, j).length > 1 Then
                                cntKand += 1
                                zi = i : sp = j
                            Else
                                cntKand = 9
                            End If
                        End If
                    Next
                Next
            Next
            If cntKand = 1 Then
                ko = True
                If show Then
                    arrFeld(zi, sp) = ziffer
                    red_TBox(ziffer, zi, sp)
                End If
            End If
        Next
        Return ko
    End Function

    ''' <summary>
    ''' Removes the digit of the solved cell at zeile/spalte from the candidate lists of its row,
    ''' column and block. Cells of length 1 are skipped, so solved values are never erased.
    ''' </summary>
    Private Sub reduce_NachbarKand(ByVal zeile As Integer, ByVal spalte As Integer)
        Dim ziffer As String = arrFeld(zeile, spalte), j As Integer, ii As Integer, jj As Integer
        For j = 1 To 9
            If j <> spalte Then
                If arrFeld(zeile, j).length > 1 Then _
                    erase_Kandidat(ziffer, arrFeld(zeile, j), zeile, j, arrTBox(zeile, j))
            End If
        Next
        For j = 1 To 9
            If j <> zeile Then
                If arrFeld(j, spalte).length > 1 Then _
                    erase_Kandidat(ziffer, arrFeld(j, spalte), j, spalte, arrTBox(j, spalte))
            End If
        Next
        ' zeile - (zeile-1) Mod 3 is the first row of the cell's block. For example, row 5 gives 5
        ' - 1 = 4, so rows 4 to 6 are visited. Columns are handled the same way.
        For ii = zeile - (zeile - 1) Mod 3 To zeile - (zeile - 1) Mod 3 + 2
            For jj = spalte - (spalte - 1) Mod 3 To spalte - (spalte - 1) Mod 3 + 2
                ' Skips every cell in the block that shares the row or the column, since the two
                ' loops above already handled those cells.
                If ii <> zeile And jj <> spalte Then
                    If arrFeld(ii, jj).length > 1 Then _
                        erase_Kandidat(ziffer, arrFeld(ii, jj), ii, jj, arrTBox(ii, jj))
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Removes every digit of ziffern from kandListe, writes the result back to the grid and
    ''' redraws the cell's TextBox in the small black font. For example, ziffern "5" with the list
    ''' "2579" leaves "279". If the list loses all its digits, the cell ends up as an empty string.
    ''' </summary>
    Private Function erase_Kandidat(ByVal ziffern As String, ByVal kandListe As String, ByVal zeile As Integer, _
                                    ByVal spalte As Integer, ByVal tBox As TextBox) As String
        Dim jj As Integer, ii As Integer, ziffer As String
        For ii = 0 To ziffern.Length - 1
            ziffer = ziffern.Substring(ii, 1)
            ' Each call removes only one occurrence. The loop bound is evaluated once, from the
            ' starting length, so repeated calls also clear duplicate occurrences of the digit.
            For jj = 0 To kandListe.Length - 1
                kandListe = erase_KandZiffer(ziffer, kandListe)
            Next jj
        Next
        arrFeld(zeile, spalte) = kandListe
        tBox.Font = Font10.Font : tBox.ForeColor = Color.Black
        ' When candidates are hidden, a single space is shown instead of the list, while the grid
        ' still keeps the full list.
        If _KandVisible Then tBox.Text = kandListe Else tBox.Text = " "
        Return kandListe
    End Function

    ''' <summary>
    ''' Removes only the first occurrence of ziffer by joining the text before and after it. For
    ''' example, "7" removed from "279" gives "29". A list without the digit comes back unchanged.
    ''' </summary>
    Private Function erase_KandZiffer(ByVal ziffer As String, ByVal liste As String) As String
        Dim ii As Integer
        For ii = 0 To liste.Length - 1
            If ziffer = liste.Substring(ii, 1) Then
                liste = liste.Substring(0, ii) & liste.Substring(ii + 1, liste.Length - ii - 1)
                Exit For
            End If
        Next
        Return liste
    End Function

    ''' <summary>
    ''' Returns 1 if the cell's candidate string contains the digit. Otherwise the function returns
    ''' the Integer default of 0, because it is never assigned in that case.
    ''' </summary>
    Private Function find_Ziffer(ByVal ziffer As String, ByVal zeile As Integer, ByVal spalte As Integer) As Integer
        Dim ii As Integer
        For ii = 0 To arrFeld(zeile, spalte).length - 1
            If arrFeld(zeile, spalte).substring(ii, 1) = ziffer Then
                find_Ziffer = 1
            End If
        Next
    End Function

    ''' <summary>
    ''' Shows a digit in the large red font, which marks a cell solved by Count_Kandidaten.
    ''' erase_Kandidat switches a box back to the small black font.
    ''' </summary>
    Private Sub red_TBox(ByVal ziffer As String, ByVal z As Integer, ByVal s As Integer)
        arrTBox(z, s).text = ziffer
        arrTBox(z, s).Font = Font20.Font
        arrTBox(z, s).ForeColor = Color.Red
    End Sub

#Region "Tooltips"

    Private Sub tooltips()
        ' One text is shared by the nine digit buttons btn1 to btn9.
        Dim tTipBtns As String = "Suche von 'Hidden Singles' " & vbCrLf & _
                                "durch Anzeige der Sperrungen von " & vbCrLf & _
                                "Zeilen, Spalten und Blöcken"
        toolTipp.SetToolTip(btn1, tTipBtns) : toolTipp.SetToolTip(btn2, tTipBtns)
        toolTipp.SetToolTip(btn3, tTipBtns) : toolTipp.SetToolTip(btn4, tTipBtns)
        toolTipp.SetToolTip(btn5, tTipBtns) : toolTipp.SetToolTip(btn6, tTipBtns)
        toolTipp.SetToolTip(btn7, tTipBtns) : toolTipp.SetToolTip(btn8, tTipBtns)
        toolTipp.SetToolTip(btn9, tTipBtns)
        toolTipp.SetToolTip(btnX, "Ausblenden der Sperrungen")
        toolTipp.SetToolTip(btnFillScan, "Anzeige einer oder mehrerer 'Hidden Single' " & vbCrLf & _
                                      "zur ausgewählten Ziffer.")
        toolTipp.SetToolTip(btnSetScan, "Fixieren der rot angezeigten 'Hidden Singles'.")
        Dim tTipKand As String = "blenden der Kandidaten" & vbCrLf & _
                                "für alle Felder."
        ' The prefixes "Ein" and "Aus" join the shared ending to form the words for showing and
        ' hiding the candidates.
        toolTipp.SetToolTip(btnShowKand, "Ein" & tTipKand)
        toolTipp.SetToolTip(btnHideKand, "Aus" & tTipKand)
        Dim tTip As String
        ' Shared opening sentence for the four pointing and box-line buttons, each of which adds
        ' its own continuation.
        tTip = "Bei einem Vorkommen eines Kandidaten"
        toolTipp.SetToolTip(btnShowBZauss, tTip & vbCrLf & _
                            "nur in einer Zeile eines Blocks" & vbCrLf & _
                            "können die Vorkommen außerhalb des Blocks" & vbCrLf & _
                            "in der gleichen Zeile gelöscht werden.")
        toolTipp.SetToolTip(btnElimBZauss, "Löschen der Kandidaten " & vbCrLf & _
                            "außerhalb des Blocks " & vbCrLf & _
                            "in der gleichen Zeile.")
        toolTipp.SetToolTip(btnShowBSauss, tTip & vbCrLf & _
                            "nur in einer Spalte eines Blocks " & vbCrLf & _
                            "können die Vorkommen außerhalb " & _
                            "des Blocks" & vbCrLf & _
                            "in der gleichen Spalte gelöscht werden.")
        toolTipp.SetToolTip(btnElimBSauss, "Löschen der Kandidaten " & vbCrLf & _
                            "außerhalb des Blocks " & vbCrLf & _
                            "in der gleichen Spalte.")
        toolTipp.SetToolTip(btnShowZBauss, tTip & vbCrLf & _
                            "nur in einem Block einer Zeile " & vbCrLf & _
                            "können die Vorkommen außerhalb " & _
                            "der Zeile " & vbCrLf & _
                            "im gleichen Block gelöscht werden.")
        toolTipp.SetToolTip(btnElimZBauss, "Löschen der Kandidaten " & vbCrLf & _
                            "außerhalb der Zeile " & vbCrLf & _
                            "im gleichen Block.")
        toolTipp.SetToolTip(btnShowSBauss, tTip & vbCrLf & _
                            "nur in einem Block einer Spalte " & vbCrLf & _
                            "können die Vorkommen außerhalb " & _
                            "der Spalte " & vbCrLf & _
                            "im gleichen Block gelöscht werden.")
        toolTipp.SetToolTip(btnElimSBauss, "Löschen der Kandidaten " & vbCrLf & _
                            "außerhalb der Spalte " & vbCrLf & _
                            "im gleichen Block.")
        'Naked Pair
        toolTipp.SetToolTip(btnShowDTwin, "Bei einem paarweise Auftreten von nur zwei Kandidaten " & vbCrLf & _
                            "in einem Block, einer Zeile oder einer Spalte (Naked Pair) " & vbCrLf & _
                            "können diese Ziffern in keinem anderen Feld " & vbCrLf & _
                            "des Blocks, der Zeile oder der Spalte auftreten.")
        toolTipp.SetToolTip(btnElimDTwKand, "Löschen der im Paar aufgetretenen Kandidaten (Naked Pair) " & vbCrLf & _
                            "aus allen Feldern außerhalb " & vbCrLf & _
                            "des Blocks, der Zeile oder der Spalte.")
        'hidden Pair
        toolTipp.SetToolTip(btnShowVTwin, "Treten zwei Ziffern nur in zwei Feldern " & vbCrLf & _
                            "eines Blocks, einer Zeile oder einer Spalte auf (Hidden Pair) " & vbCrLf & _
                            "können alle anderen Ziffern " & vbCrLf & _
                            "aus diesen beiden Feldern entfernt werden.")
        toolTipp.SetToolTip(btnElimVTwKand, "Löschen der übrigen Kandidaten, " & vbCrLf & _
                            "die mit einem Hidden Pair " & vbCrLf & _
                            "gemeinsam in einem Feld auftreten.")
        'Naked Triple
        toolTipp.SetToolTip(btnShowDTriple, "Bei einem gemeinsamen ausschließlichen Auftreten " & vbCrLf & _
                            "von drei Kandidaten in maximal drei gemeinsamen Feldern " & vbCrLf & _
                            "eines Blocks, einer Zeile oder einer Spalte auf (Naked Triple) " & vbCrLf & _
                            "können diese Ziffern in keinem anderen Feld " & vbCrLf & _
                            "des Blocks, der Zeile oder der Spalte vorkommen.")
        toolTipp.SetToolTip(btnElimDTrpKand, "Löschen der als Naked Triple aufgetretenen Kandidaten " & vbCrLf & _
                            "aus allen übrigen Feldern " & vbCrLf & _
                            "des Blocks, der Zeile oder der Spalte.")
        'hidden Triple
        toolTipp.SetToolTip(btnShowVTriple, "Treten drei Ziffern nur in drei Feldern " & vbCrLf & _
                            "eines Blocks, einer Zeile oder einer Spalte auf (Hidden Triple) " & vbCrLf & _
                            "können alle anderen Ziffern " & vbCrLf & _
                            "aus diesem Feld entfernt werden.")
        toolTipp.SetToolTip(btnElimVTrpKand, "Löschen der übrigen Kandidaten, " & vbCrLf & _
                            "die mit einem Hidden Triple " & vbCrLf & _
                            "gemeinsam in einem Feld auftreten.")
        'Naked Quadruple
        toolTipp.SetToolTip(btnShowDQuad, "Bei einem gemeinsamen ausschließlichen Auftreten " & vbCrLf & _
                            "von vier Kandidaten in maximal vier gemeinsamen Feldern " & vbCrLf & _
                            "eines Blocks, einer Zeile oder einer Spalte auf (Naked Quadruple) " & vbCrLf & _
                            "können diese Ziffern in keinem anderen Feld " & vbCrLf & _
                            "des Blocks, der Zeile oder der Spalte vorkommen.")
        toolTipp.SetToolTip(btnElimDQdKand, "Löschen der als Naked Quadruple aufgetretenen Kandidaten " & vbCrLf & _
                            "aus allen übrigen Feldern " & vbCrLf & _
                            "des Blocks, der Zeile oder der Spalte.")
        'hidden Quadruple
        toolTipp.SetToolTip(btnShowVQuad, "Treten drei Ziffern nur in drei Feldern " & vbCrLf & _
                            "eines Blocks, einer Zeile oder einer Spalte auf (Hidden Quadruple) " & vbCrLf & _
                            "können alle anderen Ziffern " & vbCrLf & _
                            "aus diesem Feld entfernt werden.")
        toolTipp.SetToolTip(btnElimVQdKand, "Löschen der übrigen Kandidaten, " & vbCrLf & _
                            "die mit einem Hidden Quadruple " & vbCrLf & _
                            "gemeinsam in einem Feld auftreten.")
    End Sub

#End Region

End Class
