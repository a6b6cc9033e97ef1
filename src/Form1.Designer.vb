Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使い変更します。
    ' コード エディタなどを使って変更しないでください。
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame1_3 As System.Windows.Forms.GroupBox
    Public WithEvents SetBtn_3 As System.Windows.Forms.Button
    Public WithEvents ResetBtn_3 As System.Windows.Forms.Button
    Public WithEvents CoilStatus_3 As System.Windows.Forms.Label
    Public WithEvents Frame1_2 As System.Windows.Forms.GroupBox
    Public WithEvents SetBtn_2 As System.Windows.Forms.Button
    Public WithEvents ResetBtn_2 As System.Windows.Forms.Button
    Public WithEvents CoilStatus_2 As System.Windows.Forms.Label
    Public WithEvents Frame1_1 As System.Windows.Forms.GroupBox
    Public WithEvents SetBtn_1 As System.Windows.Forms.Button
    Public WithEvents ResetBtn_1 As System.Windows.Forms.Button
    Public WithEvents CoilStatus_1 As System.Windows.Forms.Label
    Public WithEvents Frame1_0 As System.Windows.Forms.GroupBox
    Public WithEvents ResetBtn_0 As System.Windows.Forms.Button
    Public WithEvents SetBtn_0 As System.Windows.Forms.Button
    Public WithEvents CoilStatus_0 As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents SetBtn_4 As System.Windows.Forms.Button
    Public WithEvents ResetBtn_4 As System.Windows.Forms.Button
    Public WithEvents CoilStatus_4 As System.Windows.Forms.Label
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents SetBtn_5 As System.Windows.Forms.Button
    Public WithEvents ResetBtn_5 As System.Windows.Forms.Button
    Public WithEvents CoilStatus_5 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Frame1_3 = New System.Windows.Forms.GroupBox
        Me.SetBtn_3 = New System.Windows.Forms.Button
        Me.ResetBtn_3 = New System.Windows.Forms.Button
        Me.CoilStatus_3 = New System.Windows.Forms.Label
        Me.Frame1_2 = New System.Windows.Forms.GroupBox
        Me.SetBtn_2 = New System.Windows.Forms.Button
        Me.ResetBtn_2 = New System.Windows.Forms.Button
        Me.CoilStatus_2 = New System.Windows.Forms.Label
        Me.Frame1_1 = New System.Windows.Forms.GroupBox
        Me.SetBtn_1 = New System.Windows.Forms.Button
        Me.ResetBtn_1 = New System.Windows.Forms.Button
        Me.CoilStatus_1 = New System.Windows.Forms.Label
        Me.Frame1_0 = New System.Windows.Forms.GroupBox
        Me.ResetBtn_0 = New System.Windows.Forms.Button
        Me.SetBtn_0 = New System.Windows.Forms.Button
        Me.CoilStatus_0 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SetBtn_4 = New System.Windows.Forms.Button
        Me.ResetBtn_4 = New System.Windows.Forms.Button
        Me.CoilStatus_4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.SetBtn_5 = New System.Windows.Forms.Button
        Me.ResetBtn_5 = New System.Windows.Forms.Button
        Me.CoilStatus_5 = New System.Windows.Forms.Label
        Me.Frame1_3.SuspendLayout()
        Me.Frame1_2.SuspendLayout()
        Me.Frame1_1.SuspendLayout()
        Me.Frame1_0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1_3
        '
        Me.Frame1_3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_3.Controls.Add(Me.SetBtn_3)
        Me.Frame1_3.Controls.Add(Me.ResetBtn_3)
        Me.Frame1_3.Controls.Add(Me.CoilStatus_3)
        Me.Frame1_3.Enabled = False
        Me.Frame1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_3.Location = New System.Drawing.Point(40, 192)
        Me.Frame1_3.Name = "Frame1_3"
        Me.Frame1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_3.Size = New System.Drawing.Size(353, 41)
        Me.Frame1_3.TabIndex = 20
        Me.Frame1_3.TabStop = False
        Me.Frame1_3.Text = "Ch4 コイル"
        '
        'SetBtn_3
        '
        Me.SetBtn_3.BackColor = System.Drawing.SystemColors.Control
        Me.SetBtn_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetBtn_3.Enabled = False
        Me.SetBtn_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetBtn_3.Location = New System.Drawing.Point(40, 16)
        Me.SetBtn_3.Name = "SetBtn_3"
        Me.SetBtn_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetBtn_3.Size = New System.Drawing.Size(73, 17)
        Me.SetBtn_3.TabIndex = 11
        Me.SetBtn_3.Text = "Set"
        Me.SetBtn_3.UseVisualStyleBackColor = False
        '
        'ResetBtn_3
        '
        Me.ResetBtn_3.BackColor = System.Drawing.SystemColors.Control
        Me.ResetBtn_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResetBtn_3.Enabled = False
        Me.ResetBtn_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResetBtn_3.Location = New System.Drawing.Point(128, 16)
        Me.ResetBtn_3.Name = "ResetBtn_3"
        Me.ResetBtn_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResetBtn_3.Size = New System.Drawing.Size(73, 17)
        Me.ResetBtn_3.TabIndex = 10
        Me.ResetBtn_3.Text = "Reset"
        Me.ResetBtn_3.UseVisualStyleBackColor = False
        '
        'CoilStatus_3
        '
        Me.CoilStatus_3.BackColor = System.Drawing.SystemColors.Control
        Me.CoilStatus_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CoilStatus_3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoilStatus_3.Enabled = False
        Me.CoilStatus_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoilStatus_3.Location = New System.Drawing.Point(248, 16)
        Me.CoilStatus_3.Name = "CoilStatus_3"
        Me.CoilStatus_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoilStatus_3.Size = New System.Drawing.Size(65, 17)
        Me.CoilStatus_3.TabIndex = 15
        Me.CoilStatus_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1_2
        '
        Me.Frame1_2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_2.Controls.Add(Me.SetBtn_2)
        Me.Frame1_2.Controls.Add(Me.ResetBtn_2)
        Me.Frame1_2.Controls.Add(Me.CoilStatus_2)
        Me.Frame1_2.Enabled = False
        Me.Frame1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_2.Location = New System.Drawing.Point(40, 144)
        Me.Frame1_2.Name = "Frame1_2"
        Me.Frame1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_2.Size = New System.Drawing.Size(353, 41)
        Me.Frame1_2.TabIndex = 19
        Me.Frame1_2.TabStop = False
        Me.Frame1_2.Text = "Ch3 コイル"
        '
        'SetBtn_2
        '
        Me.SetBtn_2.BackColor = System.Drawing.SystemColors.Control
        Me.SetBtn_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetBtn_2.Enabled = False
        Me.SetBtn_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetBtn_2.Location = New System.Drawing.Point(40, 16)
        Me.SetBtn_2.Name = "SetBtn_2"
        Me.SetBtn_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetBtn_2.Size = New System.Drawing.Size(73, 17)
        Me.SetBtn_2.TabIndex = 8
        Me.SetBtn_2.Text = "Set"
        Me.SetBtn_2.UseVisualStyleBackColor = False
        '
        'ResetBtn_2
        '
        Me.ResetBtn_2.BackColor = System.Drawing.SystemColors.Control
        Me.ResetBtn_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResetBtn_2.Enabled = False
        Me.ResetBtn_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResetBtn_2.Location = New System.Drawing.Point(128, 16)
        Me.ResetBtn_2.Name = "ResetBtn_2"
        Me.ResetBtn_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResetBtn_2.Size = New System.Drawing.Size(73, 17)
        Me.ResetBtn_2.TabIndex = 7
        Me.ResetBtn_2.Text = "Reset"
        Me.ResetBtn_2.UseVisualStyleBackColor = False
        '
        'CoilStatus_2
        '
        Me.CoilStatus_2.BackColor = System.Drawing.SystemColors.Control
        Me.CoilStatus_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CoilStatus_2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoilStatus_2.Enabled = False
        Me.CoilStatus_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoilStatus_2.Location = New System.Drawing.Point(248, 16)
        Me.CoilStatus_2.Name = "CoilStatus_2"
        Me.CoilStatus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoilStatus_2.Size = New System.Drawing.Size(65, 17)
        Me.CoilStatus_2.TabIndex = 14
        Me.CoilStatus_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1_1
        '
        Me.Frame1_1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_1.Controls.Add(Me.SetBtn_1)
        Me.Frame1_1.Controls.Add(Me.ResetBtn_1)
        Me.Frame1_1.Controls.Add(Me.CoilStatus_1)
        Me.Frame1_1.Enabled = False
        Me.Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_1.Location = New System.Drawing.Point(40, 96)
        Me.Frame1_1.Name = "Frame1_1"
        Me.Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_1.Size = New System.Drawing.Size(353, 41)
        Me.Frame1_1.TabIndex = 18
        Me.Frame1_1.TabStop = False
        Me.Frame1_1.Text = "Ch2 コイル"
        '
        'SetBtn_1
        '
        Me.SetBtn_1.BackColor = System.Drawing.SystemColors.Control
        Me.SetBtn_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetBtn_1.Enabled = False
        Me.SetBtn_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetBtn_1.Location = New System.Drawing.Point(40, 16)
        Me.SetBtn_1.Name = "SetBtn_1"
        Me.SetBtn_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetBtn_1.Size = New System.Drawing.Size(73, 17)
        Me.SetBtn_1.TabIndex = 5
        Me.SetBtn_1.Text = "Set"
        Me.SetBtn_1.UseVisualStyleBackColor = False
        '
        'ResetBtn_1
        '
        Me.ResetBtn_1.BackColor = System.Drawing.SystemColors.Control
        Me.ResetBtn_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResetBtn_1.Enabled = False
        Me.ResetBtn_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResetBtn_1.Location = New System.Drawing.Point(128, 16)
        Me.ResetBtn_1.Name = "ResetBtn_1"
        Me.ResetBtn_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResetBtn_1.Size = New System.Drawing.Size(73, 17)
        Me.ResetBtn_1.TabIndex = 4
        Me.ResetBtn_1.Text = "Reset"
        Me.ResetBtn_1.UseVisualStyleBackColor = False
        '
        'CoilStatus_1
        '
        Me.CoilStatus_1.BackColor = System.Drawing.SystemColors.Control
        Me.CoilStatus_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CoilStatus_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoilStatus_1.Enabled = False
        Me.CoilStatus_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoilStatus_1.Location = New System.Drawing.Point(248, 16)
        Me.CoilStatus_1.Name = "CoilStatus_1"
        Me.CoilStatus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoilStatus_1.Size = New System.Drawing.Size(65, 17)
        Me.CoilStatus_1.TabIndex = 13
        Me.CoilStatus_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame1_0
        '
        Me.Frame1_0.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1_0.Controls.Add(Me.ResetBtn_0)
        Me.Frame1_0.Controls.Add(Me.SetBtn_0)
        Me.Frame1_0.Controls.Add(Me.CoilStatus_0)
        Me.Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1_0.Location = New System.Drawing.Point(40, 48)
        Me.Frame1_0.Name = "Frame1_0"
        Me.Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1_0.Size = New System.Drawing.Size(353, 41)
        Me.Frame1_0.TabIndex = 17
        Me.Frame1_0.TabStop = False
        Me.Frame1_0.Text = "Ch1 コイル"
        '
        'ResetBtn_0
        '
        Me.ResetBtn_0.BackColor = System.Drawing.SystemColors.Control
        Me.ResetBtn_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResetBtn_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResetBtn_0.Location = New System.Drawing.Point(128, 16)
        Me.ResetBtn_0.Name = "ResetBtn_0"
        Me.ResetBtn_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResetBtn_0.Size = New System.Drawing.Size(73, 17)
        Me.ResetBtn_0.TabIndex = 2
        Me.ResetBtn_0.Text = "Reset"
        Me.ResetBtn_0.UseVisualStyleBackColor = False
        '
        'SetBtn_0
        '
        Me.SetBtn_0.BackColor = System.Drawing.SystemColors.Control
        Me.SetBtn_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetBtn_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetBtn_0.Location = New System.Drawing.Point(40, 16)
        Me.SetBtn_0.Name = "SetBtn_0"
        Me.SetBtn_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetBtn_0.Size = New System.Drawing.Size(73, 17)
        Me.SetBtn_0.TabIndex = 1
        Me.SetBtn_0.Text = "Set"
        Me.SetBtn_0.UseVisualStyleBackColor = False
        '
        'CoilStatus_0
        '
        Me.CoilStatus_0.BackColor = System.Drawing.SystemColors.Control
        Me.CoilStatus_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CoilStatus_0.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoilStatus_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoilStatus_0.Location = New System.Drawing.Point(248, 16)
        Me.CoilStatus_0.Name = "CoilStatus_0"
        Me.CoilStatus_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoilStatus_0.Size = New System.Drawing.Size(65, 17)
        Me.CoilStatus_0.TabIndex = 12
        Me.CoilStatus_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(48, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(208, 17)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "サンプルではID=0のデバイスを操作します"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.SetBtn_4)
        Me.GroupBox1.Controls.Add(Me.ResetBtn_4)
        Me.GroupBox1.Controls.Add(Me.CoilStatus_4)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(40, 240)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(353, 41)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ch5 コイル"
        '
        'SetBtn_4
        '
        Me.SetBtn_4.BackColor = System.Drawing.SystemColors.Control
        Me.SetBtn_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetBtn_4.Enabled = False
        Me.SetBtn_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetBtn_4.Location = New System.Drawing.Point(40, 16)
        Me.SetBtn_4.Name = "SetBtn_4"
        Me.SetBtn_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetBtn_4.Size = New System.Drawing.Size(73, 17)
        Me.SetBtn_4.TabIndex = 11
        Me.SetBtn_4.Text = "Set"
        Me.SetBtn_4.UseVisualStyleBackColor = False
        '
        'ResetBtn_4
        '
        Me.ResetBtn_4.BackColor = System.Drawing.SystemColors.Control
        Me.ResetBtn_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResetBtn_4.Enabled = False
        Me.ResetBtn_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResetBtn_4.Location = New System.Drawing.Point(128, 16)
        Me.ResetBtn_4.Name = "ResetBtn_4"
        Me.ResetBtn_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResetBtn_4.Size = New System.Drawing.Size(73, 17)
        Me.ResetBtn_4.TabIndex = 10
        Me.ResetBtn_4.Text = "Reset"
        Me.ResetBtn_4.UseVisualStyleBackColor = False
        '
        'CoilStatus_4
        '
        Me.CoilStatus_4.BackColor = System.Drawing.SystemColors.Control
        Me.CoilStatus_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CoilStatus_4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoilStatus_4.Enabled = False
        Me.CoilStatus_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoilStatus_4.Location = New System.Drawing.Point(248, 16)
        Me.CoilStatus_4.Name = "CoilStatus_4"
        Me.CoilStatus_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoilStatus_4.Size = New System.Drawing.Size(65, 17)
        Me.CoilStatus_4.TabIndex = 15
        Me.CoilStatus_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.SetBtn_5)
        Me.GroupBox2.Controls.Add(Me.ResetBtn_5)
        Me.GroupBox2.Controls.Add(Me.CoilStatus_5)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(40, 288)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(353, 41)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ch6 コイル"
        '
        'SetBtn_5
        '
        Me.SetBtn_5.BackColor = System.Drawing.SystemColors.Control
        Me.SetBtn_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetBtn_5.Enabled = False
        Me.SetBtn_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetBtn_5.Location = New System.Drawing.Point(40, 16)
        Me.SetBtn_5.Name = "SetBtn_5"
        Me.SetBtn_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetBtn_5.Size = New System.Drawing.Size(73, 17)
        Me.SetBtn_5.TabIndex = 11
        Me.SetBtn_5.Text = "Set"
        Me.SetBtn_5.UseVisualStyleBackColor = False
        '
        'ResetBtn_5
        '
        Me.ResetBtn_5.BackColor = System.Drawing.SystemColors.Control
        Me.ResetBtn_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResetBtn_5.Enabled = False
        Me.ResetBtn_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResetBtn_5.Location = New System.Drawing.Point(128, 16)
        Me.ResetBtn_5.Name = "ResetBtn_5"
        Me.ResetBtn_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResetBtn_5.Size = New System.Drawing.Size(73, 17)
        Me.ResetBtn_5.TabIndex = 10
        Me.ResetBtn_5.Text = "Reset"
        Me.ResetBtn_5.UseVisualStyleBackColor = False
        '
        'CoilStatus_5
        '
        Me.CoilStatus_5.BackColor = System.Drawing.SystemColors.Control
        Me.CoilStatus_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CoilStatus_5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoilStatus_5.Enabled = False
        Me.CoilStatus_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CoilStatus_5.Location = New System.Drawing.Point(248, 16)
        Me.CoilStatus_5.Name = "CoilStatus_5"
        Me.CoilStatus_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CoilStatus_5.Size = New System.Drawing.Size(65, 17)
        Me.CoilStatus_5.TabIndex = 15
        Me.CoilStatus_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(425, 342)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Frame1_3)
        Me.Controls.Add(Me.Frame1_2)
        Me.Controls.Add(Me.Frame1_1)
        Me.Controls.Add(Me.Frame1_0)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "USB-TIM-AC10AX-FTサンプルプログラム"
        Me.Frame1_3.ResumeLayout(False)
        Me.Frame1_2.ResumeLayout(False)
        Me.Frame1_1.ResumeLayout(False)
        Me.Frame1_0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
