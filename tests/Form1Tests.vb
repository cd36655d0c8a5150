' Drives the program's windows as a user would, under xvfb-run. Pings go to loopback or to a name that cannot resolve.
Public Class Form1Tests

    ' Starts a WinForms timer that runs act once, inside whichever message loop is running by then.
    Private Shared Function OnceLoopRuns(act As Action) As Timer
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   act()
                               End Sub
        timer.Start()
        Return timer
    End Function

    ' Types the host into a shown Form1, clicks Ping x4 and pumps messages until the button is enabled again.
    Private Shared Function PingOutput(host As String) As String
        Using form As New Form1()
            form.Show()
            form.txtHost.Text = host
            form.btnPing.PerformClick()
            Do Until form.btnPing.Enabled
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            Return form.txtOutput.Text
        End Using
    End Function

    <Fact>
    Public Sub StartOpensThePingUtilityWindow()
        Dim caption As String = Nothing
        Using OnceLoopRuns(Sub()
                               Dim main As Form1 = Application.OpenForms.OfType(Of Form1)().First()
                               caption = main.Text
                               main.Close()
                           End Sub)
            PingUtility.Program.Main(Nothing)
        End Using
        Assert.Equal("Ping Utility", caption)
    End Sub

    <Fact>
    Public Sub PingLoopbackPrintsFourRepliesAndStatistics()
        Dim output As String = PingOutput("127.0.0.1")
        Assert.Equal(4, Regex.Matches(output, "^Reply from 127\.0\.0\.1: time=\d+ms TTL=\d+", RegexOptions.Multiline).Count)
        Assert.Matches("\r?\nMin=\d+ms Max=\d+ms Avg=\d+ms Loss=0%$", output)
    End Sub

    <Fact>
    Public Sub PingUnresolvableHostReportsEachRequestAndFullLoss()
        Dim output As String = PingOutput("no-such-host.invalid")
        For request As Integer = 1 To 4
            Assert.Contains($"Request {request}: Error - ", output)
        Next
        Assert.EndsWith($"{Environment.NewLine}100% packet loss.", output)
    End Sub

    <Fact>
    Public Sub AboutOpensTheDialogModallyAndOkClosesIt()
        Dim wasModal As Boolean = False
        Using form As New Form1()
            form.Show()
            Using OnceLoopRuns(Sub()
                                   Dim about As AboutBox = Application.OpenForms.OfType(Of AboutBox)().FirstOrDefault()
                                   If about IsNot Nothing Then
                                       wasModal = about.Modal
                                       about.OKButton.PerformClick()
                                   End If
                               End Sub)
                form.btnAbout.PerformClick()
            End Using
        End Using
        Assert.True(wasModal)
    End Sub

End Class
