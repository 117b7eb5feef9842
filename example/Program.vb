''' <summary>
''' Builds two IniVar entries, one with preset value options and Visible set, one left at defaults,
''' and prints each entry's fields to the console.
''' </summary>
Module Program
    Sub Main()
        Dim port As New IniEditor.IniVar With {.Section = "Server", .VarName = "Port", .Value = "8080", .Visible = True}
        port.ValueOptions.AddRange({"80", "8080", "8443"})
        Dim theme As New IniEditor.IniVar With {.Section = "Display", .VarName = "Theme", .Value = "dark"}
        For Each v In {port, theme}
            Console.WriteLine("[{0}] {1}={2} options: {3} visible: {4}", v.Section, v.VarName, v.Value, String.Join(",", v.ValueOptions), v.Visible)
        Next
    End Sub
End Module
