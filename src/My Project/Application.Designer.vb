Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Snakes_and_Ladders.MainFrm
        End Sub

    End Class

End Namespace
