<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts Form1 as the program does and drives it through its own controls.
Friend Module Ui
    Friend Function Started() As Global.Lector.Form1
        Dim form As New Global.Lector.Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Function InFront(panel As Control) As Boolean
        Return panel.Parent.Controls.GetChildIndex(panel) = 0
    End Function

    ' Raises an event the way the control itself does, through its protected On... method.
    Friend Sub Raise(target As Control, method As String, args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ' Pumps the form's messages until the condition holds or the seconds run out.
    Friend Function Within(seconds As Double, condition As Func(Of Boolean)) As Boolean
        Dim limit = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ' Runs the action and cancels the first dialog that it opens. Returns that dialog's title, or
    ' Nothing when no dialog opened.
    Friend Function DialogOf(action As Action) As String
        Dim title As String = Nothing
        Using watch As New Timer With {.Interval = 200}
            AddHandler watch.Tick, Sub()
                                       Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                       If dialog IsNot Nothing Then
                                           watch.Stop()
                                           title = dialog.Text
                                           dialog.DialogResult = DialogResult.Cancel
                                       End If
                                   End Sub
            watch.Start()
            action()
        End Using
        Return title
    End Function

    Friend Function Picture(colour As Color) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".jpg")
        Using image As New Bitmap(40, 30), canvas = Graphics.FromImage(image)
            canvas.Clear(colour)
            image.Save(path, Imaging.ImageFormat.Jpeg)
        End Using
        Return path
    End Function
End Module
