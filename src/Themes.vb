Module Themes

    ' The theme in use: "blue", "silver" or "green".
    Public GlobalTheme As String

    Public Sub SetTheme()
        GlobalTheme = My.Settings.usermaintheme
    End Sub
End Module
