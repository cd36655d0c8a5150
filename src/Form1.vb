Imports System.Net.NetworkInformation

Public Class Form1
    ''' <summary>
    ''' Opens the Ping Utility About dialog box.
    ''' </summary>
    Private Sub btnAbout_Click(sender As Object, e As EventArgs) Handles btnAbout.Click
        Using aboutDialog As New AboutBox()
            aboutDialog.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Handles the Click event of btnPing. Clears the output textbox, displays
    ''' the host name, performs four ping operations with a 300ms delay between
    ''' each, and prints per-request results plus min/max/average round-trip
    ''' times and packet loss percentage to txtOutput. The Ping is disposed
    ''' once all four requests settle. Re-enables the Ping button after completion.
    ''' </summary>
    Private Async Sub btnPing_Click(sender As Object, e As EventArgs) Handles btnPing.Click
        ' Clear output and disable button
        txtOutput.Clear()
        ' Disabled while the awaits below hand control back to the UI, so a second click cannot
        ' start an overlapping run writing to the same output.
        btnPing.Enabled = False

        ' Get host name from input
        Dim host As String = txtHost.Text.Trim()

        ' Display pinging message
        txtOutput.AppendText($"Pinging {host}...{Environment.NewLine}{Environment.NewLine}")

        ' One Ping serves all four sends, each awaited before the next starts.
        Using pinger As New Ping()
            ' List to store roundtrip times for calculating min/max/average
            Dim roundtripTimes As New List(Of Long)()

            ' (Though the default ping will do 4 ping attempts, I decided to just explicitly do 4 attempts)
            For pingCount As Integer = 1 To 4
                ' Failures are caught per request so the loop still makes all four attempts.
                Try ' Catch any exceptions thrown by network calls (e.g. DNS failure, unexpected errors)
                    Dim reply As PingReply = Await pinger.SendPingAsync(host, 3000)
                    ' Extract ping data
                    If reply.Status = IPStatus.Success Then
                        roundtripTimes.Add(reply.RoundtripTime)
                        ' Options can be Nothing, which leaves TTL blank instead of throwing.
                        txtOutput.AppendText($"Reply from {reply.Address}: time={reply.RoundtripTime}ms TTL={reply.Options?.Ttl}{Environment.NewLine}")
                    Else
                        ' Report the failure status
                        txtOutput.AppendText($"Request {pingCount}: {reply.Status}{Environment.NewLine}")
                    End If
                Catch ex As Exception
                    txtOutput.AppendText($"Request {pingCount}: Error - {ex.Message}{Environment.NewLine}")
                End Try
                ' Sleep for 300ms before a new ping request
                Await Task.Delay(300)
            Next

            ' Display ping statistics (minimum, maximum, average, loss)
            If roundtripTimes.Count > 0 Then
                ' Min, Max and Average throw on an empty list, hence the guard above.
                Dim minTime As Long = roundtripTimes.Min()
                Dim maxTime As Long = roundtripTimes.Max()
                Dim avgTime As Double = roundtripTimes.Average()
                ' Each request is 25%: three replies give (4 - 3) * 25 = 25%.
                Dim lossPercent As Integer = (4 - roundtripTimes.Count) * 25
                txtOutput.AppendText($"{Environment.NewLine}Min={minTime}ms Max={maxTime}ms Avg={avgTime:F0}ms Loss={lossPercent}%")
            Else
                txtOutput.AppendText($"{Environment.NewLine}100% packet loss.")
            End If
        End Using

        ' Re-enable button
        btnPing.Enabled = True
    End Sub

End Class
