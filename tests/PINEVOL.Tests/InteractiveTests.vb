''' <summary>
''' Exercises the Interactive screen with natural loblolly selected. Calculate resets tables and
''' parameters, fills in dbh, total height and height to live crown, and presses calculate under
''' Answer so any error box is closed into Seen. The tests then check the output boxes, the warning
''' and status boxes, and the module-level ErrorMsg.
''' </summary>
Public Class InteractiveTests
    Private Function Calculate(ByVal dbh As String, ByVal totht As String, ByVal hblc As String) As Interactive
        Defaults()
        Dim screen As New Interactive()
        screen.Show()
        screen.N_loblolly.Checked = True
        screen.txtdbh.Text = dbh
        screen.txttotht.Text = totht
        screen.txthblc.Text = hblc
        Answer(Sub() screen.btnCalcInteractive.PerformClick())
        Return screen
    End Function

    <Fact>
    Sub NaturalLoblollyGivesItsVolumes()
        Dim screen = Calculate("12", "70", "30")
        Assert.Empty(Seen)
        ' This is the same tree as T1 in the batch tests, with the same crown ratio, class, form
        ' class and volumes.
        Assert.Equal({"0.57", "3", "79", "27.91 cuft", "44.0 bdft", "73.4 bdft", "83.1 bdft"},
                     {screen.txtCrownRatioOut.Text, screen.txtCrownRatioClassOut.Text, screen.txtFormClassOut.Text,
                      screen.txtcvolobOut.Text, screen.txtDoyleOut.Text, screen.txtScribnerOut.Text, screen.txtInternationalOut.Text})
        Assert.False(screen.txtWarning.Visible)
    End Sub

    <Fact>
    Sub EmptyTotalHeightShowsTheErrorAndNoResults()
        Dim screen = Calculate("12", "", "30")
        Assert.Single(Seen)
        ' The empty entry shows up as nothing between "of" and "is" in the message.
        Assert.Contains("The value for total height of  is not a valid real number", ErrorMsg)
        ' On an error the outputs are left as a single space.
        Assert.Equal(" ", screen.txtcvolobOut.Text)
    End Sub

    <Fact>
    Sub DbhOutsideTheSpeciesRangeComputesButIsSuspect()
        ' A 30 in. dbh is still computed; only the suspect warning is added.
        Dim screen = Calculate("30", "70", "30")
        Assert.Empty(Seen)
        Assert.NotEqual(" ", screen.txtcvolobOut.Text)
        Assert.True(screen.txtWarning.Visible)
        Assert.Equal("Results are suspect! " & vbCrLf & "DBH not within model range.", screen.txtWarning.Text)
    End Sub

    <Fact>
    Sub EditsAfterAReturnToInteractiveMarkResultsStale()
        NewDataFolder()
        Defaults()
        Dim screen = Forms.Interactive
        ' Calculating, then going back through the parameters and Mode screens and calculating
        ' again, must leave the status hidden.
        Answer(Sub()
                   Forms.Mode.Show()
                   Forms.Mode.interactivemode.PerformClick()
                   screen.N_loblolly.Checked = True
                   screen.txtdbh.Text = "14"
                   screen.txttotht.Text = "70"
                   screen.txthblc.Text = "30"
                   screen.btnCalcInteractive.PerformClick()
                   screen.btnResetParameters.PerformClick()
                   Forms.VolParam.btnContinue.PerformClick()
                   Forms.Mode.interactivemode.PerformClick()
                   screen.btnCalcInteractive.PerformClick()
               End Sub)
        Assert.False(screen.txtStatus.Visible)
        ' Only an edit after the fresh calculation marks the results stale, turning the outputs
        ' red.
        screen.txtdbh.Text = "16"
        Assert.True(screen.txtStatus.Visible)
        Assert.Equal(Color.Red, screen.txtcvolobOut.ForeColor)
    End Sub
End Class
