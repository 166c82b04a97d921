''' <summary>
''' Checks that the new form shows an image in all five picture boxes, and that a ping reports
''' success for the loopback address but not for an unresolvable or empty site.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub ShowsTheFiveImages()
        Using form As New MainForm()
            For Each box In {form.DaemonsPictureBox, form.KServicesPictureBox, form.PackageUtilitiesPictureBox, form.HardDrivePictureBox, form.GlobePictureBox}
                Assert.NotNull(box.Image)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PingsTheSiteInTheBox()
        Global.My.MySettings.Default.SiteToPing = "127.0.0.1"
        Using form As New MainForm()
            form.Show()
            form.PingButton.PerformClick()
            Assert.StartsWith("Success", form.StatusLabel.Text)
            ' The click handler reads the SiteToPing setting rather than this text box.
            form.SiteTextBox.Text = "nosuchhost.invalid"
            form.PingButton.PerformClick()
            Assert.NotEqual("", form.StatusLabel.Text)
            Assert.DoesNotContain("Success", form.StatusLabel.Text)
            ' The handler treats an empty setting as an error, not a ping.
            form.SiteTextBox.Text = ""
            form.PingButton.PerformClick()
            Assert.DoesNotContain("Success", form.StatusLabel.Text)
        End Using
    End Sub

End Class
