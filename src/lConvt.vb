''' <summary>
''' Converts the number typed in TextBox1 between inches and centimetres at 2.54 per inch, with the
''' direction set by which option is checked, and has a menu command that clears the form and closes
''' it.
''' </summary>
Public Class lConvt
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim cmPerInch As Decimal = 2.54D
            ' CDec throws on empty or non-numeric text; the Catch then shows "Error." instead.
            Dim number As Decimal = CDec(TextBox1.Text)
            ' For example, 10 gives 25.4 with iC checked and about 3.937 with cI checked; with
            ' neither checked, TextBox2 keeps its old text.
            If iC.Checked = True Then
                TextBox2.Text = number * cmPerInch
            ElseIf cI.Checked = True Then
                TextBox2.Text = number / cmPerInch
            End If
        Catch ex As Exception
            TextBox2.Text = "Error."
        End Try
    End Sub

    Private Sub MenuItem1_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles MenuItem1.Click
        iC.Checked = False
        cI.Checked = False
        TextBox1.Text = ""
        TextBox2.Text = ""
        Me.Close()
    End Sub
End Class
