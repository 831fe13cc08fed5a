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
        Me.PanelDI1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.PanelDI2 = New System.Windows.Forms.Panel
        Me.PanelDI4 = New System.Windows.Forms.Panel
        Me.PanelDI3 = New System.Windows.Forms.Panel
        Me.PanelDI8 = New System.Windows.Forms.Panel
        Me.PanelDI7 = New System.Windows.Forms.Panel
        Me.PanelDI6 = New System.Windows.Forms.Panel
        Me.PanelDI5 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.OFF_04 = New System.Windows.Forms.Button
        Me.OFF_03 = New System.Windows.Forms.Button
        Me.OFF_02 = New System.Windows.Forms.Button
        Me.OFF_01 = New System.Windows.Forms.Button
        Me.ON_04 = New System.Windows.Forms.Button
        Me.ON_03 = New System.Windows.Forms.Button
        Me.ON_02 = New System.Windows.Forms.Button
        Me.ON_01 = New System.Windows.Forms.Button
        Me.PanelDO8 = New System.Windows.Forms.Panel
        Me.PanelDO7 = New System.Windows.Forms.Panel
        Me.PanelDO6 = New System.Windows.Forms.Panel
        Me.PanelDO5 = New System.Windows.Forms.Panel
        Me.PanelDO4 = New System.Windows.Forms.Panel
        Me.PanelDO3 = New System.Windows.Forms.Panel
        Me.PanelDO2 = New System.Windows.Forms.Panel
        Me.PanelDO1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelDI1
        '
        Me.PanelDI1.BackColor = System.Drawing.Color.DarkRed
        Me.PanelDI1.Location = New System.Drawing.Point(68, 75)
        Me.PanelDI1.Name = "PanelDI1"
        Me.PanelDI1.Size = New System.Drawing.Size(23, 23)
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(18, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 30)
        Me.Label2.Text = "DI"
        '
        'PanelDI2
        '
        Me.PanelDI2.BackColor = System.Drawing.Color.DarkRed
        Me.PanelDI2.Location = New System.Drawing.Point(108, 75)
        Me.PanelDI2.Name = "PanelDI2"
        Me.PanelDI2.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDI4
        '
        Me.PanelDI4.BackColor = System.Drawing.Color.DarkRed
        Me.PanelDI4.Location = New System.Drawing.Point(188, 75)
        Me.PanelDI4.Name = "PanelDI4"
        Me.PanelDI4.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDI3
        '
        Me.PanelDI3.BackColor = System.Drawing.Color.DarkRed
        Me.PanelDI3.Location = New System.Drawing.Point(148, 75)
        Me.PanelDI3.Name = "PanelDI3"
        Me.PanelDI3.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDI8
        '
        Me.PanelDI8.BackColor = System.Drawing.Color.DarkRed
        Me.PanelDI8.Location = New System.Drawing.Point(347, 75)
        Me.PanelDI8.Name = "PanelDI8"
        Me.PanelDI8.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDI7
        '
        Me.PanelDI7.BackColor = System.Drawing.Color.DarkRed
        Me.PanelDI7.Location = New System.Drawing.Point(307, 75)
        Me.PanelDI7.Name = "PanelDI7"
        Me.PanelDI7.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDI6
        '
        Me.PanelDI6.BackColor = System.Drawing.Color.DarkRed
        Me.PanelDI6.Location = New System.Drawing.Point(267, 75)
        Me.PanelDI6.Name = "PanelDI6"
        Me.PanelDI6.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDI5
        '
        Me.PanelDI5.BackColor = System.Drawing.Color.DarkRed
        Me.PanelDI5.Location = New System.Drawing.Point(227, 75)
        Me.PanelDI5.Name = "PanelDI5"
        Me.PanelDI5.Size = New System.Drawing.Size(23, 23)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.OFF_04)
        Me.Panel1.Controls.Add(Me.OFF_03)
        Me.Panel1.Controls.Add(Me.OFF_02)
        Me.Panel1.Controls.Add(Me.OFF_01)
        Me.Panel1.Controls.Add(Me.ON_04)
        Me.Panel1.Controls.Add(Me.ON_03)
        Me.Panel1.Controls.Add(Me.ON_02)
        Me.Panel1.Controls.Add(Me.ON_01)
        Me.Panel1.Controls.Add(Me.PanelDO8)
        Me.Panel1.Controls.Add(Me.PanelDO7)
        Me.Panel1.Controls.Add(Me.PanelDO6)
        Me.Panel1.Controls.Add(Me.PanelDO5)
        Me.Panel1.Controls.Add(Me.PanelDO4)
        Me.Panel1.Controls.Add(Me.PanelDO3)
        Me.Panel1.Controls.Add(Me.PanelDO2)
        Me.Panel1.Controls.Add(Me.PanelDO1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(18, 122)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(401, 133)
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.Add("1")
        Me.ComboBox1.Items.Add("2")
        Me.ComboBox1.Items.Add("3")
        Me.ComboBox1.Location = New System.Drawing.Point(277, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(62, 23)
        Me.ComboBox1.TabIndex = 54
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(219, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 29)
        Me.Label4.Text = "Mode :"
        '
        'OFF_04
        '
        Me.OFF_04.Location = New System.Drawing.Point(172, 96)
        Me.OFF_04.Name = "OFF_04"
        Me.OFF_04.Size = New System.Drawing.Size(22, 23)
        Me.OFF_04.TabIndex = 43
        Me.OFF_04.Text = "0"
        '
        'OFF_03
        '
        Me.OFF_03.Location = New System.Drawing.Point(131, 96)
        Me.OFF_03.Name = "OFF_03"
        Me.OFF_03.Size = New System.Drawing.Size(22, 23)
        Me.OFF_03.TabIndex = 42
        Me.OFF_03.Text = "0"
        '
        'OFF_02
        '
        Me.OFF_02.Location = New System.Drawing.Point(91, 96)
        Me.OFF_02.Name = "OFF_02"
        Me.OFF_02.Size = New System.Drawing.Size(22, 23)
        Me.OFF_02.TabIndex = 41
        Me.OFF_02.Text = "0"
        '
        'OFF_01
        '
        Me.OFF_01.Location = New System.Drawing.Point(50, 96)
        Me.OFF_01.Name = "OFF_01"
        Me.OFF_01.Size = New System.Drawing.Size(22, 23)
        Me.OFF_01.TabIndex = 40
        Me.OFF_01.Text = "0"
        '
        'ON_04
        '
        Me.ON_04.Location = New System.Drawing.Point(172, 52)
        Me.ON_04.Name = "ON_04"
        Me.ON_04.Size = New System.Drawing.Size(22, 23)
        Me.ON_04.TabIndex = 30
        Me.ON_04.Text = "1"
        '
        'ON_03
        '
        Me.ON_03.Location = New System.Drawing.Point(131, 52)
        Me.ON_03.Name = "ON_03"
        Me.ON_03.Size = New System.Drawing.Size(22, 23)
        Me.ON_03.TabIndex = 29
        Me.ON_03.Text = "1"
        '
        'ON_02
        '
        Me.ON_02.Location = New System.Drawing.Point(91, 52)
        Me.ON_02.Name = "ON_02"
        Me.ON_02.Size = New System.Drawing.Size(22, 23)
        Me.ON_02.TabIndex = 28
        Me.ON_02.Text = "1"
        '
        'ON_01
        '
        Me.ON_01.Location = New System.Drawing.Point(50, 52)
        Me.ON_01.Name = "ON_01"
        Me.ON_01.Size = New System.Drawing.Size(22, 23)
        Me.ON_01.TabIndex = 18
        Me.ON_01.Text = "1"
        '
        'PanelDO8
        '
        Me.PanelDO8.BackColor = System.Drawing.Color.DarkGreen
        Me.PanelDO8.Location = New System.Drawing.Point(329, 12)
        Me.PanelDO8.Name = "PanelDO8"
        Me.PanelDO8.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDO7
        '
        Me.PanelDO7.BackColor = System.Drawing.Color.DarkGreen
        Me.PanelDO7.Location = New System.Drawing.Point(289, 12)
        Me.PanelDO7.Name = "PanelDO7"
        Me.PanelDO7.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDO6
        '
        Me.PanelDO6.BackColor = System.Drawing.Color.DarkGreen
        Me.PanelDO6.Location = New System.Drawing.Point(249, 12)
        Me.PanelDO6.Name = "PanelDO6"
        Me.PanelDO6.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDO5
        '
        Me.PanelDO5.BackColor = System.Drawing.Color.DarkGreen
        Me.PanelDO5.Location = New System.Drawing.Point(209, 12)
        Me.PanelDO5.Name = "PanelDO5"
        Me.PanelDO5.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDO4
        '
        Me.PanelDO4.BackColor = System.Drawing.Color.DarkGreen
        Me.PanelDO4.Location = New System.Drawing.Point(170, 12)
        Me.PanelDO4.Name = "PanelDO4"
        Me.PanelDO4.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDO3
        '
        Me.PanelDO3.BackColor = System.Drawing.Color.DarkGreen
        Me.PanelDO3.Location = New System.Drawing.Point(130, 12)
        Me.PanelDO3.Name = "PanelDO3"
        Me.PanelDO3.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDO2
        '
        Me.PanelDO2.BackColor = System.Drawing.Color.DarkGreen
        Me.PanelDO2.Location = New System.Drawing.Point(90, 12)
        Me.PanelDO2.Name = "PanelDO2"
        Me.PanelDO2.Size = New System.Drawing.Size(23, 23)
        '
        'PanelDO1
        '
        Me.PanelDO1.BackColor = System.Drawing.Color.DarkGreen
        Me.PanelDO1.Location = New System.Drawing.Point(50, 12)
        Me.PanelDO1.Name = "PanelDO1"
        Me.PanelDO1.Size = New System.Drawing.Size(23, 23)
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(3, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 33)
        Me.Label3.Text = "DO"
        '
        'Timer1
        '
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(468, 37)
        Me.Label1.Text = "Please plug one I-87055W in slot 0 of the WinPAC-8xx7 "
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(493, 295)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelDI8)
        Me.Controls.Add(Me.PanelDI7)
        Me.Controls.Add(Me.PanelDI6)
        Me.Controls.Add(Me.PanelDI5)
        Me.Controls.Add(Me.PanelDI4)
        Me.Controls.Add(Me.PanelDI3)
        Me.Controls.Add(Me.PanelDI2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PanelDI1)
        Me.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Name = "Form1"
        Me.Text = "WinPAC-8xx7 VB.net 2008 Demo 1 - demo_vb01"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

	End Sub
	Friend WithEvents PanelDI1 As System.Windows.Forms.Panel
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents PanelDI2 As System.Windows.Forms.Panel
	Friend WithEvents PanelDI4 As System.Windows.Forms.Panel
	Friend WithEvents PanelDI3 As System.Windows.Forms.Panel
	Friend WithEvents PanelDI8 As System.Windows.Forms.Panel
	Friend WithEvents PanelDI7 As System.Windows.Forms.Panel
	Friend WithEvents PanelDI6 As System.Windows.Forms.Panel
	Friend WithEvents PanelDI5 As System.Windows.Forms.Panel
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents PanelDO8 As System.Windows.Forms.Panel
	Friend WithEvents PanelDO7 As System.Windows.Forms.Panel
	Friend WithEvents PanelDO6 As System.Windows.Forms.Panel
	Friend WithEvents PanelDO5 As System.Windows.Forms.Panel
	Friend WithEvents PanelDO4 As System.Windows.Forms.Panel
	Friend WithEvents PanelDO3 As System.Windows.Forms.Panel
	Friend WithEvents PanelDO2 As System.Windows.Forms.Panel
	Friend WithEvents PanelDO1 As System.Windows.Forms.Panel
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents ON_01 As System.Windows.Forms.Button
	Friend WithEvents ON_04 As System.Windows.Forms.Button
	Friend WithEvents ON_03 As System.Windows.Forms.Button
	Friend WithEvents ON_02 As System.Windows.Forms.Button
	Friend WithEvents OFF_04 As System.Windows.Forms.Button
	Friend WithEvents OFF_03 As System.Windows.Forms.Button
	Friend WithEvents OFF_02 As System.Windows.Forms.Button
	Friend WithEvents OFF_01 As System.Windows.Forms.Button
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
