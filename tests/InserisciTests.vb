''' <summary>
''' Checks the insert commands of the main window. Each element button appends its own snippet to
''' RichTextBox1 and shows an explanation in RichTextBox2. The image path goes through TabControl1,
''' whose two pages collect the address and the sizes before Button5 writes an img tag. The single
''' form-field menu items only show notices.
''' </summary>
Public Class InserisciTests

    <Fact>
    Public Sub OgniPulsanteAggiungeIlSuoElementoELaSpiegazione()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            ' Each tuple holds a button, the snippet it must append, and the start of the
            ' explanation it must show.
            Dim elementi = {
                Tuple.Create(principale.Button4, "<p></p>" & vbCrLf, "In html un testo può essere scritto in vari modi"),
                Tuple.Create(principale.Button11, "<a href=             ></a>" & vbCrLf, "Per inserire un link è necessario il tag a"),
                Tuple.Create(principale.Button12, "<ul>" & vbCrLf & "<li></li>" & vbCrLf & "</ul>" & vbCrLf, "Per scrivere un elenco puntato"),
                Tuple.Create(principale.Button13, "<ol>" & vbCrLf & "<li></li>" & vbCrLf & "</ol>" & vbCrLf, "Per scrivere un elenco numerato"),
                Tuple.Create(principale.Button14, "<table>" & vbCrLf & "</table>" & vbCrLf, "Spiegazione Tabelle"),
                Tuple.Create(principale.Button16, "<embed src='inserisci il percorso del tuo video' />" & vbCrLf, "Spiegazione video"),
                Tuple.Create(principale.Button17, "<style type='text/css'>" & vbCrLf & "</style>" & vbCrLf, "Spiegazione div")}
            ' atteso grows with every click, so the loop also shows that each snippet goes after
            ' the earlier ones instead of replacing them.
            Dim atteso As String = ""
            For Each elemento In elementi
                elemento.Item1.PerformClick()
                atteso &= elemento.Item2
                Assert.Equal(atteso, principale.RichTextBox1.Text)
                Assert.StartsWith(elemento.Item3, principale.RichTextBox2.Text)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' dimensioni chooses the sizing case: 0 leaves both radio buttons alone, 1 checks
    ''' RadioButton1, and 2 checks RadioButton2 and enters width 40 and height 30; only case 2 adds
    ''' width and height attributes.
    ''' </summary>
    <Theory>
    <InlineData(0, "<img src='foto.png' alt='Una foto' />")>
    <InlineData(1, "<img src='foto.png' alt='Una foto' />")>
    <InlineData(2, "<img src='foto.png' alt='Una foto' width='40' height='30' />")>
    Public Sub GeneraCodiceScriveImmagine(ByVal dimensioni As Integer, ByVal tag As String)
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            principale.Button15.PerformClick()
            Assert.True(principale.TabControl1.Visible)
            Assert.Equal({"Indirizzo", "Dimensioni e allineamento"}, {principale.TabPage1.Text, principale.TabPage2.Text})
            ' The text before Button5 is kept so that the check can require the img tag and a CRLF
            ' right after it.
            Dim prima As String = principale.RichTextBox1.Text
            principale.TextBox1.Text = "foto.png"
            principale.TextBox4.Text = "Una foto"
            principale.TabControl1.SelectedTab = principale.TabPage2
            If dimensioni = 2 Then
                principale.RadioButton2.Checked = True
                ' Checking RadioButton2 must make the width box TextBox5 visible before it can be
                ' filled.
                Assert.True(principale.TextBox5.Visible)
                principale.TextBox5.Text = "40"
                principale.TextBox6.Text = "30"
            ElseIf dimensioni = 1 Then
                principale.RadioButton1.Checked = True
            End If
            principale.Button5.PerformClick()
            Assert.Equal(prima & tag & vbCrLf, principale.RichTextBox1.Text)
            ' Writing the code also hides the tab control again.
            Assert.False(principale.TabControl1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TagSingoliDelFormNonDisponibili()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            principale.CasellaDiTestoToolStripMenuItem.PerformClick()
            principale.AreaDiTestoToolStripMenuItem.PerformClick()
            principale.RadioButtonToolStripMenuItem.PerformClick()
            ' Both radio button items and the text box and text area items give the single-tag
            ' notice, while Checkbox gives the not-yet-available one.
            principale.RadioButtonToolStripMenuItem1.PerformClick()
            principale.CheckboxToolStripMenuItem.PerformClick()
            Dim singolo As String = "Per adesso non è possibile inserire un tag singolo. Prova la funzionalità unica di EasyHtml: crea un form intero qui sotto"
            ' Skip(2) drops the two messages recorded while the program starts, leaving one notice
            ' per menu item in click order.
            Assert.Equal({singolo, singolo, singolo, singolo,
                          "Questo tag o questa funzionalità non è ancora disponibile. Attendi un'altra versione del programma e ritenta"},
                         risposte.Dette.Skip(2))
        End Using
    End Sub
End Class
