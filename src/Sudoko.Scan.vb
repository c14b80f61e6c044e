Option Explicit On

Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form

#Region " Deklarationen "

#Region "Felder und Arrays deklaration"

#End Region

#End Region

#Region "Methoden"

#Region " Funktionen zum checken von Twins, Blenden, Sub- und Schnittmengen "

    ''' <summary>
    ''' Handles a pair of cells with the same candidates. The block test runs first, so a pair
    ''' sharing both a block and a row or column is handled only as a block pair. Returns the result
    ''' of the last orange_Kandidaten call made, or False if none was made.
    ''' </summary>
    Private Function point_Twin(ByVal delete As Boolean, ByVal Twin As String, ByVal Tw1Z As Integer, ByVal Tw1S As Integer, _
                                        ByVal Tw2Z As Integer, ByVal Tw2S As Integer)

        '---- Variablen -----------
        Dim bl_zeile As Integer
        Dim bl_spalte As Integer
        Dim blend_Ok As Boolean    'Kandidat war in Feld vorhanden

        'liegen Doubles in einen Block, dann gilt alle anderen Blockfelder freigeben
        If calc_Block(Tw1Z, Tw1S) = calc_Block(Tw2Z, Tw2S) Then
            ' Top-left cell of the block: row 5 gives Int(4 / 3) * 3 + 1 = 4.
            bl_zeile = Int((Tw1Z - 1) / 3) * 3 + 1
            bl_spalte = Int((Tw1S - 1) / 3) * 3 + 1
            For i As Integer = bl_zeile To bl_zeile + 2
                For k As Integer = bl_spalte To bl_spalte + 2
                    ' Any open cell of the block but the twins triggers the block call, and each
                    ' such call covers the whole block.
                    If Not (i = Tw1Z And k = Tw1S) And Not (i = Tw2Z And k = Tw2S) Then
                        If arrFeld(i, k).length > 1 Then
                            'Kandidaten aus Block freigeben, soweit nicht Probekandidat
                            blend_Ok = orange_Kandidaten(delete, Twin, Tw1Z, Tw1S, bl_zeile, bl_spalte)
                        End If
                    End If
                Next
            Next

            'nur eine Reihe?
        ElseIf Tw1Z = Tw2Z Then
            For i As Integer = 1 To 9
                If i <> Tw1S And i <> Tw2S Then
                    If arrFeld(Tw1Z, i).length > 1 Then
                        'Kandidaten aus Slaplte freigeben, soweit nicht Probekandidat
                        blend_Ok = orange_Kandidaten(delete, Twin, Tw1Z, 0, 0, 0)
                    End If
                End If
            Next

            'nur eine Spalte?
        ElseIf Tw1S = Tw2S Then
            For k As Integer = 1 To 9
                If k <> Tw1Z And k <> Tw2Z Then
                    If arrFeld(k, Tw1S).length > 1 Then
                        'Kandidaten aus Slaplte freigeben, soweit nicht Probekandidat
                        blend_Ok = orange_Kandidaten(delete, Twin, 0, Tw1S, 0, 0)
                    End If
                End If
            Next
        End If

        ' On delete, the twin cells themselves are set back to black, clearing any earlier
        ' highlight.
        If delete Then
            arrTBox(Tw1Z, Tw1S).forecolor = Color.Black
            arrTBox(Tw2Z, Tw2S).forecolor = Color.Black
        End If

        'Rückgabe
        Return blend_Ok

    End Function

    ''' <summary>
    ''' Blocks are numbered 1 to 9 row by row. For example, (5, 8) gives block 6. Any value above 6
    ''' falls into the last band, and 0 or a negative value falls into the first.
    ''' </summary>
    Private Function calc_Block(ByVal zeile As Integer, ByVal spalte As Integer) As Integer

        'Block der Feldkoordinaten ermitteln
        If zeile <= 3 Then
            'Zeile 1-3
            If spalte <= 3 Then
                Return 1
            ElseIf spalte <= 6 Then
                Return 2
            Else
                Return 3
            End If
        ElseIf zeile <= 6 Then
            'Zeile 4-6
            If spalte <= 3 Then
                Return 4
            ElseIf spalte <= 6 Then
                Return 5
            Else
                Return 6
            End If
            'Zeile 7-9
        Else
            If spalte <= 3 Then
                Return 7
            ElseIf spalte <= 6 Then
                Return 8
            Else
                Return 9
            End If
        End If

    End Function

    ''' <summary>
    ''' Only one area is processed, chosen in this order: block when blZeile &gt; 0, else row when
    ''' zeile &gt; 0, else column when spalte &gt; 0. Callers pass 0 for the parts they do not want.
    ''' blZeile and blSpalte must be the top-left cell of a block (1, 4 or 7).
    ''' </summary>
    Private Function orange_Kandidaten(ByVal delete As Boolean, ByVal twin As String, ByVal zeile As Integer, ByVal spalte As Integer, _
                                       ByVal blZeile As Integer, ByVal blSpalte As Integer) As Boolean

        '---- Deklarationen ---------------------
        Dim i, k As Integer
        Dim bl_zeile, bl_spalte As Integer
        Dim result As Boolean

        'Kandidaten in ganzem Block freigeben
        If blZeile > 0 Then
            bl_zeile = blZeile
            bl_spalte = blSpalte
            For i = bl_zeile To bl_zeile + 2
                For k = bl_spalte To bl_spalte + 2
                    ' Skips cells whose candidate string is exactly the twin and cells holding a
                    ' single character, which is a placed digit. Empty cells are skipped too,
                    ' since their length is 0.
                    If arrFeld(i, k) <> twin And (arrFeld(i, k).length > 1) Then
                        If check_SchnittMenge(arrFeld(i, k), twin) Then

                            ' Only the highlight path sets result, so the function returns True
                            ' only when delete is False and at least one cell was coloured orange.
                            If delete Then
                                ' In delete mode the twin and the cell's current candidates are
                                ' passed on, so erase_Kandidat removes the clash instead of only
                                ' colouring it.
                                erase_Kandidat(twin, arrFeld(i, k), i, k, arrTBox(i, k))
                            Else
                                arrTBox(i, k).forecolor = Color.Orange
                                result = True
                            End If
                        End If
                    End If
                Next
            Next

            'Kandidaten in ganzer Zeile freigeben
        ElseIf zeile > 0 Then

            For k = 1 To 9
                If arrFeld(zeile, k) <> twin And (arrFeld(zeile, k).length > 1) Then
                    If check_SchnittMenge(arrFeld(zeile, k), twin) Then
                        If delete Then
                            erase_Kandidat(twin, arrFeld(zeile, k), zeile, k, arrTBox(zeile, k))
                        Else
                            arrTBox(zeile, k).forecolor = Color.Orange
                            result = True
                        End If
                    End If
                End If
            Next

            'Kandidaten in ganzer Spalte freigeben
        ElseIf spalte > 0 Then

            For i = 1 To 9
                If arrFeld(i, spalte) <> twin And (arrFeld(i, spalte).length > 1) Then
                    If check_SchnittMenge(arrFeld(i, spalte), twin) Then
                        If delete Then
                            erase_Kandidat(twin, arrFeld(i, spalte), i, spalte, arrTBox(i, spalte))
                        Else
                            arrTBox(i, spalte).forecolor = Color.Orange
                            result = True
                        End If
                    End If
                End If
            Next

        End If

        'Ende true = ok, dann sind Twins gefunden
        Return result

    End Function

    ''' <summary>
    ''' Display-only variant: draws the scan lines and enables btnFillScan when a forced cell
    ''' exists, but never places or colours the digit itself. btnFillScan is disabled first, so it
    ''' stays off unless one of the checks below re-enables it.
    ''' </summary>
    Private Sub showScanLines(ByVal ziffer As String)

        '---- Deklarationen ---------------------
        Dim bl_zeile As Integer
        Dim bl_spalte As Integer
        Dim ziffer_ok As Boolean
        Dim ziffer_count As Integer
        Dim ziffer_zeile As Integer
        Dim ziffer_spalte As Integer
        Dim font_size As Integer

        'check ob beim letzten mal ein Feld ziehen nicht funktioniert hat
        btnFillScan.Enabled = False

        'alle Scanzeilen löschen
        eraseScanZiffer()

        'Ausschlußarray löschen
        For zeile As Integer = 1 To 9
            For spalte As Integer = 1 To 9
                arrAusschluss(zeile, spalte) = False

                'anzeigen welches feld warum ausgeschlossen wird (wegen kandidaten oder ziffer)
                If arrFeld(zeile, spalte) = ziffer Then
                    font_size = CInt(arrTBox(zeile, spalte).font.size)
                    ' A cell holding the digit rules out its row and column only when it is shown
                    ' at Font20's size. CInt rounds the font size before the comparison.
                    If font_size = Font20.Font.Size Then
                        arrLinieZ(zeile).visible = True

                        'Ausschluß-Array
                        For i As Integer = 1 To 9
                            arrAusschluss(zeile, i) = True
                        Next

                        arrLinieS(spalte).visible = True
                        For i As Integer = 1 To 9
                            arrAusschluss(i, spalte) = True
                        Next
                    End If

                End If

                '6.) Scan: Gibt es andere Ziffern im Block, dann kann die Ziffer kein Scan für diese Spalte/Zeile werden
                If arrFeld(zeile, spalte).length = 1 Then arrAusschluss(zeile, spalte) = True
            Next
        Next

        '7.) Scan: Check Möglichkeit 3, 
        'alle Reihen einzeln durchgehen
        For aktBlock As Integer = 1 To 9

            ziffer_ok = False

            ' Counts the cells in this 3x3 range not marked in arrAusschluss. The digit is forced
            ' only when exactly one remains.
            ziffer_count = 0

            'bool Ziffer_Ok setzen, je nachdem ob Ziffer in Randreihe vorhanden ist
            ' (oder bereits ausgeschlossen)
            bl_zeile = Int((aktBlock - 1) / 3) * 3 + 1
            bl_spalte = ((aktBlock - 1) Mod 3) * 3 + 1

            'alle Felder in einer Blockreihe durchgehen
            For z As Integer = bl_zeile To bl_zeile + 2
                For s As Integer = bl_spalte To bl_spalte + 2

                    'check ob im Rand die Ziffer schon fest eingetragen ist -> dann kein Scan
                    If arrFeld(z, s) = ziffer Then ziffer_ok = True

                    'check kandidaten (wenn nicht ausgeschlossen)
                    If arrAusschluss(z, s) = False Then

                        'Counter für die freien Kandidaten erhöhen
                        ziffer_count = ziffer_count + 1
                        ziffer_zeile = z
                        ziffer_spalte = s

                    End If
                Next
            Next

            'wenn ziffer in Blockreihe vorhanden, dann alle anderen Felder der  Reihe
            'aus Blöcken halten
            If ziffer_ok = True Then

                'alle Felder in einer Blockreihe durchgehen
                For z As Integer = bl_zeile To bl_zeile + 2
                    For s As Integer = bl_spalte To bl_spalte + 2

                        'alle Kandidaten eintragen, wenn noch nicht vorhanden
                        If arrFeld(z, s).length > 1 Then
                            red_TBox("X", z, s)
                        End If
                    Next
                Next

            Else

                '7.) Scan: gibt es nur ein einzelnes Feld in der Blockreihe, für das
                'die Ziffer in Frage kommt, dann diese rot markieren und sofern es keine
                'Möglichkeit 3 aus einem Block heraus gibt, ziehen
                'hier wird nur angezeigt
                If ziffer_zeile = 0 Or ziffer_spalte = 0 Then Continue For

                'checken, ob es schließlich genau ein Feld gibt und das kein anderer Scan
                'dafür angezeigt wird (siehe auch oben)
                If ziffer_count = 1 And find_Ziffer(ziffer, ziffer_zeile, ziffer_spalte) = 1 Then
                    ' A cell is only offered when it is the single free cell here and find_Ziffer
                    ' also returns 1 for it.
                    btnFillScan.Enabled = True
                End If

            End If
        Next

        'check ob Scan: gesetzt werden kann (lila markiert)
        'shoScanZiffer aufrufen, um das Feld rot anzuzeigen
        If Count_Kandidaten(ziffer, False) = True Then
            ' A True result from Count_Kandidaten also enables btnFillScan, even when no single
            ' free cell was found above.
            btnFillScan.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same scan as showScanLines, but a forced cell is written in red through red_TBox and
    ''' btnSetScan is enabled instead of btnFillScan.
    ''' </summary>
    Private Sub showScanZiffer(ByVal ziffer As String)

        '---- Deklarationen ---------------------
        Dim bl_zeile As Integer
        Dim bl_spalte As Integer
        Dim ziffer_ok As Boolean
        Dim ziffer_count As Integer
        Dim ziffer_zeile As Integer
        Dim ziffer_spalte As Integer
        Dim font_size As Integer

        'alle Scanzeilen löschen
        eraseScanZiffer()

        'Ausschlußarray löschen
        For zeile As Integer = 1 To 9
            For spalte As Integer = 1 To 9
                arrAusschluss(zeile, spalte) = False

                'anzeigen welches feld warum ausgeschlossen wird (wegen kandidaten oder ziffer)
                If arrFeld(zeile, spalte) = ziffer Then
                    font_size = CInt(arrTBox(zeile, spalte).font.size)

                    If font_size = Font20.Font.Size Then
                        arrLinieZ(zeile).visible = True

                        'Ausschluß-Array
                        For i As Integer = 1 To 9
                            arrAusschluss(zeile, i) = True
                        Next

                        arrLinieS(spalte).visible = True
                        For i As Integer = 1 To 9
                            arrAusschluss(i, spalte) = True
                        Next
                    End If

                End If

                '6.) Scan: Gibt es andere Ziffern im Block, dann kann die Ziffer kein Scan für diese Spalte/Zeile werden
                If arrFeld(zeile, spalte).length = 1 Then arrAusschluss(zeile, spalte) = True
            Next
        Next

        '7.) Scan: Check Möglichkeit 3, 
        'alle Reihen einzeln durchgehen
        For aktBlock As Integer = 1 To 9

            ziffer_ok = False

            ziffer_count = 0

            'bool Ziffer_Ok setzen, je nachdem ob Ziffer in Randreihe vorhanden ist
            ' (oder bereits ausgeschlossen)
            bl_zeile = Int((aktBlock - 1) / 3) * 3 + 1
            bl_spalte = ((aktBlock - 1) Mod 3) * 3 + 1

            'alle Felder in einer Blockreihe durchgehen
            For z As Integer = bl_zeile To bl_zeile + 2
                For s As Integer = bl_spalte To bl_spalte + 2

                    'check ob im Rand die Ziffer schon fest eingetragen ist -> dann kein Scan
                    If arrFeld(z, s) = ziffer Then ziffer_ok = True

                    'check kandidaten (wenn nicht ausgeschlossen)
                    If arrAusschluss(z, s) = False Then

                        'Counter für die freien Kandidaten erhöhen
                        ziffer_count = ziffer_count + 1
                        ziffer_zeile = z
                        ziffer_spalte = s

                    End If
                Next
            Next

            'wenn ziffer in Blockreihe vorhanden, dann alle anderen Felder der  Reihe
            'aus Blöcken halten
            If ziffer_ok = True Then

                'alle Felder in einer Blockreihe durchgehen
                For z As Integer = bl_zeile To bl_zeile + 2
                    For s As Integer = bl_spalte To bl_spalte + 2

                        'alle Kandidaten eintragen, wenn noch nicht vorhanden
                        If arrFeld(z, s).length > 1 Then
                            red_TBox("X", z, s)
                        End If
                    Next
                Next

            Else

                '7.) Scan: gibt es nur ein einzelnes Feld in der Blockreihe, für das
                'die Ziffer in Frage kommt, dann diese rot markieren und sofern es keine
                'Möglichkeit 3 aus einem Block heraus gibt, ziehen
                If ziffer_zeile = 0 Or ziffer_spalte = 0 Then Continue For
                If ziffer_count = 1 And find_Ziffer(ziffer, ziffer_zeile, ziffer_spalte) = 1 Then
                    'die ziffer soll als Solution-Ziffer eingetragen werden
                    red_TBox(ziffer, ziffer_zeile, ziffer_spalte)
                    ' The red fore colour flags the button alongside the red cell. eraseScanZiffer
                    ' does not reset it.
                    btnSetScan.Enabled = True
                    Me.btnSetScan.ForeColor = Color.Red
                End If

            End If
        Next

        'check ob Scan: gesetzt werden kann (lila markiert)
        'shoScanZiffer aufrufen, um das Feld rot anzuzeigen
        Count_Kandidaten(ziffer, True)
    End Sub

    ''' <summary>
    ''' Resets the display before a new scan by hiding every scan line and redrawing candidate
    ''' cells.
    ''' </summary>
    Private Sub eraseScanZiffer()

        'alle Scanzeilen löschen
        For zeile As Integer = 1 To 9
            For spalte As Integer = 1 To 9
                arrLinieZ(zeile).visible = False
                arrLinieS(spalte).visible = False

                ' Only cells with more than one candidate are redrawn. Placed digits keep their
                ' text, font and colour. With _KandVisible set, candidates return to Font10 in
                ' black, which also clears orange and red highlights.
                If arrFeld(zeile, spalte).length > 1 Then
                    If Me._KandVisible = True Then
                        arrTBox(zeile, spalte).text = arrFeld(zeile, spalte)
                        arrTBox(zeile, spalte).Font = Font10.Font
                        arrTBox(zeile, spalte).ForeColor = Color.Black
                    Else
                        arrTBox(zeile, spalte).text = ""
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Checks whether KandKurz is a subset of KandLang, with both treated as strings of candidate
    ''' digits. Character order does not matter.
    ''' </summary>
    Private Function check_SubMenge(ByVal KandLang As String, ByVal KandKurz As String) As Boolean

        '---- Deklarationen ---------------------
        Dim match As Integer
        Dim result As Boolean

        'check welcher twin
        For ih As Integer = 0 To KandKurz.Length - 1
            For i As Integer = 0 To KandLang.Length - 1
                If KandLang.Substring(i, 1) = KandKurz.Substring(ih, 1) Then
                    match = match + 1
                    Exit For
                End If
            Next
        Next

        ' Returns True only when every character of KandKurz occurs somewhere in KandLang. For
        ' example, "37" in "1357" gives 2 matches and True, while "15" in "137" gives 1 match and
        ' False. Each character of KandKurz counts once, because Exit For stops the inner search.
        ' An empty KandKurz returns True.
        If match < KandKurz.Length Then result = True


        'Rückgabe
        Return Not result

    End Function

#End Region

#End Region

End Class
