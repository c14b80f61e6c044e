' Defines the main Windows Forms window of a Sudoku grid program. The window is built from
' individually declared text boxes named by row and column, framing and line panels, labels, link
' labels, digit buttons and paired Show/Elim buttons. Main starts the message loop on this form.
' The Load handler calls tooltips, createTBox, createScanLinie and init in that order, then
' derives the grid's pixel origin and cell size from the Rahmen panel. Those geometry values, the
' candidate-visibility flag, the scan digit and the three Array fields are class-level state
' available to every member of the partial class.
Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form

#Region "   Variable  (Einbeziehen der Windows Form Designer generated code )"

    ''' <summary>
    ''' WithEvents lets any member of the class attach handlers to these controls with Handles
    ''' clauses. Friend keeps them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnElimVQdKand As System.Windows.Forms.Button
    Friend WithEvents btnShowVQuad As System.Windows.Forms.Button
    Friend WithEvents btnElimDQdKand As System.Windows.Forms.Button
    Friend WithEvents btnShowDQuad As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnElimVTrpKand As System.Windows.Forms.Button
    Friend WithEvents btnShowVTriple As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnBeispiel As System.Windows.Forms.Button
    ''' <summary>
    ''' Font10 and Font20 are declared as Label controls, not as Font objects, despite their names.
    ''' </summary>
    Friend WithEvents Font10 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Font20 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The cell text boxes follow the pattern rNsM, with N and M each running from 1 to 9. Their
    ''' declaration order is scattered, so no member should rely on field order to find a cell.
    ''' </summary>
    Friend WithEvents r1s1 As System.Windows.Forms.TextBox
    Friend WithEvents r1s3 As System.Windows.Forms.TextBox
    Friend WithEvents r1s2 As System.Windows.Forms.TextBox
    Friend WithEvents r2s2 As System.Windows.Forms.TextBox
    Friend WithEvents r2s3 As System.Windows.Forms.TextBox
    Friend WithEvents r2s1 As System.Windows.Forms.TextBox
    Friend WithEvents r3s2 As System.Windows.Forms.TextBox
    Friend WithEvents r3s3 As System.Windows.Forms.TextBox
    Friend WithEvents r3s1 As System.Windows.Forms.TextBox
    Friend WithEvents r3s5 As System.Windows.Forms.TextBox
    Friend WithEvents r3s6 As System.Windows.Forms.TextBox
    Friend WithEvents r3s4 As System.Windows.Forms.TextBox
    Friend WithEvents r2s5 As System.Windows.Forms.TextBox
    Friend WithEvents r2s6 As System.Windows.Forms.TextBox
    Friend WithEvents r2s4 As System.Windows.Forms.TextBox
    Friend WithEvents r1s5 As System.Windows.Forms.TextBox
    Friend WithEvents r1s6 As System.Windows.Forms.TextBox
    Friend WithEvents r1s4 As System.Windows.Forms.TextBox
    Friend WithEvents r3s8 As System.Windows.Forms.TextBox
    Friend WithEvents r3s9 As System.Windows.Forms.TextBox
    Friend WithEvents r3s7 As System.Windows.Forms.TextBox
    Friend WithEvents r2s8 As System.Windows.Forms.TextBox
    Friend WithEvents r2s9 As System.Windows.Forms.TextBox
    Friend WithEvents r2s7 As System.Windows.Forms.TextBox
    Friend WithEvents r1s8 As System.Windows.Forms.TextBox
    Friend WithEvents r1s9 As System.Windows.Forms.TextBox
    Friend WithEvents r1s7 As System.Windows.Forms.TextBox
    Friend WithEvents r6s8 As System.Windows.Forms.TextBox
    Friend WithEvents btnElimDTrpKand As System.Windows.Forms.Button
    Friend WithEvents btnShowDTriple As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents r6s9 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnShowSBauss As System.Windows.Forms.Button
    Friend WithEvents r6s7 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnElimSBauss As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents r5s8 As System.Windows.Forms.TextBox
    Friend WithEvents btnShowZBauss As System.Windows.Forms.Button
    Friend WithEvents btnEnde As System.Windows.Forms.Button
    Friend WithEvents btnElimZBauss As System.Windows.Forms.Button
    Friend WithEvents r5s9 As System.Windows.Forms.TextBox
    Friend WithEvents btnSetScan As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LLwiki As System.Windows.Forms.LinkLabel
    Friend WithEvents r5s7 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnShowBSauss As System.Windows.Forms.Button
    Friend WithEvents btnElimBSauss As System.Windows.Forms.Button
    Friend WithEvents r4s8 As System.Windows.Forms.TextBox
    Friend WithEvents LLbleTro As System.Windows.Forms.LinkLabel
    Friend WithEvents btnShowBZauss As System.Windows.Forms.Button
    Friend WithEvents btnElimBZauss As System.Windows.Forms.Button
    Friend WithEvents r4s9 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LLahr As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents r4s7 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents r6s5 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btnLeeren As System.Windows.Forms.Button
    Friend WithEvents r6s6 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents r6s4 As System.Windows.Forms.TextBox
    Friend WithEvents btnFillScan As System.Windows.Forms.Button
    Friend WithEvents btnElimVTwKand As System.Windows.Forms.Button
    Friend WithEvents btnShowVTwin As System.Windows.Forms.Button
    Friend WithEvents r5s5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnElimDTwKand As System.Windows.Forms.Button
    Friend WithEvents btnShowDTwin As System.Windows.Forms.Button
    Friend WithEvents r5s6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnHideKand As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents r5s4 As System.Windows.Forms.TextBox
    Friend WithEvents btnShowKand As System.Windows.Forms.Button
    ''' <summary>
    ''' The panels LinieS1–LinieS9 and LinieZ1–LinieZ9 are separate controls from the arrLinieS and
    ''' arrLinieZ fields declared below.
    ''' </summary>
    Friend WithEvents LinieS5 As System.Windows.Forms.Panel
    Friend WithEvents LinieS9 As System.Windows.Forms.Panel
    Friend WithEvents r4s5 As System.Windows.Forms.TextBox
    Friend WithEvents LinieS8 As System.Windows.Forms.Panel
    Friend WithEvents LinieS7 As System.Windows.Forms.Panel
    Friend WithEvents LinieS6 As System.Windows.Forms.Panel
    Friend WithEvents r4s6 As System.Windows.Forms.TextBox
    Friend WithEvents LinieS4 As System.Windows.Forms.Panel
    Friend WithEvents LinieS3 As System.Windows.Forms.Panel
    Friend WithEvents LinieS2 As System.Windows.Forms.Panel
    Friend WithEvents r4s4 As System.Windows.Forms.TextBox
    Friend WithEvents LinieS1 As System.Windows.Forms.Panel
    Friend WithEvents LinieZ5 As System.Windows.Forms.Panel
    Friend WithEvents r6s2 As System.Windows.Forms.TextBox
    Friend WithEvents LinieZ9 As System.Windows.Forms.Panel
    Friend WithEvents LinieZ8 As System.Windows.Forms.Panel
    Friend WithEvents LinieZ1 As System.Windows.Forms.Panel
    Friend WithEvents r6s3 As System.Windows.Forms.TextBox
    Friend WithEvents LinieZ3 As System.Windows.Forms.Panel
    Friend WithEvents LinieZ4 As System.Windows.Forms.Panel
    Friend WithEvents LinieZ6 As System.Windows.Forms.Panel
    Friend WithEvents r6s1 As System.Windows.Forms.TextBox
    Friend WithEvents LinieZ7 As System.Windows.Forms.Panel
    Friend WithEvents LinieZ2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Rahmen is the panel whose Location and Width drive the geometry computed in the Load
    ''' handler. Moving or resizing it in the designer shifts _X0, _Y0, _WH and _WH_9tel.
    ''' </summary>
    Friend WithEvents Rahmen As System.Windows.Forms.Panel
    Friend WithEvents r5s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn6 As System.Windows.Forms.Button
    ''' <summary>
    ''' The digit buttons are btn1 through btn9, plus btnX.
    ''' </summary>
    Friend WithEvents btnX As System.Windows.Forms.Button
    Friend WithEvents r5s3 As System.Windows.Forms.TextBox
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents r5s1 As System.Windows.Forms.TextBox
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents r4s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents r7s1 As System.Windows.Forms.TextBox
    Friend WithEvents r4s3 As System.Windows.Forms.TextBox
    Friend WithEvents r7s3 As System.Windows.Forms.TextBox
    Friend WithEvents r7s2 As System.Windows.Forms.TextBox
    Friend WithEvents r8s1 As System.Windows.Forms.TextBox
    Friend WithEvents r4s1 As System.Windows.Forms.TextBox
    Friend WithEvents r8s3 As System.Windows.Forms.TextBox
    Friend WithEvents r8s2 As System.Windows.Forms.TextBox
    Friend WithEvents r9s1 As System.Windows.Forms.TextBox
    Friend WithEvents r9s8 As System.Windows.Forms.TextBox
    Friend WithEvents r9s9 As System.Windows.Forms.TextBox
    Friend WithEvents r9s7 As System.Windows.Forms.TextBox
    Friend WithEvents r8s8 As System.Windows.Forms.TextBox
    Friend WithEvents r8s9 As System.Windows.Forms.TextBox
    Friend WithEvents r8s7 As System.Windows.Forms.TextBox
    Friend WithEvents r7s8 As System.Windows.Forms.TextBox
    Friend WithEvents r7s9 As System.Windows.Forms.TextBox
    Friend WithEvents r7s7 As System.Windows.Forms.TextBox
    Friend WithEvents r9s5 As System.Windows.Forms.TextBox
    Friend WithEvents r9s6 As System.Windows.Forms.TextBox
    Friend WithEvents r9s4 As System.Windows.Forms.TextBox
    Friend WithEvents r8s5 As System.Windows.Forms.TextBox
    Friend WithEvents r8s6 As System.Windows.Forms.TextBox
    Friend WithEvents r8s4 As System.Windows.Forms.TextBox
    Friend WithEvents r7s5 As System.Windows.Forms.TextBox
    Friend WithEvents r7s6 As System.Windows.Forms.TextBox
    Friend WithEvents r7s4 As System.Windows.Forms.TextBox
    Friend WithEvents r9s2 As System.Windows.Forms.TextBox
    Friend WithEvents r9s3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Class-level Dim makes these three fields Private. They are typed as System.Array, so the
    ''' declaration does not fix their element type, and each is Nothing until code assigns it.
    ''' </summary>
    Dim arrLinieS As Array
    Dim arrLinieZ As Array
    Dim arrTwin As Array
    ''' <summary>
    ''' As a Boolean, this starts as False when the form is constructed.
    ''' </summary>
    Private _KandVisible As Boolean
    ''' <summary>
    ''' As a String, this starts as Nothing, not as an empty string.
    ''' </summary>
    Private _ScanZiffer As String
    ''' <summary>
    ''' In a VB declarator list, a name without its own As clause takes the type of the next As
    ''' clause. _WH therefore becomes Integer, just like _WH_9tel.
    ''' </summary>
    Private _X0 As Integer, _Y0 As Integer, _WH, _WH_9tel As Integer
    Private components As System.ComponentModel.IContainer

#End Region

#Region "   Main, SudokoForm_Loaded-Eventhandler"

    ''' <summary>
    ''' STAThread puts the UI thread in a single-threaded COM apartment, which Windows Forms needs
    ''' for features such as the clipboard, drag-and-drop and common dialogs. Application.Run blocks
    ''' until the Sudoko window closes.
    ''' </summary>
    <STAThread()> Shared Sub Main()

        Application.Run(New Sudoko)

    End Sub 'Main

    ''' <summary>
    ''' This runs once, before the form is first shown. The four setup calls run before the geometry
    ''' fields are assigned, so during those calls _X0, _Y0, _WH and _WH_9tel still hold their
    ''' default of 0.
    ''' </summary>
    Private Sub SudokoForm_Loaded(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        tooltips()
        createTBox()
        createScanLinie()
        init()

        ' The fixed offsets +2 and −20 are applied to the frame's top-left corner. For example, if
        ' Rahmen sits at (30, 40), then _X0 = 30 + 2 − 20 = 12 and _Y0 = 40 + 2 − 20 = 22.
        _X0 = Rahmen.Location.X + 2 - 20      ' Paint-Eventhandler
        _Y0 = Rahmen.Location.Y + 2 - 20      ' ....
        ' Two pixels are taken off the frame width. A Rahmen 362 pixels wide gives _WH = 360.
        _WH = Rahmen.Width - 2                ' ....
        ' The division "/" yields a Double, and CInt rounds it to the nearest integer, sending
        ' exact halves to the even neighbour. For example, _WH = 360 gives exactly 40, while _WH =
        ' 400 gives 44.44, which rounds to 44. In the second case nine cells cover 396 pixels,
        ' four fewer than _WH, so any drawing that multiplies _WH_9tel by 9 can fall short of the
        ' full width.
        _WH_9tel = CInt(_WH / 9)              ' ....

        ' Links.Add(start, length, data) makes characters start through start+length−1 of the
        ' label's text clickable and stores the data object with that link. A LinkClicked handler
        ' can read the stored data back through e.Link.LinkData. The three labels here use lengths
        ' 55, 35 and 36, all starting at character 0, so each range should match its label's text
        ' if the whole caption is meant to be clickable.
        LLwiki.Links.Add(0, 55, "http://de.wikipedia.org/wiki/Sudoku#Regeln_und_Begriffe")         ' Wiki .de
        LLbleTro.Links.Add(0, 35, "http://www.raetselhilfe.example/sudoku.html")    ' Smart Sudoku
        LLahr.Links.Add(0, 36, "http://www.loesungswege.example/solving.php")      ' deutscher Blogger

    End Sub ' SudokoForm_Loaded

#End Region

End Class
