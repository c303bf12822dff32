''' <summary>
''' Shows the four main screens at once, with a fresh ProgramData folder and a temporary input file.
''' Answer closes any box a screen raises while loading. The tests then check the menu and close
''' behaviour all four share.
''' </summary>
Public Class MenuTests
    Private Function ShowEveryScreen() As Form()
        NewDataFolder()
        Defaults()
        InputFile = IO.Path.GetTempFileName()
        OutputFile = InputFile & ".txt"
        Dim screens As Form() = {New VolParam(), New Mode(), New Interactive(), New FileFormat()}
        Answer(Sub() Array.ForEach(screens, Sub(screen) screen.Show()))
        Return screens
    End Function

    <Fact>
    Sub HelpAboutOpensTheAboutBox()
        Dim screens = ShowEveryScreen()
        Answer(Sub()
                   CType(screens(0), VolParam).About.PerformClick()
                   CType(screens(1), Mode).mnuabout.PerformClick()
                   CType(screens(2), Interactive).about.PerformClick()
                   CType(screens(3), FileFormat).about.PerformClick()
               End Sub)
        ' One About box is expected per screen.
        Assert.Equal(4, Seen.Count)
        Assert.All(Seen, Sub(box) Assert.StartsWith("About PINEVOL: PINEVOL", box))
    End Sub

    <Fact>
    Sub ClosingAScreenAsksAndNoKeepsItOpen()
        For Each screen In ShowEveryScreen()
            ' Answer dismisses the quit confirmation as Escape would, so the screen must stay
            ' visible.
            Answer(Sub() screen.Close())
            Assert.Contains("Are you sure that you want to quit PINEVOL?", Seen.Single())
            Assert.True(screen.Visible, screen.Name)
        Next
    End Sub
End Class
