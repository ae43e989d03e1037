' Writes the text of Form1's RichTextBox1 to a file when Button1 is clicked, with the folder taken
' from TextBox1 and the file name from TextBox2; the other handlers are empty.
Imports System.IO

Public Class Form3
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Path.Combine joins folder and name, so "C:\docs" and "note.txt" give "C:\docs\note.txt".
        ' If TextBox2 holds a rooted path, TextBox1 is ignored. CreateText overwrites an existing
        ' file and throws on a missing folder or an invalid name, which nothing here catches.
        Dim writer As StreamWriter = File.CreateText(Path.Combine(TextBox1.Text, TextBox2.Text))

        ' Form1 here is its default instance, the same one Form2 shows; WriteLine adds a line
        ' terminator after the text.
        writer.WriteLine(Form1.RichTextBox1.Text)

        writer.Flush()
        writer.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
