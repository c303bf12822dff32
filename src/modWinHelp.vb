Option Strict Off
Option Explicit On
Module modWinHelp

    ' The About box, shown from Help > About on every screen.
    Public Sub Help_About()
        MsgBox("PINEVOL" & vbCrLf & vbCrLf & _
               "A program that uses taper functions to calculate volume to any merchantability standards that you desire." & vbCrLf & vbCrLf & _
               "Version " & My.Application.Info.Version.ToString(), MsgBoxStyle.Information, "About PINEVOL")
    End Sub

End Module
