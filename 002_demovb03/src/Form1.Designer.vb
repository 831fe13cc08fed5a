<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.new_float_val = New System.Windows.Forms.TextBox
        Me.Button_float = New System.Windows.Forms.Button
        Me.float_val = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.new_long_val = New System.Windows.Forms.TextBox
        Me.Button_long = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.long_val = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.timer_val = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(517, 76)
        Me.Label1.Text = "Please download Win-GRAF project ""demo_vbo3"" to the WinPAC-8xx8. Then copy this V" & _
            "B execution program - ""demo_vb03.exe"" to the WinPAC-8xx8 's ""\System_Disk\Win-GRAF\"" " & _
            "directory to run it"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(506, 26)
        Me.Label2.Text = "This program can R/W internal variables of Win-GRAF project"
        '
        'new_float_val
        '
        Me.new_float_val.BackColor = System.Drawing.Color.LightYellow
        Me.new_float_val.Location = New System.Drawing.Point(343, 249)
        Me.new_float_val.Name = "new_float_val"
        Me.new_float_val.Size = New System.Drawing.Size(120, 23)
        Me.new_float_val.TabIndex = 12
        Me.new_float_val.Text = "0"
        '
        'Button_float
        '
        Me.Button_float.Location = New System.Drawing.Point(39, 249)
        Me.Button_float.Name = "Button_float"
        Me.Button_float.Size = New System.Drawing.Size(288, 24)
        Me.Button_float.TabIndex = 13
        Me.Button_float.Text = "Reset float val to a new value"
        '
        'float_val
        '
        Me.float_val.BackColor = System.Drawing.Color.LightYellow
        Me.float_val.Location = New System.Drawing.Point(311, 209)
        Me.float_val.Name = "float_val"
        Me.float_val.ReadOnly = True
        Me.float_val.Size = New System.Drawing.Size(120, 23)
        Me.float_val.TabIndex = 14
        Me.float_val.Text = "0"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(39, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(264, 24)
        Me.Label5.Text = "Float val at address No. = 2"
        '
        'new_long_val
        '
        Me.new_long_val.BackColor = System.Drawing.Color.LightYellow
        Me.new_long_val.Location = New System.Drawing.Point(343, 161)
        Me.new_long_val.Name = "new_long_val"
        Me.new_long_val.Size = New System.Drawing.Size(120, 23)
        Me.new_long_val.TabIndex = 17
        Me.new_long_val.Text = "0"
        '
        'Button_long
        '
        Me.Button_long.Location = New System.Drawing.Point(39, 161)
        Me.Button_long.Name = "Button_long"
        Me.Button_long.Size = New System.Drawing.Size(288, 24)
        Me.Button_long.TabIndex = 18
        Me.Button_long.Text = "Reset long val to a new value"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(431, 289)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 24)
        Me.Label3.Text = "ms"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'long_val
        '
        Me.long_val.BackColor = System.Drawing.Color.LightYellow
        Me.long_val.Location = New System.Drawing.Point(311, 121)
        Me.long_val.Name = "long_val"
        Me.long_val.ReadOnly = True
        Me.long_val.Size = New System.Drawing.Size(120, 23)
        Me.long_val.TabIndex = 20
        Me.long_val.Text = "0"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(39, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(264, 24)
        Me.Label6.Text = "Long val at address No.=1"
        '
        'timer_val
        '
        Me.timer_val.BackColor = System.Drawing.Color.LightYellow
        Me.timer_val.Location = New System.Drawing.Point(311, 289)
        Me.timer_val.Name = "timer_val"
        Me.timer_val.ReadOnly = True
        Me.timer_val.Size = New System.Drawing.Size(120, 23)
        Me.timer_val.TabIndex = 22
        Me.timer_val.Text = "0"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(39, 289)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(240, 24)
        Me.Label7.Text = "Timer at Modbus No.=3"
        '
        'Timer1
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(544, 338)
        Me.Controls.Add(Me.new_float_val)
        Me.Controls.Add(Me.Button_float)
        Me.Controls.Add(Me.float_val)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.new_long_val)
        Me.Controls.Add(Me.Button_long)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.long_val)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.timer_val)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "WinPAC-8xx8 VB.net 2008 Demo 3 - demo_vb03"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents new_float_val As System.Windows.Forms.TextBox
    Friend WithEvents Button_float As System.Windows.Forms.Button
    Friend WithEvents float_val As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents new_long_val As System.Windows.Forms.TextBox
    Friend WithEvents Button_long As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents long_val As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents timer_val As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
