<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOpenSourceFolderBrowser = New System.Windows.Forms.Button()
        Me.txtDestinationFolder = New System.Windows.Forms.TextBox()
        Me.txtSourceFolder = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GTrackBarSize = New gTrackBar.gTrackBar()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnsichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusleisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbFormatThumbs = New System.Windows.Forms.ComboBox()
        Me.cbSkalierung = New System.Windows.Forms.ComboBox()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GTrackBarFaktor = New gTrackBar.gTrackBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnOpenSourceFolderBrowser)
        Me.GroupBox1.Controls.Add(Me.txtDestinationFolder)
        Me.GroupBox1.Controls.Add(Me.txtSourceFolder)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(764, 75)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Verzeichnis"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Ziel"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Quelle"
        '
        'btnOpenSourceFolderBrowser
        '
        Me.btnOpenSourceFolderBrowser.Image = My.Resources.Resources._32_Open_32x32
        Me.btnOpenSourceFolderBrowser.Location = New System.Drawing.Point(702, 19)
        Me.btnOpenSourceFolderBrowser.Name = "btnOpenSourceFolderBrowser"
        Me.btnOpenSourceFolderBrowser.Size = New System.Drawing.Size(54, 46)
        Me.btnOpenSourceFolderBrowser.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btnOpenSourceFolderBrowser, "Quellverzeichnis auswählen")
        Me.btnOpenSourceFolderBrowser.UseVisualStyleBackColor = True
        '
        'txtDestinationFolder
        '
        Me.txtDestinationFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDestinationFolder.Location = New System.Drawing.Point(46, 45)
        Me.txtDestinationFolder.Name = "txtDestinationFolder"
        Me.txtDestinationFolder.Size = New System.Drawing.Size(650, 20)
        Me.txtDestinationFolder.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtDestinationFolder, "Zielverzeichnis")
        '
        'txtSourceFolder
        '
        Me.txtSourceFolder.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSourceFolder.Location = New System.Drawing.Point(46, 19)
        Me.txtSourceFolder.Name = "txtSourceFolder"
        Me.txtSourceFolder.ReadOnly = True
        Me.txtSourceFolder.Size = New System.Drawing.Size(650, 20)
        Me.txtSourceFolder.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtSourceFolder, "Quellverzeichnis")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GTrackBarSize)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(764, 69)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Maximale Thumbnail-Kantenlänge [24 .. 800 Pixel]"
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Maximale Thumbnail-Kantenlänge in Pixel")
        '
        'GTrackBarSize
        '
        Me.GTrackBarSize.AButColorA = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarSize.AButColorB = System.Drawing.Color.Lavender
        Me.GTrackBarSize.AButColorBorder = System.Drawing.Color.SteelBlue
        Me.GTrackBarSize.ArrowColorDown = System.Drawing.Color.GhostWhite
        Me.GTrackBarSize.ArrowColorHover = System.Drawing.Color.DarkBlue
        Me.GTrackBarSize.ArrowColorUp = System.Drawing.Color.LightSteelBlue
        Me.GTrackBarSize.BackColor = System.Drawing.SystemColors.Control
        Me.GTrackBarSize.BorderColor = System.Drawing.Color.Black
        Me.GTrackBarSize.BorderShow = False
        Me.GTrackBarSize.BrushDirection = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GTrackBarSize.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.Solid
        Me.GTrackBarSize.ChangeLarge = 10
        Me.GTrackBarSize.ChangeSmall = 1
        Me.GTrackBarSize.ColorDown = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarSize.ColorDownBorder = System.Drawing.Color.DarkSlateBlue
        Me.GTrackBarSize.ColorDownHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarSize.ColorHover = System.Drawing.Color.RoyalBlue
        Me.GTrackBarSize.ColorHoverBorder = System.Drawing.Color.Blue
        Me.GTrackBarSize.ColorHoverHiLt = System.Drawing.Color.White
        Me.GTrackBarSize.ColorUp = System.Drawing.Color.MediumBlue
        Me.GTrackBarSize.ColorUpBorder = System.Drawing.Color.DarkBlue
        Me.GTrackBarSize.ColorUpHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarSize.FloatValue = True
        Me.GTrackBarSize.FloatValueFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarSize.FloatValueFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarSize.Label = ""
        Me.GTrackBarSize.LabelAlighnment = System.Drawing.StringAlignment.Near
        Me.GTrackBarSize.LabelColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarSize.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarSize.LabelPadding = New System.Windows.Forms.Padding(3)
        Me.GTrackBarSize.LabelShow = False
        Me.GTrackBarSize.Location = New System.Drawing.Point(9, 19)
        Me.GTrackBarSize.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GTrackBarSize.MaxValue = 800
        Me.GTrackBarSize.MinValue = 24
        Me.GTrackBarSize.Name = "GTrackBarSize"
        Me.GTrackBarSize.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.GTrackBarSize.ShowFocus = True
        Me.GTrackBarSize.Size = New System.Drawing.Size(747, 45)
        Me.GTrackBarSize.SliderCapEnd = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarSize.SliderCapStart = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarSize.SliderColorHigh = System.Drawing.Color.DarkGray
        Me.GTrackBarSize.SliderColorLow = System.Drawing.Color.Red
        Me.GTrackBarSize.SliderFocalPt = CType(resources.GetObject("GTrackBarSize.SliderFocalPt"), System.Drawing.PointF)
        Me.GTrackBarSize.SliderHighlightPt = CType(resources.GetObject("GTrackBarSize.SliderHighlightPt"), System.Drawing.PointF)
        Me.GTrackBarSize.SliderShape = gTrackBar.gTrackBar.eShape.Round
        Me.GTrackBarSize.SliderSize = New System.Drawing.Size(15, 20)
        Me.GTrackBarSize.SliderWidth = 5
        Me.GTrackBarSize.TabIndex = 0
        Me.GTrackBarSize.TickColor = System.Drawing.Color.DarkGray
        Me.GTrackBarSize.TickInterval = 10
        Me.GTrackBarSize.TickType = gTrackBar.gTrackBar.eTickType.Normal
        Me.GTrackBarSize.TickWidth = 5
        Me.ToolTip1.SetToolTip(Me.GTrackBarSize, "Maximale Thumbnail-Kantenlänge in Pixel")
        Me.GTrackBarSize.UpDownAutoWidth = True
        Me.GTrackBarSize.UpDownWidth = 30
        Me.GTrackBarSize.Value = 90
        Me.GTrackBarSize.ValueBox = gTrackBar.gTrackBar.eValueBox.Default
        Me.GTrackBarSize.ValueBoxBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GTrackBarSize.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.GTrackBarSize.ValueBoxFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GTrackBarSize.ValueBoxFontColor = System.Drawing.Color.Black
        Me.GTrackBarSize.ValueBoxShape = gTrackBar.gTrackBar.eShape.Round
        Me.GTrackBarSize.ValueBoxSize = New System.Drawing.Size(40, 20)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.AnsichtToolStripMenuItem, Me.HilfeToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(788, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = My.Resources.Resources.Close_16x16
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'AnsichtToolStripMenuItem
        '
        Me.AnsichtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusleisteToolStripMenuItem})
        Me.AnsichtToolStripMenuItem.Name = "AnsichtToolStripMenuItem"
        Me.AnsichtToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.AnsichtToolStripMenuItem.Text = "&Ansicht"
        '
        'StatusleisteToolStripMenuItem
        '
        Me.StatusleisteToolStripMenuItem.Checked = True
        Me.StatusleisteToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusleisteToolStripMenuItem.Name = "StatusleisteToolStripMenuItem"
        Me.StatusleisteToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.StatusleisteToolStripMenuItem.Text = "Statusleiste"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.InfoToolStripMenuItem.Text = "&Info"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 387)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(788, 22)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'cbFormatThumbs
        '
        Me.cbFormatThumbs.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbFormatThumbs.FormattingEnabled = True
        Me.cbFormatThumbs.Location = New System.Drawing.Point(9, 19)
        Me.cbFormatThumbs.Name = "cbFormatThumbs"
        Me.cbFormatThumbs.Size = New System.Drawing.Size(84, 21)
        Me.cbFormatThumbs.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cbFormatThumbs, "Thumbnailformat")
        '
        'cbSkalierung
        '
        Me.cbSkalierung.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbSkalierung.FormattingEnabled = True
        Me.cbSkalierung.Location = New System.Drawing.Point(6, 19)
        Me.cbSkalierung.Name = "cbSkalierung"
        Me.cbSkalierung.Size = New System.Drawing.Size(642, 21)
        Me.cbSkalierung.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cbSkalierung, "Interpolationsmodus")
        '
        'btnCreate
        '
        Me.btnCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Image = My.Resources.Resources._36_OK_32x32
        Me.btnCreate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCreate.Location = New System.Drawing.Point(284, 336)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(182, 43)
        Me.btnCreate.TabIndex = 1
        Me.btnCreate.Text = "Thumbnails erzeugen"
        Me.btnCreate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnCreate, "Thumbnails erzeugen")
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GTrackBarFaktor)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 206)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(764, 69)
        Me.GroupBox5.TabIndex = 12
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Qualitätsfaktor [20 .. 100]"
        Me.ToolTip1.SetToolTip(Me.GroupBox5, "Qualitätsfaktor")
        '
        'GTrackBarFaktor
        '
        Me.GTrackBarFaktor.AButColorA = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarFaktor.AButColorB = System.Drawing.Color.Lavender
        Me.GTrackBarFaktor.AButColorBorder = System.Drawing.Color.SteelBlue
        Me.GTrackBarFaktor.ArrowColorDown = System.Drawing.Color.GhostWhite
        Me.GTrackBarFaktor.ArrowColorHover = System.Drawing.Color.DarkBlue
        Me.GTrackBarFaktor.ArrowColorUp = System.Drawing.Color.LightSteelBlue
        Me.GTrackBarFaktor.BackColor = System.Drawing.SystemColors.Control
        Me.GTrackBarFaktor.BorderColor = System.Drawing.Color.Black
        Me.GTrackBarFaktor.BorderShow = False
        Me.GTrackBarFaktor.BrushDirection = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GTrackBarFaktor.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.Solid
        Me.GTrackBarFaktor.ChangeLarge = 10
        Me.GTrackBarFaktor.ChangeSmall = 1
        Me.GTrackBarFaktor.ColorDown = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarFaktor.ColorDownBorder = System.Drawing.Color.DarkSlateBlue
        Me.GTrackBarFaktor.ColorDownHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarFaktor.ColorHover = System.Drawing.Color.RoyalBlue
        Me.GTrackBarFaktor.ColorHoverBorder = System.Drawing.Color.Blue
        Me.GTrackBarFaktor.ColorHoverHiLt = System.Drawing.Color.White
        Me.GTrackBarFaktor.ColorUp = System.Drawing.Color.MediumBlue
        Me.GTrackBarFaktor.ColorUpBorder = System.Drawing.Color.DarkBlue
        Me.GTrackBarFaktor.ColorUpHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarFaktor.FloatValue = True
        Me.GTrackBarFaktor.FloatValueFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarFaktor.FloatValueFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarFaktor.Label = ""
        Me.GTrackBarFaktor.LabelAlighnment = System.Drawing.StringAlignment.Near
        Me.GTrackBarFaktor.LabelColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarFaktor.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarFaktor.LabelPadding = New System.Windows.Forms.Padding(3)
        Me.GTrackBarFaktor.LabelShow = False
        Me.GTrackBarFaktor.Location = New System.Drawing.Point(5, 19)
        Me.GTrackBarFaktor.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GTrackBarFaktor.MaxValue = 100
        Me.GTrackBarFaktor.MinValue = 20
        Me.GTrackBarFaktor.Name = "GTrackBarFaktor"
        Me.GTrackBarFaktor.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.GTrackBarFaktor.ShowFocus = True
        Me.GTrackBarFaktor.Size = New System.Drawing.Size(747, 45)
        Me.GTrackBarFaktor.SliderCapEnd = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarFaktor.SliderCapStart = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarFaktor.SliderColorHigh = System.Drawing.Color.DarkGray
        Me.GTrackBarFaktor.SliderColorLow = System.Drawing.Color.Red
        Me.GTrackBarFaktor.SliderFocalPt = CType(resources.GetObject("GTrackBarFaktor.SliderFocalPt"), System.Drawing.PointF)
        Me.GTrackBarFaktor.SliderHighlightPt = CType(resources.GetObject("GTrackBarFaktor.SliderHighlightPt"), System.Drawing.PointF)
        Me.GTrackBarFaktor.SliderShape = gTrackBar.gTrackBar.eShape.Round
        Me.GTrackBarFaktor.SliderSize = New System.Drawing.Size(15, 20)
        Me.GTrackBarFaktor.SliderWidth = 5
        Me.GTrackBarFaktor.TabIndex = 1
        Me.GTrackBarFaktor.TickColor = System.Drawing.Color.DarkGray
        Me.GTrackBarFaktor.TickInterval = 10
        Me.GTrackBarFaktor.TickType = gTrackBar.gTrackBar.eTickType.Normal
        Me.GTrackBarFaktor.TickWidth = 5
        Me.ToolTip1.SetToolTip(Me.GTrackBarFaktor, "Maximale Thumbnail-Kantenlänge in Pixel")
        Me.GTrackBarFaktor.UpDownAutoWidth = True
        Me.GTrackBarFaktor.UpDownWidth = 30
        Me.GTrackBarFaktor.Value = 40
        Me.GTrackBarFaktor.ValueBox = gTrackBar.gTrackBar.eValueBox.Default
        Me.GTrackBarFaktor.ValueBoxBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GTrackBarFaktor.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.GTrackBarFaktor.ValueBoxFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GTrackBarFaktor.ValueBoxFontColor = System.Drawing.Color.Black
        Me.GTrackBarFaktor.ValueBoxShape = gTrackBar.gTrackBar.eShape.Round
        Me.GTrackBarFaktor.ValueBoxSize = New System.Drawing.Size(40, 20)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbFormatThumbs)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 281)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(102, 49)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Thumbnailformat"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cbSkalierung)
        Me.GroupBox4.Location = New System.Drawing.Point(120, 281)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(656, 49)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Skalier-Algorithmus"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 409)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Thumbnails generieren"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDestinationFolder As System.Windows.Forms.TextBox
    Friend WithEvents txtSourceFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents btnOpenSourceFolderBrowser As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GTrackBarSize As gTrackBar.gTrackBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnsichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusleisteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cbFormatThumbs As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cbSkalierung As System.Windows.Forms.ComboBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GTrackBarFaktor As gTrackBar.gTrackBar

End Class
