Imports System.Reflection

' One form at a time: the tests share the X display and the form's message loop.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the real form and works it as a user does: clicks its buttons, types into its cells
''' and answers each message box, whose text is kept in Meldungen.
''' </summary>
Public MustInherit Class Bedienung
    Implements IDisposable

    Protected ReadOnly f As New Global.Sudoko.Sudoko
    Protected ReadOnly Meldungen As New List(Of String)
    Private ReadOnly uhr As New Timer With {.Interval = 50}

    Protected Sub New()
        AddHandler uhr.Tick, AddressOf MeldungSchliessen
        uhr.Start()
        f.Show()
        Application.DoEvents()
    End Sub

    ' MsgBox is modal: the timer ticks inside its loop, notes the text (Mono's message box form
    ' keeps it in msgbox_text) and closes the box.
    Private Sub MeldungSchliessen(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box IsNot f Then
                Meldungen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Protected Function Zelle(zeile As Integer, spalte As Integer) As TextBox
        Return CType(f.Controls.Find("r" & zeile & "s" & spalte, True)(0), TextBox)
    End Function

    Protected Function Knopf(name As String) As Button
        Return CType(f.Controls.Find(name, True)(0), Button)
    End Function

    ' A click on a button takes the focus first, so the cell being left is checked.
    Protected Sub Klick(knopf As Button)
        knopf.Focus()
        knopf.PerformClick()
        Application.DoEvents()
    End Sub

    ' Clicks into the cell, which selects its text, and types over it key by key.
    Protected Sub Eingeben(zeile As Integer, spalte As Integer, text As String)
        Dim tBox = Zelle(zeile, spalte)
        tBox.Focus()
        tBox.SelectAll()
        For Each c In text
            Taste(tBox, CType(AscW(Char.ToUpper(c)), Keys), c)
        Next
    End Sub

    ' Key down, character and key up, each offered to the control's pre-processing first as
    ' the message loop does.
    Protected Sub Taste(ziel As Control, code As Keys, zeichen As Char)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each m In {Message.Create(ziel.Handle, &H100, New IntPtr(code), IntPtr.Zero),
                       Message.Create(ziel.Handle, &H102, New IntPtr(AscW(zeichen)), IntPtr.Zero),
                       Message.Create(ziel.Handle, &H101, New IntPtr(code), IntPtr.Zero)}
            If ziel.PreProcessControlMessage(m) <> PreProcessControlState.MessageProcessed Then
                wndProc.Invoke(ziel, New Object() {m})
            End If
        Next
        Application.DoEvents()
    End Sub

    ' The nine cells of a row as they show, joined by blanks.
    Protected Function Zeile(nr As Integer) As String
        Return String.Join(" ", Enumerable.Range(1, 9).Select(Function(s) Zelle(nr, s).Text))
    End Function

    ' All 81 cells row by row, an empty cell as ".", as the sample is written.
    Protected Function Raster() As String
        Return String.Concat(From z In Enumerable.Range(1, 9), s In Enumerable.Range(1, 9)
                             Select If(Zelle(z, s).Text.Trim() = "", ".", Zelle(z, s).Text))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        uhr.Stop()
        f.Dispose()
    End Sub
End Class
