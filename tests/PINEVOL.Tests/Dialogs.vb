Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Answers the modal windows (message boxes, file dialogs) that an action opens by closing them,
' as a user pressing Escape would, and keeps what each one said.
Module Dialogs
    Public Seen As New List(Of String)

    Sub Answer(ByVal action As Action)
        Seen.Clear()
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, AddressOf CloseModal
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
    End Sub

    Private Sub CloseModal(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                f.Close()
            End If
        Next
    End Sub

    ' Lets the screens run until the condition holds, for at most five seconds.
    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline = Now.AddSeconds(5)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module
