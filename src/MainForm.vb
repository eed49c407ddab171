''' <summary>
''' Keeps one lConvt and one tConvt for the form's lifetime; Button1 and Button2 each show theirs
''' modally, reusing that same instance on every click.
''' </summary>
Public Class MainForm
    Private length As New lConvt
    Private temperature As New tConvt

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        length.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        temperature.ShowDialog()
    End Sub
End Class
