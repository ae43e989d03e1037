''' <summary>
''' Covers New, Open and Save on the main window, with Risposte answering each file dialog: a path
''' is typed into the dialog, and Nothing cancels it. The tests that touch files work in a new
''' temporary folder from CartellaNuova, so the only files they see are the ones these steps create.
''' </summary>
Public Class FileTests

    <Fact>
    Public Sub NuovoSvuotaEditor()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            principale.RichTextBox1.Text = "<p>ciao</p>"
            ' Both Button1 and the Nuovo progetto menu item must clear the editor, each tested on
            ' fresh text.
            principale.Button1.PerformClick()
            Assert.Equal("", principale.RichTextBox1.Text)
            principale.RichTextBox1.Text = "<p>ciao</p>"
            principale.NuovoProgettoToolStripMenuItem.PerformClick()
            Assert.Equal("", principale.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ApriCaricaIlFileIntero()
        Dim pagina As String = Path.Combine(CartellaNuova(), "pagina.html")
        Dim contenuto As String = "<html>" & vbCrLf & "<body>" & vbCrLf & "<p>ciao</p>" & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf
        File.WriteAllText(pagina, contenuto)
        ' The first dialog gets the page path; the second answer is Nothing, so the second Open is
        ' cancelled and the edited text must stay.
        Using risposte As New Risposte(pagina, Nothing)
            Dim principale As Form1 = Avvia("1")
            principale.Button8.PerformClick()
            ' The whole file must arrive, with every CRLF break, not just its first line.
            Assert.Equal(contenuto, principale.RichTextBox1.Text)
            principale.RichTextBox1.Text = "<p>resta</p>"
            principale.ApriToolStripMenuItem.PerformClick()
            Assert.Equal("<p>resta</p>", principale.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SalvaScriveEditorNelFile()
        Dim cartella As String = CartellaNuova()
        Dim pagina As String = Path.Combine(cartella, "salvata.html")
        ' Here the first dialog, opened by Salva, is cancelled, so no file may appear; the path
        ' goes to the dialog of Button9.
        Using risposte As New Risposte(Nothing, pagina)
            Dim principale As Form1 = Avvia("1")
            principale.RichTextBox1.Text = "<html>" & vbCrLf & "<p>ciao</p>" & vbCrLf & "</html>"
            principale.SalvaToolStripMenuItem.PerformClick()
            Assert.Empty(Directory.GetFiles(cartella))
            principale.Button9.PerformClick()
            Assert.Equal(principale.RichTextBox1.Text, File.ReadAllText(pagina))
        End Using
    End Sub

    <Fact>
    Public Sub SalvaConCartellaENomeScriveLaPagina()
        Dim cartella As String = CartellaNuova()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            principale.RichTextBox1.Text = "<p>ciao</p>"
            ' Form3 is created and filled directly through its text boxes, so no dialog opens and
            ' Risposte needs no answers.
            Dim salvataggio As New Form3()
            salvataggio.Show()
            salvataggio.TextBox1.Text = cartella
            salvataggio.TextBox2.Text = "pagina.html"
            salvataggio.Button1.PerformClick()
            salvataggio.Close()
            ' The saved file is the editor text followed by Environment.NewLine.
            Assert.Equal("<p>ciao</p>" & Environment.NewLine, File.ReadAllText(Path.Combine(cartella, "pagina.html")))
        End Using
    End Sub
End Class
