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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AO_Value1 = New System.Windows.Forms.TextBox()
        Me.AO_Value2 = New System.Windows.Forms.TextBox()
        Me.AO_Value3 = New System.Windows.Forms.TextBox()
        Me.AO_Value4 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.AI_Value4 = New System.Windows.Forms.TextBox()
        Me.AI_Value3 = New System.Windows.Forms.TextBox()
        Me.AI_Value2 = New System.Windows.Forms.TextBox()
        Me.AI_Value1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(602, 127)
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(38, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(229, 23)
        Me.Label2.Text = "A/O (-10.0 to +10.0 Volt)"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(330, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(229, 23)
        Me.Label3.Text = "A/I (-10.0 to +10.0 Volt)"
        '
        'AO_Value1
        '
        Me.AO_Value1.Location = New System.Drawing.Point(38, 174)
        Me.AO_Value1.Name = "AO_Value1"
        Me.AO_Value1.Size = New System.Drawing.Size(114, 23)
        Me.AO_Value1.TabIndex = 4
        '
        'AO_Value2
        '
        Me.AO_Value2.Location = New System.Drawing.Point(38, 219)
        Me.AO_Value2.Name = "AO_Value2"
        Me.AO_Value2.Size = New System.Drawing.Size(114, 23)
        Me.AO_Value2.TabIndex = 5
        '
        'AO_Value3
        '
        Me.AO_Value3.Location = New System.Drawing.Point(38, 263)
        Me.AO_Value3.Name = "AO_Value3"
        Me.AO_Value3.Size = New System.Drawing.Size(114, 23)
        Me.AO_Value3.TabIndex = 6
        '
        'AO_Value4
        '
        Me.AO_Value4.Location = New System.Drawing.Point(38, 306)
        Me.AO_Value4.Name = "AO_Value4"
        Me.AO_Value4.Size = New System.Drawing.Size(114, 23)
        Me.AO_Value4.TabIndex = 7
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(168, 221)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(68, 25)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Go2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(168, 265)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(68, 25)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Go3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(168, 306)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(68, 25)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Go4"
        '
        'AI_Value4
        '
        Me.AI_Value4.Location = New System.Drawing.Point(375, 306)
        Me.AI_Value4.Name = "AI_Value4"
        Me.AI_Value4.Size = New System.Drawing.Size(114, 23)
        Me.AI_Value4.TabIndex = 18
        '
        'AI_Value3
        '
        Me.AI_Value3.Location = New System.Drawing.Point(375, 263)
        Me.AI_Value3.Name = "AI_Value3"
        Me.AI_Value3.Size = New System.Drawing.Size(114, 23)
        Me.AI_Value3.TabIndex = 17
        '
        'AI_Value2
        '
        Me.AI_Value2.Location = New System.Drawing.Point(375, 219)
        Me.AI_Value2.Name = "AI_Value2"
        Me.AI_Value2.Size = New System.Drawing.Size(114, 23)
        Me.AI_Value2.TabIndex = 16
        '
        'AI_Value1
        '
        Me.AI_Value1.Location = New System.Drawing.Point(375, 174)
        Me.AI_Value1.Name = "AI_Value1"
        Me.AI_Value1.Size = New System.Drawing.Size(114, 23)
        Me.AI_Value1.TabIndex = 15
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(616, 358)
        Me.Controls.Add(Me.AI_Value4)
        Me.Controls.Add(Me.AI_Value3)
        Me.Controls.Add(Me.AI_Value2)
        Me.Controls.Add(Me.AI_Value1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.AO_Value4)
        Me.Controls.Add(Me.AO_Value3)
        Me.Controls.Add(Me.AO_Value2)
        Me.Controls.Add(Me.AO_Value1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "WinPAC-8xx7 VB.net 2008 Demo 3 - demo_vb03"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AO_Value1 As System.Windows.Forms.TextBox
    Friend WithEvents AO_Value2 As System.Windows.Forms.TextBox
    Friend WithEvents AO_Value3 As System.Windows.Forms.TextBox
    Friend WithEvents AO_Value4 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents AI_Value4 As System.Windows.Forms.TextBox
    Friend WithEvents AI_Value3 As System.Windows.Forms.TextBox
    Friend WithEvents AI_Value2 As System.Windows.Forms.TextBox
    Friend WithEvents AI_Value1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
