Namespace My
    'запуск программы: главная форма - main
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TestPascal.main
        End Sub
    End Class
End Namespace
