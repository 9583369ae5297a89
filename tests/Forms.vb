Imports System.Reflection

' Helpers that drive the program's forms as a user would: show a form, click its buttons, and
' deal with the modal dialogs that a click opens.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Forms

    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    ' A private field of the form, such as trenutniRecord.
    Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, Flags).GetValue(target)
    End Function

    Sub SetField(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, Flags).SetValue(target, value)
    End Sub

    ' A private handler of the form, such as a timer's Tick.
    Sub Raise(ByVal target As Object, ByVal handler As String)
        target.GetType().GetMethod(handler, Flags).Invoke(target, New Object() {target, EventArgs.Empty})
    End Sub

    ' A control that the designer declares, found by name.
    Function Ctl(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    Sub Click(ByVal form As Form, ByVal button As String)
        Ctl(Of Button)(form, button).PerformClick()
    End Sub

    ' Runs action; each modal form that it opens is handed to onDialog and then closed. Returns the
    ' dialogs in the order they opened.
    Function WithDialogs(ByVal action As Action, Optional ByVal onDialog As Action(Of Form) = Nothing) As List(Of Form)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim seen As New List(Of Form)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If before.Contains(f) OrElse seen.Contains(f) OrElse Not f.Modal Then Continue For
                                       seen.Add(f)
                                       ' A dialog that onDialog opens in turn is left to its own caller.
                                       timer.Stop()
                                       Try
                                           If onDialog IsNot Nothing Then onDialog(f)
                                       Catch ex As Exception
                                           If failure Is Nothing Then failure = ex
                                       End Try
                                       f.Close()
                                       timer.Start()
                                       Exit For
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("dialog check failed", failure)
        Return seen
    End Function

    ' Runs action with L.mdb out of the way.
    Sub WithoutTheDatabase(ByVal action As Action)
        Dim data = IO.Path.Combine(Application.StartupPath, "L.mdb")
        IO.File.Move(data, data & ".away")
        Try
            action()
        Finally
            IO.File.Move(data & ".away", data)
        End Try
    End Sub

    ' Shows form as the menu would, without blocking, and returns it.
    Function Open(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

End Module
