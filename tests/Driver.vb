''' <summary>
''' Drives a modal box as a user would: each step runs on a timer tick of the box's own message loop
''' </summary>
Friend Module Driver
    Friend Function Drive(Of T)(ByVal show As Func(Of T), ByVal ParamArray steps As Action(Of Form)()) As T
        Dim timer As New Timer With {.Interval = 300}
        Dim done = 0
        Dim failure As Exception = Nothing
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.Cast(Of Form)().Last(Function(x) x.Visible)
                                   Try
                                       steps(done)(f)
                                   Catch ex As Exception
                                       failure = ex
                                       f.Close()
                                   End Try
                                   done += 1
                                   If done = steps.Length Then timer.Stop()
                               End Sub
        timer.Start()
        Dim result = show()
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
        Return result
    End Function

    Friend Function Find(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Friend Sub Click(ByVal f As Form, ByVal name As String)
        Find(Of Button)(f, name).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs a protected event raiser, such as OnKeyDown, the way the control's window would
    ''' </summary>
    Friend Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub
End Module
