' Acts as a mode chooser: its menu items hide the form and then open the Interactive form or clear
' BatchLoaded and call GetDataFiles, while the Help items show the help contents or an about box.
' Closing the form asks for confirmation; Yes ends the whole program, and any other answer cancels
' the close.
Option Strict Off
Option Explicit On
Friend Class Mode
	Inherits System.Windows.Forms.Form
	
	
	Private Sub Mode_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' Cancel starts from the incoming value, so a close that is already cancelled stays
		' cancelled unless the user answers Yes.
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason

        Dim action As String
        ' The reply is held as text, so vbYes is converted to text before comparing.
        action = MsgBox("Are you sure that you want to quit PINEVOL?", MsgBoxStyle.YesNo)
        If action = CStr(vbYes) Then
            End
        Else
            Cancel = True
        End If
        eventArgs.Cancel = Cancel
    End Sub


    ' Process Help Contents Click
    Public Sub Contents_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnucontents.Click
        Call Help.ShowHelp(Me, HelpFilePath, HelpNavigator.TableOfContents, "")
    End Sub

    ' Process Help/About Click
    Public Sub about_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuabout.Click
        Call modWinHelp.Help_About()
    End Sub


    Private Sub batchmode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles batchmode.Click
        ' The form is hidden rather than closed, so the quit prompt in FormClosing does not
        ' appear.
        Me.Visible = False
        BatchLoaded = False
        GetDataFiles()
    End Sub


    ''' <summary>
    ''' End stops the program at once, so this menu exit quits without the confirmation prompt.
    ''' </summary>
    Public Sub exit_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exit_Renamed.Click
        End
    End Sub

    Private Sub interactivemode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles interactivemode.Click
        Me.Visible = False
        Interactive.Show()
    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click

    End Sub
End Class
