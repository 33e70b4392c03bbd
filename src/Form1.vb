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
End Class
