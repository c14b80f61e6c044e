Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form

#Region " --- Löschfunktionen --- "
    ''' <summary>
    ''' Two-pass rule. With delete False it only colours cells; with delete True it erases the
    ''' candidates the marking pass colours orange, those in the column outside the frame.
    ''' Returns True only if some digit matched; otherwise it keeps the default False.
    ''' </summary>
    Private Function show_BSauss(ByVal delete As Boolean) As Boolean
        ' Behandelt Ausschlussprinzip im Bereich
        'common vars
        Dim arrCount1 As Array = Array.CreateInstance(GetType(Int32), 10) 'Zählt vorhandene Ziffern je Zeile im Bereich
        Dim arrCount2 As Array = Array.CreateInstance(GetType(Int32), 10) 'Zählt vorhandene Ziffern je Spalte im Bereich
        Dim Count1 As Integer
        Dim count2Row As Integer 'Markiert Zeile, in der Ziffer steht (aktuell keine Verwendung)
        Dim count2Col As Integer 'Markiert Spalte, in der Ziffer zuletzt gefunden wurde
        Dim minZeile, minSpalte As Integer
        Dim aktZeile, aktBlock, z, s As Integer
        Dim fuellen As Boolean
        Dim change, marked As Integer

        For aktBlock = 1 To 9
            ' First row of the frame. Example: aktBlock = 5 gives Int(4 / 3) * 3 + 1 = 4.
            minZeile = Int((aktBlock - 1) / 3) * 3 + 1 '1,1,1,4,4,4,7,7,7
            minSpalte = ((aktBlock - 1) Mod 3) * 3 + 1 '1,4,7,1,4,7,1,4,7

            For z = 1 To 9
                ' Index 0 is never used; rows, columns and digits 1..9 index the arrays directly,
                ' so only slots 1..9 are reset per digit.
                Array.Clear(arrCount1, 1, 9)
                Array.Clear(arrCount2, 1, 9)
                count2Col = minSpalte
                ''count possible cands
                For aktZeile = minZeile To minZeile + 2
                    For s = minSpalte To minSpalte + 2               'count cands in 3x3 frame
                        If find_Ziffer(z.ToString(), aktZeile, s) = 1 Then
                            arrCount1(aktZeile) += 1
                            count2Row = aktZeile
                            arrCount2(s) += 1
                            count2Col = s
                        End If
                    Next
                Next
                ' fuellen set to True means this digit is skipped. It stays False only when every
                ' candidate counted in the frame lies in column count2Col.
                fuellen = False
                ''search single cand in arrCount2
                For s = minSpalte To minSpalte + 2 'check a double-cand in 3x3-row
                    ' A zero count here means z was not found in the frame on this pass, and
                    ' count2Col is still the frame's first column.
                    If s = count2Col And arrCount2(s) = 0 Then
                        fuellen = True
                    ElseIf s <> count2Col And arrCount2(s) > 0 Then
                        fuellen = True
                    End If
                Next
                'search ziffer outside current row, is cand in current trow
                Count1 = 0
                For aktZeile = 1 To 9
                    Count1 += find_Ziffer(z.ToString(), aktZeile, count2Col)
                Next
                If Count1 = arrCount1(count2Col) Then fuellen = True

                If Not fuellen Then
                    'check all cells in current row/col to enable deletereset
                    change = 0
                    marked = 0
                    ' change counts candidate z in unsolved cells of the whole column; marked
                    ' counts the same within the frame's three rows.
                    For aktZeile = 1 To 9 'col
                        If arrFeld(aktZeile, count2Col).length > 1 Then change += find_Ziffer(z.ToString(), aktZeile, count2Col)
                    Next
                    For aktZeile = minZeile To minZeile + 2 'row
                        If arrFeld(aktZeile, count2Col).length > 1 Then marked += find_Ziffer(z.ToString(), aktZeile, count2Col)
                    Next
                    ' A larger column total means z also appears outside the frame in that column,
                    ' so there is something to rule out.
                    If change > marked Then
                        For aktZeile = 1 To 9 'col
                            If find_Ziffer(z.ToString(), aktZeile, count2Col) = 1 And arrFeld(aktZeile, count2Col).length > 1 Then
                                If delete = False Then
                                    arrTBox(aktZeile, count2Col).forecolor = Color.Orange
                                Else
                                    ' Only cells outside the frame are erased; the frame's own
                                    ' cells keep their candidate.
                                    If aktZeile < minZeile Or aktZeile > minZeile + 2 Then
                                        erase_Kandidat(z.ToString(), arrFeld(aktZeile, count2Col), aktZeile, count2Col, arrTBox(aktZeile, count2Col))
                                    End If
                                End If
                            End If
                        Next
                        For aktZeile = minZeile To minZeile + 2 'row
                            If find_Ziffer(z.ToString(), aktZeile, count2Col) = 1 And arrFeld(aktZeile, count2Col).length > 1 Then
                                If delete = False Then
                                    arrTBox(aktZeile, count2Col).forecolor = Color.Red
                                Else
                                    ' On the delete pass the frame's own cells, shown red while
                                    ' marking, go back to black.
                                    arrTBox(aktZeile, count2Col).forecolor = Color.Black
                                End If
                            End If
                        Next
                        show_BSauss = True
                    End If
                End If
            Next
        Next
    End Function

    ''' <summary>
    ''' Looks at one row at a time. If digit z appears as a candidate in only one box segment of
    ''' that row, z can be ruled out in the other rows of that box. Returns True if any row and
    ''' digit matched.
    ''' </summary>
    Private Function show_ZBauss(ByVal delete As Boolean) As Boolean
        'Vergleicht gleiche Zeile, aber in anderem 3x3-Bereich
        Dim arrCountStart As Array = Array.CreateInstance(GetType(Int32), 4) 'Markiert die Bereiche, in denen die Ziffer steht
        Dim marked As Integer, aktBereichRow As Integer, minZeile As Integer
        Dim aktSpalte, aktZeile, z As Integer
        Dim valid, delBereich As Boolean

        For aktZeile = 1 To 9 'behandle einer Zeile
            For z = 1 To 9 'für jede Ziffer
                valid = False 'bedingungen prüfen, ob Löschung/Übereinstimmung
                ' Slots 1..3 stand for the column segments 1..3, 4..6 and 7..9.
                Array.Clear(arrCountStart, 1, 3)
                'suche 1. Ziffer im 1. bereichzeilenSpalte 1..3
                For aktSpalte = 1 To 3
                    ' A cell whose entry has a single character is not counted, so solved cells
                    ' never count as candidates.
                    If find_Ziffer(z.ToString(), aktZeile, aktSpalte) = 1 And arrFeld(aktZeile, aktSpalte).length > 1 Then
                        arrCountStart(1) = 1
                        marked = 1
                    End If
                Next
                'suche 1. Ziffer im 2. bereichzeilenSpalte 4..6
                For aktSpalte = 4 To 6
                    If find_Ziffer(z.ToString(), aktZeile, aktSpalte) = 1 And arrFeld(aktZeile, aktSpalte).length > 1 Then
                        arrCountStart(2) = 1
                        marked = 4
                    End If
                Next
                'suche 1. Ziffer im 3. bereichzeilenSpalte 7..9
                For aktSpalte = 7 To 9
                    If find_Ziffer(z.ToString(), aktZeile, aktSpalte) = 1 And arrFeld(aktZeile, aktSpalte).length > 1 Then
                        arrCountStart(3) = 1
                        marked = 7
                    End If
                Next

                ' Exactly one segment holds z, so marked was set on this same pass and is that
                ' segment's first column. Example: z only in columns 4..6 gives marked = 4.
                If arrCountStart(1) + arrCountStart(2) + arrCountStart(3) = 1 Then 'arr_CountStart
                    'finde bereichs-zeile, in der 1. ziffer steht
                    minZeile = Int((aktZeile - 1) / 3) * 3 + 1 '1,1,1,4,4,4,7,7,7
                    ' für je 3 Spalten aktueller bereich gleiche Ziffer suchen: 
                    ' finde Ziff im aktuellen zeilBereich in anderer Zeile
                    For aktBereichRow = minZeile To minZeile + 2
                        'prüfe komplette bereichzeile, equivalent of arrCount1
                        For aktSpalte = marked To marked + 2
                            If find_Ziffer(z.ToString(), aktBereichRow, aktSpalte) = 1 And arrFeld(aktBereichRow, aktSpalte).length > 1 Then
                                ' Only a candidate in another row of the box can be removed; if
                                ' all of them sit in aktZeile, the box is left unchanged.
                                If aktBereichRow <> aktZeile Then valid = True
                            End If
                        Next
                    Next
                    If valid = True Then
                        'check all cells in current row/col to enable deletereset
                        For aktBereichRow = minZeile To minZeile + 2
                            For aktSpalte = marked To marked + 2
                                If find_Ziffer(z.ToString(), aktBereichRow, aktSpalte) = 1 And arrFeld(aktBereichRow, aktSpalte).length > 1 Then
                                    If delete = False Then
                                        If aktBereichRow = aktZeile Then
                                            arrTBox(aktBereichRow, aktSpalte).forecolor = Color.Red
                                        Else
                                            arrTBox(aktBereichRow, aktSpalte).forecolor = Color.Orange
                                        End If
                                    Else
                                        ' Same two-pass rule as in show_BSauss: only the box's other
                                        ' rows, coloured orange by the marking pass, are erased.
                                        If aktBereichRow <> aktZeile Then
                                            erase_Kandidat(z.ToString(), arrFeld(aktBereichRow, aktSpalte), aktBereichRow, aktSpalte, arrTBox(aktBereichRow, aktSpalte))
                                        End If
                                    End If
                                End If
                            Next
                        Next
                        ' delBereich starts False and collects matches over all rows and digits.
                        delBereich = delBereich Or valid
                    End If
                End If 'marked
            Next
        Next
        Return delBereich 'Funtion called inside while cycles
    End Function

    ''' <summary>
    ''' Column counterpart of show_ZBauss. If z appears in only one box segment of a column, it is
    ''' ruled out in the other columns of that box. Red marks the column itself and orange marks the
    ''' cells to erase.
    ''' </summary>
    Private Function show_SBauss(ByVal delete As Boolean) As Boolean
        'Vergleicht gleiche 3x3-Bereiche, aber in anderer Spalte
        Dim arrCountStart As Array = Array.CreateInstance(GetType(Int32), 4) 'Markiert die Bereiche, in denen die Ziffer steht
        Dim marked As Integer, minSpalte As Integer, aktBereichCol As Integer
        Dim aktSpalte, aktZeile, z As Integer
        Dim valid, delBereich As Boolean


        For aktSpalte = 1 To 9 'behandle einer Spalte
            For z = 1 To 9 'für jede Ziffer
                valid = False 'bedingungen prüfen, ob Löschung/Übereinstimmung
                Array.Clear(arrCountStart, 1, 3)
                'suche 1. Ziffer im 1. bereichzeilenSpalte 1..3
                For aktZeile = 1 To 3
                    If find_Ziffer(z.ToString(), aktZeile, aktSpalte) = 1 And arrFeld(aktZeile, aktSpalte).length > 1 Then
                        arrCountStart(1) = 1
                        marked = 1
                    End If
                Next
                'suche 1. Ziffer im 2. bereichzeilenSpalte 4..6
                For aktZeile = 4 To 6
                    If find_Ziffer(z.ToString(), aktZeile, aktSpalte) = 1 And arrFeld(aktZeile, aktSpalte).length > 1 Then
                        arrCountStart(2) = 1
                        marked = 4
                    End If
                Next
                'suche 1. Ziffer im 3. bereichzeilenSpalte 7..9
                For aktZeile = 7 To 9
                    If find_Ziffer(z.ToString(), aktZeile, aktSpalte) = 1 And arrFeld(aktZeile, aktSpalte).length > 1 Then
                        arrCountStart(3) = 1
                        marked = 7
                    End If
                Next

                ' marked is the first row of the only segment holding z, set on this same pass.
                If arrCountStart(1) + arrCountStart(2) + arrCountStart(3) = 1 Then 'arr_CountStart
                    'finde bereichs-spalte, in der 1. ziffer steht
                    minSpalte = Int((aktSpalte - 1) / 3) * 3 + 1 '1,1,1,4,4,4,7,7,7
                    ' für je 3 Zeilen aktueller bereich gleiche Ziffer suchen: 
                    ' finde Ziff im aktuellen spaltBereich in anderer Spalte
                    For aktBereichCol = minSpalte To minSpalte + 2
                        'prüfe komplette bereichspalte
                        For aktZeile = marked To marked + 2
                            If find_Ziffer(z.ToString(), aktZeile, aktBereichCol) = 1 And arrFeld(aktZeile, aktBereichCol).length > 1 Then
                                ' A match in aktSpalte itself is not enough; something must be
                                ' removable in a neighbouring column.
                                If aktBereichCol <> aktSpalte Then valid = True
                            End If
                        Next
                    Next
                    If valid = True Then
                        'check all cells in current row/col to enable deletereset
                        For aktBereichCol = minSpalte To minSpalte + 2
                            For aktZeile = marked To marked + 2
                                If find_Ziffer(z.ToString(), aktZeile, aktBereichCol) = 1 And arrFeld(aktZeile, aktBereichCol).length > 1 Then
                                    If delete = False Then
                                        If aktBereichCol = aktSpalte Then
                                            arrTBox(aktZeile, aktBereichCol).forecolor = Color.Red
                                        Else
                                            arrTBox(aktZeile, aktBereichCol).forecolor = Color.Orange
                                        End If
                                    Else
                                        If aktBereichCol <> aktSpalte Then
                                            erase_Kandidat(z.ToString(), arrFeld(aktZeile, aktBereichCol), aktZeile, aktBereichCol, arrTBox(aktZeile, aktBereichCol))
                                        End If
                                    End If
                                End If
                            Next
                        Next
                        delBereich = delBereich Or valid
                    End If
                End If 'marked
            Next
        Next
        Return delBereich 'Funtion called inside while cycles
    End Function
#End Region

#Region " -----------------Zeichenfunktionen-------------------- "
    ''' <summary>
    ''' Writes the stored candidate string into the cell's box, but only for boxes whose font size
    ''' is Font10's size or 9.75. Boxes with any other size are left unchanged.
    ''' </summary>
    Private Sub fill_Kandidat(ByVal zeile As Integer, ByVal spalte As Integer)
        Dim groesse As Single
        groesse = arrTBox(zeile, spalte).font.size
        If groesse = Font10.Font.Size Or groesse = 9.75 Then
            arrTBox(zeile, spalte).Text = arrFeld(zeile, spalte)
        End If
    End Sub 'fill_Kandidat
#End Region
End Class
