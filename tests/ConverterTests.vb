' All in one class, so xunit runs them one after another on the one display.
Public Class ConverterTests
    ' Enters the number, chooses the conversion and clicks Get Answer! on a shown converter.
    Private Shared Function Answer(ByVal screen As Form, ByVal choice As String, ByVal number As String) As String
        ' The string indexer on Controls searches only direct children, so the converter form must
        ' hold TextBox1, TextBox2, Button1 and the choice radio button directly.
        screen.Controls("TextBox1").Text = number
        DirectCast(screen.Controls(choice), RadioButton).Checked = True
        DirectCast(screen.Controls("Button1"), Button).PerformClick()
        ' PerformClick runs the click handler before returning, so the answer can be read straight
        ' away.
        Return screen.Controls("TextBox2").Text
    End Function

    ' Clicks a main window button; ShowDialog() blocks, so a timer acts on the dialog and goes Back.
    Private Shared Function OpenAndGoBack(ByVal main As MainForm, ByVal opener As String, ByVal act As Func(Of Form, String)) As String
        Dim result As String = Nothing, dialog As Form = Nothing, failure As Exception = Nothing
        ' The tick is handled by the modal loop that ShowDialog pumps, so it can act on the dialog
        ' while the click below is still blocked.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first keeps the handler from running a second time.
                                   timer.Stop()
                                   dialog = Application.OpenForms.Cast(Of Form).First(Function(f) f.Modal)
                                   ' The exception is kept and rethrown after ShowDialog returns,
                                   ' because the dialog must still be closed for the test to get
                                   ' control back.
                                   Try
                                       result = act(dialog)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   ' The first menu item is the dialog's Back item; if it does not
                                   ' close the dialog, ShowDialog never returns.
                                   dialog.Menu.MenuItems(0).PerformClick()
                               End Sub
        timer.Start()
        DirectCast(main.Controls(opener), Button).PerformClick()
        If failure IsNot Nothing Then Throw failure
        ' Back must hide the dialog rather than leave it visible.
        Assert.False(dialog.Visible)
        Return result
    End Function

    <Theory>
    <InlineData("Button1", GetType(lConvt), "iC", "10", "25.40")>
    <InlineData("Button2", GetType(tConvt), "c2f", "100", "212")>
    Public Sub MainWindowOpensConvertsAndGoesBack(ByVal opener As String, ByVal screenType As Type, ByVal choice As String, ByVal number As String, ByVal expected As String)
        Using main As New MainForm
            main.Show()
            Dim first As Form = Nothing
            ' The first dialog is captured so that the second opening can be compared with it.
            Dim got As String = OpenAndGoBack(main, opener, Function(f)
                                                                   first = f
                                                                   Assert.IsType(screenType, f)
                                                                   Return Answer(f, choice, number)
                                                               End Function)
            Assert.Equal(expected, got)
            Assert.True(main.Visible)
            ' Reopening must give the same instance but reset: an empty TextBox1, an empty
            ' TextBox2 and zero checked radio buttons join as "" & "" & 0, which gives "0".
            Dim again As String = OpenAndGoBack(main, opener, Function(f)
                                                                  Assert.Same(first, f)
                                                                  Return f.Controls("TextBox1").Text & f.Controls("TextBox2").Text &
                                                                      f.Controls.OfType(Of RadioButton).Count(Function(r) r.Checked)
                                                              End Function)
            Assert.Equal("0", again)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(lConvt), "cI", "2.54", "1")>
    <InlineData(GetType(lConvt), "cI", "", "Error.")>
    <InlineData(GetType(lConvt), "iC", "ten", "Error.")>
    <InlineData(GetType(tConvt), "f2c", "212", "100")>
    <InlineData(GetType(tConvt), "c2f", "hot", "Error.")>
    Public Sub Converts(ByVal screenType As Type, ByVal choice As String, ByVal number As String, ByVal expected As String)
        ' Each converter is shown on its own, without MainForm; empty or non-numeric input makes
        ' the answer "Error.".
        Using screen As Form = DirectCast(Activator.CreateInstance(screenType), Form)
            screen.Show()
            Assert.Equal(expected, Answer(screen, choice, number))
        End Using
    End Sub
End Class
