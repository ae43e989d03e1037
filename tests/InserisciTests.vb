Public Class InserisciTests

    <Fact>
    Public Sub TestoAggiungeParagrafo()
        Using risposte As New Risposte()
            Dim principale As Form1 = Avvia("1")
            principale.Button4.PerformClick()
            Assert.Equal("<p></p>" & vbCrLf, principale.RichTextBox1.Text)
            Assert.StartsWith("In html un testo può essere scritto in vari modi", principale.RichTextBox2.Text)
        End Using
    End Sub
End Class
