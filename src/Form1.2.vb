' Configures figure parameters and shows preview pictures for a set of graphic buttons on the main
' form. Each click handler for buttons 26 to 30 first stores the figure name in Grafikname and
' calls ClearTrackbars. It then sets the range and default of each slider it uses, copies the
' default into the matching shared field (FirstValue to FifthValue) and writes the caption prefix
' plus the value into the slider's label. Finally it passes the name and all five fields to
' DrawGraphic. Each hover handler for buttons 1 to 30 reads a JPEG named after its button from the
' Grafiken folder under StartupPath and swaps it into PictureBox1, disposing the previous picture
' unless it is empty or is Bild.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up five sliders for figure G26 and draws the figure once with the defaults 30, 50, 20,
    ''' 250 and 20, so a picture appears as soon as the button is clicked.
    ''' </summary>
    Private Sub G26_Click(sender As System.Object, e As System.EventArgs) Handles GraphicButton26.Click
        Grafikname = "G26"
        ' Runs before any slider is configured, so whatever it resets from a previously chosen
        ' figure is then overwritten by the settings below, and not the other way round.
        ClearTrackbars()
        TrackBar1.Enabled = True
        Label1.Enabled = True
        ' Minimum and Maximum are assigned before Value because a TrackBar rejects a Value outside
        ' its current range with ArgumentOutOfRangeException. Setting the value first could fail
        ' when the previous figure left a narrower range.
        TrackBar1.Minimum = 1
        TrackBar1.Maximum = 100
        TrackBar1.Value = 30
        ' The slider value is copied into the shared field here because DrawGraphic at the end of
        ' the handler receives the fields, not the slider positions.
        FirstValue = TrackBar1.Value
        TrackBar1Text = "Anfangsrichtung: "
        ' With the default of 30 the label reads "Anfangsrichtung: 30". The prefix is kept in
        ' TrackBar1Text as well as in the label.
        Label1.Text = TrackBar1Text & TrackBar1.Value
        TrackBar2.Enabled = True
        Label2.Enabled = True
        TrackBar2.Minimum = 1
        TrackBar2.Maximum = 100
        TrackBar2.Value = 50
        SecondValue = TrackBar2.Value
        TrackBar2Text = "Vorwärtsdistanz: "
        Label2.Text = TrackBar2Text & TrackBar2.Value
        TrackBar3.Enabled = True
        Label3.Enabled = True
        TrackBar3.Minimum = 1
        TrackBar3.Maximum = 100
        TrackBar3.Value = 20
        ThirdValue = TrackBar3.Value
        TrackBar3Text = "Linksdrehung: "
        Label3.Text = TrackBar3Text & TrackBar3.Value
        TrackBar4.Enabled = True
        Label4.Enabled = True
        TrackBar4.Minimum = 1
        ' This slider's range, 1 to 1000, is ten times wider than the others in this handler, and
        ' its default of 250 sits at a quarter of that range.
        TrackBar4.Maximum = 1000
        TrackBar4.Value = 250
        FourthValue = TrackBar4.Value
        TrackBar4Text = "Quadratseite, Grösse: "
        Label4.Text = TrackBar4Text & TrackBar4.Value
        TrackBar5.Enabled = True
        Label5.Enabled = True
        TrackBar5.Minimum = 1
        TrackBar5.Maximum = 100
        TrackBar5.Value = 20
        FifthValue = TrackBar5.Value
        TrackBar5Text = "Anzahl Quadrate: "
        Label5.Text = TrackBar5Text & TrackBar5.Value
        ' All five fields are assigned above, so every value passed here comes from this figure's
        ' defaults.
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    ''' <summary>
    ''' Configures only four sliders for figure G27; TrackBar5 and its label are not set up in this
    ''' handler.
    ''' </summary>
    Private Sub G27_Click(sender As System.Object, e As System.EventArgs) Handles GraphicButton27.Click
        Grafikname = "G27"
        ClearTrackbars()
        TrackBar1.Enabled = True
        Label1.Enabled = True
        TrackBar1.Minimum = 1
        TrackBar1.Maximum = 400
        TrackBar1.Value = 90
        FirstValue = TrackBar1.Value
        TrackBar1Text = "Anfangsrichtung: "
        Label1.Text = TrackBar1Text & TrackBar1.Value
        TrackBar2.Enabled = True
        Label2.Enabled = True
        TrackBar2.Minimum = 1
        TrackBar2.Maximum = 10
        TrackBar2.Value = 5
        SecondValue = TrackBar2.Value
        TrackBar2Text = "Vorwärtsdistanz: "
        Label2.Text = TrackBar2Text & TrackBar2.Value
        TrackBar3.Enabled = True
        Label3.Enabled = True
        TrackBar3.Minimum = 1
        TrackBar3.Maximum = 360
        TrackBar3.Value = 144
        ThirdValue = TrackBar3.Value
        TrackBar3Text = "Linksdrehung: "
        Label3.Text = TrackBar3Text & TrackBar3.Value
        TrackBar4.Enabled = True
        Label4.Enabled = True
        TrackBar4.Minimum = 1
        TrackBar4.Maximum = 100
        TrackBar4.Value = 15
        FourthValue = TrackBar4.Value
        TrackBar4Text = "Seitenzuwachs: "
        Label4.Text = TrackBar4Text & TrackBar4.Value
        ' FifthValue is not assigned in this handler, so DrawGraphic receives whatever value the
        ' field already holds.
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    ''' <summary>
    ''' Uses the same four sliders and captions as G27. It differs only in the forward distance
    ''' range (up to 20 instead of 10) and in the defaults: 15 for the left turn and 10 for the side
    ''' increase.
    ''' </summary>
    Private Sub G28_Click(sender As System.Object, e As System.EventArgs) Handles GraphicButton28.Click
        Grafikname = "G28"
        ClearTrackbars()
        TrackBar1.Enabled = True
        Label1.Enabled = True
        TrackBar1.Minimum = 1
        TrackBar1.Maximum = 400
        TrackBar1.Value = 90
        FirstValue = TrackBar1.Value
        TrackBar1Text = "Anfangsrichtung: "
        Label1.Text = TrackBar1Text & TrackBar1.Value
        TrackBar2.Enabled = True
        Label2.Enabled = True
        TrackBar2.Minimum = 1
        TrackBar2.Maximum = 20
        TrackBar2.Value = 5
        SecondValue = TrackBar2.Value
        TrackBar2Text = "Vorwärtsdistanz: "
        Label2.Text = TrackBar2Text & TrackBar2.Value
        TrackBar3.Enabled = True
        Label3.Enabled = True
        TrackBar3.Minimum = 1
        TrackBar3.Maximum = 360
        TrackBar3.Value = 15
        ThirdValue = TrackBar3.Value
        TrackBar3Text = "Linksdrehung: "
        Label3.Text = TrackBar3Text & TrackBar3.Value
        TrackBar4.Enabled = True
        Label4.Enabled = True
        TrackBar4.Minimum = 1
        TrackBar4.Maximum = 100
        TrackBar4.Value = 10
        FourthValue = TrackBar4.Value
        TrackBar4Text = "Seitenzuwachs: "
        Label4.Text = TrackBar4Text & TrackBar4.Value
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    ''' <summary>
    ''' Figure G29 labels the third slider as a radius and moves the left turn to the fourth slider,
    ''' unlike G26 to G28.
    ''' </summary>
    Private Sub G29_Click(sender As System.Object, e As System.EventArgs) Handles GraphicButton29.Click
        Grafikname = "G29"
        ClearTrackbars()
        TrackBar1.Enabled = True
        Label1.Enabled = True
        ' Minimum 80 is assigned while Maximum may still hold an earlier figure's value. A
        ' TrackBar raises its Maximum if that is lower and clamps the current Value into the new
        ' range, so after the next two assignments the slider ends at 80 to 100 with a value of
        ' 90.
        TrackBar1.Minimum = 80
        TrackBar1.Maximum = 100
        TrackBar1.Value = 90
        FirstValue = TrackBar1.Value
        TrackBar1Text = "Anfangsrichtung: "
        Label1.Text = TrackBar1Text & TrackBar1.Value
        TrackBar2.Enabled = True
        Label2.Enabled = True
        ' The range 80 to 500 rules out the short distances that the other figures allow, and the
        ' default of 300 lies inside it.
        TrackBar2.Minimum = 80
        TrackBar2.Maximum = 500
        TrackBar2.Value = 300
        SecondValue = TrackBar2.Value
        TrackBar2Text = "Vorwärtsdistanz: "
        Label2.Text = TrackBar2Text & TrackBar2.Value
        TrackBar3.Enabled = True
        Label3.Enabled = True
        TrackBar3.Minimum = 1
        TrackBar3.Maximum = 300
        TrackBar3.Value = 50
        ThirdValue = TrackBar3.Value
        TrackBar3Text = "Radius: "
        Label3.Text = TrackBar3Text & TrackBar3.Value
        TrackBar4.Enabled = True
        Label4.Enabled = True
        TrackBar4.Minimum = 1
        TrackBar4.Maximum = 200
        TrackBar4.Value = 170
        FourthValue = TrackBar4.Value
        TrackBar4Text = "Linksdrehung: "
        Label4.Text = TrackBar4Text & TrackBar4.Value
        ' FifthValue is again left as it was; by default the four values set here are 90, 300, 50
        ' and 170.
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    ''' <summary>
    ''' Figure G30 combines a rod length with a radius, a left turn and a count of squares, using
    ''' all five sliders.
    ''' </summary>
    Private Sub G30_Click(sender As System.Object, e As System.EventArgs) Handles GraphicButton30.Click
        Grafikname = "G30"
        ClearTrackbars()
        TrackBar1.Enabled = True
        Label1.Enabled = True
        TrackBar1.Minimum = 1
        TrackBar1.Maximum = 180
        TrackBar1.Value = 90
        FirstValue = TrackBar1.Value
        TrackBar1Text = "Anfangsrichtung: "
        Label1.Text = TrackBar1Text & TrackBar1.Value
        TrackBar2.Enabled = True
        Label2.Enabled = True
        TrackBar2.Minimum = 1
        TrackBar2.Maximum = 1000
        TrackBar2.Value = 100
        SecondValue = TrackBar2.Value
        TrackBar2Text = "Länge des Stabes: "
        Label2.Text = TrackBar2Text & TrackBar2.Value
        TrackBar3.Enabled = True
        Label3.Enabled = True
        TrackBar3.Minimum = 1
        TrackBar3.Maximum = 300
        TrackBar3.Value = 50
        ThirdValue = TrackBar3.Value
        TrackBar3Text = "Radius: "
        Label3.Text = TrackBar3Text & TrackBar3.Value
        TrackBar4.Enabled = True
        Label4.Enabled = True
        TrackBar4.Minimum = 1
        TrackBar4.Maximum = 180
        TrackBar4.Value = 30
        FourthValue = TrackBar4.Value
        TrackBar4Text = "Linksdrehung: "
        Label4.Text = TrackBar4Text & TrackBar4.Value
        ' The fifth slider is configured again here, so FifthValue is set fresh for this call: a
        ' default of 15 within the range 1 to 50.
        TrackBar5.Enabled = True
        Label5.Enabled = True
        TrackBar5.Minimum = 1
        TrackBar5.Maximum = 50
        TrackBar5.Value = 15
        FifthValue = TrackBar5.Value
        TrackBar5Text = "Anzahl Quadrate: "
        Label5.Text = TrackBar5Text & TrackBar5.Value
        ' With the defaults, this call passes "G30", 90, 100, 50, 30 and 15.
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    ''' <summary>
    ''' Loads the preview picture for figure 1 into PictureBox1.
    ''' </summary>
    Private Sub G1_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton1.MouseHover
        Dim preview As Image
        ' The file name repeats the button number, so G1.jpg must exist in the Grafiken folder
        ' under StartupPath. A missing or unreadable file makes Image.FromFile throw before
        ' PictureBox1 is touched, and nothing here catches the exception.
        preview = Image.FromFile(StartupPath & "/Grafiken/G1.jpg")
        ' AndAlso stops the check when no image is shown yet, so Dispose is never called on
        ' Nothing during the first hover.
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    ''' <summary>
    ''' MouseHover fires once after the pointer rests on the button, not on every movement, so the
    ''' file is read once per hover.
    ''' </summary>
    Private Sub G2_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton2.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G2.jpg")
        ' Replaces whatever picture PictureBox1 showed before, including one from a different
        ' button. A previous preview is disposed; the drawn figure Bild stays for printing.
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    ''' <summary>
    ''' Each hover reads and decodes the file again; no loaded preview is kept between hovers.
    ''' </summary>
    Private Sub G3_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton3.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G3.jpg")
        ' Disposing matters because Image.FromFile keeps the file open until the image is
        ' disposed. Without it, each hover would hold a file handle and bitmap memory until
        ' garbage collection.
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G4_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton4.MouseHover
        Dim preview As Image
        ' The new picture is loaded before the old one is disposed. If loading throws, the box
        ' still shows its previous, undisposed image.
        preview = Image.FromFile(StartupPath & "/Grafiken/G4.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        ' The reference is overwritten only after disposal. Swapping the two lines would drop the
        ' last reference to the old preview without releasing it.
        PictureBox1.Image = preview
    End Sub

    Private Sub G5_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton5.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G5.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G6_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton6.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G6.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G7_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton7.MouseHover
        Dim preview As Image
        ' The path joins StartupPath and a relative part written with forward slashes, which
        ' Windows file APIs accept as separators.
        preview = Image.FromFile(StartupPath & "/Grafiken/G7.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G8_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton8.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G8.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G9_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton9.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G9.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G10_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton10.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G10.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G11_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton11.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G11.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G12_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton12.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G12.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G13_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton13.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G13.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G14_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton14.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G14.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G15_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton15.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G15.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G16_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton16.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G16.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G17_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton17.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G17.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G18_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton18.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G18.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G19_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton19.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G19.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G20_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton20.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G20.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G21_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton21.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G21.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G22_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton22.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G22.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G23_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton23.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G23.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G24_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton24.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G24.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G25_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton25.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G25.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    ''' <summary>
    ''' The previews for buttons 26 to 30 belong to the figures configured by the click handlers
    ''' above. Hovering only changes PictureBox1 and leaves every slider and shared field as it was.
    ''' </summary>
    Private Sub G26_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton26.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G26.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G27_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton27.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G27.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G28_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton28.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G28.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    Private Sub G29_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton29.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G29.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

    ''' <summary>
    ''' Like every hover handler here, it touches only PictureBox1, so it behaves the same whether
    ''' or not a figure has been drawn before.
    ''' </summary>
    Private Sub G30_MouseHover(sender As System.Object, e As System.EventArgs) Handles GraphicButton30.MouseHover
        Dim preview As Image
        preview = Image.FromFile(StartupPath & "/Grafiken/G30.jpg")
        If PictureBox1.Image IsNot Nothing AndAlso PictureBox1.Image IsNot Bild Then PictureBox1.Image.Dispose()
        PictureBox1.Image = preview
    End Sub

End Class
