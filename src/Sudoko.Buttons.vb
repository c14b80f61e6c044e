' Wires the Sudoku form's controls to the grid logic. The Leave handlers here hand each grid box,
' with its row and column, to check_eingabe. The digit buttons store a digit in _ScanZiffer for
' btnFillScan and btnSetScan to preview and commit. Each Show/Elim button pair rebuilds the
' candidates with fill_Kandidaten, then either highlights a pattern or removes the candidates it
' rules out. State is shared through arrTBox (the 9x9 boxes, indexed 1 to 9), arrFeld (a per-cell
' string array that init resets to "123456789"), _ScanZiffer and _KandVisible, and step_Tab moves
' focus on Enter.
Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form-Designer generierter Code "

#End Region

#Region " Eingabe auf Korrektheit prüfen "

    ''' <summary>
    ''' Each Leave handler passes its own box and the row and column in its name (r6s9 gives row 6,
    ''' column 9). When check_eingabe returns True, focus goes straight back to the box being left,
    ''' so the user stays in that cell until the check passes.
    ''' </summary>
    Private Sub r6s9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r6s9.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r6s9, 6, 9) Then r6s9.Focus()
    End Sub

    ''' <summary>
    ''' Row 7 starts here. Only the box and the two numbers change from handler to handler, so a new
    ''' cell needs its own handler with matching row and column arguments. Otherwise check_eingabe
    ''' would be checking the wrong cell.
    ''' </summary>
    Private Sub r7s1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s1.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s1, 7, 1) Then r7s1.Focus()
    End Sub

    Private Sub r7s2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s2.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s2, 7, 2) Then r7s2.Focus()
    End Sub

    Private Sub r7s3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s3.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s3, 7, 3) Then r7s3.Focus()
    End Sub

    Private Sub r7s4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s4.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s4, 7, 4) Then r7s4.Focus()
    End Sub
    Private Sub r7s5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s5.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s5, 7, 5) Then r7s5.Focus()
    End Sub
    Private Sub r7s6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s6.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s6, 7, 6) Then r7s6.Focus()
    End Sub

    Private Sub r7s7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s7.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s7, 7, 7) Then r7s7.Focus()

    End Sub
    Private Sub r7s8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s8.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s8, 7, 8) Then r7s8.Focus()
    End Sub
    Private Sub r7s9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r7s9.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r7s9, 7, 9) Then r7s9.Focus()
    End Sub
    ''' <summary>
    ''' Row 8 handlers follow the same pattern. The first argument and the row/column pair must name
    ''' the same cell.
    ''' </summary>
    Private Sub r8s1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s1.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s1, 8, 1) Then r8s1.Focus()

    End Sub
    Private Sub r8s2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s2.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s2, 8, 2) Then r8s2.Focus()
    End Sub
    Private Sub r8s3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s3.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s3, 8, 3) Then r8s3.Focus()

    End Sub
    Private Sub r8s4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s4.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s4, 8, 4) Then r8s4.Focus()

    End Sub
    Private Sub r8s5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s5.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s5, 8, 5) Then r8s5.Focus()
    End Sub
    Private Sub r8s6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s6.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s6, 8, 6) Then r8s6.Focus()

    End Sub
    Private Sub r8s7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s7.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s7, 8, 7) Then r8s7.Focus()
    End Sub
    Private Sub r8s8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s8.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s8, 8, 8) Then r8s8.Focus()

    End Sub
    Private Sub r8s9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r8s9.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r8s9, 8, 9) Then r8s9.Focus()

    End Sub
    ''' <summary>
    ''' Row 9 handlers end the grid. r9s9 is the last cell, the same one step_Tab wraps from back to
    ''' r1s1.
    ''' </summary>
    Private Sub r9s1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s1.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s1, 9, 1) Then r9s1.Focus()

    End Sub
    Private Sub r9s2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s2.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s2, 9, 2) Then r9s2.Focus()
    End Sub
    Private Sub r9s3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s3.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s3, 9, 3) Then r9s3.Focus()

    End Sub
    Private Sub r9s4_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s4.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s4, 9, 4) Then r9s4.Focus()

    End Sub
    Private Sub r9s5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s5.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s5, 9, 5) Then r9s5.Focus()
    End Sub
    Private Sub r9s6_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s6.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s6, 9, 6) Then r9s6.Focus()

    End Sub
    Private Sub r9s7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s7.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s7, 9, 7) Then r9s7.Focus()

    End Sub
    Private Sub r9s8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s8.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s8, 9, 8) Then r9s8.Focus()

    End Sub
    Private Sub r9s9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles r9s9.Leave
        ' Eingabefelder auf Korrektheit prüfen und ev. Kandidaten löschen
        If check_eingabe(r9s9, 9, 9) Then r9s9.Focus()

    End Sub

#End Region
#Region " Zahlentasten und ""x (löschen)""-Taste "
    ''' <summary>
    ''' Digit button 1. It stores the digit as a one-character string in the shared field
    ''' _ScanZiffer and passes it to showScanLines. btnFillScan later reads the same field, so the
    ''' digit chosen here is the one it previews. This handler calls black_Buttons first, while
    ''' buttons 2 to 9 call it last.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn1.Click
        black_Buttons()
        ' disable_btnShow also hides btnBeispiel and disables btnFillScan, so the sample puzzle
        ' can no longer be loaded once a digit is chosen.
        disable_btnShow()
        black_Kandidaten()

        _ScanZiffer = "1"
        showScanLines(_ScanZiffer)
    End Sub
    ''' <summary>
    ''' Buttons 2 to 9 repeat the same steps with their own digit. Only the string stored in
    ''' _ScanZiffer differs.
    ''' </summary>
    Private Sub btn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn2.Click
        disable_btnShow()
        black_Kandidaten()
        black_Buttons()

        _ScanZiffer = "2"
        showScanLines(_ScanZiffer)
    End Sub

    Private Sub btn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn3.Click
        disable_btnShow()
        black_Kandidaten()
        black_Buttons()

        _ScanZiffer = "3"
        showScanLines(_ScanZiffer)
    End Sub

    Private Sub btn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn4.Click
        disable_btnShow()
        black_Kandidaten()
        black_Buttons()

        _ScanZiffer = "4"
        showScanLines(_ScanZiffer)
    End Sub

    Private Sub btn5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn5.Click
        disable_btnShow()
        black_Kandidaten()
        black_Buttons()

        _ScanZiffer = "5"
        showScanLines(_ScanZiffer)
    End Sub

    Private Sub btn6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn6.Click
        disable_btnShow()
        black_Kandidaten()
        black_Buttons()

        _ScanZiffer = "6"
        showScanLines(_ScanZiffer)
    End Sub

    Private Sub btn7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn7.Click
        disable_btnShow()
        black_Kandidaten()
        black_Buttons()

        _ScanZiffer = "7"
        showScanLines(_ScanZiffer)
    End Sub

    Private Sub btn8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn8.Click
        disable_btnShow()
        black_Kandidaten()
        black_Buttons()

        _ScanZiffer = "8"
        showScanLines(_ScanZiffer)
    End Sub

    Private Sub btn9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn9.Click
        disable_btnShow()
        black_Kandidaten()
        black_Buttons()

        _ScanZiffer = "9"
        showScanLines(_ScanZiffer)
    End Sub

    ''' <summary>
    ''' The x button ends a scan. It re-enables the Show buttons and erases the scan display.
    ''' _ScanZiffer is not cleared here and keeps the last digit chosen.
    ''' </summary>
    Private Sub btnX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnX.Click
        enable_btnShow()
        black_Buttons()
        eraseScanZiffer()
    End Sub
#End Region
#Region " Buttons "

    ''' <summary>
    ''' Loads a fixed sample puzzle. txt holds 81 characters, one per cell, read row by row.
    ''' </summary>
    Private Sub btnBeispiel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBeispiel.Click
        Dim i, j As Integer
        Dim txt As String = ".8.........2...59.5....3.7..7..4..2....3.6.184....1.5.1...68...7.9.5.........7..."
        Dim c_ As String

        For i = 0 To 8
            For j = 0 To 8
                ' The character for row i, column j sits at index i*9+j. For example, i=1, j=0
                ' gives index 9, the first cell of the second row, written to arrTBox(2, 1).
                c_ = txt.Substring((i * 9) + j, 1)

                ' Only characters that compare greater than "0" are written, so the dots stand for
                ' empty cells and are skipped. Each placed digit goes through check_eingabe just
                ' as a typed digit does on Leave.
                If c_ > "0" Then
                    arrTBox(i + 1, j + 1).text = c_
                    check_eingabe(arrTBox(i + 1, j + 1), i + 1, j + 1)
                End If
            Next
        Next
        ' Hidden after one load so the sample cannot be loaded on top of itself. btnLeeren and no
        ' other handler here shows it again.
        btnBeispiel.Visible = False
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnFillScan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFillScan.Click
        ' The old scan display is erased before the digit in _ScanZiffer is shown again, so
        ' repeated clicks don't stack previews.
        eraseScanZiffer()
        showScanZiffer(_ScanZiffer)
        ' This is the only place in this class that enables btnSetScan, so committing a scan
        ' requires a fill first.
        btnSetScan.Enabled = True
        btnBeispiel.Visible = False
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnSetScan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetScan.Click
        ' Commits the previewed scan in two passes over all 81 cells.
        Dim spalte, zeile As Integer

        For zeile = 1 To 9
            For spalte = 1 To 9
                ' A cell counts as previewed only if its Font is the very same object as
                ' Font20.Font (Is compares references, not size) and its text is red. A box given
                ' an equal but separate font object would not match.
                If arrTBox(zeile, spalte).Font Is Font20.Font And arrTBox(zeile, spalte).ForeColor.Equals(Color.Red) Then
                    ' Boxes showing "X" are not passed to check_eingabe, but they are still turned
                    ' black and their text is copied into arrFeld.
                    If arrTBox(zeile, spalte).text <> "X" Then
                        check_eingabe(arrTBox(zeile, spalte), zeile, spalte)
                    End If
                    arrTBox(zeile, spalte).ForeColor = Color.Black
                    arrFeld(zeile, spalte) = arrTBox(zeile, spalte).text
                End If
            Next
        Next

        ' The second pass begins only after the first has finished with every red cell, so
        ' fill_Kandidaten runs on each "X" cell after all committed digits are in place.
        For zeile = 1 To 9
            For spalte = 1 To 9
                If arrTBox(zeile, spalte).text = "X" Then
                    fill_Kandidaten(zeile, spalte, arrTBox(zeile, spalte))
                End If
            Next
        Next

        ' Afterwards both scan buttons are disabled, so another digit must be chosen and filled
        ' before the next commit.
        black_Buttons()
        eraseScanZiffer()
        enable_btnShow()
        btnFillScan.Enabled = False
        btnSetScan.Enabled = False
    End Sub

#End Region
#Region " Buttons "

    ''' <summary>
    ''' _KandVisible is set before fill_Kandidaten runs. hideKand is the matching place that sets it
    ''' back to False.
    ''' </summary>
    Private Sub btnShowKand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowKand.Click
        _KandVisible = True
        fill_Kandidaten()
        black_Buttons()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnHideKand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHideKand.Click
        hideKand()
        black_Buttons()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowBZauss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowBZauss.Click
        ' The eight Show handlers below share one flow. Each sets _KandVisible, rebuilds the
        ' candidates, calls black_Kandidaten, and then calls a show method with False to find a
        ' pattern without removing anything.
        Dim isZauss As Boolean

        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        isZauss = show_BZauss(False)
        black_Buttons()
        ' Only when the search reports a find does the Show button turn red and its Elim partner
        ' become enabled in orange. That colouring is applied after black_Buttons has run.
        If isZauss Then
            btnShowBZauss.ForeColor = Color.Red
            btnElimBZauss.Enabled = True
            btnElimBZauss.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimBZauss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimBZauss.Click
        ' Passing True to the same method that searched makes it act on the find. The call runs on
        ' the current candidates without a fresh fill_Kandidaten first.
        show_BZauss(True)
        black_Buttons()
        black_Kandidaten()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowBSauss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowBSauss.Click
        Dim isSauss As Boolean

        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        isSauss = show_BSauss(False)
        black_Buttons()
        If isSauss Then
            btnShowBSauss.ForeColor = Color.Red
            btnElimBSauss.Enabled = True
            btnElimBSauss.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimBSauss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimBSauss.Click
        show_BSauss(True)
        black_Buttons()
        black_Kandidaten()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowZBauss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowZBauss.Click
        Dim isZauss As Boolean

        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        isZauss = show_ZBauss(False)
        black_Buttons()
        If isZauss Then
            btnShowZBauss.ForeColor = Color.Red
            btnElimZBauss.Enabled = True
            btnElimZBauss.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimZBauss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimZBauss.Click
        show_ZBauss(True)
        black_Kandidaten()
        black_Buttons()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowSBauss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowSBauss.Click
        Dim isSauss As Boolean

        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        isSauss = show_SBauss(False)
        black_Buttons()
        If isSauss Then
            btnShowSBauss.ForeColor = Color.Red
            btnElimSBauss.Enabled = True
            btnElimSBauss.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimSBauss_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimSBauss.Click
        show_SBauss(True)
        black_Kandidaten()
        black_Buttons()

    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowDTwin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowDTwin.Click
        ' The number passed to show_allDQuads and show_allVQuads picks the group size: 2 for the
        ' Twin buttons, 3 for Triple and 4 for Quad. Each Show/Elim pair passes the same number.
        Dim b As Boolean

        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        b = show_allDQuads(False, 2)
        black_Buttons()

        If b Then
            btnShowDTwin.ForeColor = Color.Red
            btnElimDTwKand.Enabled = True
            btnElimDTwKand.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimDTwKand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimDTwKand.Click

        show_allDQuads(True, 2)
        black_Kandidaten()
        black_Buttons()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowVTwin_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowVTwin.Click
        ' Here black_Buttons runs before the search. The red and orange colouring in the If still
        ' comes last.
        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        black_Buttons()
        If show_allVQuads(False, 2) Then
            btnShowVTwin.ForeColor = Color.Red
            btnElimVTwKand.Enabled = True
            btnElimVTwKand.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimVTwKand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimVTwKand.Click

        ' The Elim call repeats the Show call with True and the same size, 2, so it acts on the
        ' same kind of group the Show button found.
        show_allVQuads(True, 2)
        black_Kandidaten()
        black_Buttons()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowDTriple_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowDTriple.Click
        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        black_Buttons()
        If show_allDQuads(False, 3) Then
            btnShowDTriple.ForeColor = Color.Red
            btnElimDTrpKand.Enabled = True
            btnElimDTrpKand.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimDTrpKand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimDTrpKand.Click

        ' Size 3 here matches btnShowDTriple above.
        show_allDQuads(True, 3)
        black_Kandidaten()
        black_Buttons()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowVTriple_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowVTriple.Click
        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        black_Buttons()
        If show_allVQuads(False, 3) Then
            btnShowVTriple.ForeColor = Color.Red
            btnElimVTrpKand.Enabled = True
            btnElimVTrpKand.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimVTrpKand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimVTrpKand.Click

        show_allVQuads(True, 3)
        black_Kandidaten()
        black_Buttons()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowDQuad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowDQuad.Click
        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        black_Buttons()
        If show_allDQuads(False, 4) Then
            btnShowDQuad.ForeColor = Color.Red
            btnElimDQdKand.Enabled = True
            btnElimDQdKand.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimDQdKand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimDQdKand.Click

        ' Size 4 here matches btnShowDQuad. enable_btnShow and disable_btnShow do not touch
        ' btnShowDQuad or btnShowVQuad, so those two keep whatever enabled state they have.
        show_allDQuads(True, 4)
        black_Kandidaten()
        black_Buttons()
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnShowVQuad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowVQuad.Click
        _KandVisible = True
        fill_Kandidaten()
        black_Kandidaten()
        black_Buttons()
        If show_allVQuads(False, 4) Then
            btnShowVQuad.ForeColor = Color.Red
            btnElimVQdKand.Enabled = True
            btnElimVQdKand.ForeColor = Color.Orange
        End If
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnElimVQdKand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnElimVQdKand.Click

        show_allVQuads(True, 4)
        black_Kandidaten()
        black_Buttons()
    End Sub

#End Region
#Region " LinkLabel-Events "

    Private Sub LLwiki_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLwiki.LinkClicked
        ' er muss wissen, wohin zu verzweigen ist!
        LLwiki.Links(LLwiki.Links.IndexOf(e.Link)).Visited = True
        ' The clicked link is found by its index in the label's Links collection and marked
        ' visited. Its LinkData, converted to a string, is then handed to Process.Start to open.
        System.Diagnostics.Process.Start(CType(e.Link.LinkData, String))
    End Sub

    Private Sub LLbleTro_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLbleTro.LinkClicked
        ' er muss wissen, wohin zu verzweigen ist!
        LLbleTro.Links(LLbleTro.Links.IndexOf(e.Link)).Visited = True
        System.Diagnostics.Process.Start(CType(e.Link.LinkData, String))
    End Sub

    Private Sub LLahr_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LLahr.LinkClicked
        ' er muss wissen, wohin zu verzweigen ist!
        LLahr.Links(LLahr.Links.IndexOf(e.Link)).Visited = True
        System.Diagnostics.Process.Start(CType(e.Link.LinkData, String))
    End Sub

#End Region
#Region " Form-Buttons und Menu-Items "
    ''' <summary>
    ''' Resets the board. init runs first and gives every box Font10.Font, and hideKand then writes
    ''' a single space into each box whose font size rounds to 10. The sample button is enabled and
    ''' shown again.
    ''' </summary>
    Private Sub btnLeeren_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLeeren.Click

        init()
        hideKand()
        btnBeispiel.Enabled = True
        btnBeispiel.Visible = True
    End Sub
    '_____________________________________________________________________________________________________________________
    Private Sub btnEnde_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnde.Click
        ' Close ends the form through the normal closing sequence, so any FormClosing handlers
        ' still run.
        Close()
    End Sub
#End Region

    ''' <summary>
    ''' Moves focus to the next grid cell when Enter is pressed. sender is typed Object, so
    ''' Multiline and Name are resolved at run time, and the box is found by comparing its Name with
    ''' each entry of arrTBox.
    ''' </summary>
    Private Sub step_Tab(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        '  muss ausgeschaltet werden, da sonst ein leeres Feld übersprungen wird!
        sender.Multiline = False


        ' Tab wäre einfacher, nur springt er den Klick auf, da irgendwelche
        ' Enter's nicht angepasst werden konnten
        If e.KeyCode = Keys.Enter Then
            ' zeile and spalte start at 0. The exit test on spalte after the inner loop depends on
            ' that.
            Dim i, j, zeile, spalte As Integer

            For i = 1 To 9
                For j = 1 To 9
                    If sender.Name = arrTBox(i, j).name Then
                        ' zeile and spalte are the next cell. After r9s9 focus wraps to r1s1.
                        ' After column 9 it moves to column 1 of the next row, e.g. r3s9 goes to
                        ' r4s1.
                        If ((i = 9) And (j = 9)) Then
                            zeile = 1
                            spalte = 1
                        ElseIf j = 9 Then
                            zeile = i + 1
                            spalte = 1
                        Else
                            zeile = i
                            spalte = j + 1
                        End If
                        ' Exit For leaves only the inner loop over columns, and the outer loop is
                        ' then left by the test on spalte.
                        arrTBox(zeile, spalte).focus()
                        Exit For
                    End If
                Next
                ' spalte stays 0 until the sender is matched and is then at least 1, so this leaves
                ' the outer loop only after a match. If nothing matches, all 81 cells are checked
                ' and focus does not move.
                If spalte > 0 Then Exit For ' then finished
            Next
        End If
    End Sub
#Region " init "

    ''' <summary>
    ''' Brings all 81 cells to a blank start. Each arrFeld entry gets all nine digits, and each box
    ''' loses its text and gets Font10.Font.
    ''' </summary>
    Private Sub init()
        Dim i, j As Integer

        For i = 1 To 9
            For j = 1 To 9
                arrFeld(i, j) = "123456789"
                arrTBox(i, j).text = ""
                arrTBox(i, j).Font = Font10.Font
                ' step_Tab switches Multiline off on a box when a key arrives, and this resets it
                ' to True on every box.
                arrTBox(i, j).multiline = True
            Next
        Next
    End Sub

#End Region
#Region " hideKand "

    ''' <summary>
    ''' Clears candidate display by font size rather than by content. Any box whose font size
    ''' converts to the Integer 10 gets a single space, while boxes in any other size, such as a
    ''' Font20 box, keep their text.
    ''' </summary>
    Private Sub hideKand()
        Dim i, j, kandSize As Integer

        _KandVisible = False
        For i = 1 To 9
            For j = 1 To 9
                ' CType rounds the Single font size to an Integer. A size of 10.4 would also
                ' become 10 and be cleared.
                kandSize = CType(arrTBox(i, j).font.size, Integer)
                If kandSize = 10 Then arrTBox(i, j).Text = " "
            Next
        Next
    End Sub

#End Region
    ''' <summary>
    ''' Enables btnShowKand and the eight pattern Show buttons. The Elim buttons are enabled only by
    ''' a successful Show.
    ''' </summary>
    Private Sub enable_btnShow()
        btnShowKand.Enabled = True

        btnShowBZauss.Enabled = True
        btnShowBSauss.Enabled = True
        btnShowZBauss.Enabled = True
        btnShowSBauss.Enabled = True
        btnShowDTwin.Enabled = True
        btnShowVTwin.Enabled = True
        btnShowDTriple.Enabled = True
        btnShowVTriple.Enabled = True
    End Sub
    ''' <summary>
    ''' Used by each digit button. Besides the eight pattern Show buttons, it hides btnBeispiel and
    ''' disables btnFillScan. btnShowKand stays enabled.
    ''' </summary>
    Private Sub disable_btnShow()
        btnBeispiel.Visible = False
        btnFillScan.Enabled = False

        btnShowBZauss.Enabled = False
        btnShowBSauss.Enabled = False
        btnShowZBauss.Enabled = False
        btnShowSBauss.Enabled = False
        btnShowDTwin.Enabled = False
        btnShowVTwin.Enabled = False
        btnShowDTriple.Enabled = False
        btnShowVTriple.Enabled = False

    End Sub

End Class
