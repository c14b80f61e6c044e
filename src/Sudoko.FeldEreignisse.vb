Option Explicit On 
Option Strict On

Imports System.Windows.Forms

Partial Public Class Sudoko
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Clicking selects the whole entry, so the next keystroke replaces what is in the cell instead
	''' of adding a second character beside it. The Click event is used because it comes after the
	''' mouse press has placed the caret; a selection made before that press would be cleared by it.
	''' </summary>
	Private Sub r6s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s4.Click
		' Only the clicked box is selected. A handler copied for another cell must name that cell
		' both here and in its Handles clause.
		r6s4.SelectAll()
	End Sub

	''' <summary>
	''' The sender argument goes unused; the handler works on r6s5 by name, so the box that reacts
	''' is fixed by this body and its Handles clause, not by whichever control raised the event.
	''' </summary>
	Private Sub r6s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s5.Click
		' For an empty box SelectAll selects nothing, and the next key simply inserts; for a box
		' holding 7 it marks that one character, so typing 3 leaves 3 rather than 73.
		r6s5.SelectAll()
	End Sub

	''' <summary>
	''' Handles binds to the WithEvents field r6s6, so a Handles clause that names a box no longer
	''' on the form stops the code compiling.
	''' </summary>
	Private Sub r6s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s6.Click
		' Clicking again inside a cell whose text is already selected runs this once more and
		' reselects everything, so a mouse click alone never leaves the caret between characters.
		r6s6.SelectAll()
	End Sub

	''' <summary>
	''' Entering the cell with the keyboard raises no Click, so that route depends on whatever
	''' selection the TextBox makes by itself, not on this handler.
	''' </summary>
	Private Sub r6s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s7.Click
		' SelectAll changes only the selection, not Text, so no TextChanged is raised here and
		' nothing tied to text changes runs because of a click.
		r6s7.SelectAll()
	End Sub

	''' <summary>
	''' Any extra work added to one cell's click stays local to that cell unless it is copied into
	''' every other click handler as well.
	''' </summary>
	Private Sub r6s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s8.Click
		r6s8.SelectAll()
	End Sub

	''' <summary>
	''' r6s9 ends row 6 here; its selection behaviour matches r6s4 through r6s8, and the cell's
	''' entry check is separate from this click.
	''' </summary>
	Private Sub r6s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s9.Click
		r6s9.SelectAll()
	End Sub

	''' <summary>
	''' Row 7 works the same way: each cell selects its own text on click.
	''' </summary>
	Private Sub r7s1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s1.Click
		' The Click comes after focus has already moved into r7s1 on the mouse press, so the
		' previous cell's Leave check has run before this selection is made.
		r7s1.SelectAll()
	End Sub

	''' <summary>
	''' Each handler is a separate method, so the order of the nine row 7 handlers in the file does
	''' not matter; WinForms calls only the one whose box raised Click.
	''' </summary>
	Private Sub r7s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s2.Click
		' If a box is ever made ReadOnly, SelectAll still highlights its text on click, but typing
		' can no longer replace it.
		r7s2.SelectAll()
	End Sub

	Private Sub r7s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s3.Click
		' With the whole entry selected, one Backspace or Delete clears the cell completely,
		' leaving an empty box for the Leave check to judge.
		r7s3.SelectAll()
	End Sub

	Private Sub r7s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s4.Click
		r7s4.SelectAll()
	End Sub

	''' <summary>
	''' The call touches no shared state; clicking here changes only r7s5's own selection and leaves
	''' every other cell's text and selection as they were.
	''' </summary>
	Private Sub r7s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s5.Click
		r7s5.SelectAll()
	End Sub

	Private Sub r7s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s6.Click
		r7s6.SelectAll()
	End Sub

	Private Sub r7s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s7.Click
		r7s7.SelectAll()
	End Sub

	Private Sub r7s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s8.Click
		r7s8.SelectAll()
	End Sub

	''' <summary>
	''' r7s9 closes row 7; the row 8 group below repeats the same pattern with r8 in every name.
	''' </summary>
	Private Sub r7s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7s9.Click
		r7s9.SelectAll()
	End Sub

	''' <summary>
	''' Row 8 works the same way: each cell selects its own text on click.
	''' </summary>
	Private Sub r8s1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s1.Click
		' The digit after r gives the row and the digit after s gives the column, the same pair
		' the Leave handlers further down pass as arguments.
		r8s1.SelectAll()
	End Sub

	Private Sub r8s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s2.Click
		r8s2.SelectAll()
	End Sub

	Private Sub r8s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s3.Click
		r8s3.SelectAll()
	End Sub

	Private Sub r8s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s4.Click
		' The middle cell of row 8 behaves exactly like the edge cells; the click handlers draw no
		' distinction between positions on the grid.
		r8s4.SelectAll()
	End Sub

	Private Sub r8s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s5.Click
		r8s5.SelectAll()
	End Sub

	Private Sub r8s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s6.Click
		r8s6.SelectAll()
	End Sub

	Private Sub r8s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s7.Click
		r8s7.SelectAll()
	End Sub

	Private Sub r8s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s8.Click
		r8s8.SelectAll()
	End Sub

	Private Sub r8s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8s9.Click
		r8s9.SelectAll()
	End Sub

	''' <summary>
	''' Row 9 works the same way: each cell selects its own text on click.
	''' </summary>
	Private Sub r9s1_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s1.Click
		' Row 9 is the bottom row; its click handlers match the rows above, with the row number
		' appearing only in the names.
		r9s1.SelectAll()
	End Sub

	Private Sub r9s2_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s2.Click
		r9s2.SelectAll()
	End Sub

	Private Sub r9s3_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s3.Click
		r9s3.SelectAll()
	End Sub

	Private Sub r9s4_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s4.Click
		r9s4.SelectAll()
	End Sub

	Private Sub r9s5_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s5.Click
		' No grid state and no check routine is touched from a click, so clicking never accepts or
		' rejects an entry.
		r9s5.SelectAll()
	End Sub

	Private Sub r9s6_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s6.Click
		r9s6.SelectAll()
	End Sub

	Private Sub r9s7_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s7.Click
		r9s7.SelectAll()
	End Sub

	Private Sub r9s8_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s8.Click
		r9s8.SelectAll()
	End Sub

	Private Sub r9s9_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9s9.Click
		' r9s9 is the last click handler; key handling for every cell follows in the KeyUp group
		' below.
		r9s9.SelectAll()
	End Sub

	''' <summary>
	''' All 81 cells share one key routine. It receives sender rather than a named box so that one
	''' body can serve every cell. Under Option Strict On, sender has to be cast before any TextBox
	''' member can be used on it. KeyUp fires after the pressed character has already reached the
	''' box, so the routine sees the text as it now stands.
	''' </summary>
	Private Sub r1s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s1.KeyUp
		' If step_Tab moves focus to another cell, this cell's Leave handler runs next and checks
		' the entry on the way out. A rejected entry then sends focus back here.
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' e is passed on unchanged, so step_Tab can read KeyCode, the modifier flags and the other
	''' details of this exact key release.
	''' </summary>
	Private Sub r1s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s2.KeyUp
		' Setting e.Handled or e.SuppressKeyPress at this stage cannot take back the character,
		' because the text was already entered while the key was down.
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' KeyUp is raised by whichever box holds focus when the key is released, so a key whose press
	''' already moved focus is reported by the new cell's handler, with that cell as sender.
	''' </summary>
	Private Sub r1s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' Holding a key down repeats the character but raises only one KeyUp, so a held 5 can leave
	''' 555 in the box while step_Tab runs just once.
	''' </summary>
	Private Sub r1s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' Shift, Ctrl and the arrow keys raise KeyUp too, so step_Tab is also called for releases that
	''' changed no text.
	''' </summary>
	Private Sub r1s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' The Click and Leave handlers name their box, but this one never refers to r1s6, so the
	''' cell's identity reaches step_Tab only through sender.
	''' </summary>
	Private Sub r1s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r1s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' r1s9 ends row 1; whatever happens at the last cell of a row is decided inside step_Tab,
	''' because this handler passes no row or column.
	''' </summary>
	Private Sub r1s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	Private Sub r1s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r1s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' Row 2 keys take the same shared route; the cell is identified through sender, not through
	''' this handler's name.
	''' </summary>
	Private Sub r2s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s1.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r2s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s2.KeyUp
		' A paste through the right-click menu raises no key events, so text placed that way
		' reaches step_Tab only when a later key is released in the box.
		Call step_Tab(sender, e)
	End Sub

	Private Sub r2s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r2s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r2s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r2s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r2s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r2s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	Private Sub r2s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r2s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' Rows 3 through 6 reuse the same call with no difference between rows; the grid position is
	''' carried only by the Leave handlers' arguments.
	''' </summary>
	Private Sub r3s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s1.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r3s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s2.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r3s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r3s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r3s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r3s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r3s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r3s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	Private Sub r3s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r3s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' The key path for row 4 is the same as every other row's, since step_Tab gets no row
	''' information from this handler.
	''' </summary>
	Private Sub r4s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s1.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r4s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s2.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r4s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r4s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r4s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r4s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r4s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r4s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	Private Sub r4s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r4s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' r5s1 starts the centre row; any special treatment of a cell would have to come from sender
	''' inside step_Tab, not from this handler.
	''' </summary>
	Private Sub r5s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s1.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r5s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s2.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r5s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r5s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r5s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r5s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r5s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r5s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	Private Sub r5s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r5s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r6s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s1.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r6s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s2.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r6s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' r6s4 has both a Click handler at the top of this file and this KeyUp handler; they run
	''' independently, so a click selects the text and the next key release then goes through
	''' step_Tab.
	''' </summary>
	Private Sub r6s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r6s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r6s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r6s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r6s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	Private Sub r6s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r6s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' Row 7 keys take the same shared route, so a change to step_Tab affects every cell at once.
	''' </summary>
	Private Sub r7s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s1.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r7s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s2.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' Nothing here catches exceptions, so anything step_Tab throws passes straight out of this
	''' handler.
	''' </summary>
	Private Sub r7s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r7s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r7s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r7s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r7s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r7s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	Private Sub r7s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r7s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' Row 8 follows with the same call; each row has nine KeyUp handlers, one per box, each bound
	''' by its own Handles clause.
	''' </summary>
	Private Sub r8s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s1.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r8s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s2.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r8s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r8s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r8s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r8s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r8s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r8s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	Private Sub r8s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r8s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' r9s1 opens the last row; what happens after r9s9 is left entirely to step_Tab, as this
	''' handler supplies only the event data.
	''' </summary>
	Private Sub r9s1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s1.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r9s2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s2.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r9s3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s3.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r9s4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s4.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r9s5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s5.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r9s6_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s6.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r9s7_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s7.KeyUp
		Call step_Tab(sender, e)
	End Sub

	Private Sub r9s8_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s8.KeyUp
		Call step_Tab(sender, e)
	End Sub
	''' <summary>
	''' This is the last KeyUp handler; the Leave group after it ties each cell to its own row and
	''' column for check_eingabe.
	''' </summary>
	Private Sub r9s9_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles r9s9.KeyUp
		Call step_Tab(sender, e)
	End Sub

	''' <summary>
	''' Leave runs whenever focus goes out of the cell, whether by mouse, by Tab or from step_Tab. A
	''' True result from check_eingabe counts as a rejected entry, and Focus pulls the caret back so
	''' the cell cannot be left until its entry passes. The second and third arguments are the row
	''' and the column, each 1 to 9, read off the box name: r1s1 passes 1, 1 and r4s7 passes 4, 7.
	''' </summary>
	Private Sub r1s1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s1.Leave
		' Each handler must give check_eingabe its own box together with its own row and column.
		' Passing r1s2 with 1, 3 would test the entry against the wrong column and hold focus on a
		' cell that was judged by another cell's rules.
		If check_eingabe(r1s1, 1, 1) = True Then
			' Focus is called on the named box rather than on sender, so each handler can only
			' ever return focus to its own cell.
			r1s1.Focus()
		End If
	End Sub

	''' <summary>
	''' r1s2 passes 1, 2; if check_eingabe returns False, the handler does nothing and focus goes
	''' wherever the user or step_Tab sent it.
	''' </summary>
	Private Sub r1s2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s2.Leave
		If check_eingabe(r1s2, 1, 2) = True Then
			' Focus returns False when the box cannot take focus, for instance while it is
			' disabled or hidden; that result is ignored, so in that case the cell is left despite
			' the rejection.
			r1s2.Focus()
		End If
	End Sub

	''' <summary>
	''' Leave is not raised when the user switches to another window, because the form's active
	''' control does not change; the check waits until focus moves to another control on this form.
	''' </summary>
	Private Sub r1s3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s3.Leave
		If check_eingabe(r1s3, 1, 3) = True Then
			r1s3.Focus()
		End If
	End Sub

	''' <summary>
	''' The row and column are literals, not read from the box, so moving r1s4 to a different spot
	''' on the form does not change the position it is checked as.
	''' </summary>
	Private Sub r1s4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s4.Leave
		If check_eingabe(r1s4, 1, 4) = True Then
			r1s4.Focus()
		End If
	End Sub

	''' <summary>
	''' check_eingabe also receives the box itself, so it can read the text as it stands at the
	''' moment focus leaves.
	''' </summary>
	Private Sub r1s5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s5.Leave
		If check_eingabe(r1s5, 1, 5) = True Then
			r1s5.Focus()
		End If
	End Sub

	''' <summary>
	''' Each Leave handler names its box three times, in Handles, in the check call and in Focus,
	''' and all three must agree for the cell to be checked and held correctly.
	''' </summary>
	Private Sub r1s6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s6.Leave
		If check_eingabe(r1s6, 1, 6) = True Then
			r1s6.Focus()
		End If
	End Sub

	Private Sub r1s7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s7.Leave
		If check_eingabe(r1s7, 1, 7) = True Then
			r1s7.Focus()
		End If
	End Sub

	Private Sub r1s8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s8.Leave
		If check_eingabe(r1s8, 1, 8) = True Then
			r1s8.Focus()
		End If
	End Sub

	''' <summary>
	''' r1s9 passes column 9, the highest value; across these handlers the column argument stays
	''' between 1 and 9.
	''' </summary>
	Private Sub r1s9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1s9.Leave
		If check_eingabe(r1s9, 1, 9) = True Then
			r1s9.Focus()
		End If
	End Sub

	''' <summary>
	''' Row 2 cells pass 2 as the row. The column runs from 1 to 9, following the number after s in
	''' the box name.
	''' </summary>
	Private Sub r2s1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s1.Leave
		If check_eingabe(r2s1, 2, 1) = True Then
			r2s1.Focus()
		End If
	End Sub

	''' <summary>
	''' r2s2 passes 2, 2; here the row and column are equal, so swapping the two arguments would
	''' make no difference in this cell, though it would in r2s3.
	''' </summary>
	Private Sub r2s2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s2.Leave
		If check_eingabe(r2s2, 2, 2) = True Then
			r2s2.Focus()
		End If
	End Sub

	''' <summary>
	''' The order is row first, then column: 2, 3 names the third cell of row 2, while 3, 2 would
	''' name the second cell of row 3.
	''' </summary>
	Private Sub r2s3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s3.Leave
		If check_eingabe(r2s3, 2, 3) = True Then
			r2s3.Focus()
		End If
	End Sub

	Private Sub r2s4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s4.Leave
		If check_eingabe(r2s4, 2, 4) = True Then
			r2s4.Focus()
		End If
	End Sub

	''' <summary>
	''' While r2s5 is held, each new attempt to move away raises Leave again, so the same check runs
	''' on every attempt until it returns False.
	''' </summary>
	Private Sub r2s5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s5.Leave
		If check_eingabe(r2s5, 2, 5) = True Then
			r2s5.Focus()
		End If
	End Sub

	Private Sub r2s6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s6.Leave
		If check_eingabe(r2s6, 2, 6) = True Then
			r2s6.Focus()
		End If
	End Sub

	Private Sub r2s7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s7.Leave
		If check_eingabe(r2s7, 2, 7) = True Then
			r2s7.Focus()
		End If
	End Sub

	Private Sub r2s8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s8.Leave
		If check_eingabe(r2s8, 2, 8) = True Then
			r2s8.Focus()
		End If
	End Sub

	''' <summary>
	''' r2s9 passes 2, 9; all nine row 2 handlers pass 2 as the row, and only the column changes
	''' from one to the next.
	''' </summary>
	Private Sub r2s9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2s9.Leave
		If check_eingabe(r2s9, 2, 9) = True Then
			r2s9.Focus()
		End If
	End Sub

	''' <summary>
	''' Row 3 cells pass 3 as the row. The column follows the number after s in the box name.
	''' </summary>
	Private Sub r3s1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s1.Leave
		If check_eingabe(r3s1, 3, 1) = True Then
			r3s1.Focus()
		End If
	End Sub

	Private Sub r3s2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s2.Leave
		If check_eingabe(r3s2, 3, 2) = True Then
			r3s2.Focus()
		End If
	End Sub

	Private Sub r3s3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s3.Leave
		If check_eingabe(r3s3, 3, 3) = True Then
			r3s3.Focus()
		End If
	End Sub

	Private Sub r3s4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s4.Leave
		If check_eingabe(r3s4, 3, 4) = True Then
			r3s4.Focus()
		End If
	End Sub

	''' <summary>
	''' The check runs on the UI thread during the focus change, so a slow check_eingabe delays the
	''' move to the next cell for as long as it runs.
	''' </summary>
	Private Sub r3s5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s5.Leave
		If check_eingabe(r3s5, 3, 5) = True Then
			r3s5.Focus()
		End If
	End Sub

	Private Sub r3s6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s6.Leave
		If check_eingabe(r3s6, 3, 6) = True Then
			r3s6.Focus()
		End If
	End Sub

	Private Sub r3s7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s7.Leave
		If check_eingabe(r3s7, 3, 7) = True Then
			r3s7.Focus()
		End If
	End Sub

	Private Sub r3s8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s8.Leave
		If check_eingabe(r3s8, 3, 8) = True Then
			r3s8.Focus()
		End If
	End Sub

	''' <summary>
	''' r3s9 passes 3, 9 and closes row 3; the row 4 handlers below pass 4 as the first argument.
	''' </summary>
	Private Sub r3s9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3s9.Leave
		If check_eingabe(r3s9, 3, 9) = True Then
			r3s9.Focus()
		End If
	End Sub

	''' <summary>
	''' Row 4 cells pass 4 as the row. The column follows the number after s in the box name.
	''' </summary>
	Private Sub r4s1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s1.Leave
		If check_eingabe(r4s1, 4, 1) = True Then
			r4s1.Focus()
		End If
	End Sub

	Private Sub r4s2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s2.Leave
		If check_eingabe(r4s2, 4, 2) = True Then
			r4s2.Focus()
		End If
	End Sub

	Private Sub r4s3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s3.Leave
		If check_eingabe(r4s3, 4, 3) = True Then
			r4s3.Focus()
		End If
	End Sub

	''' <summary>
	''' r4s4 passes 4, 4; as in every Leave handler, only a result of True takes focus back, and any
	''' other result lets the move go ahead.
	''' </summary>
	Private Sub r4s4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s4.Leave
		If check_eingabe(r4s4, 4, 4) = True Then
			r4s4.Focus()
		End If
	End Sub

	Private Sub r4s5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s5.Leave
		If check_eingabe(r4s5, 4, 5) = True Then
			r4s5.Focus()
		End If
	End Sub

	Private Sub r4s6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s6.Leave
		If check_eingabe(r4s6, 4, 6) = True Then
			r4s6.Focus()
		End If
	End Sub

	Private Sub r4s7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s7.Leave
		If check_eingabe(r4s7, 4, 7) = True Then
			r4s7.Focus()
		End If
	End Sub

	Private Sub r4s8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s8.Leave
		If check_eingabe(r4s8, 4, 8) = True Then
			r4s8.Focus()
		End If
	End Sub

	''' <summary>
	''' r4s9 passes 4, 9; this literal pair is the only link between the box and its grid position,
	''' and a different pair would still compile without any error.
	''' </summary>
	Private Sub r4s9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4s9.Leave
		If check_eingabe(r4s9, 4, 9) = True Then
			r4s9.Focus()
		End If
	End Sub

	''' <summary>
	''' Row 5 cells pass 5 as the row. The column follows the number after s in the box name.
	''' </summary>
	Private Sub r5s1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s1.Leave
		If check_eingabe(r5s1, 5, 1) = True Then
			r5s1.Focus()
		End If
	End Sub

	Private Sub r5s2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s2.Leave
		If check_eingabe(r5s2, 5, 2) = True Then
			r5s2.Focus()
		End If
	End Sub

	Private Sub r5s3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s3.Leave
		If check_eingabe(r5s3, 5, 3) = True Then
			r5s3.Focus()
		End If
	End Sub

	Private Sub r5s4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s4.Leave
		If check_eingabe(r5s4, 5, 4) = True Then
			r5s4.Focus()
		End If
	End Sub

	''' <summary>
	''' r5s5 passes 5, 5; although it is the centre cell of the grid, it is checked the same way as
	''' every other cell.
	''' </summary>
	Private Sub r5s5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s5.Leave
		If check_eingabe(r5s5, 5, 5) = True Then
			r5s5.Focus()
		End If
	End Sub

	Private Sub r5s6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s6.Leave
		If check_eingabe(r5s6, 5, 6) = True Then
			r5s6.Focus()
		End If
	End Sub

	Private Sub r5s7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s7.Leave
		If check_eingabe(r5s7, 5, 7) = True Then
			r5s7.Focus()
		End If
	End Sub

	Private Sub r5s8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s8.Leave
		If check_eingabe(r5s8, 5, 8) = True Then
			r5s8.Focus()
		End If
	End Sub

	''' <summary>
	''' r5s9 passes 5, 9; like r1s9, it is the last cell of its row.
	''' </summary>
	Private Sub r5s9_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5s9.Leave
		If check_eingabe(r5s9, 5, 9) = True Then
			r5s9.Focus()
		End If
	End Sub

	''' <summary>
	''' Row 6 cells pass 6 as the row. The column follows the number after s in the box name.
	''' </summary>
	Private Sub r6s1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s1.Leave
		If check_eingabe(r6s1, 6, 1) = True Then
			r6s1.Focus()
		End If
	End Sub

	Private Sub r6s2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s2.Leave
		If check_eingabe(r6s2, 6, 2) = True Then
			r6s2.Focus()
		End If
	End Sub

	Private Sub r6s3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s3.Leave
		If check_eingabe(r6s3, 6, 3) = True Then
			r6s3.Focus()
		End If
	End Sub

	''' <summary>
	''' r6s4 has its own Click handler at the top of this file; the click selects the text on the
	''' way in, and this check runs on the way out.
	''' </summary>
	Private Sub r6s4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s4.Leave
		If check_eingabe(r6s4, 6, 4) = True Then
			r6s4.Focus()
		End If
	End Sub

	Private Sub r6s5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s5.Leave
		If check_eingabe(r6s5, 6, 5) = True Then
			r6s5.Focus()
		End If
	End Sub

	Private Sub r6s6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s6.Leave
		If check_eingabe(r6s6, 6, 6) = True Then
			r6s6.Focus()
		End If
	End Sub

	''' <summary>
	''' r6s7 passes 6, 7; sender is not used, and the checked box, row and column are all fixed in
	''' the body.
	''' </summary>
	Private Sub r6s7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s7.Leave
		If check_eingabe(r6s7, 6, 7) = True Then
			r6s7.Focus()
		End If
	End Sub

	''' <summary>
	''' r6s8 passes 6, 8; this handler does not call SelectAll, so when focus is pulled back, the
	''' selection stays as the last click or keystroke left it.
	''' </summary>
	Private Sub r6s8_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6s8.Leave
		If check_eingabe(r6s8, 6, 8) = True Then
			r6s8.Focus()
		End If
	End Sub
End Class
