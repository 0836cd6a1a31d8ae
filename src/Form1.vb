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

        ' Blank or non-numeric text throws when implicitly converted to Integer.
        initial = txtInitial.Text()
        increment = txtIncrement.Text()
        limit = txtLimit.Text()

        ' A negative step counts down; a start already past the limit skips the loop.
        For index = initial To limit Step increment
            'append every iteration to the output
            txtOut.AppendText("loop  " + index.ToString() + vbCrLf)
        Next index

        txtOut.AppendText("the end")
    End Sub
End Class
