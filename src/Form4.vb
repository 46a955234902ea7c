Public Class Form4
    'добавляем переменные и константы
    Public RandomNumber As Integer 'первая формируемая переменная
    Public Thousands As Integer 'вторая формируемая переменная
    Public LastDigit As Integer 'третья формируемая переменная
    Public DigitSum As Integer
    Public Answer As Integer
    Public Expected As Integer
    Dim s1, s2, s3, s4, s5 As String
    Dim r As New Random 'создание новой переменной для задания случайного значения

    'задаём действия при загрузке формы
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        MyBase.Load
        ' Next excludes its upper bound, so the number is 7777 to 9998 and always has four digits.
        RandomNumber = r.Next(7777, 9999) 'задаём случайное значение
        ' For a positive number Int of the quotient equals Pascal div, so 8345 gives 8.
        Thousands = Int(RandomNumber / 1000) 'находим частное от деления на 1000, т.е. первая цифра
        LastDigit = RandomNumber Mod 10 'находим остаток от деления на 10
        DigitSum = Thousands + LastDigit
        ' Must match the g line of the shown program: 8345 gives 8*8 + 5*5 = 89.
        Expected = Thousands * Thousands + LastDigit * LastDigit
        'программа на Паскале
        s1 = "a:= " & RandomNumber & ";"
        s2 = "b:= a div 1000;"
        s3 = "c:= a Mod 10;"
        s4 = "d:= b + c;"
        s5 = "g:= Sqr(b) + Sqr(c);"
        ProgramTextBox.Text = s1 & vbCrLf & s2 & vbCrLf & s3 & vbCrLf & s4 & vbCrLf & s5 & vbCrLf & "Writeln('G = ', G);"
    End Sub

    'отправка и проверка ответа
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
        ' Val gives 0 for empty or non-numeric text.
        Answer = Val(AnswerTextBox.Text)
        main.a4 = Expected 'запись правильного ответа в главную форму
        main.a41 = Answer 'запись ответа, данного пользователем, в главную форму
        If Answer = Expected Then
            main.k = main.k + 1
            main.s4 = "ПРАВИЛЬНО!!!"
        Else
            main.s4 = "НЕ ПРАВИЛЬНО!!!"
        End If
        ShowNextForm()
        Me.Hide()
    End Sub
End Class
