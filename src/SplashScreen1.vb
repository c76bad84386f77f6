Public NotInheritable Class SplashScreen1

    Dim Vl As Object

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Activate()
        ' Fixed at 99 of the default Maximum 100; above 100 throws.
        Me.ProgressBar1.Value = 99
        Me.Copyright.Text = My.Application.Info.Copyright

    End Sub
End Class
