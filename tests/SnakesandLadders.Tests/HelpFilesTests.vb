Imports App = Snakes_and_Ladders.My

Public Class HelpFilesTests

    <Fact>
    Public Sub TheFinkelPdfAndTheRulesHelpFileStandBesideTheProgram()
        ' Takes the folder of the game's assembly from its CodeBase URI, so that the PDF and the
        ' CHM are looked for beside the built program and not in the test's working folder.
        Dim programDir = IO.Path.GetDirectoryName(New Uri(GetType(App.MyApplication).Assembly.CodeBase).LocalPath)
        Assert.True(IO.File.Exists(IO.Path.Combine(programDir, "snakes-and-ladders.pdf")))
        Assert.True(IO.File.Exists(IO.Path.Combine(programDir, "Snakes and Ladders.chm")))
    End Sub

    <Fact>
    Public Sub AboutShowsTheTitleVersionAndDescription()
        StartWith("0", "0")
        Dim about As Snakes_and_Ladders.frmAbout = App.MyProject.Forms.frmAbout
        Dim shown As String = Nothing
        ' Reads the title, version and description labels once the dialog is on screen, then
        ' presses OK; the last assertion checks that this hid the dialog again.
        AddHandler about.Shown,
            Sub()
                shown = about.lbl_title.Text & "|" & about.lbl_version.Text & "|" & about.lbl_description.Text
                about.btn_ok.PerformClick()
            End Sub
        GameForm.AboutSnakesAndLaddersToolStripMenuItem.PerformClick()
        Assert.Equal("Snakes and Ladders|Version 1.0.0.0|The board game Snakes and Ladders for two to four players, human or computer.", shown)
        Assert.False(about.Visible)
    End Sub

End Class
