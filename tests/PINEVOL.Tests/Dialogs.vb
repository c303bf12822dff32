Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Answers the modal windows (message boxes, file dialogs) that an action opens by closing them,
' as a user pressing Escape would, and keeps what each one said. File dialogs take the given
' file names in turn, as typed into File name before Open or Save, while any are left.
Module Dialogs
    Public Seen As New List(Of String)
    Private Closed As New List(Of Form)
    Private Files As New Queue(Of String)

    Sub Answer(ByVal action As Action, ByVal ParamArray fileNames As String())
        Seen.Clear()
        Closed.Clear()
        Files = New Queue(Of String)(fileNames)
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
                If Not Closed.Contains(f) Then
                    Closed.Add(f)
                    Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Seen.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                    Dim fileName = f.Controls.OfType(Of ComboBox).FirstOrDefault(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown)
                    If fileName IsNot Nothing AndAlso Files.Count > 0 Then
                        fileName.Text = Files.Dequeue()
                        f.Controls.OfType(Of Button).First(Function(button) button.Text = "Open" OrElse button.Text = "Save").PerformClick()
                        Continue For
                    End If
                End If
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

' What the program's screens share: the default form instances, the folder named by ProgramData
' and Module Main's parameters.
Module Screens
    Public ReadOnly Property Forms As Global.PINEVOL.My.MyProject.MyForms
        Get
            Return Global.PINEVOL.My.MyProject.Forms
        End Get
    End Property

    ' A new folder with the Pinevol subfolder that the installer makes, set as ProgramData.
    Function NewDataFolder() As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "Pinevol"))
        Environment.SetEnvironmentVariable("ProgramData", folder)
        Return folder
    End Function

    ' The coefficient tables and the parameters screen's default values.
    Sub Defaults()
        dataload()
        SawDBH = 10 : SawStumpHt = 1 : SawTop = 8 : SawInside = True
        MerchDBH = 4 : MerchStumpHt = 0.5 : MerchTop = 3 : MerchInside = True
    End Sub
End Module
