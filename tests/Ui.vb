' The forms share one message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui

    Function Shown(Of T As Form)(ByVal f As T) As T
        f.Show()
        Return f
    End Function

    Sub Click(ByVal f As Form, ByVal name As String)
        CType(f.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs click, which must open a modal window; a timer started before it hands that window to
    ''' look and then closes it, so no test waits on the window.
    ''' </summary>
    Sub WhileModal(ByVal click As Action, ByVal look As Action(Of Form))
        Dim before = Application.OpenForms.Count
        Dim seen As Form = Nothing
        Dim failure As Exception = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If Application.OpenForms.Count <= before Then Return
                               t.Stop()
                               seen = Application.OpenForms(Application.OpenForms.Count - 1)
                               Try
                                   look(seen)
                               Catch ex As Exception
                                   failure = ex
                               End Try
                               If seen.Visible Then seen.Close()
                           End Sub
        t.Start()
        click()
        t.Dispose()
        Assert.NotNull(seen)
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>Raises an event on a control as its window does, through the protected OnXxx method.</summary>
    Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

End Module
