Public Class main
    'результаты теста: их записывают формы вопросов и читает форма результата
    Public s, s1, s2, s3, s4, s5, s6, s7 As String
    Public a3, a31, a4, a41, a5, a51, a6, a61, k As Integer

    'начало теста
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
        s = NameTextBox.Text 'запись имени ученика
        ShowNextForm()
        Me.Hide()
    End Sub
End Class
