''' <summary>
''' Button1 fills the shared Results form with calc, then shows it modally.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Results.calc()
        Results.ShowDialog()
    End Sub
End Class
