''' <summary>
''' A flat button: paints UxText, or UxImage where one is set, over a back colour that follows the
''' mouse (UxOver over it, UxDown pressed, UxUp released, UxLeave outside), and raises UxClick when
''' clicked.
''' </summary>
Public Class Ux_Button
    Inherits Control

    Public Event UxClick(ByVal sender As Object)

    Public Property UxDown As Color
    Public Property UxUp As Color
    Public Property UxOver As Color
    Public Property UxLeave As Color
    Public Property UxIcon As Image
    Public Property UxImage As Image
    Public Property UxText As String = ""

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        MyBase.OnMouseEnter(e)
        Me.BackColor = UxOver
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        Me.BackColor = UxLeave
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Me.BackColor = UxDown
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Me.BackColor = UxUp
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent UxClick(Me)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If UxImage IsNot Nothing Then
            e.Graphics.DrawImage(UxImage, (Me.Width - UxImage.Width) \ 2, (Me.Height - UxImage.Height) \ 2)
        Else
            TextRenderer.DrawText(e.Graphics, UxText, Me.Font, Me.ClientRectangle, Me.ForeColor, _
                TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End If
    End Sub

End Class
