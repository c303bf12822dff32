' Lets the user describe the layout of a tree data file, then reads each tree record, runs the
' volume calculation and writes one formatted result line per tree. Loading the form puts the
' first 100 lines of the input file into a preview and counts every line. Clicking in the preview
' reports the line and columns under the selection, and the transfer buttons copy those into the
' column boxes of the fixed-width layout, which are shown only when the eighth format entry is
' chosen. btnCalculate_Click checks the entries, parses each record by column positions or with
' ReadDelimited, sets the species, calls DoVolume, writes results to the output file and writes
' bad records to Pinevol.log. Values such as dbhval, Species and the volume results are not
' declared in this form and carry data between this code and DoVolume.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Friend Class FileFormat
	Inherits System.Windows.Forms.Form
	
        ''' <summary>
        ''' Total number of lines in the input file, counted when the form loads; the last line to
        ''' process may not exceed it.
        ''' </summary>
        Public LinesInFile As Integer
        ''' <summary>
        ''' Last file line to process, filled by the longin check in btnCalculate_Click.
        ''' </summary>
        Public LastTree As Integer
	
	Public Sub Contents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Contents.Click
        ' Opens the table of contents of the help file at Main.HelpFilePath.
        System.Windows.Forms.Help.ShowHelp(Me, Main.HelpFilePath, HelpNavigator.TableOfContents, "")
	End Sub
	
    	Private Sub FileFormat_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		Dim ButtonPressed As String
		
		' MsgBox returns a MsgBoxResult, and both it and MsgBoxResult.Yes go through CStr, so the
		' string comparison matches only on a Yes answer.
		ButtonPressed = CStr(MsgBox("Are you sure that you want to quit PINEVOL?", MsgBoxStyle.YesNo))
		If ButtonPressed = CStr(MsgBoxResult.Yes) Then
			End
		Else
			' Setting Cancel keeps the form open; a Yes answer runs End instead, which stops the
			' whole application.
			Cancel = True
		End If
        eventArgs.Cancel = Cancel
	End Sub
	
	Public Sub about_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles about.Click
		Help_About()
	End Sub
	
    Private Sub btnCalculate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalculate.Click
        ' Start and end columns of each field for the fixed-width format; columns count from 1.
        Dim Treeid_end, Treeid_start, Dbh_end, Dbh_start, Totht_end, Totht_start, HBLC_end, HBLC_start, SPC_end, SPC_start As Short
        Dim PlantedEnd, PlantedStart As Short
        Dim Treeid_len, Dbh_len, Totht_len, HBLC_len, SPC_len, PlantedLen As Short
        Dim first, LineCount As Short
        Dim FileLine As Long
        Dim Planted, SpeciesCode, TreeCounter, Records As Integer

        ' Only elements 1 to 5 are used: ReadDelimited fills them in file order, and the Select
        ' Case below maps them to variables.
        Dim Data(5) As Double
        Dim mystr As String
        Dim TreeID As String
        Dim AnError As Boolean

        On Error GoTo PROBLEM
        AnError = False
        TreeID = ""

        ' Index 7 is the eighth entry of the format list, the fixed-width layout; indexes 0 to 6
        ' are space-separated layouts.
        If lstFormat.SelectedIndex = 7 Then
            ' Validate user entries for column locations in FIXED format option
            ErrorMsg = "You have some problems with your entries:  " & vbCr

            ' Or does not short-circuit, so every column entry is checked, left to right, and any
            ' True result counts as a failure. Each end column takes its start column as its lower
            ' bound.
            If intin(txtTreeID_start.Text, 1, 200, Treeid_start, "tree ID start column") Or _
            intin(txtTreeID_end.Text, Treeid_start, 200, Treeid_end, "tree ID end column") Or _
            intin(txtDBH_start.Text, 1, 200, Dbh_start, "dbh start column") Or _
            intin(txtDBH_end.Text, Dbh_start, 200, Dbh_end, "dbh end column") Or _
            intin(txtTotht_start.Text, 1, 200, Totht_start, "total height start column") Or _
            intin(txtTotht_end.Text, Totht_start, 200, Totht_end, "total height end column") Or _
            intin(txtHBLC_start.Text, 1, 200, HBLC_start, "height to base of live crown start column") Or _
            intin(txtHBLC_end.Text, HBLC_start, 200, HBLC_end, "height to base of live crown end column") Or _
            intin(txtSPC_start.Text, 1, 200, SPC_start, "species code start column") Or _
            intin(txtSPC_end.Text, SPC_start, 200, SPC_end, "species code end column") Or _
            intin(txtPlanted_start.Text, 1, 200, PlantedStart, "planted indicator start column") Or _
            intin(txtPlanted_end.Text, PlantedStart, 200, PlantedEnd, "planted indicator end column") Then
                Err.Raise(1000, "Parameter input error")
            Else
                ' Field width counts both end columns, e.g. start 5 and end 12 give a width of 8.
                Treeid_len = Treeid_end - Treeid_start + 1
                Dbh_len = Dbh_end - Dbh_start + 1
                Totht_len = Totht_end - Totht_start + 1
                HBLC_len = HBLC_end - HBLC_start + 1
                SPC_len = SPC_end - SPC_start + 1
                PlantedLen = PlantedEnd - PlantedStart + 1
            End If


            If Treeid_len < 1 Or Dbh_len < 1 Or Totht_len < 1 Or HBLC_len < 1 Or SPC_len < 1 Or _
                PlantedLen <= 0 Or Treeid_start <= 0 Or Dbh_start <= 0 Or Totht_start <= 0 Or _
                HBLC_start <= 0 Or SPC_start <= 0 Or PlantedStart <= 0 Then
                ErrorMsg = "Error in data column specification."
                Err.Raise(1005, "Error in data column specification.")
            End If
            ' Clears the message so a later failure is reported with its own text.
            ErrorMsg = ""
        End If
        ' end of FIXED format extra validations


        If intin(txtFirstLine.Text, 1, 200, first, "first line with real data") Or _
                longin(txtLastLine.Text, first, LinesInFile, LastTree, "last line to process") Then
            ErrorMsg = "Error in specification of starting and ending data lines."
            Err.Raise(1003, "Error in specification of starting and ending data lines.")
        End If
        If (LastTree > LinesInFile) Or (LastTree <= 0) Then
            ErrorMsg = "Error in specification of starting and ending data lines."
            Err.Raise(1003, "Error in specification of starting and ending data lines.")
        End If

        Records = LastTree - first + 1
        If Records <= 0 Then
            ErrorMsg = "No trees to be processed."
            Err.Raise(1001, "No trees to process.")
        End If

        ' Read through the first few lines if necessary
        If lstFormat.SelectedIndex <> 7 Then
            ErrorMsg = "The input file " & InputFile & " could not be opened."
            ' ErrorMsg is set just before the open so that a failure there reaches PROBLEM with
            ' this message.
            FileOpen(1, InputFile, OpenMode.Input)
            ErrorMsg = ""

            For LineCount = 1 To first - 1
                mystr = LineInput(1)
            Next

            If ReadDelimited(TreeID, Data) Then
                ' The output ID column is the ID length of the first record plus 5, e.g. a
                ' 4-character ID gives width 9.
                Treeid_len = Len(TreeID) + 5
            Else
                ErrorMsg = "All variables not present in data file."
                Err.Raise(1002, "All variables not present in data file.")
            End If
            FileClose(1)
        End If

        ' Reopened so reading starts again at the top; the lines before the first data line are
        ' skipped, and FileLine counts them for messages.
        FileOpen(1, InputFile, OpenMode.Input) ' open the input file
        FileLine = 0
        For LineCount = 1 To first - 1
            mystr = LineInput(1)
            FileLine = FileLine + 1
        Next

        FileOpen(2, OutputFile, OpenMode.Output) ' open the output file
        ' The log is opened by name alone, so it is created in the current directory.
        FileOpen(3, "Pinevol.log", OpenMode.Output)

        TreeCounter = 0

        ' SPC pads the header by the ID column width so the column titles line up with the values
        ' after each tree ID.
        PrintLine(2, SPC(Treeid_len), " spc plnt  dbh  hblc TotHt   cr c fc  SAob MerHt SawHt SawUs CuFtib CuFtob  Merib  Merob  Sawib  Sawob  Doyle Scribn Int1/4")

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Each pass reads one record; the loop ends at end of file or once Records trees have been
        ' handled.
        Do
            FileLine = FileLine + 1
            ' read a line from the data file
            ' and parse its fields to the dimensional variables

            If lstFormat.SelectedIndex >= 0 And lstFormat.SelectedIndex < 7 Then
                If ReadDelimited(TreeID, Data) = False Then
                    ErrorMsg = "File line " + Str(FileLine) + " is not readable as data."
                    Err.Raise(1004, "Line in file not readable as data.")
                Else
                    ' Pads or cuts the ID to the column width, e.g. "A-17" with width 9 becomes
                    ' "A-17" plus five spaces.
                    TreeID = VB.Left(TreeID & Space(Treeid_len), Treeid_len)
                End If
            End If

            ' Each delimited format lists the same five values in a different order, e.g. format 0
            ' is dbh, hblc, total height, species, planted, and format 3 is species, planted, dbh,
            ' hblc, total height.
            Select Case lstFormat.SelectedIndex
                Case 0
                    dbhval = Data(1)
                    hblcval = Data(2)
                    tothtval = Data(3)
                    SpeciesCode = CInt(Data(4))
                    Planted = CInt(Data(5))
                Case 1
                    dbhval = Data(1)
                    hblcval = Data(3)
                    tothtval = Data(2)
                    SpeciesCode = CInt(Data(4))
                    Planted = CInt(Data(5))
                Case 2
                    dbhval = Data(3)
                    hblcval = Data(2)
                    tothtval = Data(1)
                    SpeciesCode = CInt(Data(4))
                    Planted = CInt(Data(5))
                Case 3
                    dbhval = Data(3)
                    hblcval = Data(4)
                    tothtval = Data(5)
                    SpeciesCode = CInt(Data(1))
                    Planted = CInt(Data(2))
                Case 4
                    dbhval = Data(3)
                    hblcval = Data(5)
                    tothtval = Data(4)
                    SpeciesCode = CInt(Data(1))
                    Planted = CInt(Data(2))
                Case 5
                    dbhval = Data(5)
                    hblcval = Data(4)
                    tothtval = Data(3)
                    SpeciesCode = CInt(Data(1))
                    Planted = CInt(Data(2))
                Case 6
                    dbhval = Data(5)
                    hblcval = Data(3)
                    tothtval = Data(4)
                    SpeciesCode = CInt(Data(1))
                    Planted = CInt(Data(2))
                Case 7 ' FIXED format
                    ' The fixed format reads the whole line and slices it by column, so
                    ' ReadDelimited is not used here.
                    mystr = LineInput(1)
                    ' Must check if all the data is there...

                    If Treeid_end > Len(mystr) Or SPC_end > Len(mystr) Or Dbh_end > Len(mystr) Or HBLC_end > Len(mystr) Or Totht_end > Len(mystr) Then
                        ErrorMsg = "File line " + Str(FileLine) + " is not readable as data."
                        Err.Raise(1004, "Line in file not readable as data.")
                    Else
                        ' The line is at least as long as the tree ID end column, so Mid returns
                        ' exactly Treeid_len characters and the ID needs no padding.
                        TreeID = Mid(mystr, Treeid_start, Treeid_len)

                        ' Val reads the leading number in each slice and gives 0 for a blank one,
                        ' which the checks below report as unreadable.
                        SpeciesCode = Val(Mid(mystr, SPC_start, SPC_len))
                        Planted = Val(Mid(mystr, PlantedStart, PlantedLen))
                        dbhval = Val(Mid(mystr, Dbh_start, Dbh_len))
                        hblcval = Val(Mid(mystr, HBLC_start, HBLC_len))
                        tothtval = Val(Mid(mystr, Totht_start, Totht_len))
                    End If
            End Select

            Print(2, TreeID)

            ' Reset for every tree so a value from the previous record never carries over.
            Species = SpeciesType.unknown

            ' Only six pairs are known: planted 0 with codes 110, 121 or 131, and planted 1 with
            ' codes 111, 121 or 131. Any other pair, such as code 111 with planted 0, leaves the
            ' species unknown.
            If Planted = 0 Then
                If SpeciesCode = 110 Then
                    Species = SpeciesType.natural_shortleaf
                End If
                If SpeciesCode = 121 Then
                    Species = SpeciesType.natural_longleaf
                End If
                If SpeciesCode = 131 Then
                    Species = SpeciesType.natural_loblolly
                End If
            Else
                If Planted = 1 Then
                    If SpeciesCode = 111 Then
                        Species = SpeciesType.planted_slash
                    End If
                    If SpeciesCode = 121 Then
                        Species = SpeciesType.planted_longleaf
                    End If
                    If SpeciesCode = 131 Then
                        Species = SpeciesType.planted_loblolly
                    End If
                End If
            End If

            ' ========================================================================

            If (Species = SpeciesType.unknown) Or (dbhval <= 0) Or _
                (hblcval >= tothtval) Or (tothtval <= 0) Then
                ' Every problem found in the record is logged, not just the first one, and the
                ' tree is still written to the output with zero volumes and an ERROR mark.
                AnError = True
                PrintLine(3, "ERROR:  Invalid data on line " & CStr(FileLine))

                If Species = SpeciesType.unknown Then
                    PrintLine(3, "   ==> Species code invalid or nonexistent model combination specified.")
                End If
                If dbhval <= 0 Then
                    PrintLine(3, "   ==> DBH is unreadable or equal to zero.")
                End If
                If hblcval >= tothtval Then
                    PrintLine(3, "   ==> Height to the base of live crown cannot exceed or equal total height.")
                End If
                If tothtval <= 0 Then
                    PrintLine(3, "   ==> Total height is unreadable or equal to zero.")
                End If

                PrintLine(3, "   ==> species code:  " & SpeciesCode & " planted indicator:  " & Planted & " dbh:  " & dbhval & " height to base of live crown:  " & hblcval & " total height:  " & tothtval)
                PrintLine(3)

                PrintLine(2, myform(SpeciesCode, " ###") & myform(Planted, "    #") & _
                    myform(dbhval, " ##.0") & myform(hblcval, " ###.0") & _
                    myform(tothtval, " ###.0") & myform(CrownRatio, " #.#0") & _
                    myform(CrIndex, " #") & myform(0.0#, " #0") & _
                     myform(0.0#, " ###.0") & myform(0.0#, " ###.0") & _
                      myform(0.0#, " ###.0") & myform(0.0#, " ###.0") & _
                       myform(0.0#, " ###.#0") & myform(0.0#, " ###.#0") & _
                        myform(0.0#, " ###.#0") & myform(0.0#, " ###.#0") & _
                         myform(0.0#, " ###.#0") & _
                          myform(0.0#, " ####.0") & myform(0.0#, " ####.0") & _
                           myform(0.0#, " ####.0") & myform(0.0#, " ####.0") & "      ERROR")
            Else
                ' DoVolume takes no arguments. It works from the shared tree values set above, and
                ' results such as CrownRatio, fc and the volumes are read back from shared values
                ' afterwards.
                DoVolume()
                Print(2, myform(SpeciesCode, " ###") & myform(Planted, "    0") & myform(dbhval, " ##.0") & myform(hblcval, " ###.0") & _
                    myform(tothtval, " ###.0") & myform(CrownRatio, " #.#0") & _
                    myform(CrIndex, " #") & myform(fc, " #0") & _
                 myform(SurfaceOB, " ##0.0") & myform(mout, " ###.0") & myform(sout, " ###.0") & _
                  myform(saw, " ###.0") & myform(totib, " ###.#0") & myform(totob, " ###.#0") & _
                   myform(merib, " ###.#0") & myform(merob, " ###.#0") & myform(sawib, " ###.#0") & _
                    myform(sawob, " ###.#0") & myform(voldoy, " ####.0") & myform(volscr, " ####.0") & _
                     myform(volint, " ####.0"))
                ' Values outside the species' range still get volumes but are flagged on the same
                ' output line; PrintLine then ends that line.
                If (dbhval < MinD(Species)) Or (dbhval > MaxD(Species)) Then
                    Print(2, "      WARNING_dbh")
                End If
                If (tothtval < MinH(Species)) Or (tothtval > MaxH(Species)) Then
                    Print(2, "      WARNING_total_height")
                End If
                If (CrownRatio < MinCR(Species)) Or (CrownRatio > MaxCR(Species)) Then
                    Print(2, "      WARNING_crown_ratio")
                End If
                PrintLine(2)
            End If
            ' Trees with errors are counted too, so Records limits the number of lines read, not
            ' the number of good trees.
            TreeCounter = TreeCounter + 1

        Loop Until EOF(1) Or (TreeCounter = Records)
        Me.Cursor = System.Windows.Forms.Cursors.Default

        mystr = Str(TreeCounter) & " records were processed."
        If AnError Then
            mystr = mystr & vbCrLf & "Check your output.  Errors were flagged."
        End If
        MsgBox(mystr, MsgBoxStyle.OKOnly)

        FileClose(1)
        FileClose(2)
        FileClose(3)

CLEANUP:
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Exit Sub

PROBLEM:
        ' A failure that set no message, such as an output file that cannot be opened, shows its own.
        If ErrorMsg = "" Then ErrorMsg = Err.Description
        MsgBox(Main.ErrorMsg, MsgBoxStyle.OKOnly)
        ' FileClose with no arguments closes every open file, whichever step failed.
        FileClose()
        ' Resume clears the error state and goes on to reset the cursor.
        Resume CLEANUP

    End Sub
	
    Private Sub btnFileSelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnFileSelect.Click
        ' The form hides before the file selection runs, so it does not stay on screen during the
        ' choice.
        Me.Hide()
        ' GetDataFiles rebuilds the preview, line count and format list when both new files were chosen.
        BatchLoaded = False
        GetDataFiles()
    End Sub

    Friend Sub FileFormat_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim tmpstr As String
        Dim Item As Integer

        ' The preview, line count and fields are rebuilt on each load, so choosing a new input
        ' file starts from a clean form.
        txtInputFileEdit.Text = ""
        LinesInFile = 0

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        System.Windows.Forms.Application.DoEvents()
        FileOpen(1, InputFile, OpenMode.Input)
        Do While Not EOF(1)
            tmpstr = LineInput(1)
            ' The preview gets the first 100 lines. Every line is still counted, and LinesInFile
            ' becomes the upper bound for the last line to process.
            If LinesInFile < 100 Then
                txtInputFileEdit.Text = txtInputFileEdit.Text + tmpstr + vbCrLf
            End If
            LinesInFile = LinesInFile + 1
        Loop
        FileClose(1)
        Me.Cursor = System.Windows.Forms.Cursors.Default

        txtFileLine.Text = ""
        txtCurrentEnd.Text = ""
        txtCurrentStart.Text = ""

        txtInfile.Text = InputFile
        txtOutfile.Text = OutputFile
        txtFirstLine.Text = "1"
        txtLastLine.Text = Str(LinesInFile)

        Dim testctl As System.Windows.Forms.Control
        For Each testctl In Me.PanelFixedFormat1.Controls
            ' Fixed-format column boxes are set to a single space, not left empty.
            If TypeOf testctl Is TextBox Then
                testctl.Text = " "
            End If
        Next
        For Each testctl In Me.PanelFixedFormat2.Controls
            If TypeOf testctl Is TextBox Then
                testctl.Text = " "
            End If
        Next

        lstFormat.Items.Clear()
        ' InputFormats is read from 1, so list index 7 holds InputFormats(8), the entry the code
        ' treats as the fixed format.
        For Item = 1 To NumberOfInputFormats
            lstFormat.Items.Add(InputFormats(Item))
        Next
        lstFormat.Text = InputFormats(1)
        ' The fixed-format panels stay hidden until that entry is chosen.
        EnableFixed(False)
        ' Marks the batch form as loaded; btnFileSelect_Click clears this before choosing new
        ' files.
        BatchLoaded = True
    End Sub

    Private Sub txtInputFileEdit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtInputFileEdit.Click
        Dim LineCounter, LeftChar, RightChar As Object
        Dim LineStart As Object 'Control char at end of line.
        Dim loopindex

        ' CurrentLine line will contain the current
        ' cursor position in terms of the line and column
        ' in the file.

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' SelectionStart counts from 0 while InStrRev and Mid count from 1, so SelectionStart used
        ' as a 1-based position is the character just before the cursor.
        LeftChar = txtInputFileEdit.SelectionStart
        If LeftChar > 0 Then
            ' Finds the last line feed at or before the cursor. For "abc" CR LF "def" with "e"
            ' selected, SelectionStart is 6, the line feed is at 5, and the column is 6 minus 5
            ' plus 1, which is 2.
            LineStart = InStrRev(txtInputFileEdit.Text, vbLf, LeftChar)
            ' Assume that the line number is not
            ' affected by the length of the line.
            LeftChar = (txtInputFileEdit.SelectionStart - LineStart) + 1
            ' End column of the selection, e.g. selecting "ef" from column 2 gives 3. With nothing
            ' selected it is one less than the start column.
            RightChar = LeftChar + (txtInputFileEdit.SelectionLength - 1)
            ' A little field labeling needed here technically to show 
            ' column with the mouse was moved to but current demand
            ' is to see how we are getting along with data existence
            ' in the line.
            txtCurrentStart.Text = Str(LeftChar)
            txtCurrentEnd.Text = Str(RightChar)

            ' Count the record from the beginning of the file.
            ' This assumes a sequential data file.
            LineCounter = 1
            For loopindex = txtInputFileEdit.SelectionStart To 1 Step -1
                If Asc(Mid(txtInputFileEdit.Text, loopindex, 1)) = (Asc(vbCr)) Then
                    LineCounter = LineCounter + 1
                End If
            Next
            txtFileLine.Text = Str(LineCounter)
        Else
            ' This is a read-only variable file; this handling
            ' is OK.
            txtCurrentStart.Text = Str(1)
            txtCurrentEnd.Text = Str(txtInputFileEdit.SelectionLength)
            txtFileLine.Text = Str(1)
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

	
	''' <summary>
	''' Stops the program at once without the confirmation that closing the form asks for.
	''' </summary>
	Private Sub btnQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnQuit.Click
		End
	End Sub
	
	Private Sub lstFormat_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstFormat.SelectedIndexChanged
        ' Shows the column-entry panels only for the fixed-width format.
        If lstFormat.SelectedIndex = 7 Then
            Call EnableFixed(True)
        Else
            Call EnableFixed(False)
        End If

    End Sub

    ''' <summary>
    ''' The transfer buttons copy the columns last found by clicking in the preview into one field's
    ''' start and end boxes.
    ''' </summary>
    Private Sub btnTransferDbh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransferDbh.Click
        txtDBH_start.Text = txtCurrentStart.Text
        txtDBH_end.Text = txtCurrentEnd.Text
    End Sub

    Private Sub btnTransferHblc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransferHblc.Click
        txtHBLC_start.Text = txtCurrentStart.Text
        txtHBLC_end.Text = txtCurrentEnd.Text
    End Sub

    Private Sub btnTransferSpecies_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransferSpecies.Click
        txtSPC_start.Text = txtCurrentStart.Text
        txtSPC_end.Text = txtCurrentEnd.Text
    End Sub

    Private Sub btnTransferPlanted_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransferPlanted.Click
        txtPlanted_start.Text = txtCurrentStart.Text
        txtPlanted_end.Text = txtCurrentEnd.Text
    End Sub

    Private Sub btnTransferStartLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransferStartLine.Click
        ' Copies the line number of the last click in the preview as the first data line.
        txtFirstLine.Text = txtFileLine.Text
    End Sub

    Private Sub btnTransferTotht_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransferTotht.Click
        txtTotht_start.Text = txtCurrentStart.Text
        txtTotht_end.Text = txtCurrentEnd.Text
    End Sub

    Private Sub btnTransferTreeID_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTransferTreeID.Click
        txtTreeID_start.Text = txtCurrentStart.Text
        txtTreeID_end.Text = txtCurrentEnd.Text
    End Sub

    ''' <summary>
    ''' Shows and enables, or hides and disables, every control on both fixed-format panels
    ''' together.
    ''' </summary>
    Public Sub EnableFixed(ByRef Usable As Boolean)
        Dim con1 As System.Windows.Forms.Control
        For Each con1 In PanelFixedFormat1.Controls
            con1.Visible = Usable
            con1.Enabled = Usable
        Next

        Dim con2 As System.Windows.Forms.Control
        For Each con2 In PanelFixedFormat2.Controls
            con2.Visible = Usable
            con2.Enabled = Usable
        Next


    End Sub


    ''' <summary>
    ''' Reads one space-separated record and takes five numbers from its right end, filling
    ''' numbers(5) down to numbers(1); whatever is left to the left is the ID. For "T7 8.2 31 52 110
    ''' 0" the numbers are 8.2, 31, 52, 110 and 0 and the ID is "T7". Returns False when no
    ''' character is left for the ID, as when the line holds too few numbers.
    ''' </summary>
    Private Function ReadDelimited(ByRef ID As String, ByRef numbers() As Double) As Boolean
        Dim CurrentChar As Short
        Dim Pointer As Integer
        Dim NextSpace As Integer
        Dim Temp As String
        Dim MaxNumbers As Short

        ReadDelimited = False
        Temp = ""

        ' Assume that the ID and the numbers are separated by the Space
        Input(1, Temp)

        ' Point to the last character.
        Pointer = Len(Temp)

        ' Initialize the array of numbers...
        MaxNumbers = 5

        Do While MaxNumbers > 0 And Pointer >= 1
            ' Loop backwards through
            ' the string until we encounter
            ' a digit.
            Do
                ' Steps back over separators until it reaches a character that can be part of a
                ' number or the start of the line.
                CurrentChar = Asc(Mid(Temp, Pointer, 1))
                Pointer = Pointer - 1
            Loop Until IsNumberPart(CurrentChar) Or (Pointer <= 1)

            ' Reset the pointer to the last space.
            Pointer = Pointer + 1
            ' Now loop backwards through the string
            ' until we encounter a space or
            ' the beginning of the string.
            NextSpace = Pointer
            Do
                ' Steps back over the number's own characters until it reaches a separator or the
                ' start of the line.
                CurrentChar = Asc(Mid(Temp, NextSpace, 1))
                NextSpace = NextSpace - 1
            Loop Until ((IsNumberPart(CurrentChar) = False) Or (NextSpace <= 1))

            NextSpace = NextSpace + 1
            ' The slice may begin with the separator before the number, as in " 8.2"; Val skips
            ' leading spaces, so the value is unchanged.
            numbers(MaxNumbers) = Val(Mid(Temp, NextSpace, 1 + Pointer - NextSpace))
            ' Point to the next character in the line.
            Pointer = NextSpace - 1
            MaxNumbers = MaxNumbers - 1

        Loop

        ' Pointer now stands just before the first of the five numbers, so the ID is everything up
        ' to that point.
        ID = VB.Left(Temp, Pointer)
        If Pointer >= 1 Then
            ReadDelimited = True
        End If
    End Function
    ''' <summary>
    ''' Only digits and the decimal point count as number characters, so a sign or any other
    ''' character is treated as a separator.
    ''' </summary>
    Private Function IsNumberPart(ByRef CurrentChar As Short) As Boolean
        ' Returns 'true' if the currently tested chracter is part of a number.
        ' Assume that a number ends in a space

        IsNumberPart = False

        If (CurrentChar >= Asc("0") And CurrentChar <= Asc("9")) _
            Or CurrentChar = Asc(".") Then
            IsNumberPart = True
        End If
    End Function

    Private Sub exit_Renamed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exit_Renamed.Click
        ' Close raises FormClosing, so leaving through this menu item asks for confirmation first.
        Me.Close()

    End Sub
End Class
