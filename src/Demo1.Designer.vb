Partial Public Class Demo1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	'Form 覆寫 Dispose 以清除元件清單。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
	    MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents TextBoxDO As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDO4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDO2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDO3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDO1 As System.Windows.Forms.TextBox

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具來進行修改。
    '請不要使用程式碼編輯器進行修改。
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Demo1))
        Me.TextBoxDO = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBoxDO4 = New System.Windows.Forms.TextBox()
        Me.TextBoxDO2 = New System.Windows.Forms.TextBox()
        Me.TextBoxDO3 = New System.Windows.Forms.TextBox()
        Me.TextBoxDO1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        '
        'TextBoxDO
        '
        Me.TextBoxDO.Enabled = False
        Me.TextBoxDO.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxDO.Location = New System.Drawing.Point(24, 16)
        Me.TextBoxDO.Size = New System.Drawing.Size(96, 32)
        Me.TextBoxDO.Text = "I-8077"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightYellow
        Me.Panel1.Controls.Add(Me.TextBoxDO4)
        Me.Panel1.Controls.Add(Me.TextBoxDO2)
        Me.Panel1.Controls.Add(Me.TextBoxDO3)
        Me.Panel1.Controls.Add(Me.TextBoxDO1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Location = New System.Drawing.Point(56, 128)
        Me.Panel1.Size = New System.Drawing.Size(272, 224)
        '
        'TextBoxDO4
        '
        Me.TextBoxDO4.Enabled = False
        Me.TextBoxDO4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxDO4.Location = New System.Drawing.Point(96, 176)
        Me.TextBoxDO4.ReadOnly = True
        Me.TextBoxDO4.Size = New System.Drawing.Size(48, 32)
        Me.TextBoxDO4.Text = "4"
        '
        'TextBoxDO2
        '
        Me.TextBoxDO2.Enabled = False
        Me.TextBoxDO2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxDO2.Location = New System.Drawing.Point(96, 80)
        Me.TextBoxDO2.ReadOnly = True
        Me.TextBoxDO2.Size = New System.Drawing.Size(48, 32)
        Me.TextBoxDO2.Text = "2"
        '
        'TextBoxDO3
        '
        Me.TextBoxDO3.Enabled = False
        Me.TextBoxDO3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxDO3.Location = New System.Drawing.Point(96, 128)
        Me.TextBoxDO3.ReadOnly = True
        Me.TextBoxDO3.Size = New System.Drawing.Size(48, 32)
        Me.TextBoxDO3.Text = "3"
        '
        'TextBoxDO1
        '
        Me.TextBoxDO1.Enabled = False
        Me.TextBoxDO1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.TextBoxDO1.Location = New System.Drawing.Point(96, 32)
        Me.TextBoxDO1.ReadOnly = True
        Me.TextBoxDO1.Size = New System.Drawing.Size(48, 32)
        Me.TextBoxDO1.Text = "1"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(152, 32)
        Me.Button1.Size = New System.Drawing.Size(48, 32)
        Me.Button1.Text = "On"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(80, 8)
        Me.Label5.Size = New System.Drawing.Size(96, 20)
        Me.Label5.Text = "Modbus No."
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(208, 32)
        Me.Button2.Size = New System.Drawing.Size(48, 32)
        Me.Button2.Text = "Off"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(24, 32)
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.Text = "DO1"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(24, 80)
        Me.Label6.Size = New System.Drawing.Size(56, 20)
        Me.Label6.Text = "DO2"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(24, 128)
        Me.Label7.Size = New System.Drawing.Size(64, 20)
        Me.Label7.Text = "DO3"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(24, 176)
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.Text = "DO4"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(152, 80)
        Me.Button3.Size = New System.Drawing.Size(48, 32)
        Me.Button3.Text = "On"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Button4.Location = New System.Drawing.Point(208, 80)
        Me.Button4.Size = New System.Drawing.Size(48, 32)
        Me.Button4.Text = "Off"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Button6.Location = New System.Drawing.Point(208, 128)
        Me.Button6.Size = New System.Drawing.Size(48, 32)
        Me.Button6.Text = "Off"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Button5.Location = New System.Drawing.Point(152, 128)
        Me.Button5.Size = New System.Drawing.Size(48, 32)
        Me.Button5.Text = "On"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Button7.Location = New System.Drawing.Point(152, 176)
        Me.Button7.Size = New System.Drawing.Size(48, 32)
        Me.Button7.Text = "On"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Button8.Location = New System.Drawing.Point(208, 176)
        Me.Button8.Size = New System.Drawing.Size(48, 32)
        Me.Button8.Text = "Off"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Size = New System.Drawing.Size(368, 40)
        Me.Label2.Text = "Please download ISaGRAF project VbDmo_01 to W-8xx7.  Slot 1: I-8077"
        '
        'Demo1
        '
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(386, 376)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxDO)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(200, 50)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Text = "VB.NET DEMO 1"

    End Sub

#End Region

End Class
