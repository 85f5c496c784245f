Public Class About
    Private Sub BtnOk_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Formats with the invariant culture, so the year is the Gregorian one whatever the current
    ''' culture's calendar.
    ''' </summary>
    Public Shared Function GetYear(value As DateTime) As String
        Return value.ToString("yyyy", Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Main.Language.GetString2("ABOUT", "ABOUT_MELROFEN")

        If Main.Language.GetBoolean("RIGHT_TO_LEFT") Then
            ' Me.Controls holds only direct children, so controls nested inside containers keep
            ' their own RightToLeft setting.
            For Each Ctrl As Control In Me.Controls
                Ctrl.RightToLeft = Windows.Forms.RightToLeft.Yes
            Next
        End If

        LabelVersion.Text = Main.Language.GetString2("ABOUT", "VERSION") & " " & Application.ProductVersion

        ' The same year gives a single year; any other gives a range such as 2017-Y.
        If GetYear(DateTime.Now) = "2017" Then
            LabelCopyright.Text = "Copyright © 2017 ZenmeRex."
        Else
            LabelCopyright.Text = "Copyright © 2017-" & GetYear(DateTime.Now) & " ZenmeRex."
        End If

        LabelMelrofen.Text = Main.Language.GetString("MELROFEN")
        LinkSite.Text = Main.Language.GetString2("ABOUT", "OFFICIAL_WEBSITE") & ": www.appsite.example"
        LinkMail.Text = Main.Language.GetString2("ABOUT", "HELP_SUPPORT") & ": info@appsite.example"

        LinkSite.LinkArea = New LinkArea(LinkSite.Text.LastIndexOf(":") + 2, LinkSite.Text.Length)
        LinkMail.LinkArea = New LinkArea(LinkMail.Text.LastIndexOf(":") + 2, LinkMail.Text.Length)
    End Sub

    Private Sub LinkSite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkSite.LinkClicked
        Process.Start("http://appsite.example")
    End Sub

    Private Sub LinkMail_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkMail.LinkClicked
        ' A mailto URI hands the address to the system's default mail client.
        Process.Start(String.Format("mailto:{0}", "info@appsite.example"))
    End Sub
End Class
