Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GraphicButton2 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton3 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton4 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton5 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton6 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton7 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton8 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton9 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton10 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton11 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GraphicButton12 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton13 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton14 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton15 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton16 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton17 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton18 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton19 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton20 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton21 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton22 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton23 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton24 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton25 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton26 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton27 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton28 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton29 As System.Windows.Forms.Button
    Friend WithEvents GraphicButton30 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents Esc As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Beenden As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.GraphicButton1 = New System.Windows.Forms.Button()
        Me.GraphicButton2 = New System.Windows.Forms.Button()
        Me.GraphicButton3 = New System.Windows.Forms.Button()
        Me.GraphicButton4 = New System.Windows.Forms.Button()
        Me.GraphicButton5 = New System.Windows.Forms.Button()
        Me.GraphicButton6 = New System.Windows.Forms.Button()
        Me.GraphicButton7 = New System.Windows.Forms.Button()
        Me.GraphicButton8 = New System.Windows.Forms.Button()
        Me.GraphicButton9 = New System.Windows.Forms.Button()
        Me.GraphicButton10 = New System.Windows.Forms.Button()
        Me.GraphicButton11 = New System.Windows.Forms.Button()
        Me.GraphicButton12 = New System.Windows.Forms.Button()
        Me.GraphicButton13 = New System.Windows.Forms.Button()
        Me.GraphicButton14 = New System.Windows.Forms.Button()
        Me.GraphicButton15 = New System.Windows.Forms.Button()
        Me.GraphicButton16 = New System.Windows.Forms.Button()
        Me.GraphicButton17 = New System.Windows.Forms.Button()
        Me.GraphicButton18 = New System.Windows.Forms.Button()
        Me.GraphicButton19 = New System.Windows.Forms.Button()
        Me.GraphicButton20 = New System.Windows.Forms.Button()
        Me.GraphicButton21 = New System.Windows.Forms.Button()
        Me.GraphicButton22 = New System.Windows.Forms.Button()
        Me.GraphicButton23 = New System.Windows.Forms.Button()
        Me.GraphicButton24 = New System.Windows.Forms.Button()
        Me.GraphicButton25 = New System.Windows.Forms.Button()
        Me.GraphicButton26 = New System.Windows.Forms.Button()
        Me.GraphicButton27 = New System.Windows.Forms.Button()
        Me.GraphicButton28 = New System.Windows.Forms.Button()
        Me.GraphicButton29 = New System.Windows.Forms.Button()
        Me.GraphicButton30 = New System.Windows.Forms.Button()
        Me.Esc = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.Beenden = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        Me.TrackBar5 = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        Me.GraphicButton1.Location = New System.Drawing.Point(12, 12)
        Me.GraphicButton1.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton1.Text = "G1"
        Me.Controls.Add(Me.GraphicButton1)
        Me.GraphicButton2.Location = New System.Drawing.Point(68, 12)
        Me.GraphicButton2.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton2.Text = "G2"
        Me.Controls.Add(Me.GraphicButton2)
        Me.GraphicButton3.Location = New System.Drawing.Point(124, 12)
        Me.GraphicButton3.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton3.Text = "G3"
        Me.Controls.Add(Me.GraphicButton3)
        Me.GraphicButton4.Location = New System.Drawing.Point(180, 12)
        Me.GraphicButton4.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton4.Text = "G4"
        Me.Controls.Add(Me.GraphicButton4)
        Me.GraphicButton5.Location = New System.Drawing.Point(236, 12)
        Me.GraphicButton5.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton5.Text = "G5"
        Me.Controls.Add(Me.GraphicButton5)
        Me.GraphicButton6.Location = New System.Drawing.Point(12, 46)
        Me.GraphicButton6.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton6.Text = "G6"
        Me.Controls.Add(Me.GraphicButton6)
        Me.GraphicButton7.Location = New System.Drawing.Point(68, 46)
        Me.GraphicButton7.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton7.Text = "G7"
        Me.Controls.Add(Me.GraphicButton7)
        Me.GraphicButton8.Location = New System.Drawing.Point(124, 46)
        Me.GraphicButton8.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton8.Text = "G8"
        Me.Controls.Add(Me.GraphicButton8)
        Me.GraphicButton9.Location = New System.Drawing.Point(180, 46)
        Me.GraphicButton9.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton9.Text = "G9"
        Me.Controls.Add(Me.GraphicButton9)
        Me.GraphicButton10.Location = New System.Drawing.Point(236, 46)
        Me.GraphicButton10.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton10.Text = "G10"
        Me.Controls.Add(Me.GraphicButton10)
        Me.GraphicButton11.Location = New System.Drawing.Point(12, 80)
        Me.GraphicButton11.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton11.Text = "G11"
        Me.Controls.Add(Me.GraphicButton11)
        Me.GraphicButton12.Location = New System.Drawing.Point(68, 80)
        Me.GraphicButton12.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton12.Text = "G12"
        Me.Controls.Add(Me.GraphicButton12)
        Me.GraphicButton13.Location = New System.Drawing.Point(124, 80)
        Me.GraphicButton13.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton13.Text = "G13"
        Me.Controls.Add(Me.GraphicButton13)
        Me.GraphicButton14.Location = New System.Drawing.Point(180, 80)
        Me.GraphicButton14.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton14.Text = "G14"
        Me.Controls.Add(Me.GraphicButton14)
        Me.GraphicButton15.Location = New System.Drawing.Point(236, 80)
        Me.GraphicButton15.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton15.Text = "G15"
        Me.Controls.Add(Me.GraphicButton15)
        Me.GraphicButton16.Location = New System.Drawing.Point(12, 114)
        Me.GraphicButton16.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton16.Text = "G16"
        Me.Controls.Add(Me.GraphicButton16)
        Me.GraphicButton17.Location = New System.Drawing.Point(68, 114)
        Me.GraphicButton17.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton17.Text = "G17"
        Me.Controls.Add(Me.GraphicButton17)
        Me.GraphicButton18.Location = New System.Drawing.Point(124, 114)
        Me.GraphicButton18.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton18.Text = "G18"
        Me.Controls.Add(Me.GraphicButton18)
        Me.GraphicButton19.Location = New System.Drawing.Point(180, 114)
        Me.GraphicButton19.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton19.Text = "G19"
        Me.Controls.Add(Me.GraphicButton19)
        Me.GraphicButton20.Location = New System.Drawing.Point(236, 114)
        Me.GraphicButton20.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton20.Text = "G20"
        Me.Controls.Add(Me.GraphicButton20)
        Me.GraphicButton21.Location = New System.Drawing.Point(12, 148)
        Me.GraphicButton21.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton21.Text = "G21"
        Me.Controls.Add(Me.GraphicButton21)
        Me.GraphicButton22.Location = New System.Drawing.Point(68, 148)
        Me.GraphicButton22.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton22.Text = "G22"
        Me.Controls.Add(Me.GraphicButton22)
        Me.GraphicButton23.Location = New System.Drawing.Point(124, 148)
        Me.GraphicButton23.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton23.Text = "G23"
        Me.Controls.Add(Me.GraphicButton23)
        Me.GraphicButton24.Location = New System.Drawing.Point(180, 148)
        Me.GraphicButton24.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton24.Text = "G24"
        Me.Controls.Add(Me.GraphicButton24)
        Me.GraphicButton25.Location = New System.Drawing.Point(236, 148)
        Me.GraphicButton25.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton25.Text = "G25"
        Me.Controls.Add(Me.GraphicButton25)
        Me.GraphicButton26.Location = New System.Drawing.Point(12, 182)
        Me.GraphicButton26.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton26.Text = "G26"
        Me.Controls.Add(Me.GraphicButton26)
        Me.GraphicButton27.Location = New System.Drawing.Point(68, 182)
        Me.GraphicButton27.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton27.Text = "G27"
        Me.Controls.Add(Me.GraphicButton27)
        Me.GraphicButton28.Location = New System.Drawing.Point(124, 182)
        Me.GraphicButton28.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton28.Text = "G28"
        Me.Controls.Add(Me.GraphicButton28)
        Me.GraphicButton29.Location = New System.Drawing.Point(180, 182)
        Me.GraphicButton29.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton29.Text = "G29"
        Me.Controls.Add(Me.GraphicButton29)
        Me.GraphicButton30.Location = New System.Drawing.Point(236, 182)
        Me.GraphicButton30.Size = New System.Drawing.Size(50, 28)
        Me.GraphicButton30.Text = "G30"
        Me.Controls.Add(Me.GraphicButton30)
        Me.TrackBar1.Location = New System.Drawing.Point(12, 226)
        Me.TrackBar1.Size = New System.Drawing.Size(276, 45)
        Me.TrackBar1.Enabled = False
        Me.Controls.Add(Me.TrackBar1)
        Me.Label1.Location = New System.Drawing.Point(12, 271)
        Me.Label1.Size = New System.Drawing.Size(276, 20)
        Me.Label1.Enabled = False
        Me.Controls.Add(Me.Label1)
        Me.TrackBar2.Location = New System.Drawing.Point(12, 300)
        Me.TrackBar2.Size = New System.Drawing.Size(276, 45)
        Me.TrackBar2.Enabled = False
        Me.Controls.Add(Me.TrackBar2)
        Me.Label2.Location = New System.Drawing.Point(12, 345)
        Me.Label2.Size = New System.Drawing.Size(276, 20)
        Me.Label2.Enabled = False
        Me.Controls.Add(Me.Label2)
        Me.TrackBar3.Location = New System.Drawing.Point(12, 374)
        Me.TrackBar3.Size = New System.Drawing.Size(276, 45)
        Me.TrackBar3.Enabled = False
        Me.Controls.Add(Me.TrackBar3)
        Me.Label3.Location = New System.Drawing.Point(12, 419)
        Me.Label3.Size = New System.Drawing.Size(276, 20)
        Me.Label3.Enabled = False
        Me.Controls.Add(Me.Label3)
        Me.TrackBar4.Location = New System.Drawing.Point(12, 448)
        Me.TrackBar4.Size = New System.Drawing.Size(276, 45)
        Me.TrackBar4.Enabled = False
        Me.Controls.Add(Me.TrackBar4)
        Me.Label4.Location = New System.Drawing.Point(12, 493)
        Me.Label4.Size = New System.Drawing.Size(276, 20)
        Me.Label4.Enabled = False
        Me.Controls.Add(Me.Label4)
        Me.TrackBar5.Location = New System.Drawing.Point(12, 522)
        Me.TrackBar5.Size = New System.Drawing.Size(276, 45)
        Me.TrackBar5.Enabled = False
        Me.Controls.Add(Me.TrackBar5)
        Me.Label5.Location = New System.Drawing.Point(12, 567)
        Me.Label5.Size = New System.Drawing.Size(276, 20)
        Me.Label5.Enabled = False
        Me.Controls.Add(Me.Label5)
        Me.TextBox1.Location = New System.Drawing.Point(12, 600)
        Me.TextBox1.Size = New System.Drawing.Size(134, 20)
        Me.Controls.Add(Me.TextBox1)
        Me.TextBox2.Location = New System.Drawing.Point(154, 600)
        Me.TextBox2.Size = New System.Drawing.Size(134, 20)
        Me.Controls.Add(Me.TextBox2)
        Me.Esc.Location = New System.Drawing.Point(12, 632)
        Me.Esc.Size = New System.Drawing.Size(88, 30)
        Me.Esc.Text = "Esc"
        Me.Esc.Enabled = False
        Me.Controls.Add(Me.Esc)
        Me.PrintButton.Location = New System.Drawing.Point(106, 632)
        Me.PrintButton.Size = New System.Drawing.Size(88, 30)
        Me.PrintButton.Text = "Drucken"
        Me.PrintButton.Enabled = False
        Me.Controls.Add(Me.PrintButton)
        Me.Beenden.Location = New System.Drawing.Point(200, 632)
        Me.Beenden.Size = New System.Drawing.Size(88, 30)
        Me.Beenden.Text = "Beenden"
        Me.Controls.Add(Me.Beenden)
        Me.PictureBox1.Location = New System.Drawing.Point(300, 12)
        Me.PictureBox1.Size = New System.Drawing.Size(688, 488)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Controls.Add(Me.PictureBox1)
        Me.ClientSize = New System.Drawing.Size(1000, 674)
        Me.Text = "Grafiken"
        Me.ResumeLayout(False)
    End Sub

End Class
