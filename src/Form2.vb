Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The version is the assembly's, which the project file sets.
        Label2.Text = "バージョン " & My.Application.Info.Version.ToString(3)
    End Sub

End Class
