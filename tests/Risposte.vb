''' <summary>
''' Answers the modal boxes that the program opens, from a WinForms timer on the test's thread, and
''' keeps what each box said. A MsgBox is closed with OK; an InputBox or a file dialog takes the
''' next answer, or is cancelled when that answer is Nothing.
''' </summary>
Public Class Risposte
    Implements IDisposable

    Public ReadOnly Dette As New List(Of String)
    Private ReadOnly attese As Queue(Of String)
    Private WithEvents orologio As New Timer()

    Public Sub New(ByVal ParamArray risposte() As String)
        attese = New Queue(Of String)(risposte)
        orologio.Interval = 50
        orologio.Start()
    End Sub

    Private Sub orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles orologio.Tick
        For Each finestra As Form In Application.OpenForms
            If finestra.Modal AndAlso finestra.Visible Then
                rispondi(finestra)
                Exit For
            End If
        Next
    End Sub

    Private Sub rispondi(ByVal finestra As Form)
        Dim testo As FieldInfo = finestra.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If testo IsNot Nothing Then
            Dette.Add(CStr(testo.GetValue(finestra)))
            CType(finestra.AcceptButton, Button).PerformClick()
            Return
        End If
        Dim domanda As Label = trova(Of Label)(finestra, Function(c) True)
        Dette.Add(If(domanda Is Nothing, finestra.Text, domanda.Text))
        Dim risposta As String = attese.Dequeue()
        If risposta Is Nothing Then
            CType(finestra.CancelButton, Button).PerformClick()
            Return
        End If
        Dim campo As Control = trova(Of TextBox)(finestra, Function(c) True)
        If campo Is Nothing Then campo = trova(Of ComboBox)(finestra, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
        campo.Text = risposta
        CType(finestra.AcceptButton, Button).PerformClick()
    End Sub

    Private Function trova(Of T As Control)(ByVal padre As Control, ByVal adatto As Func(Of T, Boolean)) As T
        For Each figlio As Control In padre.Controls
            If TypeOf figlio Is T AndAlso adatto(CType(figlio, T)) Then Return CType(figlio, T)
            Dim dentro As T = trova(figlio, adatto)
            If dentro IsNot Nothing Then Return dentro
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        orologio.Dispose()
    End Sub
End Class
