Imports System.Drawing.Imaging

''' <summary>
''' xUnit creates a new instance for each test, so the constructor and Dispose give every test its
''' own empty temp folder and then delete it with all its contents.
''' </summary>
Public Class ThumbnailTests
    Implements IDisposable

    Private ReadOnly work As String = Path.Combine(Path.GetTempPath(), "thumbs-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The source path ends in a separator, like the folder texts the window shows by default.
    ''' </summary>
    Private ReadOnly source As String = Path.Combine(work, "quelle") & Path.DirectorySeparatorChar

    Public Sub New()
        Directory.CreateDirectory(source)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(work, True)
    End Sub

    ' Writes a JPEG of the given size, filled with one colour and, if given, a centre square of another.
    Private Sub MakeJpeg(name As String, width As Integer, height As Integer, fill As Color, Optional centre As Color = Nothing)
        Using bmp As New Bitmap(width, height), g = Graphics.FromImage(bmp)
            g.Clear(fill)
            ' An omitted colour is Color.Empty, which equals Nothing, so the centre square is
            ' drawn only when a colour is passed.
            If centre <> Nothing Then
                Dim edge = Math.Min(width, height)
                ' The square has the shorter side and sits in the middle. For 300×100 the edge is
                ' 100 and the offset is (100, 0), so columns 100 to 199 are red.
                g.FillRectangle(New SolidBrush(centre), (width - edge) \ 2, (height - edge) \ 2, edge, edge)
            End If
            bmp.Save(Path.Combine(source, name), ImageFormat.Jpeg)
        End Using
    End Sub

    ' Fills in the main window as a user would, presses the button and returns the status text.
    Private Function Create(target As String, format As String, edge As Integer, Optional faktor As Integer = 80, Optional skalierung As Integer = 1) As String
        Dim frm = MainWindowTests.OpenMainWindow()
        frm.txtSourceFolder.Text = source
        frm.txtDestinationFolder.Text = target
        frm.cbFormatThumbs.SelectedItem = format
        frm.GTrackBarSize.Value = edge
        frm.GTrackBarFaktor.Value = faktor
        frm.cbSkalierung.SelectedIndex = skalierung
        frm.btnCreate.PerformClick()
        Dim status = frm.ToolStripStatusLabel1.Text
        frm.Close()
        Return status
    End Function

    Private Shared Function IsRed(c As Color) As Boolean
        ' The loose limits allow for the colour drift that JPEG compression causes.
        Return c.R > 180 AndAlso c.G < 80 AndAlso c.B < 80
    End Function

    <Fact>
    Public Sub RechteckKeepsTheAspectOfEachJpeg()
        MakeJpeg("quer.jpg", 1000, 667, Color.Red)
        MakeJpeg("hoch.jpg", 667, 1000, Color.Red)
        ' The text file must be skipped, so only the two JPEGs are counted.
        File.WriteAllText(Path.Combine(source, "notiz.txt"), "kein Bild")
        ' The target's parent folder "neu" does not exist yet, so the window must create nested
        ' folders.
        Dim target = Path.Combine(work, "neu", "Thumbnails") & Path.DirectorySeparatorChar

        Dim status = Create(target, "Rechteck", 200)

        Assert.Equal("Es wurden 2 Thumbnails erfolgreich erzeugt und im Zielverzeichnis abgelegt!", status)
        Assert.Equal({"hoch.jpg", "quer.jpg"}, Directory.GetFiles(target).Select(AddressOf Path.GetFileName).OrderBy(Function(n) n))
        Using quer As New Bitmap(target & "quer.jpg"), hoch As New Bitmap(target & "hoch.jpg")
            Assert.Equal(ImageFormat.Jpeg.Guid, quer.RawFormat.Guid)
            ' The long side becomes 200 and the other side keeps the ratio: 667 × 200 / 1000 =
            ' 133.4, which gives 133.
            Assert.Equal(New Size(200, 133), quer.Size)
            Assert.Equal(New Size(133, 200), hoch.Size)
        End Using
    End Sub

    <Fact>
    Public Sub QuadratTakesTheCentreSquare()
        MakeJpeg("breit.jpg", 300, 100, Color.Blue, Color.Red)
        MakeJpeg("lang.jpg", 100, 300, Color.Blue, Color.Red)
        Dim target = Path.Combine(work, "quadrat") & Path.DirectorySeparatorChar

        Assert.Equal("Es wurden 2 Thumbnails erfolgreich erzeugt und im Zielverzeichnis abgelegt!", Create(target, "Quadrat", 50))

        For Each name In {"breit.jpg", "lang.jpg"}
            Using thumb As New Bitmap(target & name)
                Assert.Equal(New Size(50, 50), thumb.Size)
                ' If the whole 300×100 picture were squeezed, the blue margins would show at the
                ' corner points. Red at all five points means only the centre square was used.
                For Each p In {New Point(4, 4), New Point(45, 4), New Point(25, 25), New Point(4, 45), New Point(45, 45)}
                    Assert.True(IsRed(thumb.GetPixel(p.X, p.Y)), name & " " & p.ToString)
                Next
            End Using
        Next
    End Sub

    <Fact>
    Public Sub EmptyTargetGivesTheErrorAndWritesNothing()
        MakeJpeg("bild.jpg", 100, 100, Color.Red)

        Assert.Equal("Fehler: Die Verzeichnissangabe fehlt!", Create("", "Rechteck", 50))
        ' work still holds only "quelle" and source only "bild.jpg", so nothing was written
        ' anywhere.
        Assert.Single(Directory.GetFileSystemEntries(work))
        Assert.Single(Directory.GetFileSystemEntries(source))
    End Sub

    <Fact>
    Public Sub HigherQualityGivesALargerFile()
        Using bmp As New Bitmap(400, 400)
            For x = 0 To 399
                For y = 0 To 399
                    ' The changing colours give the encoder detail to drop, so quality affects
                    ' file size. A flat picture would compress to almost the same size either way.
                    bmp.SetPixel(x, y, Color.FromArgb((x * 7) Mod 256, (y * 13) Mod 256, ((x + y) * 5) Mod 256))
                Next
            Next
            bmp.Save(Path.Combine(source, "muster.jpg"), ImageFormat.Jpeg)
        End Using
        Dim low = Path.Combine(work, "q20") & Path.DirectorySeparatorChar
        Dim high = Path.Combine(work, "q100") & Path.DirectorySeparatorChar

        ' The same source is written at quality 20 and 100 into separate folders so that both
        ' files can be compared.
        Create(low, "Rechteck", 300, faktor:=20)
        Create(high, "Rechteck", 300, faktor:=100)

        Assert.True(New FileInfo(high & "muster.jpg").Length > New FileInfo(low & "muster.jpg").Length)
    End Sub

    <Fact>
    Public Sub EachScalingItemDrawsThePicture()
        MakeJpeg("rot.jpg", 200, 100, Color.Red)
        For Each shape In {"Rechteck", "Quadrat"}
            ' Indices 0 to 3 cover the four scaling items, each tried with both shapes.
            For skalierung = 0 To 3
                Dim target = Path.Combine(work, shape & skalierung) & Path.DirectorySeparatorChar
                Create(target, shape, 40, skalierung:=skalierung)
                Using thumb As New Bitmap(target & "rot.jpg")
                    ' The middle pixel is red for a 40×20 Rechteck and a 40×40 Quadrat alike.
                    Assert.True(IsRed(thumb.GetPixel(thumb.Width \ 2, thumb.Height \ 2)), shape & " " & skalierung)
                End Using
            Next
        Next
    End Sub

    <Fact>
    Public Sub GetEncoderKnowsJpegButNoUnknownType()
        ' GetEncoder looks up an installed codec by MIME type and gives Nothing for an unknown
        ' one.
        Assert.Equal("image/jpeg", Global.Thumbs.ImageEncoders.GetEncoder("image/jpeg").MimeType)
        Assert.Null(Global.Thumbs.ImageEncoders.GetEncoder("image/unbekannt"))
    End Sub

End Class
