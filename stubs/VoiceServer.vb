' A stand-in for the voice server, a speech engine that is not rebuilt here. It listens on
' 127.0.0.1:9500, takes Soltato.Voice.Engine's requests and, in place of speaking, prints for each
' the voice and the text that it would speak, or that it stopped.
Module VoiceServer

    Sub Main()
        Console.OutputEncoding = New System.Text.UTF8Encoding(False)
        Dim Listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 9500)
        Listener.Start()
        Console.WriteLine("Voice server stand-in listening on 127.0.0.1:9500")
        Do
            Using Client As System.Net.Sockets.TcpClient = Listener.AcceptTcpClient()
                Dim Reader As New System.IO.StreamReader(Client.GetStream(), System.Text.Encoding.UTF8)
                Select Case Reader.ReadLine()
                    Case "PLAY"
                        Dim Voice As String = Reader.ReadLine()
                        Console.WriteLine("Speak [{0}]: {1}", If(Voice = "", "default voice", Voice), Reader.ReadToEnd())
                    Case "STOP"
                        Console.WriteLine("Stopped speaking")
                End Select
            End Using
        Loop
    End Sub

End Module
