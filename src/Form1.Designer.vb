<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.P1 = New System.Windows.Forms.PictureBox
        Me.P2 = New System.Windows.Forms.PictureBox
        Me.P3 = New System.Windows.Forms.PictureBox
        Me.P4 = New System.Windows.Forms.PictureBox
        Me.P5 = New System.Windows.Forms.PictureBox
        Me.P6 = New System.Windows.Forms.PictureBox
        Me.P7 = New System.Windows.Forms.PictureBox
        Me.P8 = New System.Windows.Forms.PictureBox
        Me.P9 = New System.Windows.Forms.PictureBox
        Me.P10 = New System.Windows.Forms.PictureBox
        Me.P11 = New System.Windows.Forms.PictureBox
        Me.P12 = New System.Windows.Forms.PictureBox
        Me.P13 = New System.Windows.Forms.PictureBox
        Me.P14 = New System.Windows.Forms.PictureBox
        Me.P15 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.White
        Me.P1.Location = New System.Drawing.Point(5, 5)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(42, 42)
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.White
        Me.P2.Location = New System.Drawing.Point(52, 5)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(42, 42)
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.White
        Me.P3.Location = New System.Drawing.Point(99, 5)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(42, 42)
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.White
        Me.P4.Location = New System.Drawing.Point(146, 5)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(42, 42)
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.White
        Me.P5.Location = New System.Drawing.Point(193, 5)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(42, 42)
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.White
        Me.P6.Location = New System.Drawing.Point(5, 52)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(42, 42)
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.White
        Me.P7.Location = New System.Drawing.Point(52, 52)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(42, 42)
        '
        'P8
        '
        Me.P8.BackColor = System.Drawing.Color.White
        Me.P8.Location = New System.Drawing.Point(99, 52)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(42, 42)
        '
        'P9
        '
        Me.P9.BackColor = System.Drawing.Color.White
        Me.P9.Location = New System.Drawing.Point(146, 52)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(42, 42)
        '
        'P10
        '
        Me.P10.BackColor = System.Drawing.Color.White
        Me.P10.Location = New System.Drawing.Point(193, 52)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(42, 42)
        '
        'P11
        '
        Me.P11.BackColor = System.Drawing.Color.White
        Me.P11.Location = New System.Drawing.Point(5, 99)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(42, 42)
        '
        'P12
        '
        Me.P12.BackColor = System.Drawing.Color.White
        Me.P12.Location = New System.Drawing.Point(52, 99)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(42, 42)
        '
        'P13
        '
        Me.P13.BackColor = System.Drawing.Color.White
        Me.P13.Location = New System.Drawing.Point(99, 99)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(42, 42)
        '
        'P14
        '
        Me.P14.BackColor = System.Drawing.Color.White
        Me.P14.Location = New System.Drawing.Point(146, 99)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(42, 42)
        '
        'P15
        '
        Me.P15.BackColor = System.Drawing.Color.White
        Me.P15.Location = New System.Drawing.Point(193, 99)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(42, 42)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P4)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.P9)
        Me.Controls.Add(Me.P10)
        Me.Controls.Add(Me.P11)
        Me.Controls.Add(Me.P12)
        Me.Controls.Add(Me.P13)
        Me.Controls.Add(Me.P14)
        Me.Controls.Add(Me.P15)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents P3 As System.Windows.Forms.PictureBox
    Friend WithEvents P4 As System.Windows.Forms.PictureBox
    Friend WithEvents P5 As System.Windows.Forms.PictureBox
    Friend WithEvents P6 As System.Windows.Forms.PictureBox
    Friend WithEvents P7 As System.Windows.Forms.PictureBox
    Friend WithEvents P8 As System.Windows.Forms.PictureBox
    Friend WithEvents P9 As System.Windows.Forms.PictureBox
    Friend WithEvents P10 As System.Windows.Forms.PictureBox
    Friend WithEvents P11 As System.Windows.Forms.PictureBox
    Friend WithEvents P12 As System.Windows.Forms.PictureBox
    Friend WithEvents P13 As System.Windows.Forms.PictureBox
    Friend WithEvents P14 As System.Windows.Forms.PictureBox
    Friend WithEvents P15 As System.Windows.Forms.PictureBox

End Class
