Imports System.Reflection
Imports System.Text.RegularExpressions

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test goes through the forms' default instances (My.Forms), as the program joins them.
Public Class FormTests
    Implements IDisposable

    Private ReadOnly Forms As Global.TestPascal.My.MyProject.MyForms = Global.TestPascal.My.MyProject.Forms

    ' Closing every form lets My.Forms make fresh ones, with new numbers and an empty main.
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        Forms.main = Nothing
    End Sub

    Private Shared Function Number(ByVal text As String, ByVal pattern As String, Optional ByVal group As Integer = 1) As Integer
        Return CInt(Regex.Match(text, pattern).Groups(group).Value)
    End Function

    ' Types the answer into a shown question form and presses "Вперёд =>".
    Private Shared Sub Answer(ByVal form As Form, ByVal text As String)
        form.Show()
        form.Controls("AnswerTextBox").Text = text
        DirectCast(form.Controls("Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartStoresTheNameAndOpensTheFirstQuestion()
        Forms.main.Show()
        Forms.main.NameTextBox.Text = "Иванов Пётр"
        Forms.main.Button1.PerformClick()
        Assert.Equal("Иванов Пётр", Forms.main.s)
        Assert.False(Forms.main.Visible)
        Assert.True(Forms.Form4.Visible)
    End Sub

    <Fact>
    Public Sub Question4JudgesTheShownFragment()
        Dim form = Forms.Form4
        Answer(form, "")
        Assert.Equal("НЕ ПРАВИЛЬНО!!!", Forms.main.s4)
        Assert.Equal(0, Forms.main.k)
        Dim a As Integer = Number(form.ProgramTextBox.Text, "a:= (\d+);")
        Dim g As Integer = (a \ 1000) ^ 2 + (a Mod 10) ^ 2
        Answer(form, g.ToString())
        Assert.Equal("ПРАВИЛЬНО!!!", Forms.main.s4)
        Assert.Equal(1, Forms.main.k)
        Assert.Equal(g, Forms.main.a4)
        Assert.Equal(g, Forms.main.a41)
        Assert.False(form.Visible)
        Assert.True(Forms.Form5.Visible)
    End Sub

    <Fact>
    Public Sub Question5JudgesTheShownFragment()
        Dim form = Forms.Form5
        Answer(form, "")
        Assert.Equal("НЕ ПРАВИЛЬНО!!!", Forms.main.s5)
        Dim a As Integer = Number(form.ProgramTextBox.Text, "a:= (\d+);")
        Dim b As Integer = a \ 1000, c As Integer = a Mod 100
        Dim g As Integer = If(b - c < 20, 3 * b, 3 * c)
        Answer(form, g.ToString())
        Assert.Equal("ПРАВИЛЬНО!!!", Forms.main.s5)
        Assert.Equal(1, Forms.main.k)
        Assert.Equal(g, Forms.main.a5)
        Assert.True(Forms.Form6.Visible)
    End Sub

    <Fact>
    Public Sub Question6JudgesTheShownFragment()
        Dim form = Forms.Form6
        Answer(form, "сто")
        Assert.Equal("НЕ ПРАВИЛЬНО!!!", Forms.main.s6)
        Assert.Equal(0, Forms.main.a61)
        Dim text As String = form.ProgramTextBox.Text
        Dim divisor As Integer = Number(text, "Mod (\d+) =")
        Dim sum As Integer = 0
        For i As Integer = Number(text, "For i:=(\d+) to (\d+)") To Number(text, "For i:=(\d+) to (\d+)", 2)
            If i Mod divisor = 0 Then sum += i
        Next
        Answer(form, sum.ToString())
        Assert.Equal("ПРАВИЛЬНО!!!", Forms.main.s6)
        Assert.Equal(1, Forms.main.k)
        Assert.Equal(sum, Forms.main.a6)
        Assert.True(Forms.ResultForm.Visible)
    End Sub

    <Fact>
    Public Sub ResultsShowTheAnswersAndTheGrade()
        Forms.main.s = "Иванов Пётр"
        Forms.main.s4 = "НЕ ПРАВИЛЬНО!!!"
        Forms.main.a4 = 89
        Forms.main.a41 = 90
        Dim grades As New Dictionary(Of Integer, String) From {{7, "5"}, {6, "4"}, {5, "3"}, {4, "3"}, {3, "2"}}
        For Each grade In grades
            Forms.main.k = grade.Key
            Forms.ResultForm = Nothing
            Forms.ResultForm.Show()
            Assert.Equal("Ваша оценка " & grade.Value, Forms.ResultForm.GradeLabel.Text)
        Next
        Assert.Equal("Иванов Пётр", Forms.ResultForm.NameLabel.Text)
        Assert.Equal("Вопрос №4 - НЕ ПРАВИЛЬНО!!!  Ваш ответ = 90; Правильный - 89", Forms.ResultForm.Question4Label.Text)
    End Sub

    <Fact>
    Public Sub ClickOnThePictureEndsTheProgram()
        Forms.main.Show()
        Forms.main.Hide()
        Forms.ResultForm.Show()
        Dim onClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        onClick.Invoke(Forms.ResultForm.PictureBox1, {EventArgs.Empty})
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
