''' <summary>
''' Checks that the main window is an MDI container and has a main menu strip.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowIsTheMdiContainerTheScreensJoin()
        Dim main As New Main_Parent()
        Assert.True(main.IsMdiContainer)
        Assert.NotNull(main.MainMenuStrip)
    End Sub

End Class
