''' <summary>
''' On load, fills the About dialog's caption and labels with the title, version and description
''' from the application's assembly info.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        lbl_title.Text = My.Application.Info.Title
        lbl_version.Text = "Version " & My.Application.Info.Version.ToString
        lbl_description.Text = My.Application.Info.Description
    End Sub

End Class
