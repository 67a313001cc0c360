Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.らくらく電卓3._0._0.F1
        End Sub

    End Class

End Namespace
