Public Class Form2
    'отправка и проверка ответа: целые числа хранит тип integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
        If RadioButton1.Checked Then
            main.k = main.k + 1
            main.s2 = "ПРАВИЛЬНО!!!"
        Else
            main.s2 = "НЕ ПРАВИЛЬНО!!!"
        End If
        ShowNextForm()
        Me.Hide()
    End Sub
End Class
