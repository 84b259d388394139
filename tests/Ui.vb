' Every test drives the one mouse of the display, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form_Main as its user does: real mouse events from xdotool on the test display,
''' pumped by the test's own thread, and a listener on 127.0.0.1:9500 in place of the voice server
''' that records each request the Engine sends.
''' </summary>
Module Ui
    Private ReadOnly Requests As New System.Collections.Concurrent.BlockingCollection(Of String)
    Private Listener As System.Net.Sockets.TcpListener

    ''' <summary>Points the Engine at the listener, and opens the window as the program does.</summary>
    Public Function NewForm() As Form_Main
        If Listener Is Nothing Then
            Environment.SetEnvironmentVariable("VOICE_HOST", "127.0.0.1")
            Listener = New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 9500)
            Listener.Start()
            Call New System.Threading.Thread(AddressOf Record) With {.IsBackground = True}.Start()
        End If
        Dim Stale As String = Nothing
        While Requests.TryTake(Stale) : End While
        Dim Form As New Form_Main
        Form.Show()
        Pump(300)
        Return Form
    End Function

    Private Sub Record()
        Do
            Using Client As System.Net.Sockets.TcpClient = Listener.AcceptTcpClient()
                Requests.Add(New System.IO.StreamReader(Client.GetStream(), System.Text.Encoding.UTF8).ReadToEnd())
            End Using
        Loop
    End Sub

    ''' <summary>The next request that reached the listener, or Nothing after five seconds.</summary>
    Public Function NextRequest() As String
        Dim Request As String = Nothing
        Dim Until As Date = Now.AddSeconds(5)
        While Not Requests.TryTake(Request) AndAlso Now < Until
            Pump(10)
        End While
        Return Request
    End Function

    Public Sub Pump(ByVal Milliseconds As Integer)
        Dim Until As Date = Now.AddMilliseconds(Milliseconds)
        Do
            Application.DoEvents()
            System.Threading.Thread.Sleep(5)
        Loop While Now < Until
    End Sub

    ''' <summary>Runs xdotool with these arguments, pumping the window's events until it is done.</summary>
    Public Function Xdo(ByVal Arguments As String) As String
        Using Tool As Process = Process.Start(New ProcessStartInfo("xdotool", Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim Output As System.Threading.Tasks.Task(Of String) = Tool.StandardOutput.ReadToEndAsync()
            While Not Tool.HasExited
                Pump(10)
            End While
            Pump(200)
            Return Output.Result
        End Using
    End Function

    Public Function MoveTo(ByVal Target As Control) As String
        Dim Centre As Point = Target.PointToScreen(New Point(Target.Width \ 2, Target.Height \ 2))
        Return "mousemove " & Centre.X & " " & Centre.Y & " sleep 0.2"
    End Function

    Public Sub Click(ByVal Target As Control)
        Xdo(MoveTo(Target) & " click 1")
    End Sub

End Module
