''' <summary>
''' These tests drive Form1 without a message loop by calling each control's protected On-event
''' methods through reflection. They judge the drawings by collecting dark pixels of the picture box
''' image. The sliders and labels start locked, so each test clicks a figure button (GraphicButton26
''' to 30) before it hovers, scrolls or prints, and Esc must lock everything again. Each test builds
''' its own form, so no state carries over between tests.
''' </summary>
Public Class Form1Tests

    'Löst ein Ereignis so aus, wie es die Maus oder der Schieberegler täte
    Private Shared Sub Raise(c As Control, ev As String)
        ' The lookup finds the protected method, such as OnClick, on the control's runtime type,
        ' so the form's handlers run as they would for a real click. If no method has that name,
        ' GetMethod returns Nothing and Invoke throws NullReferenceException.
        c.GetType().GetMethod("On" & ev, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    'Dunkle Punkte eines Bildes innerhalb von rect
    Private Shared Function Dark(img As Image, rect As Rectangle) As Integer()
        Dim bmp As New Bitmap(img)
        ' Locking a fresh copy as 32bpp ARGB gives one Integer per pixel whatever the source
        ' format. Rows are then exactly Width*4 bytes, so a flat copy of Width*Height values lines
        ' up row by row.
        Dim data = bmp.LockBits(New Rectangle(Point.Empty, bmp.Size), Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
        Dim argb(bmp.Width * bmp.Height - 1) As Integer
        Runtime.InteropServices.Marshal.Copy(data.Scan0, argb, 0, argb.Length)
        bmp.UnlockBits(data)
        ' Index i maps to point (i Mod Width, i \ Width), so in a 10-wide image index 23 is (3,2).
        ' The low byte is blue, and a pixel counts as dark below 128. Indices are returned, so two
        ' results compare by the positions of their dark pixels.
        Return Enumerable.Range(0, argb.Length).Where(Function(i) rect.Contains(i Mod bmp.Width, i \ bmp.Width) AndAlso (argb(i) And &HFF) < 128).ToArray()
    End Function

    'Die Fläche ohne Rahmen und ohne den Namen oben links
    Private Shared ReadOnly Inside As New Rectangle(4, 60, 1162, 766)

    Private Shared Function Sliders(f As WindowsApplication1.Form1) As TrackBar()
        Return {f.TrackBar1, f.TrackBar2, f.TrackBar3, f.TrackBar4, f.TrackBar5}
    End Function

    Private Shared Function Labels(f As WindowsApplication1.Form1) As Label()
        Return {f.Label1, f.Label2, f.Label3, f.Label4, f.Label5}
    End Function

    Private Shared Sub AssertStartState(f As WindowsApplication1.Form1)
        Assert.False(f.Esc.Enabled)
        Assert.False(f.PrintButton.Enabled)
        Assert.All(Sliders(f), Sub(t) Assert.False(t.Enabled))
        Assert.All(Labels(f), Sub(l) Assert.False(l.Enabled))
    End Sub

    <Fact>
    Public Sub FormStartsWithAllControlsLocked()
        Using f As New WindowsApplication1.Form1
            Dim texts = f.Controls.OfType(Of Button).Select(Function(b) b.Text).ToList()
            ' The figure buttons are found by their captions G1 to G30, not by field names.
            For n = 1 To 30
                Assert.Contains("G" & n, texts)
            Next
            Assert.Contains(f.PictureBox1, f.Controls.OfType(Of Control))
            AssertStartState(f)
        End Using
    End Sub

    <Fact>
    Public Sub HoveringEachFigureButtonShowsItsPicture()
        Using f As New WindowsApplication1.Form1
            ' A figure is drawn first so that the test can later check that hovering never
            ' replaced or freed it.
            Raise(f.GraphicButton26, "Click")
            Dim figure = f.PictureBox1.Image
            For Each b In f.Controls.OfType(Of Button).Where(Function(c) c.Text.StartsWith("G"))
                Dim before = f.PictureBox1.Image
                Raise(b, "MouseHover")
                Assert.NotNull(f.PictureBox1.Image)
                Assert.NotSame(before, f.PictureBox1.Image)
                'Das vorige Vorschaubild ist freigegeben, die Zeichnung bleibt für den Drucker
                If before IsNot figure Then Assert.Throws(Of ArgumentException)(Function() before.Width)
            Next
            ' Dark copies the figure into a new Bitmap, which fails if the hovers disposed it.
            Assert.NotEmpty(Dark(figure, Inside))
        End Using
    End Sub

    <Fact>
    Public Sub BeendenClosesTheForm()
        ' No Using is needed, because the click itself must dispose the form.
        Dim f As New WindowsApplication1.Form1
        f.Show()
        Raise(f.Beenden, "Click")
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub FiguresDrawAndEverySliderRedrawsThem()
        Dim fields = {"FirstValue", "SecondValue", "ThirdValue", "FourthValue", "FifthValue"}
        Using f As New WindowsApplication1.Form1
            For Each b In {f.GraphicButton26, f.GraphicButton27, f.GraphicButton28, f.GraphicButton29, f.GraphicButton30}
                Raise(b, "Click")
                Dim picture = Dark(f.PictureBox1.Image, Inside)
                Assert.NotEmpty(picture)
                For i = 0 To 4
                    Dim t = Sliders(f)(i)
                    If Not t.Enabled Then Assert.Equal("", Labels(f)(i).Text) : Continue For
                    ' Strips the trailing value, so "Radius 50" with Value 50 leaves "Radius ",
                    ' the prefix expected after the change.
                    Dim caption = Labels(f)(i).Text.Substring(0, Labels(f)(i).Text.Length - CStr(t.Value).Length)
                    Dim standard = t.Value
                    ' Jumping to the opposite end always changes the value unless Minimum equals
                    ' Maximum.
                    t.Value = If(t.Value = t.Minimum, t.Maximum, t.Minimum)
                    Raise(t, "Scroll")
                    Assert.Equal(caption & t.Value, Labels(f)(i).Text)
                    ' fields(i) pairs with slider i. The private Single field must hold the new
                    ' slider value.
                    Assert.Equal(CSng(t.Value), GetType(WindowsApplication1.Form1).GetField(fields(i), BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                    Assert.NotEqual(picture, Dark(f.PictureBox1.Image, Inside))
                    ' The default is restored so that each later slider is compared against the
                    ' originally captured picture.
                    t.Value = standard
                    Raise(t, "Scroll")
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SpiralEndsForExtremeTurns()
        Using f As New WindowsApplication1.Form1
            Raise(f.GraphicButton28, "Click")
            ' The spiral must still finish and draw at the extreme turn values 180 and 360 with
            ' TrackBar4 at 1.
            f.TrackBar4.Value = 1
            Raise(f.TrackBar4, "Scroll")
            For Each turn In {180, 360}
                f.TrackBar3.Value = turn
                Raise(f.TrackBar3, "Scroll")
                Assert.NotEmpty(Dark(f.PictureBox1.Image, Inside))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EscReturnsToStartState()
        Using f As New WindowsApplication1.Form1
            Raise(f.GraphicButton30, "Click")
            Raise(f.Esc, "Click")
            Assert.Null(f.PictureBox1.Image)
            AssertStartState(f)
            Assert.All(Labels(f), Sub(l) Assert.Equal("", l.Text))
        End Using
    End Sub

    <Fact>
    Public Sub PrintedPageHoldsTheFigure()
        Using f As New WindowsApplication1.Form1
            Raise(f.GraphicButton27, "Click")
            ' The preview controller renders pages to in-memory images instead of a printer, so
            ' the first page can be inspected.
            Dim preview As New PreviewPrintController
            f.PrintDocument1.PrintController = preview
            f.PrintDocument1.Print()
            Dim page = preview.GetPreviewPageInfo()(0).Image
            'Die Mitte der Seite, wo die Spirale beginnt
            Assert.NotEmpty(Dark(page, New Rectangle(page.Width \ 3, page.Height \ 3, page.Width \ 3, page.Height \ 3)))
        End Using
    End Sub

End Class
