Namespace Soltato.Voice

    ''' <summary>
    ''' Client of the voice server. Each request is one connection to Host:Port carrying UTF-8 text:
    ''' a command line, then for PLAY the voice name ("" for the server's default voice) on the next
    ''' line and the text to speak up to the end of the stream. The environment variable VOICE_HOST,
    ''' where set, names the server's host in place of the one given.
    ''' </summary>
    Public Class Engine
        Private ReadOnly Host As String
        Private ReadOnly Port As Integer

        Public Sub New(ByVal Host As String, ByVal Port As Integer)
            Me.Host = If(Environment.GetEnvironmentVariable("VOICE_HOST"), Host)
            Me.Port = Port
        End Sub

        Public Sub Play(ByVal Text As String, ByVal Voice As String)
            Call Send("PLAY" & vbLf & Voice & vbLf & Text)
        End Sub

        Public Sub [Stop]()
            Call Send("STOP" & vbLf)
        End Sub

        Private Sub Send(ByVal Request As String)
            Dim Data As Byte() = System.Text.Encoding.UTF8.GetBytes(Request)
            Using Client As New System.Net.Sockets.TcpClient(Host, Port)
                Client.GetStream().Write(Data, 0, Data.Length)
            End Using
        End Sub
    End Class

End Namespace
