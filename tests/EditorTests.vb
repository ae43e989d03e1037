''' <summary>
''' Drives the editor RichTextBox1 through its menu items and through raw window messages. The first
''' test cuts and pastes through the clipboard, then appends the date and time; the second types
''' keys by handing messages straight to the control, so the program's key handling runs as for a
''' real key press, and then checks how tags are coloured.
''' </summary>
Public Class EditorTests

    <Fact>
    Public Sub ModificaTagliaIncollaEDataOra()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            principale.RichTextBox1.Text = "<p>ciao</p>"
            ' Selecting everything before cutting makes Taglia move the whole text, so the editor
            ' must end up empty.
            principale.SelezionaTuttoToolStripMenuItem.PerformClick()
            principale.TagliaToolStripMenuItem.PerformClick()
            Assert.Equal("", principale.RichTextBox1.Text)
            principale.IncollaToolStripMenuItem.PerformClick()
            ' Mono's paste ends the pasted text with a paragraph break.
            Assert.Equal("<p>ciao</p>", principale.RichTextBox1.Text.TrimEnd(ChrW(10)))
            Dim prima As String = principale.RichTextBox1.Text
            principale.DataEOraToolStripMenuItem.PerformClick()
            ' Substring from the old length keeps only what Data e ora appended; for an
            ' 11-character text everything from index 11 on must parse as a date no more than one
            ' minute old.
            Dim aggiunta As String = principale.RichTextBox1.Text.Substring(prima.Length)
            Assert.InRange(Now - Date.Parse(aggiunta), TimeSpan.Zero, TimeSpan.FromMinutes(1))
        End Using
    End Sub

    <Fact>
    Public Sub TastoColoraITagNoti()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            Dim editor As RichTextBox = principale.RichTextBox1
            editor.Text = "<html><span>testo"
            ' WndProc is not public, so reflection fetches it in order to deliver messages to the
            ' editor directly.
            Dim finestra As MethodInfo = GetType(RichTextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Key presses as the window receives them: WM_KEYDOWN, then WM_CHAR with the typed letter.
            Dim premi = Sub(lettere As String)
                            For Each lettera As Char In lettere
                                ' The key-down code is taken from the capital letter, since letter
                                ' key codes match the upper-case character code, while the
                                ' character message carries the letter as typed.
                                finestra.Invoke(editor, {Message.Create(editor.Handle, &H100, New IntPtr(AscW(Char.ToUpper(lettera))), IntPtr.Zero)})
                                finestra.Invoke(editor, {Message.Create(editor.Handle, &H102, New IntPtr(AscW(lettera)), IntPtr.Zero)})
                            Next
                        End Sub
            editor.Select(editor.Text.Length, 0)
            premi("xy")
            Assert.Equal("<html><span>testoxy", editor.Text)
            editor.Select(editor.Text.Length - 1, 1)
            ' The last typed letter comes out blue, <html> (characters 0 to 5) comes out red, and
            ' <span> (6 to 11) keeps the editor's own colour, so only some tag names are coloured.
            Assert.Equal(Color.Blue, editor.SelectionColor)
            editor.Select(0, 6)
            Assert.Equal(Color.Red, editor.SelectionColor)
            editor.Select(6, 6)
            Assert.Equal(editor.ForeColor, editor.SelectionColor)
            ' With the caret inside the text, or a selection, the typed letters go there.
            editor.Select(6, 0)
            premi("ab")
            ' After "ab" goes in at position 6 the text is <html>ab<span>testoxy, so the 6
            ' characters from 8 are exactly <span>, and typing c replaces them.
            editor.Select(8, 6)
            premi("c")
            Assert.Equal("<html>abctestoxy", editor.Text)
        End Using
    End Sub
End Class
