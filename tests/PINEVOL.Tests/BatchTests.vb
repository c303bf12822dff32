Imports System.IO

''' <summary>
''' Drives the batch screen from start to finish. Each test writes a data file into a fresh
''' ProgramData folder, opens FileFormat on a chosen field layout, and presses Calculate under
''' Answer so that message boxes are closed and recorded in Seen. It then reads the report back from
''' OutputFile. Open and Report share the module-level InputFile and OutputFile, so Open must run
''' first. Seen holds only the boxes from the latest Answer. The tree T1, with dbh 12, hblc 30,
''' total height 70, species 131 and planted 0, recurs throughout, so its report row is the common
''' expected result.
''' </summary>
Public Class BatchTests
    ''' <summary>
    ''' These are the report columns that follow the tree ID for T1, in the header's order spc,
    ''' plnt, dbh, hblc, TotHt, cr, c, fc. The crown ratio .57 is (70 − 30) / 70 = 0.571, rounded.
    ''' </summary>
    Private Const Tree = " 131    0 12.0  30.0  70.0  .57 3 79"

    ''' <summary>
    ''' Defaults resets the tables and parameters left by earlier tests. The data file is written
    ''' before the screen is shown, and the layout index is set last.
    ''' </summary>
    Private Function Open(ByVal lines As String(), ByVal layout As Integer) As FileFormat
        Defaults()
        Dim folder = NewDataFolder()
        InputFile = Path.Combine(folder, "trees.dat")
        OutputFile = Path.Combine(folder, "trees.txt")
        File.WriteAllLines(InputFile, lines)
        Dim screen As New FileFormat()
        screen.Show()
        screen.lstFormat.SelectedIndex = layout
        Return screen
    End Function

    Private Function Report(ByVal screen As FileFormat) As String()
        ' Answer closes the box Calculate raises, such as the record count, so the click can
        ' return before the report is read.
        Answer(Sub() screen.btnCalculate.PerformClick())
        Return File.ReadAllLines(OutputFile)
    End Function

    <Fact>
    Sub FirstLayoutReportsEachTreeAndLogsErrorsByFileLine()
        ' The first two lines are a title and a header. T2 has species 999, and T3's hblc equals
        ' its total height of 70.
        Dim screen = Open({"Plot 7", "id dbh hblc totht spc planted", "T1 12 30 70 131 0", "T2 12 30 70 999 0", "T3 12 70 70 131 0"}, 0)
        screen.txtFirstLine.Text = "3"
        Dim lines = Report(screen)
        Assert.Contains("3 records were processed." & vbCrLf & "Check your output.  Errors were flagged.", Seen.Single())
        ' The report has one header plus one row per record, and rows that fail still appear.
        Assert.Equal(4, lines.Length)
        Assert.Contains(" spc plnt  dbh  hblc TotHt   cr c fc", lines(0))
        Assert.StartsWith("T1     " & Tree, lines(1))
        ' The cubic volume outside bark matches the 27.91 cuft the interactive screen gives for
        ' the same tree.
        Assert.Contains(" 27.91 ", lines(1))
        ' These are the Doyle, Scribner and International board feet, the same values the
        ' interactive screen shows.
        Assert.EndsWith("   44.0   73.4   83.1", lines(1))
        Assert.EndsWith("ERROR", lines(2))
        Assert.EndsWith("ERROR", lines(3))
        ' Pinevol.log is read from the current directory.
        Dim log = File.ReadAllText("Pinevol.log")
        Assert.Contains("ERROR:  Invalid data on line 4" & vbCrLf & "   ==> Species code invalid", log)
        Assert.Contains("ERROR:  Invalid data on line 5" & vbCrLf & "   ==> Height to the base of live crown cannot exceed or equal total height.", log)
    End Sub

    <Fact>
    Sub EveryDelimitedLayoutMapsItsFieldsToTheSameResults()
        ' Layout 0 reads id, dbh, hblc, totht, spc and planted in that order, and its row is the
        ' reference.
        Dim expected = Report(Open({"T1 12 30 70 131 0"}, 0))(1)
        ' rows(n − 1) lists the same values in the order layout n expects. For example, layout 1
        ' takes dbh 12, totht 70 and hblc 30, and layout 3 puts spc and planted first.
        Dim rows = {"T1 12 70 30 131 0", "T1 70 30 12 131 0", "T1 131 0 12 30 70", "T1 131 0 12 70 30", "T1 131 0 70 30 12", "T1 131 0 30 70 12"}
        For layout As Integer = 1 To 6
            Assert.Equal(expected, Report(Open({rows(layout - 1)}, layout))(1))
        Next
    End Sub

    <Fact>
    Sub FixedColumnsAreReadAsTypedOrTransferredFromThePreview()
        ' Index 7 selects fixed columns, which makes the start and end boxes visible.
        Dim screen = Open({"id   dbh   hblc  totht spc p", "T01  12.0  30.0  70.0 131 0"}, 7)
        Assert.True(screen.txtDBH_start.Visible)
        ' Columns are 1-based and inclusive. T01 occupies 1–3, 30.0 occupies 12–15, 70.0 occupies
        ' 18–21, 131 occupies 23–25, and the planted 0 is column 27.
        screen.txtTreeID_start.Text = "1" : screen.txtTreeID_end.Text = "3"
        screen.txtHBLC_start.Text = "12" : screen.txtHBLC_end.Text = "15"
        screen.txtTotht_start.Text = "18" : screen.txtTotht_end.Text = "21"
        screen.txtSPC_start.Text = "23" : screen.txtSPC_end.Text = "25"
        screen.txtPlanted_start.Text = "27" : screen.txtPlanted_end.Text = "27"

        screen.txtInputFileEdit.Select(screen.txtInputFileEdit.Text.IndexOf("12.0"), 4)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen.txtInputFileEdit, {EventArgs.Empty})
        Assert.Equal({" 6", " 9", " 2"}, {screen.txtCurrentStart.Text, screen.txtCurrentEnd.Text, screen.txtFileLine.Text})
        ' The transfer buttons copy the current start, end and line into the DBH boxes and the
        ' first-line box.
        screen.btnTransferDbh.PerformClick()
        screen.btnTransferStartLine.PerformClick()
        Assert.Equal({" 6", " 9", " 2"}, {screen.txtDBH_start.Text, screen.txtDBH_end.Text, screen.txtFirstLine.Text})

        ' The ID read from columns 1 to 3 is followed directly by the same columns as the
        ' delimited layouts.
        Assert.StartsWith("T01" & Tree, Report(screen)(1))
    End Sub

    <Fact>
    Sub LastLinePastTheEndGivesTheMessageAndNoReport()
        Dim screen = Open({"T1 12 30 70 131 0"}, 0)
        ' A last line of 2 for a one-line file fails the range check, so no output file is
        ' created.
        screen.txtLastLine.Text = "2"
        Answer(Sub() screen.btnCalculate.PerformClick())
        Assert.Contains("Error in specification of starting and ending data lines.", Seen.Single())
        Assert.False(File.Exists(OutputFile))
    End Sub

    <Fact>
    Sub PreviewShowsTheFirstHundredLines()
        ' With 150 lines, the preview stops at 100 while the last-line box counts all 150.
        Dim screen = Open(Enumerable.Range(1, 150).Select(Function(i) "T" & i & " 12 30 70 131 0").ToArray(), 0)
        Assert.Equal(100, screen.txtInputFileEdit.Text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
        Assert.Equal("150", screen.txtLastLine.Text.Trim())
    End Sub

    <Fact>
    Sub LinesThatAreNotDataGiveTheirMessages()
        Dim screen = Open({"Plot 7", "T1 12 30 70 131 0", "end"}, 0)
        Answer(Sub() screen.btnCalculate.PerformClick())
        Assert.Contains("All variables not present in data file.", Seen.Single())
        screen.txtFirstLine.Text = "2"
        Answer(Sub() screen.btnCalculate.PerformClick())
        Assert.Contains("File line  3 is not readable as data.", Seen.Single())
    End Sub

    <Fact>
    Sub ReturnToFileCancelledShowsModeAgain()
        Dim screen = Open({"T1 12 30 70 131 0"}, 0)
        ' Answer is given no file names here, so it cancels the file dialog, and the screen
        ' returns to Mode.
        Answer(Sub() screen.btnFileSelect.PerformClick())
        Assert.Contains(Seen, Function(box) box.Contains("You cannot use batch mode without a data file."))
        Assert.True(Forms.Mode.Visible)
    End Sub

    <Fact>
    Sub BatchChosenAgainShowsTheNewFile()
        ' The file dialogs are real. Each Answer types the input name and then the output name
        ' into the two dialogs in turn.
        Defaults()
        Dim folder = NewDataFolder()
        Dim trees = Path.Combine(folder, "trees.dat"), fixed = Path.Combine(folder, "fixed.dat")
        File.WriteAllLines(trees, {"Plot 7", "id dbh hblc totht spc planted", "T1 12 30 70 131 0"})
        File.WriteAllLines(fixed, {"id   dbh   hblc  totht spc p", "T01  12.0  30.0  70.0 131 0"})
        Forms.Mode.Show()
        Answer(Sub() Forms.Mode.batchmode.PerformClick(), trees, Path.Combine(folder, "trees.txt"))
        Dim screen = Forms.FileFormat
        ' The first line and layout are changed for the first file so the test can see them reset
        ' when the second file is chosen.
        screen.txtFirstLine.Text = "3"
        screen.lstFormat.SelectedIndex = 7
        Answer(Sub() screen.btnFileSelect.PerformClick())
        Answer(Sub() Forms.Mode.batchmode.PerformClick(), fixed, Path.Combine(folder, "fixed.txt"))
        Assert.Equal({fixed, Path.Combine(folder, "fixed.txt"), "1", "2", 0}, {screen.txtInfile.Text, screen.txtOutfile.Text, screen.txtFirstLine.Text, screen.txtLastLine.Text.Trim(), screen.lstFormat.SelectedIndex})
        Assert.StartsWith("id   dbh", screen.txtInputFileEdit.Text)
    End Sub
End Class
