Public Class IniEditorTests
    <Fact>
    Public Sub IniVarKeepsFieldsAndOwnOptions()
        Dim a As New IniVar With {.Section = "Main", .VarName = "Port", .Value = "80", .Mask = "#"}
        Dim b As New IniVar
        ' Visible is False when the initializer does not set it.
        Assert.False(a.Visible)
        a.ValueOptions.Add("80")
        Assert.Equal("Main|Port|80|#", String.Join("|", a.Section, a.VarName, a.Value, a.Mask))
        Assert.Equal({"80"}, a.ValueOptions)
        ' b's list stays empty after a's list was filled, so each IniVar gets its own ValueOptions
        ' list.
        Assert.Empty(b.ValueOptions)
    End Sub

    <Fact>
    Public Sub LastIniIsSavedAndReadBack()
        ' The GUID makes the path unique on every run, so a value left by an earlier save cannot
        ' make the check pass.
        Dim path = "/tmp/" & Guid.NewGuid().ToString() & ".ini"
        IniEditor.My.MySettings.Default.LastINI = path
        IniEditor.My.MySettings.Default.Save()
        ' The check reads through a separate MySettings instance rather than Default.
        Assert.Equal(path, New IniEditor.My.MySettings().LastINI)
    End Sub
End Class
