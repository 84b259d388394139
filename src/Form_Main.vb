Imports Soltato.Voice

''' <summary>
''' Runs the tester window. One Engine object, created with the form, handles every play and stop
''' request for both typed text and the built-in samples. On load the form checks a registry install
''' stamp and ends the process before any playback if the trial has lapsed. The borderless window is
''' dragged by its header through xDrag, and the close button ends the process.
''' </summary>
Public Class Form_Main
    Dim Voice As New Engine("203.0.113.10", 9500)

#Region "Window Style"

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim _CreateParams As System.Windows.Forms.CreateParams = MyBase.CreateParams
            _CreateParams.Style = _CreateParams.Style Or 131072
            _CreateParams.ClassStyle = _CreateParams.ClassStyle Or 8
            Return _CreateParams
        End Get
    End Property

#End Region

    Private Sub Panel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_01.Paint
        ' Uses CreateGraphics instead of e.Graphics, so the object is disposed here; sender is
        ' late-bound and must be a control.
        Dim G As Graphics = sender.CreateGraphics
        With G
            ControlPaint.DrawBorder( _
                G, sender.ClientRectangle, Color.FromArgb(91, 106, 125), ButtonBorderStyle.Dashed _
            )
            .Dispose()
        End With
    End Sub

    Private Sub Panel_Up_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_Up.MouseMove, Label_01.MouseMove, Label_02.MouseMove, Picture_01.MouseMove
        Call xDrag(Me.Handle)
    End Sub

    Private Sub Form_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty default means no stamp exists yet, so the first run records today as yyyyMMdd.
        Dim InstallDate As String = ReadData("Software\Soltato\Voice Tester", "Install", "")
        If InstallDate = "" Then
            InstallDate = Format(Now, "yyyyMMdd")
            WriteData("Software\Soltato\Voice Tester", "Install", InstallDate)
        End If

        ' Both sides are yyyyMMdd strings, so string order matches date order: installed on day D,
        ' day D+2 gives D-1 < D and runs, while day D+3 gives D and exits.
        If Not (Format(DateAdd(DateInterval.Day, -3, Now), "yyyyMMdd") < InstallDate) Then
            Call ShowMessage(Me, "알림", "체험판 사용기간이 만료되었습니다.", "", True)
            End
        End If

        Me.Icon = My.Resources.Resource_UI.Icon
        Me.Picture_01.Image = My.Resources.Resource_UI.Icon.ToBitmap
        Me.Text_01.Focus()
    End Sub

    Private Sub Ux_Close_UxClick(ByVal sender As Object) Handles Ux_Close.UxClick
        End
    End Sub

    Private Sub Ux_Ok_UxClick(ByVal sender As Object) Handles Ux_Ok.UxClick
        ' Trimming means whitespace-only input plays nothing.
        Dim Text As String = Me.Text_01.Text.Trim()
        If Text <> String.Empty Then
            Call Voice.Play(Text, "")
        End If
    End Sub

    Private Sub Ux_Cancel_UxClick(ByVal sender As Object) Handles Ux_Cancel.UxClick
        Call Voice.Stop()
    End Sub

    Private Sub Demo_01_UxClick(ByVal sender As Object) Handles Demo_01.UxClick
        Dim Text As String = "안녕하세요. 음성 합성 테스트 입니다."
        ' Filling the text box lets the play button replay the sample.
        Me.Text_01.Text = Text
        Call Voice.Play(Text, "")
    End Sub

    Private Sub Demo_02_UxClick(ByVal sender As Object) Handles Demo_02.UxClick
        Dim Text As String
        Text = "日本でも熱狂的な人気を集め、多大な経済波及効果をもたらした韓国の大ヒットドラマ「冬のソナタ」のパート２が制作される。" & _
               "同ドラマの制作会社パンエンターテインメントのパク・ヨンソク会長が１４日、「『冬ソナ２』を制作する"

        Me.Text_01.Text = Text
        ' A later play-button replay sends this text with an empty second argument rather than
        ' this one.
        Call Voice.Play(Text, "VW Misaki")
    End Sub

    Private Sub Demo_03_UxClick(ByVal sender As Object) Handles Demo_03.UxClick
        Dim Text As String
        Text = "U.S. skier Mikaela Shiffrin, the biggest U.S. star going into the Beijing Games, " & _
               "will travel home from Beijing with the unthinkable: zero medals."

        Me.Text_01.Text = Text
        Call Voice.Play(Text, "VW Julie")
    End Sub

End Class
