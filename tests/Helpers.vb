''' <summary>What the tests share: the shipped files kept, handlers run, dialogs answered.</summary>
Friend Module Helpers

    ''' <summary>Runs body, then puts the file beside the program back as it was (or removes it).</summary>
    Friend Sub KeepFile(name As String, body As Action)
        Dim path As String = IO.Path.Combine(Application.StartupPath, name)
        Dim saved As Byte() = If(File.Exists(path), File.ReadAllBytes(path), Nothing)
        Try
            body()
        Finally
            If saved Is Nothing Then File.Delete(path) Else File.WriteAllBytes(path, saved)
        End Try
    End Sub

    ''' <summary>Runs a form's private event handler as its control would, with empty event arguments unless given.</summary>
    Friend Sub Raise(target As Object, handler As String, Optional sender As Object = Nothing, Optional args As Object = Nothing)
        Dim method = target.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
        If args Is Nothing Then args = Activator.CreateInstance(method.GetParameters()(1).ParameterType)
        method.Invoke(target, {sender, args})
    End Sub

    ''' <summary>Runs body, answering each message box it shows with result; returns the messages' texts.</summary>
    Friend Function Answering(result As DialogResult, body As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If box.GetType().Name.Contains("MessageBox") Then
                                               Dim message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                               texts.Add(If(message Is Nothing, "", message.GetValue(box)) & " " & box.Text)
                                               box.DialogResult = result
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            body()
        End Using
        Return texts
    End Function

    ''' <summary>A form's control (a Friend member) by its name.</summary>
    Friend Function Member(target As Object, name As String) As Object
        Return target.GetType().GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(target)
    End Function

    ''' <summary>The private field of a form.</summary>
    Friend Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(target)
    End Function

    Friend Sub SetField(target As Object, name As String, value As Object)
        target.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(target, value)
    End Sub

End Module
