''' <summary>
''' Exercises the form wizard started by Button18 or by the Chiedimi tutti i tag menu item, which
''' asks its questions through input boxes that Risposte answers in queue order. Each answer either
''' fills an attribute or decides whether a group of fields is added. The tests compare the exact
''' markup, line breaks included, and which question was asked last.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub CreaUnFormInteroScriveIlForm()
        ' In order: action, method and name; then SI and a text field nome labelled Nome, with NO
        ' to more; one declined group; SI and a submit button invia labelled Invia; SI and two
        ' radios scelta labelled Uno and Due; and a final NO.
        Using risposte As New Risposte("invia.php", "post", "modulo", "SI",
                                       "SI", "nome", "Nome", "NO",
                                       "NO",
                                       "SI", "submit", "invia", "Invia",
                                       "SI", "2", "scelta", "Uno", "Due",
                                       "NO")
            Dim principale As Form1 = Avvia("1")
            principale.Button18.PerformClick()
            Dim acapo As String = vbCrLf & vbCrLf & vbCrLf & vbCrLf
            ' The radios get the values 1 and 2 from their position, not from their labels.
            Assert.Equal("<form action='invia.php' method='post' name='modulo' >" & vbCrLf &
                         "<label for='nome'> Nome<input type='text' name='nome' />" & vbCrLf & "</label><br />" & vbCrLf &
                         "<input type='submit' name='invia' value='Invia' /><br />" & vbCrLf &
                         "<label>Uno<input type='radio' name='scelta' value='1' /></label><br />" & vbCrLf &
                         "<label>Due<input type='radio' name='scelta' value='2' /></label><br />" & vbCrLf &
                         acapo & "</form>" & vbCrLf, principale.RichTextBox1.Text)
            ' The wizard stops after the checkbox question, which takes the last queued NO.
            Assert.Equal("Vuoi dei checkbox?", risposte.Dette.Last())
        End Using
    End Sub

    <Fact>
    Public Sub NoAiRadioChiudeIlForm()
        Using risposte As New Risposte("a", "b", "c", "SI", "NO", "NO", "NO", "NO", "NO")
            Dim principale As Form1 = Avvia("1")
            principale.Button18.PerformClick()
            Assert.Equal("<form action='a' method='b' name='c' >" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "</form>" & vbCrLf, principale.RichTextBox1.Text)
            ' When the radios are declined, the radio question is the last one asked.
            Assert.Equal("Vuoi dei radio", risposte.Dette.Last())
        End Using
    End Sub

    <Theory>
    <InlineData("NO", "<form action='a' method='b' name='c' >" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "</form>" & vbCrLf)>
    <InlineData("si", "<form action='a' method='b' name='c' >" & vbCrLf)>
    Public Sub SenzaTagIlFormFinisceSubito(ByVal risposta As String, ByVal atteso As String)
        ' Only the three attributes and one reply are queued: "NO" still closes the form after its
        ' blank lines, while a lower-case "si" leaves only the opening tag, and in both cases
        ' Risposte records six boxes.
        Using risposte As New Risposte("a", "b", "c", risposta)
            Dim principale As Form1 = Avvia("1")
            principale.ChiedimiTuttiITagToolStripMenuItem.PerformClick()
            Assert.Equal(atteso, principale.RichTextBox1.Text)
            Assert.Equal(6, risposte.Dette.Count)
        End Using
    End Sub
End Class
