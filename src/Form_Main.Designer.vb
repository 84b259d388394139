<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Main
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel_Out = New System.Windows.Forms.Panel()
        Me.Panel_00 = New System.Windows.Forms.Panel()
        Me.Label_03 = New System.Windows.Forms.Label()
        Me.Panel_01 = New System.Windows.Forms.Panel()
        Me.Text_01 = New System.Windows.Forms.TextBox()
        Me.Panel_Down = New System.Windows.Forms.Panel()
        Me.Demo_03 = New Ux_Button()
        Me.Demo_02 = New Ux_Button()
        Me.Demo_01 = New Ux_Button()
        Me.Ux_Ok = New Ux_Button()
        Me.Ux_Cancel = New Ux_Button()
        Me.Panel_Up = New System.Windows.Forms.Panel()
        Me.Label_02 = New System.Windows.Forms.Label()
        Me.Picture_01 = New System.Windows.Forms.PictureBox()
        Me.Ux_Close = New Ux_Button()
        Me.Label_01 = New System.Windows.Forms.Label()
        Me.Panel_Out.SuspendLayout()
        Me.Panel_00.SuspendLayout()
        Me.Panel_01.SuspendLayout()
        Me.Panel_Down.SuspendLayout()
        Me.Panel_Up.SuspendLayout()
        CType(Me.Picture_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_Out
        '
        Me.Panel_Out.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Out.BackColor = System.Drawing.Color.White
        Me.Panel_Out.Controls.Add(Me.Panel_00)
        Me.Panel_Out.Controls.Add(Me.Panel_Down)
        Me.Panel_Out.Controls.Add(Me.Panel_Up)
        Me.Panel_Out.ForeColor = System.Drawing.Color.Black
        Me.Panel_Out.Location = New System.Drawing.Point(2, 2)
        Me.Panel_Out.Name = "Panel_Out"
        Me.Panel_Out.Size = New System.Drawing.Size(596, 276)
        Me.Panel_Out.TabIndex = 1
        '
        'Panel_00
        '
        Me.Panel_00.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_00.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_00.Controls.Add(Me.Label_03)
        Me.Panel_00.Controls.Add(Me.Panel_01)
        Me.Panel_00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_00.ForeColor = System.Drawing.Color.White
        Me.Panel_00.Location = New System.Drawing.Point(0, 48)
        Me.Panel_00.Name = "Panel_00"
        Me.Panel_00.Size = New System.Drawing.Size(596, 198)
        Me.Panel_00.TabIndex = 0
        '
        'Label_03
        '
        Me.Label_03.AutoSize = True
        Me.Label_03.BackColor = System.Drawing.Color.Transparent
        Me.Label_03.ForeColor = System.Drawing.Color.White
        Me.Label_03.Location = New System.Drawing.Point(30, 29)
        Me.Label_03.Name = "Label_03"
        Me.Label_03.Size = New System.Drawing.Size(73, 12)
        Me.Label_03.TabIndex = 385
        Me.Label_03.Text = "재생 문자열:"
        '
        'Panel_01
        '
        Me.Panel_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Panel_01.Controls.Add(Me.Text_01)
        Me.Panel_01.Location = New System.Drawing.Point(32, 52)
        Me.Panel_01.Name = "Panel_01"
        Me.Panel_01.Size = New System.Drawing.Size(537, 114)
        Me.Panel_01.TabIndex = 0
        '
        'Text_01
        '
        Me.Text_01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(69, Byte), Integer))
        Me.Text_01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text_01.ForeColor = System.Drawing.Color.White
        Me.Text_01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Text_01.Location = New System.Drawing.Point(6, 8)
        Me.Text_01.MaxLength = 0
        Me.Text_01.Multiline = True
        Me.Text_01.Name = "Text_01"
        Me.Text_01.Size = New System.Drawing.Size(525, 97)
        Me.Text_01.TabIndex = 1
        '
        'Panel_Down
        '
        Me.Panel_Down.BackColor = System.Drawing.Color.Orange
        Me.Panel_Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Down.Controls.Add(Me.Demo_03)
        Me.Panel_Down.Controls.Add(Me.Demo_02)
        Me.Panel_Down.Controls.Add(Me.Demo_01)
        Me.Panel_Down.Controls.Add(Me.Ux_Ok)
        Me.Panel_Down.Controls.Add(Me.Ux_Cancel)
        Me.Panel_Down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_Down.ForeColor = System.Drawing.Color.White
        Me.Panel_Down.Location = New System.Drawing.Point(0, 246)
        Me.Panel_Down.Name = "Panel_Down"
        Me.Panel_Down.Size = New System.Drawing.Size(596, 30)
        Me.Panel_Down.TabIndex = 3
        '
        'Demo_03
        '
        Me.Demo_03.BackColor = System.Drawing.Color.Sienna
        Me.Demo_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Demo_03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Demo_03.Dock = System.Windows.Forms.DockStyle.Left
        Me.Demo_03.ForeColor = System.Drawing.Color.White
        Me.Demo_03.Location = New System.Drawing.Point(180, 0)
        Me.Demo_03.Name = "Demo_03"
        Me.Demo_03.Size = New System.Drawing.Size(90, 30)
        Me.Demo_03.TabIndex = 124
        Me.Demo_03.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Demo_03.UxIcon = Nothing
        Me.Demo_03.UxImage = Nothing
        Me.Demo_03.UxLeave = System.Drawing.Color.Sienna
        Me.Demo_03.UxOver = System.Drawing.Color.SaddleBrown
        Me.Demo_03.UxText = "데모 [영어]"
        Me.Demo_03.UxUp = System.Drawing.Color.Sienna
        '
        'Demo_02
        '
        Me.Demo_02.BackColor = System.Drawing.Color.Sienna
        Me.Demo_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Demo_02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Demo_02.Dock = System.Windows.Forms.DockStyle.Left
        Me.Demo_02.ForeColor = System.Drawing.Color.White
        Me.Demo_02.Location = New System.Drawing.Point(90, 0)
        Me.Demo_02.Name = "Demo_02"
        Me.Demo_02.Size = New System.Drawing.Size(90, 30)
        Me.Demo_02.TabIndex = 123
        Me.Demo_02.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Demo_02.UxIcon = Nothing
        Me.Demo_02.UxImage = Nothing
        Me.Demo_02.UxLeave = System.Drawing.Color.Sienna
        Me.Demo_02.UxOver = System.Drawing.Color.SaddleBrown
        Me.Demo_02.UxText = "데모 [일본어]"
        Me.Demo_02.UxUp = System.Drawing.Color.Sienna
        '
        'Demo_01
        '
        Me.Demo_01.BackColor = System.Drawing.Color.Sienna
        Me.Demo_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Demo_01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Demo_01.Dock = System.Windows.Forms.DockStyle.Left
        Me.Demo_01.ForeColor = System.Drawing.Color.White
        Me.Demo_01.Location = New System.Drawing.Point(0, 0)
        Me.Demo_01.Name = "Demo_01"
        Me.Demo_01.Size = New System.Drawing.Size(90, 30)
        Me.Demo_01.TabIndex = 122
        Me.Demo_01.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Demo_01.UxIcon = Nothing
        Me.Demo_01.UxImage = Nothing
        Me.Demo_01.UxLeave = System.Drawing.Color.Sienna
        Me.Demo_01.UxOver = System.Drawing.Color.SaddleBrown
        Me.Demo_01.UxText = "데모 [한국어]"
        Me.Demo_01.UxUp = System.Drawing.Color.Sienna
        '
        'Ux_Ok
        '
        Me.Ux_Ok.BackColor = System.Drawing.Color.Sienna
        Me.Ux_Ok.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_Ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Ok.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_Ok.ForeColor = System.Drawing.Color.White
        Me.Ux_Ok.Location = New System.Drawing.Point(468, 0)
        Me.Ux_Ok.Name = "Ux_Ok"
        Me.Ux_Ok.Size = New System.Drawing.Size(64, 30)
        Me.Ux_Ok.TabIndex = 121
        Me.Ux_Ok.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Ok.UxIcon = Nothing
        Me.Ux_Ok.UxImage = Nothing
        Me.Ux_Ok.UxLeave = System.Drawing.Color.Sienna
        Me.Ux_Ok.UxOver = System.Drawing.Color.SaddleBrown
        Me.Ux_Ok.UxText = "재생"
        Me.Ux_Ok.UxUp = System.Drawing.Color.Sienna
        '
        'Ux_Cancel
        '
        Me.Ux_Cancel.BackColor = System.Drawing.Color.Sienna
        Me.Ux_Cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ux_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Cancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.Ux_Cancel.ForeColor = System.Drawing.Color.White
        Me.Ux_Cancel.Location = New System.Drawing.Point(532, 0)
        Me.Ux_Cancel.Name = "Ux_Cancel"
        Me.Ux_Cancel.Size = New System.Drawing.Size(64, 30)
        Me.Ux_Cancel.TabIndex = 120
        Me.Ux_Cancel.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Cancel.UxIcon = Nothing
        Me.Ux_Cancel.UxImage = Nothing
        Me.Ux_Cancel.UxLeave = System.Drawing.Color.Sienna
        Me.Ux_Cancel.UxOver = System.Drawing.Color.SaddleBrown
        Me.Ux_Cancel.UxText = "정지"
        Me.Ux_Cancel.UxUp = System.Drawing.Color.Sienna
        '
        'Panel_Up
        '
        Me.Panel_Up.BackColor = System.Drawing.Color.OliveDrab
        Me.Panel_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Up.Controls.Add(Me.Label_02)
        Me.Panel_Up.Controls.Add(Me.Picture_01)
        Me.Panel_Up.Controls.Add(Me.Ux_Close)
        Me.Panel_Up.Controls.Add(Me.Label_01)
        Me.Panel_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Up.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Up.Name = "Panel_Up"
        Me.Panel_Up.Size = New System.Drawing.Size(596, 48)
        Me.Panel_Up.TabIndex = 0
        '
        'Label_02
        '
        Me.Label_02.AutoSize = True
        Me.Label_02.BackColor = System.Drawing.Color.Transparent
        Me.Label_02.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_02.ForeColor = System.Drawing.Color.White
        Me.Label_02.Location = New System.Drawing.Point(48, 28)
        Me.Label_02.Name = "Label_02"
        Me.Label_02.Size = New System.Drawing.Size(97, 12)
        Me.Label_02.TabIndex = 356
        Me.Label_02.Text = "음성 합성 테스터"
        '
        'Picture_01
        '
        Me.Picture_01.BackColor = System.Drawing.Color.Transparent
        Me.Picture_01.Location = New System.Drawing.Point(8, 8)
        Me.Picture_01.Name = "Picture_01"
        Me.Picture_01.Size = New System.Drawing.Size(32, 32)
        Me.Picture_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picture_01.TabIndex = 355
        Me.Picture_01.TabStop = False
        '
        'Ux_Close
        '
        Me.Ux_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ux_Close.BackColor = System.Drawing.Color.OliveDrab
        Me.Ux_Close.BackgroundImage = Global.My.Resources.Resource_UI.닫기
        Me.Ux_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Ux_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ux_Close.ForeColor = System.Drawing.Color.White
        Me.Ux_Close.Location = New System.Drawing.Point(570, 0)
        Me.Ux_Close.Name = "Ux_Close"
        Me.Ux_Close.Size = New System.Drawing.Size(26, 26)
        Me.Ux_Close.TabIndex = 125
        Me.Ux_Close.UxDown = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Ux_Close.UxIcon = Nothing
        Me.Ux_Close.UxImage = Global.My.Resources.Resource_UI.닫기
        Me.Ux_Close.UxLeave = System.Drawing.Color.OliveDrab
        Me.Ux_Close.UxOver = System.Drawing.Color.DarkOliveGreen
        Me.Ux_Close.UxText = ""
        Me.Ux_Close.UxUp = System.Drawing.Color.OliveDrab
        '
        'Label_01
        '
        Me.Label_01.AutoSize = True
        Me.Label_01.BackColor = System.Drawing.Color.Transparent
        Me.Label_01.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_01.ForeColor = System.Drawing.Color.White
        Me.Label_01.Location = New System.Drawing.Point(48, 10)
        Me.Label_01.Name = "Label_01"
        Me.Label_01.Size = New System.Drawing.Size(94, 12)
        Me.Label_01.TabIndex = 122
        Me.Label_01.Text = "VOICE TESTER"
        '
        'Form_Main
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(600, 280)
        Me.Controls.Add(Me.Panel_Out)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Form_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "음성 합성 테스터"
        Me.Panel_Out.ResumeLayout(False)
        Me.Panel_00.ResumeLayout(False)
        Me.Panel_00.PerformLayout()
        Me.Panel_01.ResumeLayout(False)
        Me.Panel_01.PerformLayout()
        Me.Panel_Down.ResumeLayout(False)
        Me.Panel_Up.ResumeLayout(False)
        Me.Panel_Up.PerformLayout()
        CType(Me.Picture_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Out As System.Windows.Forms.Panel
    Friend WithEvents Panel_00 As System.Windows.Forms.Panel
    Friend WithEvents Label_03 As System.Windows.Forms.Label
    Friend WithEvents Panel_01 As System.Windows.Forms.Panel
    Friend WithEvents Text_01 As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Down As System.Windows.Forms.Panel
    Friend WithEvents Ux_Ok As Ux_Button
    Friend WithEvents Ux_Cancel As Ux_Button
    Friend WithEvents Panel_Up As System.Windows.Forms.Panel
    Friend WithEvents Label_02 As System.Windows.Forms.Label
    Friend WithEvents Picture_01 As System.Windows.Forms.PictureBox
    Friend WithEvents Ux_Close As Ux_Button
    Friend WithEvents Label_01 As System.Windows.Forms.Label
    Friend WithEvents Demo_01 As Ux_Button
    Friend WithEvents Demo_03 As Ux_Button
    Friend WithEvents Demo_02 As Ux_Button

End Class
