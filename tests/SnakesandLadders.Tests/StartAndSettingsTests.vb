Imports Snakes_and_Ladders
Imports App = Snakes_and_Ladders.My

Public Class StartAndSettingsTests

    <Fact>
    Public Sub StartOpensMainFrmAndLoadAppliesTheStoredSettings()
        ' The stored settings "1" and "0" come back from Load as StrikeAction 1 and Blink False;
        ' "0" and "1" give 0 and True.
        Dim frm As Form = StartWith("1", "0")
        Assert.Same(App.MyProject.Forms.MainFrm, frm)
        Assert.Equal(1, Init.StrikeAction)
        Assert.False(Init.Blink)

        StartWith("0", "1")
        Assert.Equal(0, Init.StrikeAction)
        Assert.True(Init.Blink)
    End Sub

    <Fact>
    Public Sub SettingsSaveStoresTheChoicesAndCancelRestoresTheStoredRule()
        StartWith("0", "0")
        Dim dlg As Settings = App.MyProject.Forms.Settings
        dlg.Show()
        ' Save writes the choices as the strings "1" and "1" and updates Init to match.
        dlg.rb_hit_opponent.Checked = True
        dlg.rb_blink_once.Checked = True
        dlg.btn_save.PerformClick()
        Assert.Equal("1", App.MySettings.Default.StrikeAction)
        Assert.Equal("1", App.MySettings.Default.Blink)
        Assert.Equal(1, Init.StrikeAction)
        Assert.True(Init.Blink)

        ' Init is changed behind the dialog; Cancel must put back the stored rule 1.
        Init.StrikeAction = 0
        dlg = App.MyProject.Forms.Settings
        dlg.Show()
        dlg.btn_cancel.PerformClick()
        Assert.Equal(1, Init.StrikeAction)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheGameInfoList()
        StartWith("0", "0")
        App.MyProject.Forms.MainFrm.lst_log.Items.Add("a line")
        ' Clear must empty the game info list, even of a line added from outside.
        App.MyProject.Forms.MainFrm.btn_clear.PerformClick()
        Assert.Empty(App.MyProject.Forms.MainFrm.lst_log.Items)
    End Sub

End Class
