''' <summary>
''' Follows the parameters screen through a first run, a saved run and a damaged file, all in one
''' ProgramData folder. Each step depends on the volume.prm left by the step before.
''' </summary>
Public Class ParametersTests
    <Fact>
    Sub DefaultsContinueAndSaveForFutureRuns()
        Dim folder = NewDataFolder()
        Dim screen As New VolParam()
        ' With no volume.prm present, the screen warns and fills in the defaults.
        Answer(Sub() screen.Show())
        Assert.Contains("could not be found", Seen.Single())
        Assert.Equal({"10.0", "1.0", "8.0", "4.0", "0.5", "3.0"}, {screen.txt_smldbhS.Text, screen.txt_stmphtS.Text,
                     screen.txt_smltopS.Text, screen.txt_smldbhM.Text, screen.txt_stmphtM.Text, screen.txt_smltopM.Text})
        Assert.True(screen.RadioTopInsideS.Checked And screen.RadioTopInsideM.Checked)

        screen.txt_smldbhS.Text = "12"
        screen.txt_smltopM.Text = "4"
        screen.RadioTopOutsideS.Checked = True
        screen.Save.Checked = True
        screen.btnContinue.PerformClick()
        ' Continue copies the text boxes and radio choices into the module-level parameters.
        Assert.Equal({12.0, 1.0, 8.0, 4.0, 0.5, 4.0}, {SawDBH, SawStumpHt, SawTop, MerchDBH, MerchStumpHt, MerchTop})
        Assert.False(SawInside)
        Assert.True(MerchInside)
        Assert.True(IO.File.Exists(IO.Path.Combine(folder, "Pinevol", "volume.prm")))

        Dim again As New VolParam()
        Answer(Sub() again.Show())
        Assert.Empty(Seen)
        Assert.Equal(12.0, Val(again.txt_smldbhS.Text))
        Assert.Equal(4.0, Val(again.txt_smltopM.Text))
        Assert.True(again.RadioTopOutsideS.Checked And again.RadioTopInsideM.Checked)

        ' A file cut short loads the defaults, and saving over it still works.
        IO.File.WriteAllText(IO.Path.Combine(folder, "Pinevol", "volume.prm"), "12" & vbCrLf & "1" & vbCrLf)
        Dim cut As New VolParam()
        Answer(Sub() cut.Show())
        Assert.Contains("could not be found", Seen.Single())
        cut.Save.Checked = True
        cut.btnContinue.PerformClick()
        ' Saving over the two-line file writes a full eight-line volume.prm.
        Assert.Equal(8, IO.File.ReadAllLines(IO.Path.Combine(folder, "Pinevol", "volume.prm")).Length)
    End Sub
End Class
