Public Class Form5
    'добавляем переменные и константы
    Public RandomNumber As Integer 'первая формируемая переменная
    Public Thousands As Integer 'вторая формируемая переменная
    Public LastTwoDigits As Integer 'третья формируемая переменная
    Public Difference As Integer
    Public Answer As Integer
    Public Expected As Integer
    Dim s1, s2, s3, s4, s5 As String
    Dim r As New Random 'создание новой переменной для задания случайного значения

    'задаём действия при загрузке формы
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        MyBase.Load
        ' Next excludes its upper bound, so b runs 77 to 99 and c runs 0 to 99.
        RandomNumber = r.Next(77777, 99999) 'задаём случайное значение
        Thousands = Int(RandomNumber / 1000) 'находим частное от деления на 1000
        LastTwoDigits = RandomNumber Mod 100 'находим остаток от деления на 100
        ' Negative whenever c exceeds b, which then takes the first branch, as in Pascal.
        Difference = Thousands - LastTwoDigits
        ' Same test as the shown If: 85432 gives d = 85 - 32 = 53, so G = 3*32 = 96, while 80090
        ' gives d = -10, so G = 240.
        If Difference < 20 Then
            Expected = 3 * Thousands
        Else
            Expected = 3 * LastTwoDigits
        End If
        'программа на Паскале
        s1 = "a:= " & RandomNumber & ";"
        s2 = "b:= a div 1000;"
        s3 = "c:= a Mod 100;"
        s4 = "d:= b - c;"
        s5 = "If d < 20 Then g:= 3 * b Else g:= 3 * c;"
        ProgramTextBox.Text = s1 & vbCrLf & s2 & vbCrLf & s3 & vbCrLf & s4 & vbCrLf & s5 & vbCrLf & "Writeln('G = ', G);"
    End Sub

    'отправка и проверка ответа
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
        ' Val gives 0 for empty or non-numeric text.
        Answer = Val(AnswerTextBox.Text)
        main.a5 = Expected 'запись правильного ответа в главную форму
        main.a51 = Answer 'запись ответа, данного пользователем, в главную форму
        If Answer = Expected Then
            main.k = main.k + 1
            main.s5 = "ПРАВИЛЬНО!!!"
        Else
            main.s5 = "НЕ ПРАВИЛЬНО!!!"
        End If
        ShowNextForm()
        Me.Hide()
    End Sub
End Class
