Public Class Form3
    'добавляем переменные и константы
    Public FirstNumber As Integer 'первая формируемая переменная
    Public SecondNumber As Integer 'вторая формируемая переменная
    Public Answer As Integer
    Public Expected As Integer
    Dim r As New Random 'создание новой переменной для задания случайного значения

    'задаём действия при загрузке формы
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        MyBase.Load
        ' Next excludes its upper bound, so x runs 2 to 9 and y runs 10 to 49.
        FirstNumber = r.Next(2, 10) 'задаём случайное значение
        SecondNumber = r.Next(10, 50)
        ' The two lines swap through the sum: a becomes x + y and b becomes x, so 3 and 20 give
        ' G = 23 * 3 = 69.
        Expected = (FirstNumber + SecondNumber) * FirstNumber
        'программа на Паскале
        ProgramTextBox.Text = "a:= " & FirstNumber & ";" & vbCrLf & "b:= " & SecondNumber & ";" & vbCrLf & _
            "a:= a + b;" & vbCrLf & "b:= a - b;" & vbCrLf & "g:= a * b;" & vbCrLf & "Writeln('G = ', G);"
    End Sub

    'отправка и проверка ответа
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
        ' Val gives 0 for empty or non-numeric text.
        Answer = Val(AnswerTextBox.Text)
        main.a3 = Expected 'запись правильного ответа в главную форму
        main.a31 = Answer 'запись ответа, данного пользователем, в главную форму
        If Answer = Expected Then
            main.k = main.k + 1
            main.s3 = "ПРАВИЛЬНО!!!"
        Else
            main.s3 = "НЕ ПРАВИЛЬНО!!!"
        End If
        ShowNextForm()
        Me.Hide()
    End Sub
End Class
