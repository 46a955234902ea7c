Public Class Form7
    'отправка и проверка ответа: остаток от деления даёт операция mod
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
        If RadioButton1.Checked Then
            main.k = main.k + 1
            main.s7 = "ПРАВИЛЬНО!!!"
        Else
            main.s7 = "НЕ ПРАВИЛЬНО!!!"
        End If
        ShowNextForm()
        Me.Hide()
    End Sub
End Class
