Partial Public Class Form1

    <STAThread()> Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim initial, increment, limit, index As Integer

        'clear the output on every run
        txtOut.Clear()

        ' Blank, non-numeric or too large text can't be converted to Integer.
        Try
            initial = txtInitial.Text()
            increment = txtIncrement.Text()
            limit = txtLimit.Text()
        Catch
            txtOut.AppendText("enter a number in each field")
            Exit Sub
        End Try

        ' A step of zero would never reach the limit.
        If increment = 0 Then
            txtOut.AppendText("the increment can't be zero")
            Exit Sub
        End If

        ' A negative step counts down; a start already past the limit skips the loop.
        For index = initial To limit Step increment
            'append every iteration to the output
            txtOut.AppendText("loop  " + index.ToString() + vbCrLf)
        Next index

        txtOut.AppendText("the end")
    End Sub
End Class
