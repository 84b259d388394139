Namespace My.Resources

    ''' <summary>
    ''' The window's art: the files under Resources\, embedded in the assembly under their own names.
    ''' Both are blank placeholders.
    ''' </summary>
    Friend Module Resource_UI

        Friend ReadOnly Property Icon() As System.Drawing.Icon
            Get
                Return New System.Drawing.Icon(Read("Icon.ico"))
            End Get
        End Property

        Friend ReadOnly Property 닫기() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(Read("닫기.png"))
            End Get
        End Property

        Private Function Read(ByVal Name As String) As System.IO.Stream
            Return GetType(Resource_UI).Assembly.GetManifestResourceStream(Name)
        End Function

    End Module

End Namespace
