''' <summary>
''' The window's helpers: dragging a borderless window by its header, strings kept under the
''' current user's registry, and a message shown to the user.
''' </summary>
Module Module_Common
    ' Where the mouse stood within the window when it last moved with no button held.
    Private DragOffset As Size

    ''' <summary>
    ''' Called on each MouseMove over the window's header: while the left button is held the window
    ''' follows the mouse, keeping the offset at which it was pressed.
    ''' </summary>
    Public Sub xDrag(ByVal Handle As IntPtr)
        Dim Window As Control = Control.FromHandle(Handle)
        If Control.MouseButtons = MouseButtons.Left Then
            Window.Location = Control.MousePosition - DragOffset
        Else
            DragOffset = New Size(Control.MousePosition) - New Size(Window.Location)
        End If
    End Sub

    Public Function ReadData(ByVal Key As String, ByVal Name As String, ByVal [Default] As String) As String
        Return If(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\" & Key, Name, [Default]), [Default])
    End Function

    Public Sub WriteData(ByVal Key As String, ByVal Name As String, ByVal Value As String)
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\" & Key, Name, Value)
    End Sub

    ''' <summary>
    ''' Shows Message titled Title in a modal box over Owner; Detail, where not empty, stands below
    ''' the message, and Warning picks the warning icon over the information one.
    ''' </summary>
    Public Sub ShowMessage(ByVal Owner As IWin32Window, ByVal Title As String, ByVal Message As String, ByVal Detail As String, ByVal Warning As Boolean)
        If Detail <> "" Then Message &= vbCrLf & vbCrLf & Detail
        MessageBox.Show(Owner, Message, Title, MessageBoxButtons.OK, If(Warning, MessageBoxIcon.Warning, MessageBoxIcon.Information))
    End Sub

End Module
