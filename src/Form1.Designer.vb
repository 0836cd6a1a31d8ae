Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtInitial As System.Windows.Forms.TextBox
    Friend WithEvents txtLimit As System.Windows.Forms.TextBox
    Friend WithEvents txtIncrement As System.Windows.Forms.TextBox

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.

    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtInitial = New System.Windows.Forms.TextBox
        Me.txtIncrement = New System.Windows.Forms.TextBox
        Me.txtLimit = New System.Windows.Forms.TextBox
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtInitial
        '
        Me.txtInitial.Location = New System.Drawing.Point(240, 18)
        Me.txtInitial.Name = "txtInitial"
        Me.txtInitial.Size = New System.Drawing.Size(48, 29)
        Me.txtInitial.TabIndex = 0
        Me.txtInitial.Text = ""
        '
        'txtIncrement
        '
        Me.txtIncrement.Location = New System.Drawing.Point(240, 50)
        Me.txtIncrement.Name = "txtIncrement"
        Me.txtIncrement.Size = New System.Drawing.Size(48, 29)
        Me.txtIncrement.TabIndex = 1
        Me.txtIncrement.Text = ""
        '
        'txtLimit
        '
        Me.txtLimit.Location = New System.Drawing.Point(240, 82)
        Me.txtLimit.Name = "txtLimit"
        Me.txtLimit.Size = New System.Drawing.Size(48, 29)
        Me.txtLimit.TabIndex = 2
        Me.txtLimit.Text = ""
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(32, 130)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(112, 240)
        Me.txtOut.TabIndex = 3
        Me.txtOut.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(88, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 23)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Index begins at:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Index incremented by:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(128, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Index limit:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(213, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "OK"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(320, 389)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Label3, Me.Label2, Me.Label1, Me.txtOut, Me.txtLimit, Me.txtIncrement, Me.txtInitial})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Flexible loop"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
