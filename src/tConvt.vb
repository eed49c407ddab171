''' <summary>
''' Converts the number typed in TextBox1 between Celsius and Fahrenheit when Button1 is clicked,
''' with the direction set by whichever of c2f or f2c is checked; MenuItem1 clears both boxes and
''' choices, then closes the form.
''' </summary>
Public Class tConvt
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Text that CDec cannot convert throws and lands in the Catch. If neither option is
            ' checked, TextBox2 is left unchanged.
            Dim number As Decimal = CDec(TextBox1.Text)
            If c2f.Checked = True Then
                ' For example, 100 gives 100 * 1.8 + 32 = 212.
                TextBox2.Text = (number * 1.8 + 32)
            ElseIf f2c.Checked = True Then
                ' For example, 212 gives (212 - 32) * 5 / 9 = 100.
                TextBox2.Text = (number - 32) * 5 / 9
            End If
        Catch ex As Exception
            TextBox2.Text = "Error."
        End Try
    End Sub

    Private Sub MenuItem1_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles MenuItem1.Click
        c2f.Checked = False
        f2c.Checked = False
        TextBox1.Text = ""
        TextBox2.Text = ""
        Me.Close()
    End Sub
End Class
