' Lets the user pick a source folder and a thumbnail folder, choose edge length, quality factor,
' shape and interpolation mode, and then generate thumbnails from the JPEG files in the source
' folder. Load restores every choice from My.Settings, falling back to the application's base
' directory for the folders, and FormClosing writes the same values back. The create button
' validates the folder paths and creates any missing folder. It then hands all choices to
' ThumbnailGenerator.CreateThumbnailfiles and puts clsBasic.nThumbs into the status text.
Imports System.IO


Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Verzeichnis Quelle ...
        If My.Settings.SourceFolder = Nothing Then
            ' In VB an empty string compares equal to Nothing, so both an unset and a blank
            ' setting fall back here.
            txtSourceFolder.Text = AppDomain.CurrentDomain.BaseDirectory
        Else
            txtSourceFolder.Text = My.Settings.SourceFolder
        End If

        'Verzeichnis Thumbnails ...
        If My.Settings.DestinationFolder = Nothing Then
            ' The trailing separator matches the form of the paths the folder browser writes.
            txtDestinationFolder.Text = AppDomain.CurrentDomain.BaseDirectory & "Thumbnails" & IO.Path.DirectorySeparatorChar
        Else
            txtDestinationFolder.Text = My.Settings.DestinationFolder
        End If

        'Statusleiste ...
        ToolStripStatusLabel1.Text = "1. Quellverzeichnis auswählen 2. Einstellungen vornehmen 3. Schalter [Thumbnails erzeugen] betätigen!"

        'Thumbnail-Kantenlänge ...
        GTrackBarSize.Value = My.Settings.Size


        'Qualitätsfaktor ...
        GTrackBarFaktor.Value = My.Settings.Faktor

        'ComboBox Thumbnailformat ...
        With cbFormatThumbs
            .Items.Add("Rechteck")
            .Items.Add("Quadrat")
            ' Items are added before the stored index is applied, because an index outside the
            ' filled list would throw.
            .SelectedIndex = My.Settings.Format
        End With

        'ComboBox Skalierung ...
        With cbSkalierung
            .Items.Add("BILINEAR = Interpolationsmodus um ein Bild auf mehr als 50 Prozent seiner ursprünglichen Größe zu verkleinern.")
            .Items.Add("BICUBIC (default) = Interpolationsmodus um ein Bild bis zu 25 Prozent seiner ursprünglichen Größe zu verkleinern.")
            .Items.Add("HighQualityBILINEAR = Interpolationsmodus um ein hochwertiges Verkleinern sicherzustellen.")
            .Items.Add("HighQualityBICUBIC = Interpolationsmodus um Bilder der höchsten Qualität sicherzustellen.")
            ' The selected index, not the text, goes to the generator, so the order of these four
            ' items must stay fixed.
            .SelectedIndex = My.Settings.Skalierung
        End With

    End Sub

    ''' <summary>
    ''' Mirrors Form1_Load field by field, so any control added there needs a matching line here.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Thumbnail-Kantenlänge speichern ...
        My.Settings.Size = GTrackBarSize.Value


        'Qualitätsfaktor ...
        My.Settings.Faktor = GTrackBarFaktor.Value


        'ComboBox Thumbnailformat ...
        My.Settings.Format = cbFormatThumbs.SelectedIndex

        'ComboBox Skalierung ...
        My.Settings.Skalierung = cbSkalierung.SelectedIndex

        'Verzeichnis Quelle ...
        My.Settings.SourceFolder = txtSourceFolder.Text

        'Verzeichnis Thumbnails ...
        My.Settings.DestinationFolder = txtDestinationFolder.Text

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub StatusleisteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusleisteToolStripMenuItem.Click

        'Statusleiste anzeigen oder ausblenden ...
        If StatusleisteToolStripMenuItem.Checked = True Then
            ' Visibility and the check mark are flipped together, so the tick always reflects
            ' whether the status bar is shown.
            StatusStrip1.Visible = False
            StatusleisteToolStripMenuItem.Checked = False
        Else
            StatusStrip1.Visible = True
            StatusleisteToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        Help.ShowHelp(Me, "Thumbnails.chm", HelpNavigator.TableOfContents)
    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        Dim frmAbout As New frmAbout
        frmAbout.ShowDialog(Me)
        ' A form shown with ShowDialog is not disposed when it closes, so it is released
        ' explicitly.
        frmAbout.Dispose()
    End Sub

    Private Sub btnOpenSourceFolderBrowser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenSourceFolderBrowser.Click

        Dim folderBrowser As New FolderBrowserDialog

        folderBrowser.Description = "Bitte das Quellverzeichnis auswählen ..."
        folderBrowser.ShowNewFolderButton = True
        ' The dialog always starts at the desktop, not at the folder currently shown in the text
        ' box.
        folderBrowser.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop

        If folderBrowser.ShowDialog() = DialogResult.OK Then
            txtSourceFolder.Text = folderBrowser.SelectedPath & IO.Path.DirectorySeparatorChar
            ' Picking a source also overwrites the destination with a Thumbnails subfolder of it,
            ' discarding any destination typed earlier.
            txtDestinationFolder.Text = folderBrowser.SelectedPath & IO.Path.DirectorySeparatorChar & "Thumbnails" & IO.Path.DirectorySeparatorChar
        End If

    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click

        CreateThumbs()

    End Sub

    Private Sub CreateThumbs()

        ToolStripStatusLabel1.Text = "Bitte warten ..."
        ' Repaints the form so the waiting message appears before the synchronous generation
        ' blocks the UI thread.
        Me.Refresh()

        'Sind die angaben zu den Verzeichnissen gemacht worden?
        If txtSourceFolder.Text = Nothing Or txtDestinationFolder.Text = Nothing Then
            ToolStripStatusLabel1.Text = "Fehler: Die Verzeichnissangabe fehlt!"
        Else

            'Sicherstellen, dass die Verzeichnisse existieren, bzw. anlegen
            If Directory.Exists(txtSourceFolder.Text) = False Then
                ' A missing source folder is created empty, so a mistyped path yields zero
                ' thumbnails instead of an error.
                Directory.CreateDirectory(txtSourceFolder.Text)
            End If

            If Directory.Exists(txtDestinationFolder.Text) = False Then
                Directory.CreateDirectory(txtDestinationFolder.Text)
            End If

            ' Only files matching *.jpg are processed. The shape is passed as the item text
            ' ("Rechteck" or "Quadrat"), while the interpolation mode is passed as its index.
            ThumbnailGenerator.CreateThumbnailfiles(txtSourceFolder.Text, "*.jpg", txtDestinationFolder.Text, GTrackBarSize.Value, CStr(cbFormatThumbs.SelectedItem), cbSkalierung.SelectedIndex, GTrackBarFaktor.Value)

            ToolStripStatusLabel1.Text = "Es wurden " & clsBasic.nThumbs.ToString & " Thumbnails erfolgreich erzeugt und im Zielverzeichnis abgelegt!"

        End If

    End Sub

End Class
