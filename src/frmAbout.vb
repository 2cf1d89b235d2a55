Partial Public NotInheritable Class frmAbout

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Falls back to the assembly name without extension when no title attribute is set, so the
    ''' caption never reads just "Info ".
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Die Titelleiste des Dialogfelds so festlegen, dass "Info" zusammen mit dem Anwendungstitel angezeigt wird.
        Me.Text = String.Format("Info {0}", If(String.IsNullOrEmpty(My.Application.Info.Title), System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName), My.Application.Info.Title))
        ' Initialisieren aller Textfelder im Dialogfeld "Info" mit dem entsprechenden Wert der Assemblyattribute.
        ' Die Felder "Produktname", "Version", "Copyright", "Firmenname" und "Kommentare" werden automatisch mit Informationen initialisiert, die in den Attributen gefunden wurden.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        ' Replaces the description text loaded from resources at design time.
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

End Class
