' Windows form that takes a pine tree's species, DBH, total height and height to the base of the
' live crown, runs DoVolume and shows crown, form, height, surface, cubic-foot and board-foot
' results. Parsed inputs go into shared values (Species, dbhval, tothtval, hblcval) that DoVolume
' reads, and the results it leaves in other shared values are formatted into the output boxes.
' Black output text marks fresh results. Any edit to an input or the species turns the outputs
' red, and once a calculation has run it also shows txtStatus. The range hints beside the inputs
' come from per-species minimum and maximum tables.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing

Friend Class Interactive
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Set only by a completed calculation and cleared on Load. Edits show txtStatus only while
	''' this is True.
	''' </summary>
	Private CalculationPerformed As Boolean
	
	Private Sub Interactive_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Starts from the incoming Cancel value so that only a "No" answer blocks the close.
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim Response As String = MsgBox("Are you sure that you want to quit PINEVOL?", MsgBoxStyle.YesNo)
		
		' MsgBox returns a MsgBoxResult, which becomes text on the left under Option Strict Off,
		' so both sides are the text of the same enum value and match only on Yes.
		If Response = CStr(MsgBoxResult.Yes) Then
			
			End
		Else
			
			Cancel = True
		End If
		eventArgs.Cancel = Cancel
	End Sub
	
	Private Sub Quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Exit_Program.Click, btnQuit.Click
		
		End
	End Sub
	
	Private Sub btnCalcInteractive_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalcInteractive.Click
		Dim WarningCount As Integer
		Dim StumpHt As Double
		
		StumpHt = 0#
		
		' Reset first so that, with no button checked, Species stays unknown and fails the 1-to-6
		' test below.
		Species = SpeciesType.unknown
		ErrorMsg = "You have some problems with your entries:  " & vbCr
		
		If N_loblolly.Checked Then
			Species = SpeciesType.natural_loblolly
			
		ElseIf N_longleaf.Checked Then 
			Species = SpeciesType.natural_longleaf
		ElseIf N_shortleaf.Checked Then 
			Species = SpeciesType.natural_shortleaf
		ElseIf P_loblolly.Checked Then 
			Species = SpeciesType.planted_loblolly
		ElseIf P_longleaf.Checked Then 
			Species = SpeciesType.planted_longleaf
		ElseIf P_slash.Checked Then 
			Species = SpeciesType.planted_slash
		End If
		
		' A True result from realin is treated as a bad entry, so focus moves to that box. The
		' accepted range depends on the species chosen just above.
		If realin((txtdbh.Text), MinD(Species), MaxD(Species), dbhval, "dbh") Then
			txtdbh.Focus()
		End If
		
		If realin((txttotht.Text), MinH(Species), MaxH(Species), tothtval, "total height") Then
			txttotht.Focus()
		End If
		
		' Must follow the total-height parse because its upper limit is the tothtval just read.
		If realin((txthblc.Text), 0.1, tothtval, hblcval, "height to base of live crown") Then
			txthblc.Focus()
		End If
		
		' VB's And evaluates every term. DoVolume runs only with a known species, positive DBH and
		' height, and a crown base above zero and below the total height. Otherwise the collected
		' ErrorMsg is shown.
		If Species >= 1 And Species <= 6 And dbhval > 0 And tothtval > 0 And hblcval < tothtval And hblcval > 0 Then
			DoVolume()
			txtCrownRatioOut.Text = CrownRatio.ToString("0.#0")
			txtCrownRatioClassOut.Text = CrIndex.ToString("#")
			txtFormClassOut.Text = fc.ToString("#0")
			txtSurfaceAreaOut.Text = SurfaceOB.ToString("##0.0 'sqft.'")
			txtMerchHtOut.Text = mout.ToString("###.0 'feet'")
			txtSawHtOut.Text = sout.ToString("###.0 feet")
			txtUsedHtOut.Text = saw.ToString("###.0 feet")
			txtcvolibOut.Text = totib.ToString("###.#0 cuft.")
			txtcvolobOut.Text = totob.ToString("###.#0 cuft.")
			txtTotSpec.Text = "DBH >= " & StumpHt.ToString("#0.0 inches") & ", Stump Ht. =" & StumpHt.ToString("#0.0 feet") & ", dib = " & StumpHt.ToString("#0.0 inches")
			txtMerchVolibOut.Text = merib.ToString("###.#0 cuft.")
			txtMerchVolobOut.Text = merob.ToString("###.#0 cuft.")
			txtMerchSpec.Text = "DBH >= " & MerchDBH.ToString("#0.0 inches ") & ", Stump Ht. =" & MerchStumpHt.ToString("#0.0 feet")
			If MerchInside = True Then
				txtMerchSpec.Text = txtMerchSpec.Text & ", dib = " & MerchTop.ToString("#0.0 inches")
			Else
				txtMerchSpec.Text = txtMerchSpec.Text & ", dob = " & MerchTop.ToString("#0.0 inches")
			End If
			txtSawVolibOut.Text = sawib.ToString("###.#0 cuft.")
			txtSawVolobOut.Text = sawob.ToString("###.#0 cuft.")
			txtSawSpec.Text = "DBH >= " & SawDBH.ToString("#0.0 inches ") & ", Stump Ht. =" & SawStumpHt.ToString("#0.0 feet")
			If SawInside = True Then
				txtSawSpec.Text = txtSawSpec.Text & ", dib = " & SawTop.ToString("#0.0 inches")
			Else
				txtSawSpec.Text = txtSawSpec.Text & ", dob = " & SawTop.ToString("#0.0 inches")
			End If
			txtDoyleOut.Text = voldoy.ToString("####.0 bdft.")
			txtScribnerOut.Text = volscr.ToString("####.0 bdft.")
			txtInternationalOut.Text = volint.ToString("####.0 bdft.")
			' Black marks the outputs as matching the current inputs. InputsChanged,
			' Species_CheckedChanged and btnResetParameters_Click set them red again.
			OutputColor(System.Drawing.Color.Black)
			txtStatus.Visible = False
			CalculationPerformed = True
		Else
			MsgBox(ErrorMsg)
		End If
		' The range checks run whether or not the calculation ran, and they use whatever shared
		' values are current. One or more hits prefix the "suspect" header and reveal the box.
		txtWarning.Text = ""
		txtWarning.Visible = False
		If dbhval < MinD(Species) Or dbhval > MaxD(Species) Then
			txtWarning.Text = txtWarning.Text & vbCrLf & "DBH not within model range."
			WarningCount = WarningCount + 1
		End If
		If CrownRatio < MinCR(Species) Or CrownRatio > MaxCR(Species) Then
			txtWarning.Text = txtWarning.Text & vbCrLf & "Crown ratio not within model range."
			WarningCount = WarningCount + 1
		End If
		If tothtval < MinH(Species) Or tothtval > MaxH(Species) Then
			txtWarning.Text = txtWarning.Text & vbCrLf & "Total height is not within model range."
			WarningCount = WarningCount + 1
		End If
		If WarningCount >= 1 Then
			txtWarning.Text = "Results are suspect! " & txtWarning.Text
			txtWarning.Visible = True
		End If
	End Sub
	
	
	''' <summary>
	''' Recolours every result box, used to flag whether the results match the current inputs.
	''' </summary>
	Sub OutputColor(ByVal MyColor As System.Drawing.Color)
		txtCrownRatioOut.ForeColor = MyColor
		txtCrownRatioClassOut.ForeColor = MyColor
		txtFormClassOut.ForeColor = MyColor
		txtMerchHtOut.ForeColor = MyColor
		txtSawHtOut.ForeColor = MyColor
		txtUsedHtOut.ForeColor = MyColor
		txtSurfaceAreaOut.ForeColor = MyColor
		txtcvolibOut.ForeColor = MyColor
		txtcvolobOut.ForeColor = MyColor
		txtMerchVolibOut.ForeColor = MyColor
		txtMerchVolobOut.ForeColor = MyColor
		txtSawVolibOut.ForeColor = MyColor
		txtSawVolobOut.ForeColor = MyColor
		txtDoyleOut.ForeColor = MyColor
		txtScribnerOut.ForeColor = MyColor
		txtInternationalOut.ForeColor = MyColor
	End Sub
	Public Sub Contents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles contents.Click
		System.Windows.Forms.Help.ShowHelp(Me, HelpFilePath, System.Windows.Forms.HelpNavigator.TableOfContents, "")
	End Sub
	Public Sub Search_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles search.Click
		System.Windows.Forms.Help.ShowHelp(Me, HelpFilePath, System.Windows.Forms.HelpNavigator.Find, "")
	End Sub
	Public Sub about_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles about.Click
		Help_About()
	End Sub
	
	Private Sub InputsChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtdbh.TextChanged, txthblc.TextChanged, txttotht.TextChanged
		' TextChanged can fire while the form's controls are being set up, before Load sets
		' InteractiveLoaded. Leaving early here keeps that from touching the outputs.
		If Not InteractiveLoaded Then Exit Sub
		tothtval = Val(txttotht.Text)
		' The crown-base range is height × (1 − crown ratio). For example, if MaxCR is 0.8 and
		' MinCR is 0.1, a 60 ft tree gives (12 to 54).
		txthblcrange.Text = "(" & myform((1 - MaxCR(Species)) * tothtval, "##0") & " to " & myform((1 - MinCR(Species)) * tothtval, "##0") & ")"
		OutputColor(System.Drawing.Color.Red)
		' Shows that the displayed results no longer match the inputs. Before the first
		' calculation there is nothing stale to flag.
		If CalculationPerformed Then txtStatus.Visible = True
	End Sub
	
	Private Sub Interactive_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		txtStatus.Visible = False
		txtWarning.Visible = False
		InteractiveLoaded = True
		CalculationPerformed = False
	End Sub
	
	Private Sub btnPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnPrint.Click
		Dim doc As New System.Drawing.Printing.PrintDocument
		Dim dlg As New System.Windows.Forms.PrintDialog()
		AddHandler doc.PrintPage, AddressOf doc_printpage
		dlg.Document = doc
		' Printing happens only if the dialog is confirmed, and doc_printpage then draws the
		' single page.
		If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
			doc.Print()
		End If
	End Sub
	Private Sub doc_printpage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
		' Captures the form's client area as it looks on screen and draws it near the page's
		' top-left corner. The bitmap is disposed once it has been drawn.
		Dim bmp As Bitmap = New Bitmap(Me.ClientRectangle.Width, Me.ClientRectangle.Height)
		Me.DrawToBitmap(bmp, Me.ClientRectangle)
		e.Graphics.DrawImage(bmp, 1, 1)
		bmp.Dispose()
	End Sub
	
	Public Sub printfromfilemenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles printfromfilemenu.Click
		' The menu item reuses the button's handler so both follow the same print path.
		btnPrint_Click(btnPrint, New System.EventArgs())
	End Sub
	
	Private Sub btnResetParameters_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnResetParameters.Click
		OutputColor(System.Drawing.Color.Red)
		' Shows the status label unless the crown-ratio output text is exactly one character long.
		If Len(txtCrownRatioOut.Text) <> 1 Then
			txtStatus.Visible = True
		End If
		' Hides this form rather than closing it, so its inputs and results remain when it is
		' shown again.
		VolParam.Show()
		Visible = False
	End Sub
	
	Private Sub Species_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles N_loblolly.CheckedChanged, N_shortleaf.CheckedChanged, N_longleaf.CheckedChanged, P_loblolly.CheckedChanged, P_longleaf.CheckedChanged, P_slash.CheckedChanged
		' Same mapping as in btnCalcInteractive_Click. Here it refreshes the range hints and marks
		' the outputs stale as soon as the selection changes.
		Species = SpeciesType.unknown
		If N_loblolly.Checked Then
			Species = SpeciesType.natural_loblolly
			
		ElseIf N_longleaf.Checked Then 
			Species = SpeciesType.natural_longleaf
		ElseIf N_shortleaf.Checked Then 
			Species = SpeciesType.natural_shortleaf
		ElseIf P_loblolly.Checked Then 
			Species = SpeciesType.planted_loblolly
		ElseIf P_longleaf.Checked Then 
			Species = SpeciesType.planted_longleaf
		ElseIf P_slash.Checked Then 
			Species = SpeciesType.planted_slash
		End If
		' Str puts a leading space before non-negative numbers, which shows up inside the
		' parentheses.
		txtdbhrange.Text = "(" & Str(MinD(Species)) & " to " & Str(MaxD(Species)) & ")"
		txthtrange.Text = "(" & Str(MinH(Species)) & " to " & Str(MaxH(Species)) & ")"
		' Uses the last parsed tothtval, so the crown-base hint follows the new species'
		' crown-ratio limits without re-reading the height box.
		txthblcrange.Text = "(" & myform((1 - MaxCR(Species)) * tothtval, "##0") & " to " & myform((1 - MinCR(Species)) * tothtval, "##0") & ")"
		OutputColor(System.Drawing.Color.Red)
		If CalculationPerformed Then txtStatus.Visible = True
	End Sub
	
End Class
