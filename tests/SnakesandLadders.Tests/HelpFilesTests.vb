Imports App = Snakes_and_Ladders.My

Public Class HelpFilesTests

    <Fact>
    Public Sub TheFinkelPdfAndTheRulesHelpFileStandBesideTheProgram()
        Dim programDir = IO.Path.GetDirectoryName(New Uri(GetType(App.MyApplication).Assembly.CodeBase).LocalPath)
        Assert.True(IO.File.Exists(IO.Path.Combine(programDir, "snakes-and-ladders.pdf")))
        Assert.True(IO.File.Exists(IO.Path.Combine(programDir, "Snakes and Ladders.chm")))
    End Sub

End Class
