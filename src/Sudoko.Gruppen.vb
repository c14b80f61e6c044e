Partial Public Class Sudoko
    Inherits Form

    ''' <summary>
    ''' Looks for groups of anzahl cells in each row, column and box, and either deletes
    ''' (delete) or colours the overlapping candidates in the other cells of that unit. Returns
    ''' True only if display mode coloured a group red.
    ''' </summary>
    Private Function show_allDQuads(ByVal delete As Boolean, ByVal anzahl As Integer) As Boolean
        ' Sucht in Kanten und Quadraten Gruppen von "anzahl" Feldern mit passenden Restkandidaten
        ' und streicht (delete) oder markiert diese Kandidaten in den übrigen Feldern.

        Dim quadrat, startSpalte, startZeile As Integer
        Dim abweichend, gefunden As Boolean
        Dim treffer As Integer                               ' Anzahl der Felder in der Gruppe
        Dim delete_lock, markiert As Boolean                 ' markiert: Rückgabewert
        Dim i, k, spalte, spalte2 As Integer
        Dim zeile, zeile2 As Integer
        Const arrMin As Integer = 10
        ' Room for a whole unit: more matching cells than anzahl fit too, and make no group.
        Dim arrGruppeZeile As Array = Array.CreateInstance(GetType(Integer), arrMin)
        Dim arrGruppeSpalte As Array = Array.CreateInstance(GetType(Integer), arrMin)
        Dim kandidaten As String                             ' Relais für den Kandidatenstring

        ' Überprüfe alle Y-Kanten
        For zeile = 1 To 9
            For spalte = 1 To 9
                ' Each cell with exactly anzahl candidates starts a fresh group, marked red only if
                ' it affects a cell itself. Index 0 of arrGruppeSpalte is that seed cell.
                treffer = 0
                delete_lock = False
                If arrFeld(zeile, spalte).length = anzahl Then arrGruppeSpalte(treffer) = spalte : treffer = 1 : kandidaten = arrFeld(zeile, spalte)
                If treffer = 1 Then
                    For spalte2 = 1 To 9
                        If spalte <> spalte2 Then
                            ' Cells with one candidate or more than anzahl candidates can
                            ' never join the group.
                            If arrFeld(zeile, spalte2).length <= anzahl And arrFeld(zeile, spalte2).length > 1 Then
                                abweichend = Not check_SubMenge(kandidaten, arrFeld(zeile, spalte2))
                                If Not abweichend Then arrGruppeSpalte(treffer) = spalte2 : treffer += 1
                            End If
                        End If
                    Next

                    ' The group counts only if exactly anzahl cells matched, the seed
                    ' included.
                    If treffer = anzahl Then
                        For spalte2 = 1 To 9
                            gefunden = False
                            ' The group's own cells are skipped, so only the other cells in
                            ' the row are touched.
                            For i = 0 To treffer - 1
                                If arrGruppeSpalte(i) = spalte2 Then gefunden = True
                            Next
                            If Not gefunden Then
                                ' Only cells that check_SchnittMenge reports for the group's
                                ' candidates are changed.
                                gefunden = check_SchnittMenge(arrFeld(zeile, spalte2), kandidaten)
                                If gefunden Then
                                    If delete Then
                                        ' Delete mode passes the cell to erase_Kandidat.
                                        ' Display mode below only recolours.
                                        erase_Kandidat(kandidaten, arrFeld(zeile, spalte2), zeile, spalte2, arrTBox(zeile, spalte2))
                                    Else
                                        arrTBox(zeile, spalte2).forecolor = Color.Orange
                                    End If
                                    delete_lock = True
                                End If
                            End If
                        Next

                        ' Felder der Gruppe rot markieren, wenn in der Kante ein Kandidat betroffen war
                        If delete_lock Then
                            For k = 0 To anzahl - 1
                                If Not delete Then
                                    markiert = True
                                    arrTBox(zeile, arrGruppeSpalte(k)).forecolor = Color.Red
                                End If
                            Next
                        End If
                    End If
                End If
            Next
        Next

        ' Überprüfe alle X-Kanten
        For spalte = 1 To 9
            For zeile = 1 To 9
                treffer = 0
                delete_lock = False
                ' arrGruppeZeile holds the group's row numbers here. Index 0 is the seed cell.
                If arrFeld(zeile, spalte).length = anzahl Then arrGruppeZeile(treffer) = zeile : treffer = 1 : kandidaten = arrFeld(zeile, spalte)
                If treffer = 1 Then
                    For zeile2 = 1 To 9
                        If arrFeld(zeile2, spalte).length <= anzahl And arrFeld(zeile2, spalte).length > 1 Then
                            If zeile <> zeile2 Then
                                abweichend = Not check_SubMenge(kandidaten, arrFeld(zeile2, spalte))
                                If Not abweichend Then arrGruppeZeile(treffer) = zeile2 : treffer += 1
                            End If
                        End If
                    Next

                    ' Same rule as for rows: exactly anzahl cells, the seed included.
                    If treffer = anzahl Then
                        For zeile2 = 1 To 9
                            gefunden = False
                            For i = 0 To treffer - 1
                                If arrGruppeZeile(i) = zeile2 Then gefunden = True
                            Next
                            If Not gefunden Then
                                gefunden = check_SchnittMenge(arrFeld(zeile2, spalte), kandidaten)
                                If gefunden Then
                                    If delete Then
                                        erase_Kandidat(kandidaten, arrFeld(zeile2, spalte), zeile2, spalte, arrTBox(zeile2, spalte))
                                    Else
                                        arrTBox(zeile2, spalte).forecolor = Color.Orange
                                    End If
                                    delete_lock = True
                                End If
                            End If
                        Next

                        ' Felder der Gruppe rot markieren, wenn in der Kante ein Kandidat betroffen war
                        If delete_lock Then
                            For k = 0 To anzahl - 1
                                If Not delete Then
                                    markiert = True
                                    arrTBox(arrGruppeZeile(k), spalte).forecolor = Color.Red
                                End If
                            Next
                        End If
                    End If
                End If
            Next
        Next

        ' Überprüfe alle Quadrate
        For quadrat = 1 To 9
            ' Box 1 to 3 start in row 1, box 4 to 6 in row 4, box 7 to 9 in row 7. For
            ' example, quadrat 5 gives Int(4 / 3) * 3 + 1 = 4.
            startZeile = Int((quadrat - 1) / 3) * 3 + 1
            startSpalte = ((quadrat - 1) Mod 3) * 3 + 1
            For zeile = startZeile To startZeile + 2
                For spalte = startSpalte To startSpalte + 2
                    treffer = 0
                    delete_lock = False
                    If arrFeld(zeile, spalte).length = anzahl Then
                        ' Box groups store a row in arrGruppeZeile and a column in
                        ' arrGruppeSpalte at the same index. Both are compared as a pair further down.
                        arrGruppeZeile(treffer) = zeile
                        arrGruppeSpalte(treffer) = spalte
                        treffer = 1
                        kandidaten = arrFeld(zeile, spalte)
                    End If

                    If treffer = 1 Then
                        For spalte2 = startSpalte To startSpalte + 2
                            For zeile2 = startZeile To startZeile + 2
                                If arrFeld(zeile2, spalte2).length <= anzahl And arrFeld(zeile2, spalte2).length > 1 Then
                                    If Not (spalte = spalte2 And zeile = zeile2) Then
                                        abweichend = Not check_SubMenge(kandidaten, arrFeld(zeile2, spalte2))
                                        If Not abweichend Then
                                            arrGruppeZeile(treffer) = zeile2
                                            arrGruppeSpalte(treffer) = spalte2
                                            treffer += 1
                                        End If
                                    End If
                                End If
                            Next
                        Next

                        If treffer = anzahl Then
                            For spalte2 = startSpalte To startSpalte + 2
                                For zeile2 = startZeile To startZeile + 2
                                    gefunden = False
                                    For i = 0 To treffer - 1
                                        ' A cell is a group member only if row and column
                                        ' match at the same index.
                                        If arrGruppeZeile(i) = zeile2 And arrGruppeSpalte(i) = spalte2 Then gefunden = True
                                    Next
                                    If Not gefunden Then
                                        gefunden = check_SchnittMenge(arrFeld(zeile2, spalte2), kandidaten)
                                        If gefunden Then
                                            If delete Then
                                                erase_Kandidat(kandidaten, arrFeld(zeile2, spalte2), zeile2, spalte2, arrTBox(zeile2, spalte2))
                                            Else
                                                arrTBox(zeile2, spalte2).forecolor = Color.Orange
                                            End If
                                            ' Set as soon as any cell in the box was affected.
                                            ' The red marking below depends on it.
                                            delete_lock = True
                                        End If
                                    End If
                                Next
                            Next

                            ' Felder der Gruppe rot markieren, wenn im Quadrat ein Kandidat betroffen war
                            If delete_lock Then
                                For k = 0 To anzahl - 1
                                    If Not delete Then
                                        markiert = True
                                        arrTBox(arrGruppeZeile(k), arrGruppeSpalte(k)).forecolor = Color.Red
                                    End If
                                Next
                            End If
                        End If
                    End If
                Next
            Next
        Next
        ' markiert is set only when delete is False, so delete mode always returns False.
        Return markiert

    End Function

    ''' <summary>
    ''' Looks for hidden groups: anzahl digits that, in a row, column or box, occur as candidates in
    ''' exactly anzahl open cells. Their other candidates are deleted (delete) or the group is
    ''' coloured: cells with other candidates orange, the rest red. Returns True only if display mode
    ''' found a group with something to remove.
    ''' </summary>
    Private Function show_allVQuads(ByVal delete As Boolean, ByVal anzahl As Integer) As Boolean
        ' Sucht in Kanten und Quadraten "anzahl" Ziffern, die nur in "anzahl" Feldern vorkommen,
        ' und streicht (delete) oder markiert die übrigen Kandidaten dieser Felder.

        Dim einheit, maske, ziffer, i, treffer As Integer
        Dim ziffern, andere, gruppe As String                ' Ziffern der Gruppe, alle übrigen, Kandidaten der Felder
        Dim kandidaten As String                             ' Relais für den Kandidatenstring
        Dim abweichend, markiert As Boolean                  ' markiert: Rückgabewert
        Dim arrZeile As Array = Array.CreateInstance(GetType(Integer), 9)
        Dim arrSpalte As Array = Array.CreateInstance(GetType(Integer), 9)
        Dim arrGruppe As Array = Array.CreateInstance(GetType(Boolean), 9)

        ' Einheiten 0 bis 8 sind die Zeilen, 9 bis 17 die Spalten, 18 bis 26 die Quadrate
        For einheit = 0 To 26
            For i = 0 To 8
                If einheit < 9 Then
                    arrZeile(i) = einheit + 1 : arrSpalte(i) = i + 1
                ElseIf einheit < 18 Then
                    arrZeile(i) = i + 1 : arrSpalte(i) = einheit - 8
                Else
                    arrZeile(i) = Int((einheit - 18) / 3) * 3 + Int(i / 3) + 1
                    arrSpalte(i) = ((einheit - 18) Mod 3) * 3 + (i Mod 3) + 1
                End If
            Next

            ' Jede Bitmaske von 1 bis 511 ist eine Ziffernmenge, nur die mit "anzahl" Ziffern zählen
            For maske = 1 To 511
                ziffern = "" : andere = ""
                For ziffer = 1 To 9
                    If (maske And (1 << (ziffer - 1))) <> 0 Then ziffern &= ziffer.ToString Else andere &= ziffer.ToString
                Next
                If ziffern.Length = anzahl Then
                    ' offene Felder, in denen eine Ziffer der Menge Kandidat ist
                    treffer = 0 : gruppe = "" : abweichend = False
                    For i = 0 To 8
                        kandidaten = arrFeld(arrZeile(i), arrSpalte(i))
                        arrGruppe(i) = kandidaten.Length > 1 AndAlso check_SchnittMenge(kandidaten, ziffern)
                        ' Ein Feld mit einem Zeichen ist gesetzt: steht dort eine Ziffer der Menge, ist sie keine Gruppe
                        If kandidaten.Length = 1 AndAlso check_SchnittMenge(kandidaten, ziffern) Then treffer = 9
                        If arrGruppe(i) Then
                            treffer += 1
                            gruppe &= kandidaten
                            If Not check_SubMenge(ziffern, kandidaten) Then abweichend = True
                        End If
                    Next

                    ' Gruppe, wenn jede Ziffer vorkommt, alle in genau "anzahl" Feldern, und ein
                    ' Feld noch andere Kandidaten hat
                    If treffer = anzahl And check_SubMenge(gruppe, ziffern) And abweichend Then
                        For i = 0 To 8
                            If arrGruppe(i) Then
                                kandidaten = arrFeld(arrZeile(i), arrSpalte(i))
                                If delete Then
                                    erase_Kandidat(andere, kandidaten, arrZeile(i), arrSpalte(i), arrTBox(arrZeile(i), arrSpalte(i)))
                                ElseIf check_SubMenge(ziffern, kandidaten) Then
                                    arrTBox(arrZeile(i), arrSpalte(i)).forecolor = Color.Red
                                Else
                                    arrTBox(arrZeile(i), arrSpalte(i)).forecolor = Color.Orange
                                End If
                            End If
                        Next
                        If Not delete Then markiert = True
                    End If
                End If
            Next
        Next
        ' markiert is set only when delete is False, so delete mode always returns False.
        Return markiert

    End Function
End Class
