<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives Form1 only through its controls and menu items. The assembly attribute above
''' makes xUnit run these tests one after another, since they share My.MySettings.Default and open
''' real windows.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Show returns at once, so the caller can fill in controls and press buttons on the open
    ''' window; the caller must Close it. ThumbnailTests.Create uses this helper too.
    ''' </summary>
    Friend Shared Function OpenMainWindow() As Global.Thumbs.Form1
        Dim frm As New Global.Thumbs.Form1
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub OpensWithItsDefaults()
        ' Reload drops in-memory values that other tests wrote into the shared settings object, so
        ' the window starts from what the settings store holds.
        Global.Thumbs.My.MySettings.Default.Reload()
        Dim frm = OpenMainWindow()
        Assert.Equal("Thumbnails generieren", frm.Text)
        Assert.Equal(90, frm.GTrackBarSize.Value)
        Assert.Equal(40, frm.GTrackBarFaktor.Value)
        Assert.Equal("Quadrat", frm.cbFormatThumbs.SelectedItem)
        Assert.StartsWith("BICUBIC (default)", CStr(frm.cbSkalierung.SelectedItem))
        Assert.Equal(AppDomain.CurrentDomain.BaseDirectory, frm.txtSourceFolder.Text)
        ' The destination default is the program folder plus "Thumbnails" and a trailing
        ' separator, e.g. "…\bin\" gives "…\bin\Thumbnails\".
        Assert.Equal(AppDomain.CurrentDomain.BaseDirectory & "Thumbnails" & Path.DirectorySeparatorChar, frm.txtDestinationFolder.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub KeepsWhatItHeldWhenClosed()
        Dim frm = OpenMainWindow()
        frm.GTrackBarSize.Value = 321
        frm.GTrackBarFaktor.Value = 77
        frm.cbFormatThumbs.SelectedIndex = 0
        frm.cbSkalierung.SelectedIndex = 3
        frm.txtSourceFolder.Text = "/quelle/"
        frm.txtDestinationFolder.Text = "/ziel/"
        ' Closing the window is what writes the control values into the settings, as the next two
        ' asserts check.
        frm.Close()
        Dim settings = Global.Thumbs.My.MySettings.Default
        Assert.Equal({321, 77, 0, 3}, {settings.Size, settings.Faktor, settings.Format, settings.Skalierung})
        Assert.Equal({"/quelle/", "/ziel/"}, {settings.SourceFolder, settings.DestinationFolder})

        ' A fresh window proves the load path too: it must read back the values the first window
        ' saved on closing.
        frm = OpenMainWindow()
        Assert.Equal({321, 77, 0, 3}, {frm.GTrackBarSize.Value, frm.GTrackBarFaktor.Value, frm.cbFormatThumbs.SelectedIndex, frm.cbSkalierung.SelectedIndex})
        Assert.Equal({"/quelle/", "/ziel/"}, {frm.txtSourceFolder.Text, frm.txtDestinationFolder.Text})
        frm.Close()
    End Sub

    <Fact>
    Public Sub StatusleisteHidesAndShowsTheStatusBar()
        Dim frm = OpenMainWindow()
        ' Each click toggles, so two clicks must return the bar to visible and the item to
        ' checked.
        frm.StatusleisteToolStripMenuItem.PerformClick()
        Assert.False(frm.StatusStrip1.Visible)
        Assert.False(frm.StatusleisteToolStripMenuItem.Checked)
        frm.StatusleisteToolStripMenuItem.PerformClick()
        Assert.True(frm.StatusStrip1.Visible)
        Assert.True(frm.StatusleisteToolStripMenuItem.Checked)
        frm.Close()
    End Sub

    <Fact>
    Public Sub InfoShowsTheAssemblyValues()
        Dim frm = OpenMainWindow()
        Dim shown As String() = Nothing
        ' The timer is started before the click because the About box may block PerformClick until
        ' it closes. A Windows Forms timer ticks on the UI thread inside that box's message loop,
        ' reads the labels and presses OK to end the wait.
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick,
            Sub()
                Dim about = Application.OpenForms.OfType(Of Global.Thumbs.frmAbout).FirstOrDefault()
                If about Is Nothing Then Return
                ' The timer is stopped first so that no further tick fires while the box is
                ' closing.
                poll.Stop()
                shown = {about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text, about.LabelCompanyName.Text, about.TextBoxDescription.Text}
                about.OKButton.PerformClick()
            End Sub
        poll.Start()
        frm.InfoToolStripMenuItem.PerformClick()
        frm.Close()
        ' shown stays Nothing if no frmAbout was ever found, and then this comparison fails.
        Assert.Equal({"Info Thumbs", "Thumbs", "Version 1.0.0.0", "Copyright © 2026 Thumbs-Entwickler", "Thumbs-Entwickler",
                      "Erzeugt aus allen JPEG-Bildern eines Quellverzeichnisses Thumbnails im Zielverzeichnis."}, shown)
    End Sub

    <Fact>
    Public Sub HelpFileStandsBesideTheProgram()
        Dim chm = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Thumbnails.chm")
        Dim head(3) As Byte
        Using file = IO.File.OpenRead(chm)
            file.Read(head, 0, 4)
        End Using
        ' Compiled HTML Help (.chm) files start with the four ASCII bytes "ITSF".
        Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(head))
    End Sub

End Class
