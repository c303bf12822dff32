''' <summary>
''' Checks both Mode buttons. Interactive hides Mode and shows the default Interactive form, while
''' batch with its file dialog cancelled returns to Mode.
''' </summary>
Public Class ModeTests
    <Fact>
    Sub InteractiveOpensTheInteractiveScreen()
        Dim screen As New Mode()
        screen.Show()
        screen.interactivemode.PerformClick()
        Assert.False(screen.Visible)
        Assert.True(Forms.Interactive.Visible)
    End Sub

    <Fact>
    Sub BatchWithTheFileDialogCancelledShowsModeAgain()
        Dim screen = Forms.Mode
        screen.Show()
        Answer(Sub() screen.batchmode.PerformClick())
        Assert.Contains(Seen, Function(box) box.Contains("You cannot use batch mode without a data file."))
        Assert.True(screen.Visible)
    End Sub
End Class
