''' <summary>
''' Tests drive Form1 only through its controls: PressOK fills the text boxes, clicks Button1 and
''' returns txtOut, and each test compares that text with the expected run.
''' </summary>
Public Class Form1Tests

    'fill the three fields of the shown form, press OK and read the output box
    Private Shared Function PressOK(ByVal form As Form1, ByVal initial As String, ByVal increment As String, ByVal limit As String) As String
        form.Controls("txtInitial").Text = initial
        form.Controls("txtIncrement").Text = increment
        form.Controls("txtLimit").Text = limit
        ' PerformClick raises Click only when the button can be selected, so the form must be
        ' visible first.
        form.Show()
        CType(form.Controls("Button1"), Button).PerformClick()
        Return form.Controls("txtOut").Text
    End Function

    <Fact()> Public Sub WritesALinePerPassThenTheEnd()
        Using form As New Form1
            ' Start 1, step 3: 1, 4, 7, 10; reaching the limit exactly still prints a line.
            Assert.Equal("loop  1" + vbCrLf + "loop  4" + vbCrLf + "loop  7" + vbCrLf + "loop  10" + vbCrLf + "the end", PressOK(form, "1", "3", "10"))
        End Using
    End Sub

    <Fact()> Public Sub NegativeStepCountsDownAndAStartPastTheLimitSkipsTheLoop()
        Using form As New Form1
            ' Counting down from 10 by 4 gives 10, 6, 2; the next value, -2, is below 1, so the
            ' loop stops.
            Assert.Equal("loop  10" + vbCrLf + "loop  6" + vbCrLf + "loop  2" + vbCrLf + "the end", PressOK(form, "10", "-4", "1"))
            'the second press clears the first run's output
            Assert.Equal("the end", PressOK(form, "5", "1", "4"))
        End Using
    End Sub

    <Fact()> Public Sub BlankFieldOrZeroIncrementIsRefused()
        Using form As New Form1
            ' An empty field is rejected before the loop runs, so only the message appears.
            Assert.Equal("enter a number in each field", PressOK(form, "", "1", "1"))
            Assert.Equal("the increment can't be zero", PressOK(form, "1", "0", "1"))
        End Using
    End Sub
End Class
