''' <summary>What the window does for its user, each through Form_Main as the program opens it.</summary>
Public Class Form_Main_Tests

    <Fact>
    Public Sub Start_OpensCentredWithIconAndCaretInTextAndStampsToday()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\Soltato", False)
        Using Form As Form_Main = NewForm()
            Dim Area As Rectangle = Screen.PrimaryScreen.WorkingArea
            ' The expected spot is the primary screen's working area, centred with integer
            ' division.
            Assert.Equal(New Point(Area.X + (Area.Width - Form.Width) \ 2, Area.Y + (Area.Height - Form.Height) \ 2), Form.Location)
            Assert.NotNull(Form.Picture_01.Image)
            Assert.Same(Form.Text_01, Form.ActiveControl)
            Assert.Equal(Format(Now, "yyyyMMdd"), Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Soltato\Voice Tester", "Install", Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub Play_SendsTrimmedTextWithDefaultVoice()
        Using Form As Form_Main = NewForm()
            Form.Text_01.Text = "  Hello there  "
            Click(Form.Ux_Ok)
            ' The empty middle line is the default voice, and the text arrives with its outer
            ' spaces trimmed.
            Assert.Equal("PLAY" & vbLf & vbLf & "Hello there", NextRequest())
        End Using
    End Sub

    <Fact>
    Public Sub Play_OfWhitespaceOnlySendsNothing()
        Using Form As Form_Main = NewForm()
            ' Space, CRLF and tab only: OK should send nothing, so the first request recorded
            ' after Cancel must be STOP rather than a PLAY.
            Form.Text_01.Text = " " & vbCrLf & vbTab
            Click(Form.Ux_Ok)
            Click(Form.Ux_Cancel)
            Assert.Equal("STOP" & vbLf, NextRequest())
        End Using
    End Sub

    <Fact>
    Public Sub Stop_AsksServerToStop()
        Using Form As Form_Main = NewForm()
            Click(Form.Ux_Cancel)
            Assert.Equal("STOP" & vbLf, NextRequest())
        End Using
    End Sub

    <Fact>
    Public Sub Samples_FillTextAndPlayWithTheirVoicesThenReplayWithDefault()
        Using Form As Form_Main = NewForm()
            ' Each tuple holds a sample button, the voice it should send and how its text begins;
            ' the request must carry the whole text the button put in Text_01.
            For Each Sample In {(Form.Demo_01, "", "안녕하세요"), (Form.Demo_02, "VW Misaki", "日本"), (Form.Demo_03, "VW Julie", "U.S.")}
                Click(Sample.Item1)
                Assert.StartsWith(Sample.Item3, Form.Text_01.Text)
                Assert.Equal("PLAY" & vbLf & Sample.Item2 & vbLf & Form.Text_01.Text, NextRequest())
            Next
            Click(Form.Ux_Ok)
            Assert.Equal("PLAY" & vbLf & vbLf & Form.Text_01.Text, NextRequest())
        End Using
    End Sub

    <Fact>
    Public Sub Drag_OnHeaderMovesWindowWithMouse()
        Using Form As Form_Main = NewForm()
            Dim Start As Point = Form.Location
            ' The mouse is pressed on the header label, moved 40 right and 30 down, then released,
            ' so the window should shift by exactly that offset.
            Xdo(MoveTo(Form.Label_01) & " mousedown 1 sleep 0.2 mousemove_relative 40 30 sleep 0.2 mouseup 1")
            Assert.Equal(Start + New Size(40, 30), Form.Location)
        End Using
    End Sub

    <Fact>
    Public Sub Button_PaintsTextAndTakesColoursOfMouseAndRaisesClick()
        Using Form As Form_Main = NewForm()
            Dim Button As Ux_Button = Form.Ux_Cancel, Clicks As Integer = 0
            AddHandler Button.UxClick, Sub(sender) Clicks += 1
            Using Shot As New Bitmap(Button.Width, Button.Height)
                Button.DrawToBitmap(Shot, New Rectangle(Point.Empty, Shot.Size))
                ' Some pixel on the middle row must differ from the back colour, showing that
                ' something was painted over it.
                Assert.Contains(Enumerable.Range(0, Shot.Width), Function(X) Shot.GetPixel(X, Shot.Height \ 2).ToArgb() <> Button.BackColor.ToArgb())
            End Using
            Xdo(MoveTo(Button))
            Assert.Equal(Button.UxOver, Button.BackColor)
            ' Label_03 serves only as a point outside the button.
            Xdo(MoveTo(Form.Label_03))
            Assert.Equal(Button.UxLeave, Button.BackColor)
            Xdo(MoveTo(Button) & " mousedown 1")
            Assert.Equal(Button.UxDown, Button.BackColor)
            Xdo("mouseup 1")
            Assert.Equal(Button.UxUp, Button.BackColor)
            Assert.Equal(1, Clicks)
        End Using
    End Sub

End Class
