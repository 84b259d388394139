''' <summary>What ends the process, each run through App.exe as a child process.</summary>
Public Class Process_Tests

    ''' <summary>Starts App.exe, runs Check on it, and ends it if it is still running.</summary>
    Private Sub WithApp(ByVal Check As Action(Of Process))
        ' The test assembly is run under mono as its own process, with its path quoted.
        Using App As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(Form_Main).Assembly.Location & """") With {.UseShellExecute = False})
            Try
                Check(App)
            Finally
                ' Killing a child that is still running keeps it from outliving a failed check.
                If Not App.HasExited Then App.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>Whether a visible window of this name shows within Seconds.</summary>
    Private Function Shows(ByVal Name As String, ByVal Seconds As Integer) As Boolean
        Dim Until As Date = Now.AddSeconds(Seconds)
        Do
            ' xdotool lists every visible window whose name matches "." one per line, and the name
            ' must match one line exactly; with Seconds 0 the loop still checks once.
            If Xdo("search --onlyvisible --name . getwindowname %@").Split(vbLf).Contains(Name) Then Return True
        Loop While Now < Until
        Return False
    End Function

    Private Sub StampInstall(ByVal DaysAgo As Integer)
        ' Flush writes the stamp out before the child process reads it.
        Using Key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Soltato\Voice Tester")
            Key.SetValue("Install", Format(Now.AddDays(-DaysAgo), "yyyyMMdd"))
            Key.Flush()
        End Using
    End Sub

    <Fact>
    Public Sub Trial_ThreeDaysOldShowsExpiryUntilDismissedThenEnds_TwoDaysOldRuns()
        Try
            StampInstall(2)
            WithApp(Sub(App) Assert.True(Shows("VOICE TESTER", 20)))
            StampInstall(3)
            WithApp(
                Sub(App)
                    Assert.True(Shows("알림", 20))
                    Assert.False(Shows("VOICE TESTER", 0))
                    ' The expiry box must hold the process open until it is dismissed.
                    Assert.False(App.WaitForExit(1000))
                    Xdo("search --onlyvisible --name ""^OK$"" mousemove --window %1 10 10 click 1")
                    Assert.True(App.WaitForExit(10000))
                End Sub)
        Finally
            ' Stamping today leaves the other tests a fresh trial.
            StampInstall(0)
        End Try
    End Sub

    <Fact>
    Public Sub Close_EndsTheProcess()
        Dim Target As String
        Using Form As Form_Main = NewForm()
            ' The screen point is taken from a window opened in this process, which assumes the
            ' child's window opens at the same centred spot.
            Target = MoveTo(Form.Ux_Close)
        End Using
        WithApp(
            Sub(App)
                Assert.True(Shows("VOICE TESTER", 20))
                Xdo(Target & " click 1")
                Assert.True(App.WaitForExit(10000))
            End Sub)
    End Sub

End Class
