''' <summary>
''' An About dialog of fixed size that Start opens modally. Its four link labels share one click
''' handler, which passes each link's stored LinkData to Process.Start.
''' </summary>
Public Class FormAbout

    Public Sub New()
        InitializeComponent()

        ' Setting both limits to the designer size stops the user from resizing the dialog.
        MinimumSize = Size
        MaximumSize = Size
    End Sub

    Public Sub Start()

        ' Clearing first means repeated Start calls don't stack duplicate links. Each new link
        ' spans the whole label text, so a 12-character label gets the span from 0 to 12.
        lnkMail.Links.Clear()
        lnkMail.Links.Add(0, lnkMail.Text.Length, "mailto:" & lnkMail.Text)

        lnkWebSite.Links.Clear()
        lnkWebSite.Links.Add(0, lnkWebSite.Text.Length, lnkWebSite.Text)

        lnkTimeToRace.Links.Clear()
        lnkTimeToRace.Links.Add(0, lnkTimeToRace.Text.Length, lnkTimeToRace.Text)

        lnkFacebook.Links.Clear()
        lnkFacebook.Links.Add(0, lnkFacebook.Text.Length, "https://www.facebook.com/example.page")

        ShowDialog()
    End Sub

    Private Sub lnk_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkFacebook.LinkClicked, lnkWebSite.LinkClicked, lnkTimeToRace.LinkClicked, lnkMail.LinkClicked
        ' Whatever LinkData holds is launched, so the mailto prefix added in Start hands the mail
        ' address to the default mail client.
        Process.Start(e.Link.LinkData.ToString())
    End Sub

    Private Sub btn_Click(sender As Object, e As EventArgs) Handles btn.Click
        ' Setting DialogResult closes the modal dialog that ShowDialog opened in Start.
        DialogResult = DialogResult.OK
    End Sub

End Class
