' Collects the form's Sudoku cell text boxes and line panels into arrays, and makes a click on a
' cell select its whole text. createTBox copies the 81 cell controls into arrTBox, so that the
' control named r<y>s<x> can be reached as arrTBox(y, x) with both indices from 1 to 9.
' createScanLinie does the same for the nine LinieZ and nine LinieS panels, using slots 1 to 9.
' Both methods only copy references, so they must run after the designer has created the controls;
' otherwise the arrays hold Nothing. The Click handlers each select their own cell's text so that
' the next keystroke overwrites it.
Partial Public Class Sudoko
    Inherits Form

    ''' <summary>
    ''' Does not allocate anything, so arrTBox must already exist with room for index 9 in both
    ''' dimensions, or the first assignment throws. Row 0 and column 0 receive nothing here. Calling
    ''' this method again only rewrites the same references.
    ''' </summary>
    Private Sub createTBox()
        'arrTBOx(y,x)
        '1. Reihe
        arrTBox(1, 1) = r1s1
        ' Within a row only the second index changes. The mapping follows the control names, not
        ' where the designer placed the boxes on screen, so a misnamed or moved box breaks
        ' neighbour lookups silently.
        arrTBox(1, 2) = r1s2
        arrTBox(1, 3) = r1s3
        arrTBox(1, 4) = r1s4
        arrTBox(1, 5) = r1s5
        arrTBox(1, 6) = r1s6
        arrTBox(1, 7) = r1s7
        arrTBox(1, 8) = r1s8
        arrTBox(1, 9) = r1s9
        '2. Reihe
        arrTBox(2, 1) = r2s1
        arrTBox(2, 2) = r2s2
        arrTBox(2, 3) = r2s3
        arrTBox(2, 4) = r2s4
        arrTBox(2, 5) = r2s5
        arrTBox(2, 6) = r2s6
        arrTBox(2, 7) = r2s7
        arrTBox(2, 8) = r2s8
        arrTBox(2, 9) = r2s9
        '3. Reihe
        arrTBox(3, 1) = r3s1
        arrTBox(3, 2) = r3s2
        arrTBox(3, 3) = r3s3
        arrTBox(3, 4) = r3s4
        arrTBox(3, 5) = r3s5
        arrTBox(3, 6) = r3s6
        arrTBox(3, 7) = r3s7
        arrTBox(3, 8) = r3s8
        arrTBox(3, 9) = r3s9
        '4. Reihe
        arrTBox(4, 1) = r4s1
        arrTBox(4, 2) = r4s2
        arrTBox(4, 3) = r4s3
        arrTBox(4, 4) = r4s4
        arrTBox(4, 5) = r4s5
        arrTBox(4, 6) = r4s6
        arrTBox(4, 7) = r4s7
        arrTBox(4, 8) = r4s8
        arrTBox(4, 9) = r4s9
        '5. Reihe
        arrTBox(5, 1) = r5s1
        arrTBox(5, 2) = r5s2
        arrTBox(5, 3) = r5s3
        arrTBox(5, 4) = r5s4
        ' arrTBox(5, 5) is the centre of the 9 by 9 grid, four cells from each edge in every
        ' direction.
        arrTBox(5, 5) = r5s5
        arrTBox(5, 6) = r5s6
        arrTBox(5, 7) = r5s7
        arrTBox(5, 8) = r5s8
        arrTBox(5, 9) = r5s9
        '6. Reihe
        arrTBox(6, 1) = r6s1
        arrTBox(6, 2) = r6s2
        arrTBox(6, 3) = r6s3
        arrTBox(6, 4) = r6s4
        arrTBox(6, 5) = r6s5
        arrTBox(6, 6) = r6s6
        arrTBox(6, 7) = r6s7
        arrTBox(6, 8) = r6s8
        arrTBox(6, 9) = r6s9
        '7. Reihe
        arrTBox(7, 1) = r7s1
        arrTBox(7, 2) = r7s2
        arrTBox(7, 3) = r7s3
        arrTBox(7, 4) = r7s4
        arrTBox(7, 5) = r7s5
        arrTBox(7, 6) = r7s6
        arrTBox(7, 7) = r7s7
        arrTBox(7, 8) = r7s8
        arrTBox(7, 9) = r7s9
        '8. Reihe
        arrTBox(8, 1) = r8s1
        arrTBox(8, 2) = r8s2
        arrTBox(8, 3) = r8s3
        arrTBox(8, 4) = r8s4
        arrTBox(8, 5) = r8s5
        arrTBox(8, 6) = r8s6
        arrTBox(8, 7) = r8s7
        arrTBox(8, 8) = r8s8
        arrTBox(8, 9) = r8s9
        '9. Reihe
        arrTBox(9, 1) = r9s1
        arrTBox(9, 2) = r9s2
        arrTBox(9, 3) = r9s3
        arrTBox(9, 4) = r9s4
        arrTBox(9, 5) = r9s5
        arrTBox(9, 6) = r9s6
        arrTBox(9, 7) = r9s7
        arrTBox(9, 8) = r9s8
        ' After this last assignment every pair from (1, 1) to (9, 9) holds a control: 9 rows
        ' times 9 columns gives 81 cells.
        arrTBox(9, 9) = r9s9
    End Sub

    ''' <summary>
    ''' Unlike createTBox, this method allocates its own arrays on every call and replaces any
    ''' earlier ones. Code that kept a reference to a previous array keeps that old instance.
    ''' </summary>
    Private Sub createScanLinie()
        ' Length 10 gives indices 0 through 9. Slot 0 stays Nothing, so a line number from 1 to 9
        ' can be used directly as the index.
        arrLinieZ = Array.CreateInstance(GetType(Panel), 10)
        arrLinieS = Array.CreateInstance(GetType(Panel), 10)

        ' Each LinieZ panel goes to the index equal to its numeric suffix, matching the row
        ' numbers used in arrTBox.
        arrLinieZ(1) = LinieZ1
        arrLinieZ(2) = LinieZ2
        arrLinieZ(3) = LinieZ3
        arrLinieZ(4) = LinieZ4
        arrLinieZ(5) = LinieZ5
        arrLinieZ(6) = LinieZ6
        arrLinieZ(7) = LinieZ7
        arrLinieZ(8) = LinieZ8
        arrLinieZ(9) = LinieZ9

        ' Built the same way as arrLinieZ, so one loop from 1 to 9 can walk both arrays with the
        ' same index.
        arrLinieS(1) = LinieS1
        arrLinieS(2) = LinieS2
        arrLinieS(3) = LinieS3
        arrLinieS(4) = LinieS4
        arrLinieS(5) = LinieS5
        arrLinieS(6) = LinieS6
        arrLinieS(7) = LinieS7
        arrLinieS(8) = LinieS8
        arrLinieS(9) = LinieS9
    End Sub

    ''' <summary>
    ''' Selecting all text on click means a digit typed next replaces the cell's content instead of
    ''' being added to it. For example, clicking a cell showing 7 and pressing 3 leaves 3, not 73 or
    ''' 37.
    ''' </summary>
    Private Sub r1s1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s1.Click
        r1s1.SelectAll()
    End Sub

    ''' <summary>
    ''' The Handles clause binds this handler, not its name, so the lowercase click here makes no
    ''' difference. Renaming or removing r1s2 in the designer means changing this clause too, or the
    ''' project stops compiling.
    ''' </summary>
    Private Sub r1s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s2.Click
        r1s2.SelectAll()
    End Sub

    Private Sub r1s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s3.Click
        r1s3.SelectAll()
    End Sub

    Private Sub r1s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s4.Click
        r1s4.SelectAll()
    End Sub

    Private Sub r1s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s5.Click
        r1s5.SelectAll()
    End Sub

    Private Sub r1s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s6.Click
        r1s6.SelectAll()
    End Sub

    Private Sub r1s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s7.Click
        r1s7.SelectAll()
    End Sub

    Private Sub r1s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s8.Click
        r1s8.SelectAll()
    End Sub

    Private Sub r1s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s9.Click
        r1s9.SelectAll()
    End Sub

    ''' <summary>
    ''' Each handler calls SelectAll on its own named field rather than on sender, so it stays tied
    ''' to exactly one cell even if another control is added to its Handles clause.
    ''' </summary>
    Private Sub r2s1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s1.Click
        r2s1.SelectAll()
    End Sub

    Private Sub r2s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s2.Click
        r2s2.SelectAll()
    End Sub

    Private Sub r2s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s3.Click
        r2s3.SelectAll()
    End Sub

    Private Sub r2s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s4.Click
        r2s4.SelectAll()
    End Sub

    Private Sub r2s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s5.Click
        r2s5.SelectAll()
    End Sub

    Private Sub r2s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s6.Click
        r2s6.SelectAll()
    End Sub

    Private Sub r2s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s7.Click
        r2s7.SelectAll()
    End Sub

    Private Sub r2s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s8.Click
        r2s8.SelectAll()
    End Sub

    Private Sub r2s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s9.Click
        r2s9.SelectAll()
    End Sub

    ''' <summary>
    ''' Row 3 follows the same pattern: r3sN corresponds to arrTBox(3, N).
    ''' </summary>
    Private Sub r3s1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s1.Click
        r3s1.SelectAll()
    End Sub

    Private Sub r3s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s2.Click
        r3s2.SelectAll()
    End Sub

    Private Sub r3s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s3.Click
        r3s3.SelectAll()
    End Sub

    Private Sub r3s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s4.Click
        r3s4.SelectAll()
    End Sub

    Private Sub r3s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s5.Click
        r3s5.SelectAll()
    End Sub

    Private Sub r3s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s6.Click
        r3s6.SelectAll()
    End Sub

    Private Sub r3s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s7.Click
        r3s7.SelectAll()
    End Sub

    Private Sub r3s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s8.Click
        r3s8.SelectAll()
    End Sub

    Private Sub r3s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s9.Click
        r3s9.SelectAll()
    End Sub

    ''' <summary>
    ''' r4s1 is arrTBox(4, 1), the first cell of the middle band of three rows (rows 4 to 6).
    ''' </summary>
    Private Sub r4s1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s1.Click
        r4s1.SelectAll()
    End Sub

    Private Sub r4s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s2.Click
        r4s2.SelectAll()
    End Sub

    Private Sub r4s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s3.Click
        r4s3.SelectAll()
    End Sub

    Private Sub r4s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s4.Click
        r4s4.SelectAll()
    End Sub

    Private Sub r4s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s5.Click
        r4s5.SelectAll()
    End Sub

    Private Sub r4s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s6.Click
        r4s6.SelectAll()
    End Sub

    Private Sub r4s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s7.Click
        r4s7.SelectAll()
    End Sub

    Private Sub r4s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s8.Click
        r4s8.SelectAll()
    End Sub

    Private Sub r4s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s9.Click
        r4s9.SelectAll()
    End Sub

    ''' <summary>
    ''' Row 5 handlers include r5s5, the centre cell arrTBox(5, 5).
    ''' </summary>
    Private Sub r5s1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s1.Click
        r5s1.SelectAll()
    End Sub

    Private Sub r5s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s2.Click
        r5s2.SelectAll()
    End Sub

    Private Sub r5s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s3.Click
        r5s3.SelectAll()
    End Sub

    Private Sub r5s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s4.Click
        r5s4.SelectAll()
    End Sub

    Private Sub r5s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s5.Click
        r5s5.SelectAll()
    End Sub

    Private Sub r5s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s6.Click
        r5s6.SelectAll()
    End Sub

    Private Sub r5s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s7.Click
        r5s7.SelectAll()
    End Sub

    Private Sub r5s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s8.Click
        r5s8.SelectAll()
    End Sub

    Private Sub r5s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s9.Click
        r5s9.SelectAll()
    End Sub

    ''' <summary>
    ''' Row 6 handlers work the same way. SelectAll must be a member of each cell control's type for
    ''' these calls to compile.
    ''' </summary>
    Private Sub r6s1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s1.Click
        r6s1.SelectAll()
    End Sub

    Private Sub r6s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s2.Click
        r6s2.SelectAll()
    End Sub

    ''' <summary>
    ''' r6s3 is arrTBox(6, 3), the last column of the left-hand three-column band.
    ''' </summary>
    Private Sub r6s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s3.Click
        r6s3.SelectAll()
    End Sub

End Class
