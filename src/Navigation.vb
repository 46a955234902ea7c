Module Navigation
    'переход к следующей форме теста: форма, которая сейчас видна, вызывает его перед Me.Hide()
    Public Sub ShowNextForm()
        Dim order() As Form = {main, Form1, Form2, Form3, Form4, Form5, Form6, Form7, ResultForm}
        For i As Integer = 0 To order.Length - 2
            If order(i).Visible Then
                order(i + 1).Show()
                Exit Sub
            End If
        Next
    End Sub
End Module
