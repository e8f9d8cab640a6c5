''' <summary>
''' The about window that Form1's "О программе" menu item opens, a new copy on each click. It
''' only shows the program's name and what it is; its own close box closes it.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 56)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Errorer 1.2" & vbCrLf & vbCrLf & "Справочник кодов ошибок Windows и советов по реестру."
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(320, 80)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "О программе"
        Me.ResumeLayout(False)

    End Sub

End Class
