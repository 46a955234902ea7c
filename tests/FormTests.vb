<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test goes through the forms' default instances (My.Forms), as the program joins them.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the project's My.Forms collection, so each property read gives the same default
    ''' instance the program uses, and a fresh one once the property is set to Nothing.
    ''' </summary>
    Private ReadOnly Forms As Global.TestPascal.My.MyProject.MyForms = Global.TestPascal.My.MyProject.Forms

    ' Closing every form lets My.Forms make fresh ones, with new numbers and an empty main.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the open forms first, because disposing a form removes it from
        ' Application.OpenForms while the loop is still walking it.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        ' main is cleared as well because some tests set its fields without showing it, so it is
        ' not among the open forms and its score and answers would carry into the next test.
        Forms.main = Nothing
    End Sub

    ''' <summary>
    ''' With no match the group value is empty and CInt throws, so a fragment in an unexpected shape
    ''' fails the test.
    ''' </summary>
    Private Shared Function Number(ByVal text As String, ByVal pattern As String, Optional ByVal group As Integer = 1) As Integer
        Return CInt(Regex.Match(text, pattern).Groups(group).Value)
    End Function

    ' The right answers, worked out from the numbers of the shown fragment.
    Private Shared Function Question3Answer(ByVal text As String) As Integer
        ' Traces the fragment's swap: after a := a + b and b := a - b, a holds x + y and b holds
        ' x, so x = 4 and y = 11 give 15 * 4 = 60.
        Dim x As Integer = Number(text, "a:= (\d+);"), y As Integer = Number(text, "b:= (\d+);")
        Return (x + y) * x
    End Function

    Private Shared Function Question4Answer(ByVal text As String) As Integer
        Dim a As Integer = Number(text, "a:= (\d+);")
        ' Squares the thousands digit and the last digit, so 5273 gives 25 + 9 = 34; ^ yields a
        ' Double, which the Integer return converts back.
        Return (a \ 1000) ^ 2 + (a Mod 10) ^ 2
    End Function

    Private Shared Function Question5Answer(ByVal text As String) As Integer
        Dim a As Integer = Number(text, "a:= (\d+);")
        ' b is a \ 1000 and c is the last two digits, so 4512 gives b = 4 and c = 12, and -8 < 20
        ' picks 3 * 4 = 12.
        Dim b As Integer = a \ 1000, c As Integer = a Mod 100
        Return If(b - c < 20, 3 * b, 3 * c)
    End Function

    Private Shared Function Question6Answer(ByVal text As String) As Integer
        Dim divisor As Integer = Number(text, "Mod (\d+) =")
        Dim sum As Integer = 0
        ' Both bounds come from the For header and the divisor from the Mod test, so whatever
        ' random range the form shows is summed; 10 to 20 with divisor 4 gives 12 + 16 + 20 = 48.
        For i As Integer = Number(text, "For i:=(\d+) to (\d+)") To Number(text, "For i:=(\d+) to (\d+)", 2)
            If i Mod divisor = 0 Then sum += i
        Next
        Return sum
    End Function

    ' Types the answer into the shown question form and presses "Вперёд =>".
    Private Shared Sub Answer(ByVal form As Form, ByVal text As String)
        Assert.True(form.Visible, form.Name & " is not shown")
        ' Controls with a name searches only the form's direct children, so AnswerTextBox and
        ' Button1 must sit on the form itself.
        form.Controls("AnswerTextBox").Text = text
        DirectCast(form.Controls("Button1"), Button).PerformClick()
    End Sub

    ' Checks option number choice (0: none) of the shown choice question and presses "Вперёд =>".
    Private Shared Sub Choose(ByVal form As Form, ByVal choice As Integer)
        Assert.True(form.Visible, form.Name & " is not shown")
        For i As Integer = 1 To 3
            ' Every option is set, so choice 0 leaves none checked and a choice from an earlier
            ' pass does not carry over.
            DirectCast(form.Controls("RadioButton" & i), RadioButton).Checked = (i = choice)
        Next
        DirectCast(form.Controls("Button1"), Button).PerformClick()
    End Sub

    Private Sub ChoiceCountsOnlyTheRightOption(ByVal form As Form, ByVal right As String, ByVal verdict As Func(Of String), ByVal nextForm As Form)
        ' The first option has to hold the right text because the forms credit RadioButton1 alone.
        Assert.Equal(right, form.Controls("RadioButton1").Text)
        For Each wrong As Integer In {0, 2, 3}
            ' Each press hides the form, so it is shown again before every pass; Choose requires
            ' it to be visible.
            form.Show()
            Choose(form, wrong)
            Assert.Equal("НЕ ПРАВИЛЬНО!!!", verdict())
        Next
        form.Show()
        Choose(form, 1)
        Assert.Equal("ПРАВИЛЬНО!!!", verdict())
        ' A count of 1 after four presses shows that the three wrong passes added nothing.
        Assert.Equal(1, Forms.main.k)
        Assert.False(form.Visible)
        Assert.True(nextForm.Visible)
    End Sub

    ' An empty answer counts as 0 and is wrong; the value worked out from the shown fragment is right.
    Private Sub FragmentCountsOnlyTheRightValue(ByVal form As Form, ByVal rightAnswer As Func(Of String, Integer), ByVal verdict As Func(Of String), ByVal correct As Func(Of Integer), ByVal given As Func(Of Integer), ByVal nextForm As Form)
        form.Show()
        Answer(form, "")
        Assert.Equal("НЕ ПРАВИЛЬНО!!!", verdict())
        Assert.Equal(0, given())
        Assert.Equal(0, Forms.main.k)
        ' The value is worked out from the text the form built on load, because its numbers are
        ' random on each run.
        Dim value As Integer = rightAnswer(form.Controls("ProgramTextBox").Text)
        ' Showing the form again does not raise Load a second time, so the fragment and its
        ' expected value stay the same.
        form.Show()
        Answer(form, value)
        Assert.Equal("ПРАВИЛЬНО!!!", verdict())
        Assert.Equal(1, Forms.main.k)
        Assert.Equal(value, correct())
        Assert.Equal(value, given())
        Assert.False(form.Visible)
        Assert.True(nextForm.Visible)
    End Sub

    <Fact>
    Public Sub StartStoresTheNameAndOpensTheFirstQuestion()
        ' main has to be visible so that ShowNextForm, which moves on from the first visible form,
        ' opens Form1.
        Forms.main.Show()
        Forms.main.NameTextBox.Text = "Иванов Пётр"
        Forms.main.Button1.PerformClick()
        Assert.Equal("Иванов Пётр", Forms.main.s)
        Assert.False(Forms.main.Visible)
        Assert.True(Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub Question1CountsOnlyTheAssignmentSign()
        ChoiceCountsOnlyTheRightOption(Forms.Form1, ":=", Function() Forms.main.s1, Forms.Form2)
    End Sub

    <Fact>
    Public Sub Question2CountsOnlyInteger()
        ChoiceCountsOnlyTheRightOption(Forms.Form2, "integer", Function() Forms.main.s2, Forms.Form3)
    End Sub

    <Fact>
    Public Sub Question3JudgesTheShownFragment()
        FragmentCountsOnlyTheRightValue(Forms.Form3, AddressOf Question3Answer, Function() Forms.main.s3, Function() Forms.main.a3, Function() Forms.main.a31, Forms.Form4)
    End Sub

    <Fact>
    Public Sub Question4JudgesTheShownFragment()
        FragmentCountsOnlyTheRightValue(Forms.Form4, AddressOf Question4Answer, Function() Forms.main.s4, Function() Forms.main.a4, Function() Forms.main.a41, Forms.Form5)
    End Sub

    <Fact>
    Public Sub Question5JudgesTheShownFragment()
        FragmentCountsOnlyTheRightValue(Forms.Form5, AddressOf Question5Answer, Function() Forms.main.s5, Function() Forms.main.a5, Function() Forms.main.a51, Forms.Form6)
    End Sub

    <Fact>
    Public Sub Question6JudgesTheShownFragment()
        FragmentCountsOnlyTheRightValue(Forms.Form6, AddressOf Question6Answer, Function() Forms.main.s6, Function() Forms.main.a6, Function() Forms.main.a61, Forms.Form7)
    End Sub

    <Fact>
    Public Sub Question7CountsOnlyMod()
        ChoiceCountsOnlyTheRightOption(Forms.Form7, "mod", Function() Forms.main.s7, Forms.ResultForm)
    End Sub

    <Fact>
    Public Sub ResultsShowTheAnswersAndTheGrade()
        ' main is never shown here; the result labels are expected to read these fields directly.
        Forms.main.s = "Иванов Пётр"
        Forms.main.s4 = "НЕ ПРАВИЛЬНО!!!"
        Forms.main.a4 = 89
        Forms.main.a41 = 90
        ' Maps each score k to the expected grade: 7 gives 5, 6 gives 4, 5 and 4 give 3, and 3
        ' gives 2.
        Dim grades As New Dictionary(Of Integer, String) From {{7, "5"}, {6, "4"}, {5, "3"}, {4, "3"}, {3, "2"}}
        For Each grade In grades
            Forms.main.k = grade.Key
            ' Setting ResultForm to Nothing makes My.Forms build a new one, so each grade comes
            ' from a fresh form using the current k.
            Forms.ResultForm = Nothing
            Forms.ResultForm.Show()
            Assert.Equal("Ваша оценка " & grade.Value, Forms.ResultForm.GradeLabel.Text)
        Next
        Assert.Equal("Иванов Пётр", Forms.ResultForm.NameLabel.Text)
        Assert.Equal("Вопрос №4 - НЕ ПРАВИЛЬНО!!!  Ваш ответ = 90; Правильный - 89", Forms.ResultForm.Question4Label.Text)
    End Sub

    <Fact>
    Public Sub ClickOnThePictureEndsTheProgram()
        ' Showing and then hiding main keeps it among the open forms, so the final check covers it
        ' too.
        Forms.main.Show()
        Forms.main.Hide()
        Forms.ResultForm.Show()
        ' OnClick is protected, so reflection raises the picture's Click, after which no form may
        ' remain open.
        Dim onClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        onClick.Invoke(Forms.ResultForm.PictureBox1, {EventArgs.Empty})
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub AllSevenRightGiveTheGradeFive()
        Forms.main.Show()
        Forms.main.Button1.PerformClick()
        Choose(Forms.Form1, 1)
        Choose(Forms.Form2, 1)
        ' Each answer is computed only after the previous click has shown the form, since showing
        ' it runs Load and draws its numbers.
        Answer(Forms.Form3, Question3Answer(Forms.Form3.ProgramTextBox.Text))
        Answer(Forms.Form4, Question4Answer(Forms.Form4.ProgramTextBox.Text))
        Answer(Forms.Form5, Question5Answer(Forms.Form5.ProgramTextBox.Text))
        Answer(Forms.Form6, Question6Answer(Forms.Form6.ProgramTextBox.Text))
        Choose(Forms.Form7, 1)
        Assert.True(Forms.ResultForm.Visible)
        Assert.Equal("Вопрос №7 - ПРАВИЛЬНО!!!", Forms.ResultForm.Question7Label.Text)
        Assert.Equal("Ваша оценка 5", Forms.ResultForm.GradeLabel.Text)
    End Sub
End Class
