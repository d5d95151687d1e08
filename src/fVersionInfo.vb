''' <summary>
''' Fills an about box from SoftwareInfo when it loads; the OK button or a click on the website
''' label hides it, while following the link opens the site.
''' </summary>
Public Class fVersionInfo

    Private Sub fVersionInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        PictureBox1.Image = SoftwareInfo.AppIcon.ToBitmap
        lAppName.Text = SoftwareInfo.Name
        ' BetaVer is appended with no separator, so any spacing must come from its own value.
        lVersion.Text = "Version " & SoftwareInfo.Version & SoftwareInfo.BetaVer
        lCopyright.Text = SoftwareInfo.Copyright
        lWebsite.Text = SoftwareInfo.Website
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        ' Hiding rather than closing keeps the form instance so it can be shown again.
        Hide()
    End Sub

    Private Sub lWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lWebsite.LinkClicked
        lWebsite.LinkVisited = True
        Process.Start(SoftwareInfo.Website)
    End Sub

    Private Sub lWebsite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lWebsite.Click
        Hide()
    End Sub

End Class
