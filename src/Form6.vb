''' <summary>
''' Generates a random counting loop, shows it as a Pascal listing, and grades the user's typed
''' result. Load picks the bounds and divisor, computes Sum the same way the listing does, and
''' writes the colored program. The button records the expected and given answers and a verdict in
''' main, adds one to main.k on a match, then moves to the next form.
''' </summary>
Public Class Form6
    Dim r As New Random 'создание новой переменной для задания случайного значения
    Public LoopStart, LoopEnd, Divisor, Answer, Sum As Integer

    'задаём действия при загрузке формы
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        MyBase.Load
        ' Random.Next excludes its upper bound, so LoopStart is 12–19, LoopEnd 35–44 and Divisor
        ' 3–6.
        LoopStart = r.Next(12, 20)
        LoopEnd = r.Next(35, 45)
        Divisor = r.Next(3, 7)
        Sum = 0
        ' Example: bounds 12 to 36 with divisor 5 add 15+20+25+30+35 = 125.
        For i As Integer = LoopStart To LoopEnd
            If i Mod Divisor = 0 Then
                Sum = Sum + i
            End If
        Next

        'программа на Паскале
        ProgramTextBox.SelectionColor = Color.Red
        ' SelectionColor applies to text appended after it, so keywords come out red and the rest
        ' black.
        ProgramTextBox.AppendText("Var" & vbCrLf)
        ProgramTextBox.SelectionColor = Color.Black
        ProgramTextBox.AppendText("s,i: integer;" & vbCrLf)
        ProgramTextBox.SelectionColor = Color.Red
        ProgramTextBox.AppendText("Begin" & vbCrLf)
        ProgramTextBox.SelectionColor = Color.Black
        ProgramTextBox.AppendText("For i:=" & LoopStart & " to " & LoopEnd & " do" & vbCrLf)
        ProgramTextBox.AppendText("If i Mod " & Divisor & " = 0 Then s:= s + i;" & vbCrLf)
        ProgramTextBox.AppendText("Writeln('s = ', s);" & vbCrLf)
        ProgramTextBox.SelectionColor = Color.Red
        ProgramTextBox.AppendText("End.")
    End Sub

    'отправка и проверка ответа
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button1.Click
        ' Val returns 0 for blank or non-numeric text.
        Answer = Val(AnswerTextBox.Text)
        main.a6 = Sum 'запись правильного ответа в главную форму
        main.a61 = Answer 'запись ответа, данного пользователем, в главную форму
        If Answer = Sum Then
            main.k = main.k + 1
            main.s6 = "ПРАВИЛЬНО!!!"
        Else
            main.s6 = "НЕ ПРАВИЛЬНО!!!"
        End If
        ShowNextForm()
        Me.Hide()
    End Sub
End Class
