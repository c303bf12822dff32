' Splash form: a click, keypress or timer tick hides it and opens a VolParam form.
Option Strict Off
Option Explicit On
Friend Class title
	Inherits System.Windows.Forms.Form

Public Shared Sub Main()
		Application.Run(My.Forms.title)
	End Sub

    Private Sub MoveOn(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAuthor.Click, Timer1.Tick, TreeImage.Click, LumberImage.Click, lblTitle.Click, lblDescribe.Click, Me.KeyPress
        ' Hiding keeps Application.Run's loop alive, as it ends only when this form closes.
        Me.Hide()
        ' Otherwise a later tick would open another VolParam.
        Timer1.Enabled = False
        Dim frm = New VolParam()
        frm.Show()

    End Sub

    Private Sub Form_Load() Handles MyBase.Load
        dataload()
        HelpFilePath = My.Application.Info.DirectoryPath & "\pinevol.chm"
    End Sub

   
End Class
