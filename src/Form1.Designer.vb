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
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel36 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel37 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel38 = New System.Windows.Forms.LinkLabel
        Me.Button3 = New System.Windows.Forms.Button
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
        'LinkLabel9
        '
        Me.LinkLabel9.Location = New System.Drawing.Point(5, 146)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel9.Text = "386"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.Location = New System.Drawing.Point(52, 146)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel10.Text = "396"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.Location = New System.Drawing.Point(99, 146)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel11.Text = "406"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.Location = New System.Drawing.Point(146, 146)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel12.Text = "416"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.Location = New System.Drawing.Point(193, 146)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel13.Text = "426"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.Location = New System.Drawing.Point(5, 166)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel14.Text = "436"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.Location = New System.Drawing.Point(52, 166)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel15.Text = "446"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.Location = New System.Drawing.Point(99, 166)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel16.Text = "456"
        '
        'LinkLabel17
        '
        Me.LinkLabel17.Location = New System.Drawing.Point(146, 166)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel17.Text = "466"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.Location = New System.Drawing.Point(193, 166)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel18.Text = "476"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.Location = New System.Drawing.Point(5, 186)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel19.Text = "486"
        '
        'LinkLabel20
        '
        Me.LinkLabel20.Location = New System.Drawing.Point(52, 186)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel20.Text = "496"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.Location = New System.Drawing.Point(99, 186)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel21.Text = "506"
        '
        'LinkLabel22
        '
        Me.LinkLabel22.Location = New System.Drawing.Point(146, 186)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel22.Text = "516"
        '
        'LinkLabel23
        '
        Me.LinkLabel23.Location = New System.Drawing.Point(193, 186)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel23.Text = "526"
        '
        'LinkLabel24
        '
        Me.LinkLabel24.Location = New System.Drawing.Point(5, 206)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel24.Text = "536"
        '
        'LinkLabel25
        '
        Me.LinkLabel25.Location = New System.Drawing.Point(52, 206)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel25.Text = "546"
        '
        'LinkLabel26
        '
        Me.LinkLabel26.Location = New System.Drawing.Point(99, 206)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel26.Text = "556"
        '
        'LinkLabel36
        '
        Me.LinkLabel36.Location = New System.Drawing.Point(146, 206)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel36.Text = "566"
        '
        'LinkLabel37
        '
        Me.LinkLabel37.Location = New System.Drawing.Point(193, 206)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel37.Text = "576"
        '
        'LinkLabel38
        '
        Me.LinkLabel38.Location = New System.Drawing.Point(5, 226)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Size = New System.Drawing.Size(42, 18)
        Me.LinkLabel38.Text = "586"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(5, 246)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 22)
        Me.Button3.Text = "Exit"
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
        Me.Controls.Add(Me.LinkLabel9)
        Me.Controls.Add(Me.LinkLabel10)
        Me.Controls.Add(Me.LinkLabel11)
        Me.Controls.Add(Me.LinkLabel12)
        Me.Controls.Add(Me.LinkLabel13)
        Me.Controls.Add(Me.LinkLabel14)
        Me.Controls.Add(Me.LinkLabel15)
        Me.Controls.Add(Me.LinkLabel16)
        Me.Controls.Add(Me.LinkLabel17)
        Me.Controls.Add(Me.LinkLabel18)
        Me.Controls.Add(Me.LinkLabel19)
        Me.Controls.Add(Me.LinkLabel20)
        Me.Controls.Add(Me.LinkLabel21)
        Me.Controls.Add(Me.LinkLabel22)
        Me.Controls.Add(Me.LinkLabel23)
        Me.Controls.Add(Me.LinkLabel24)
        Me.Controls.Add(Me.LinkLabel25)
        Me.Controls.Add(Me.LinkLabel26)
        Me.Controls.Add(Me.LinkLabel36)
        Me.Controls.Add(Me.LinkLabel37)
        Me.Controls.Add(Me.LinkLabel38)
        Me.Controls.Add(Me.Button3)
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
