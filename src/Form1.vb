''' <summary>
''' Scores the first choice question: only RadioButton1 adds to main.k and sets main.s1, and
''' ShowNextForm runs before Hide so it still finds this form visible.
''' </summary>
Public Class Form1
    'отправка и проверка ответа: присваивание записывают знаком :=
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
        If RadioButton1.Checked Then
            main.k = main.k + 1
            main.s1 = "ПРАВИЛЬНО!!!"
        Else
            main.s1 = "НЕ ПРАВИЛЬНО!!!"
        End If
        ShowNextForm()
        Me.Hide()
    End Sub
End Class
