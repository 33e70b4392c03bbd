<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'TEST
    Public Function test()

    End Function

    'Objekte instanzieren!!!
    Dim font1 As New Font("Arial", 22, FontStyle.Regular)
    Dim _thinPen As New Pen(Color.Black, 1)
    Dim _thickPen As New Pen(Color.Black, 2)
    Dim brush2 As Brush = Brushes.Black

    'Definieren der Zeichenfläche, immer im Ursprung links oben!!!
    'DIN A4
    Dim x_max As Integer = 1170
    ''' <summary>
    ''' The drawing area spans 1170 x 830 with the origin top left, just above the 1169 x 827
    ''' hundredths of an inch of the landscape A4 paper size set below.
    ''' </summary>
    Dim y_max As Integer = 830
    'Übergabewerte
    Dim _startX As Single = 0
    Dim _startY As Single = 0
    Dim _endX As Single = 0
    Dim _endY As Single = 0
    'Konstante: Kreiszahl Pi zum Rechnen
    Dim PI As Single = 3.1415927

    'Einrichten der Hilfsvariablen als Integer für die Fläche
    Dim _startXInt As Integer = 0
    Dim _startYInt As Integer = 0
    Dim _endXInt As Integer = 0
    Dim _endYInt As Integer = 0
    Dim _widthInt As Integer = 0
    Dim _heightInt As Integer = 0

    Dim PageSettings1 As New Printing.PageSettings
    Dim MsgAntwortDruckvorschau As Integer

    'Für die Druckeinstellungen
    Dim StartupPath As String = Application.StartupPath

    Dim Grafikname As String

    'Konstanten / Variablen festlegen
    Dim FirstValue As Single
    Dim SecondValue As Single
    Dim ThirdValue As Single
    Dim FourthValue As Single
    Dim FifthValue As Single
    Dim TrackBar1Text As String = ""
    Dim TrackBar2Text As String = ""
    Dim TrackBar3Text As String = ""
    Dim TrackBar4Text As String = ""
    Dim TrackBar5Text As String = ""

    'Zuweisen des Papierformats DIN A4 quer 
    Dim Papersize1 As New Printing.PaperSize("A4", 1169, 827)

    Friend WithEvents GraphicButton1 As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Resets all five sliders and their labels to a disabled, zeroed state, so a drawing that uses
    ''' fewer sliders shows no leftover values from the previous one.
    ''' </summary>
    Private Function ClearTrackbars()

        'Ausblenden aller TrackBars sowie der Labels

        TrackBar1.Enabled = False
        ' Minimum is set to 0 before Value so that 0 lies inside the allowed range; setting Value
        ' below Minimum raises an ArgumentOutOfRangeException.
        TrackBar1.Minimum = 0
        TrackBar1.Value = 0
        ' The label text is emptied as well, otherwise the caption of the last drawing would stay
        ' visible next to a disabled slider.
        Label1.Enabled = False
        Label1.Text = ""

        ' Same order as for TrackBar1: Minimum first, then Value.
        TrackBar2.Enabled = False
        TrackBar2.Minimum = 0
        TrackBar2.Value = 0
        Label2.Enabled = False
        Label2.Text = ""

        ' Same order as for TrackBar1: Minimum first, then Value.
        TrackBar3.Enabled = False
        TrackBar3.Minimum = 0
        TrackBar3.Value = 0
        Label3.Enabled = False
        Label3.Text = ""

        ' Same order as for TrackBar1: Minimum first, then Value.
        TrackBar4.Enabled = False
        TrackBar4.Minimum = 0
        TrackBar4.Value = 0
        Label4.Enabled = False
        Label4.Text = ""

        ' Same order as for TrackBar1: Minimum first, then Value.
        TrackBar5.Enabled = False
        TrackBar5.Minimum = 0
        TrackBar5.Value = 0
        Label5.Enabled = False
        Label5.Text = ""

        'Freischalten von ESC und PRINT
        Esc.Enabled = True
        PrintButton.Enabled = True

    End Function

    'Die gezeichnete Grafik, die PictureBox1 zeigt und der Drucker übernimmt
    Dim Bild As Bitmap

    ''' <summary>
    ''' Draws the turtle figure Name with the slider values into Bild and shows it in PictureBox1.
    ''' The turtle starts in the middle facing Wert1 degrees (0 = right, anticlockwise).
    ''' </summary>
    Private Sub DrawGraphic(Name As String, Wert1 As Single, Wert2 As Single, Wert3 As Single, Wert4 As Single, Wert5 As Single)
        Bild = New Bitmap(x_max, y_max)
        Dim g As Graphics = Graphics.FromImage(Bild)
        g.Clear(Color.White)
        g.DrawRectangle(_thickPen, 0, 0, x_max - 1, y_max - 1)
        g.DrawString(Name, font1, brush2, 10, 10)
        _startX = x_max / 2
        _startY = y_max / 2
        Dim Richtung As Single = Wert1
        Select Case Name
            Case "G26"
                'Anzahl Quadrate mal: Quadrat, Linksdrehung, Vorwärtsdistanz
                For i = 1 To Wert5
                    For Seite = 1 To 4
                        Vorwaerts(g, Richtung, Wert4)
                        Richtung += 90
                    Next
                    Richtung += Wert3
                    Vorwaerts(g, Richtung, Wert2)
                Next
            Case "G27", "G28"
                'Spirale, bis die Schildkröte die Zeichenfläche verlassen hat
                Dim Distanz As Single = Wert2
                Do
                    Vorwaerts(g, Richtung, Distanz)
                    Richtung += Wert3
                    Distanz += Wert4
                Loop Until _startX < 0 Or _startX > x_max Or _startY < 0 Or _startY > y_max
            Case "G29"
                'Kreise, bis die Schildkröte wieder in die Anfangsrichtung schaut
                Do
                    Vorwaerts(g, Richtung, Wert2)
                    Kreis(g, Wert3)
                    Richtung += Wert4
                Loop Until (Richtung - Wert1) Mod 360 = 0
            Case "G30"
                'Stab mit Kreis am Ende, zurück zur Mitte, Linksdrehung
                For i = 1 To Wert5
                    Vorwaerts(g, Richtung, Wert2)
                    Kreis(g, Wert3)
                    _startX = x_max / 2
                    _startY = y_max / 2
                    Richtung += Wert4
                Next
        End Select
        g.Dispose()
        PictureBox1.Image = Bild
    End Sub

    'Linie der Länge Distanz in Richtung (Grad), die Schildkröte steht danach am Ende
    Private Sub Vorwaerts(g As Graphics, Richtung As Single, Distanz As Single)
        _endX = _startX + Distanz * Math.Cos(Richtung * PI / 180)
        _endY = _startY - Distanz * Math.Sin(Richtung * PI / 180)
        g.DrawLine(_thinPen, _startX, _startY, _endX, _endY)
        _startX = _endX
        _startY = _endY
    End Sub

    'Kreis mit Radius um die Schildkröte
    Private Sub Kreis(g As Graphics, Radius As Single)
        _startXInt = _startX - Radius
        _startYInt = _startY - Radius
        _widthInt = 2 * Radius
        _heightInt = 2 * Radius
        g.DrawEllipse(_thinPen, _startXInt, _startYInt, _widthInt, _heightInt)
    End Sub

    Private Sub TrackBar1_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar1.Scroll
        FirstValue = TrackBar1.Value
        Label1.Text = TrackBar1Text & TrackBar1.Value
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    Private Sub TrackBar2_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar2.Scroll
        SecondValue = TrackBar2.Value
        Label2.Text = TrackBar2Text & TrackBar2.Value
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    Private Sub TrackBar3_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar3.Scroll
        ThirdValue = TrackBar3.Value
        Label3.Text = TrackBar3Text & TrackBar3.Value
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    Private Sub TrackBar4_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar4.Scroll
        FourthValue = TrackBar4.Value
        Label4.Text = TrackBar4Text & TrackBar4.Value
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    Private Sub TrackBar5_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar5.Scroll
        FifthValue = TrackBar5.Value
        Label5.Text = TrackBar5Text & TrackBar5.Value
        DrawGraphic(Grafikname, FirstValue, SecondValue, ThirdValue, FourthValue, FifthValue)
    End Sub

    'Drucken auf DIN A4 quer (Papersize1 ist schon quer), auf Wunsch mit Druckvorschau
    Private Sub PrintButton_Click(sender As System.Object, e As System.EventArgs) Handles PrintButton.Click
        PageSettings1.PaperSize = Papersize1
        PrintDocument1.DefaultPageSettings = PageSettings1
        MsgAntwortDruckvorschau = MsgBox("Druckvorschau?", MsgBoxStyle.YesNo)
        If MsgAntwortDruckvorschau = MsgBoxResult.Yes Then
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        Else
            PrintDialog1.Document = PrintDocument1
            'Die Druckvorschau lässt unter Mono ihren Vorschau-Controller zurück: zurück zum Standard
            PrintDocument1.PrintController = New Printing.StandardPrintController
            If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
        End If
    End Sub

    'Die Grafik füllt die Zeichenfläche ab links oben
    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(Bild, 0, 0, x_max, y_max)
    End Sub

    'Verlassen der Grafik: alles zurück wie beim Start
    Private Sub Esc_Click(sender As System.Object, e As System.EventArgs) Handles Esc.Click
        PictureBox1.Image = Nothing
        ClearTrackbars()
        Esc.Enabled = False
        PrintButton.Enabled = False
    End Sub

    Private Sub Beenden_Click(sender As System.Object, e As System.EventArgs) Handles Beenden.Click
        Me.Close()
    End Sub
End Class
