''' <summary>
''' Fills the labels on load from shared values in main, showing answers for questions 3 to 6, maps
''' main.k to a grade, and ends the application when the picture is clicked.
''' </summary>
Public Class ResultForm
	Private Sub ResultForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		NameLabel.Text = main.s
		Question1Label.Text = "Вопрос №1 - " & main.s1
		Question2Label.Text = "Вопрос №2 - " & main.s2
		Question3Label.Text = "Вопрос №3 - " & main.s3 & "  Ваш ответ = " & main.a31 & "; Правильный - " & main.a3
		Question4Label.Text = "Вопрос №4 - " & main.s4 & "  Ваш ответ = " & main.a41 & "; Правильный - " & main.a4
		Question5Label.Text = "Вопрос №5 - " & main.s5 & "  Ваш ответ = " & main.a51 & "; Правильный - " & main.a5
		Question6Label.Text = "Вопрос №6 - " & main.s6 & "  Ваш ответ = " & main.a61 & "; Правильный - " & main.a6
		Question7Label.Text = "Вопрос №7 - " & main.s7
		' Each check is separate: 7 gives 5, 6 gives 4, 4 or 5 give 3, and 3 or less gives 2. Any
		' value above 7 leaves the label text unchanged.
		If main.k = 7 Then GradeLabel.Text = "Ваша оценка 5"
		If main.k = 6 Then GradeLabel.Text = "Ваша оценка 4"
		If main.k = 5 Then GradeLabel.Text = "Ваша оценка 3"
		If main.k = 4 Then GradeLabel.Text = "Ваша оценка 3"
		If main.k <= 3 Then GradeLabel.Text = "Ваша оценка 2"
	End Sub

	Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
		' This ends the whole application, not only this form.
		Application.Exit()
	End Sub
End Class
