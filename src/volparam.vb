' This form sets the sawtimber (S) and merchantable (M) volume limits: DBH, stump height, top
' diameter and whether the top is measured inside or outside bark. On load it fills the controls
' from volume.prm in the ProgramData folder, or from fixed defaults if that read fails. Continue
' copies the controls into Main, can save them back to the file, shows Mode and hides this form.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System
Partial Friend Class VolParam
    Inherits System.Windows.Forms.Form

    Private Sub Parameters_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel is a local copy; the No branch sets it and the last line writes it back to
        ' eventArgs.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim Reply As String
        Reply = MsgBox("Are you sure that you want to quit PINEVOL?", MsgBoxStyle.YesNo)
            If Reply = MsgBoxResult.Yes Then
                 End
            Else
                Cancel = True
            End If
        eventArgs.Cancel = Cancel
    End Sub

    Public Sub Contents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) 
	Help.ShowHelp(Me, Main.HelpFilePath, HelpNavigator.TableOfContents,"")
End Sub
	
    Public Sub about_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles About.Click
	 Help_About() 
End Sub
	
	Private sub btnContinue_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnContinue.Click
		' Val reads only a leading number, so "12.5in" gives 12.5 and "abc" gives 0, with no error
		' shown.
		Main.SawDBH = Val(txt_smldbhS.Text)
	Main.SawStumpHt = Val(txt_stmphtS.Text)
	Main.SawTop = Val(txt_smltopS.Text)
	Main.MerchDBH = Val(txt_smldbhM.Text)
	Main.MerchStumpHt = Val(txt_stmphtM.Text)
	Main.MerchTop = Val(txt_smltopM.Text)
	Main.SawInside = RadioTopInsideS.Checked
	Main.MerchInside = RadioTopInsideM.Checked
	If Save.Checked = True Then
' The write order here must match the Input order in Parameters_Load, since the file holds eight
' unlabeled lines.
FileOpen(1, Main.DataPath & "\volume.prm", OpenMode.Output)

PrintLine(1, Main.SawDBH)
PrintLine(1, Main.SawStumpHt)
PrintLine(1, Main.SawTop)
' Load treats only the exact word "inside" as inside, and any other text as outside.
If Main.SawInside = True Then
    PrintLine(1, "inside")
Else
    PrintLine(1, "outside")
End If
PrintLine(1, Main.MerchDBH)
PrintLine(1, Main.MerchStumpHt)
PrintLine(1, Main.MerchTop)
If Main.MerchInside = True Then
    PrintLine(1, "inside")
Else
    PrintLine(1, "outside")
End If
    
         FileClose(1)
	End If
	Mode.Show()
	Me.Visible = false
	End Sub
	Public Sub Exit_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Exit_Renamed.Click
		End
	End Sub
	
	Private Sub Parameters_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		 ' DataPath is set only here, so the save in btnContinue_Click relies on this form having
		 ' loaded first.
		 Main.DataPath = Environment.GetEnvironmentVariable("ProgramData") & "\Pinevol\"

        Dim card As String = ""

        Try

            ' A missing file or a short file both raise an error, and the Catch block then
            ' overwrites every field, including ones already read.
            FileOpen(1, Main.DataPath & "\volume.prm", OpenMode.Input)
            Input(1, card)
            txt_smldbhS.Text = card
            Input(1, card)
            txt_stmphtS.Text = card
            Input(1, card)
            txt_smltopS.Text = card
            Input(1, card)
            If card = "inside" Then
                RadioTopInsideS.Checked = True
            Else
                RadioTopOutsideS.Checked = True
            End If
            Input(1, card)
            txt_smldbhM.Text = card
            Input(1, card)
            txt_stmphtM.Text = card
            Input(1, card)
            txt_smltopM.Text = card
            Input(1, card)
            If card = "inside" Then
                RadioTopInsideM.Checked = True
            Else
                RadioTopOutsideM.Checked = True
            End If


            FileClose(1)

        Catch
            FileClose(1)
            MsgBox("The volume parameter file (volume.prm) could not be found.I'm going to make some assumptions. ")
            txt_smldbhS.Text = "10.0"
            txt_stmphtS.Text = "1.0"
            txt_smltopS.Text = "8.0"
            txt_smldbhM.Text = "4.0"
            txt_stmphtM.Text = "0.5"
            txt_smltopM.Text = "3.0"
            RadioTopInsideS.Checked = True
            RadioTopInsideM.Checked = True

        End Try


	End Sub
	''' <summary>
	''' The Contents menu item is wired to this handler, because Contents_Click has no Handles
	''' clause.
	''' </summary>
	Private Sub Contents_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Contents.Click
        Help.ShowHelp(Me, Main.HelpFilePath, HelpNavigator.TableOfContents, "")
	
    End Sub
End Class
