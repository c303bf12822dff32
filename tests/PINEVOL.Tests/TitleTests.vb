''' <summary>
''' Runs the title screen in a fresh ProgramData folder. Its timer, shortened to 10 ms, opens the
''' parameters screen, which warns about the missing volume.prm. By then the coefficient tables and
''' the help file path have been set. HelpFileTests shows the title only to set that path and stops
''' the timer before it fires.
''' </summary>
Public Class TitleTests
    <Fact>
    Sub TimerMovesOnToTheParametersScreen()
        NewDataFolder()
        Dim screen As New title()
        screen.Timer1.Interval = 10
        ' Under Mono the parameters screen loads, and asks about volume.prm, after the tick.
        Answer(Sub()
                   screen.Show()
                   WaitFor(Function() Seen.Any())
               End Sub)
        Assert.Contains("could not be found", Seen.Single())
        Assert.True(Application.OpenForms.OfType(Of VolParam).Any())
        ' A nonzero coefficient shows that the tables were loaded.
        Assert.NotEqual(0.0, BI(1, 1, 1))
        Assert.EndsWith("pinevol.chm", HelpFilePath)
    End Sub
End Class

Public Class HelpFileTests
    <Fact>
    Sub HelpFileSitsBesideTheProgramWithItsContentsPageAndIndex()
        Dim screen As New title()
        screen.Show()
        screen.Timer1.Enabled = False
        screen.Hide()
        Dim help = IO.File.ReadAllText(HelpFilePath, Text.Encoding.ASCII)
        Assert.Contains("/pinevol.hhc", help)
        Assert.Contains("/pinevol.htm", help)
        Assert.Contains("/$FIftiMain", help)
    End Sub
End Class
