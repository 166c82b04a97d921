''' <summary>
''' Pings the host in the SiteToPing setting on each button click and shows the reply status with
''' round trip time, or the error message, in the status label.
''' </summary>
Public Class MainForm

    Private Sub PingButton_Click(sender As Object, e As EventArgs) Handles PingButton.Click
        Try
            ' An empty setting is thrown here so the catch shows its message instead of pinging.
            If My.Settings.SiteToPing = "" Then Throw New ArgumentNullException("hostNameOrAddress")
            Using pinger As New System.Net.NetworkInformation.Ping()
                ' Send blocks the UI thread for up to the 1000 ms timeout.
                Dim reply = pinger.Send(My.Settings.SiteToPing, 1000)
                StatusLabel.Text = reply.Status.ToString() & " " & reply.RoundtripTime & " ms"
            End Using
        Catch ex As Exception
            StatusLabel.Text = ex.Message
        End Try
    End Sub

End Class
