<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DeviceNum = New System.Windows.Forms.ComboBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.P0D7 = New System.Windows.Forms.Label()
        Me.P0D6 = New System.Windows.Forms.Label()
        Me.P0D5 = New System.Windows.Forms.Label()
        Me.P0D4 = New System.Windows.Forms.Label()
        Me.P0D3 = New System.Windows.Forms.Label()
        Me.P0D2 = New System.Windows.Forms.Label()
        Me.P0D1 = New System.Windows.Forms.Label()
        Me.P0D0 = New System.Windows.Forms.Label()
        Me.PinLable7 = New System.Windows.Forms.Label()
        Me.PinLable6 = New System.Windows.Forms.Label()
        Me.PinLable5 = New System.Windows.Forms.Label()
        Me.PinLable4 = New System.Windows.Forms.Label()
        Me.PinLable3 = New System.Windows.Forms.Label()
        Me.PinLable2 = New System.Windows.Forms.Label()
        Me.PinLable1 = New System.Windows.Forms.Label()
        Me.PinLable0 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.P1D7 = New System.Windows.Forms.Button()
        Me.P1D6 = New System.Windows.Forms.Button()
        Me.P1D5 = New System.Windows.Forms.Button()
        Me.P1D4 = New System.Windows.Forms.Button()
        Me.P1D3 = New System.Windows.Forms.Button()
        Me.P1D2 = New System.Windows.Forms.Button()
        Me.P1D1 = New System.Windows.Forms.Button()
        Me.P1D0 = New System.Windows.Forms.Button()
        Me.PoutLable7 = New System.Windows.Forms.Label()
        Me.PoutLable6 = New System.Windows.Forms.Label()
        Me.PoutLable5 = New System.Windows.Forms.Label()
        Me.PoutLable4 = New System.Windows.Forms.Label()
        Me.PoutLable3 = New System.Windows.Forms.Label()
        Me.PoutLable2 = New System.Windows.Forms.Label()
        Me.PoutLable1 = New System.Windows.Forms.Label()
        Me.PoutLable0 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ADC7 = New System.Windows.Forms.Label()
        Me.ADC6 = New System.Windows.Forms.Label()
        Me.ADC5 = New System.Windows.Forms.Label()
        Me.ADC4 = New System.Windows.Forms.Label()
        Me.ADC3 = New System.Windows.Forms.Label()
        Me.ADC2 = New System.Windows.Forms.Label()
        Me.ADC1 = New System.Windows.Forms.Label()
        Me.ADC0 = New System.Windows.Forms.Label()
        Me.ADCLabel7 = New System.Windows.Forms.Label()
        Me.ADCLabel6 = New System.Windows.Forms.Label()
        Me.ADCLabel5 = New System.Windows.Forms.Label()
        Me.ADCLabel4 = New System.Windows.Forms.Label()
        Me.ADCLabel3 = New System.Windows.Forms.Label()
        Me.ADCLabel2 = New System.Windows.Forms.Label()
        Me.ADCLabel1 = New System.Windows.Forms.Label()
        Me.ADCLabel0 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(103, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 27)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Open"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(9, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 71)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Read from Address 0"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DeviceNum
        '
        Me.DeviceNum.DropDownHeight = 250
        Me.DeviceNum.FormattingEnabled = True
        Me.DeviceNum.IntegralHeight = False
        Me.DeviceNum.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14"})
        Me.DeviceNum.Location = New System.Drawing.Point(47, 12)
        Me.DeviceNum.Name = "DeviceNum"
        Me.DeviceNum.Size = New System.Drawing.Size(42, 20)
        Me.DeviceNum.TabIndex = 7
        Me.DeviceNum.Text = "0"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(223, 12)
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.Size = New System.Drawing.Size(267, 27)
        Me.Text1.TabIndex = 8
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(9, 205)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 93)
        Me.Button7.TabIndex = 9
        Me.Button7.Text = "Get AD 0~10V ADC"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 12)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "S2 : "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.P0D7)
        Me.GroupBox1.Controls.Add(Me.P0D6)
        Me.GroupBox1.Controls.Add(Me.P0D5)
        Me.GroupBox1.Controls.Add(Me.P0D4)
        Me.GroupBox1.Controls.Add(Me.P0D3)
        Me.GroupBox1.Controls.Add(Me.P0D2)
        Me.GroupBox1.Controls.Add(Me.P0D1)
        Me.GroupBox1.Controls.Add(Me.P0D0)
        Me.GroupBox1.Controls.Add(Me.PinLable7)
        Me.GroupBox1.Controls.Add(Me.PinLable6)
        Me.GroupBox1.Controls.Add(Me.PinLable5)
        Me.GroupBox1.Controls.Add(Me.PinLable4)
        Me.GroupBox1.Controls.Add(Me.PinLable3)
        Me.GroupBox1.Controls.Add(Me.PinLable2)
        Me.GroupBox1.Controls.Add(Me.PinLable1)
        Me.GroupBox1.Controls.Add(Me.PinLable0)
        Me.GroupBox1.Location = New System.Drawing.Point(98, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 71)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "JP3-In"
        '
        'P0D7
        '
        Me.P0D7.AutoSize = True
        Me.P0D7.Location = New System.Drawing.Point(269, 45)
        Me.P0D7.Name = "P0D7"
        Me.P0D7.Size = New System.Drawing.Size(0, 12)
        Me.P0D7.TabIndex = 15
        '
        'P0D6
        '
        Me.P0D6.AutoSize = True
        Me.P0D6.Location = New System.Drawing.Point(228, 45)
        Me.P0D6.Name = "P0D6"
        Me.P0D6.Size = New System.Drawing.Size(0, 12)
        Me.P0D6.TabIndex = 14
        '
        'P0D5
        '
        Me.P0D5.AutoSize = True
        Me.P0D5.Location = New System.Drawing.Point(187, 45)
        Me.P0D5.Name = "P0D5"
        Me.P0D5.Size = New System.Drawing.Size(0, 12)
        Me.P0D5.TabIndex = 13
        '
        'P0D4
        '
        Me.P0D4.AutoSize = True
        Me.P0D4.Location = New System.Drawing.Point(152, 45)
        Me.P0D4.Name = "P0D4"
        Me.P0D4.Size = New System.Drawing.Size(0, 12)
        Me.P0D4.TabIndex = 12
        '
        'P0D3
        '
        Me.P0D3.AutoSize = True
        Me.P0D3.Location = New System.Drawing.Point(117, 45)
        Me.P0D3.Name = "P0D3"
        Me.P0D3.Size = New System.Drawing.Size(0, 12)
        Me.P0D3.TabIndex = 11
        '
        'P0D2
        '
        Me.P0D2.AutoSize = True
        Me.P0D2.Location = New System.Drawing.Point(82, 45)
        Me.P0D2.Name = "P0D2"
        Me.P0D2.Size = New System.Drawing.Size(0, 12)
        Me.P0D2.TabIndex = 10
        '
        'P0D1
        '
        Me.P0D1.AutoSize = True
        Me.P0D1.Location = New System.Drawing.Point(47, 45)
        Me.P0D1.Name = "P0D1"
        Me.P0D1.Size = New System.Drawing.Size(0, 12)
        Me.P0D1.TabIndex = 9
        '
        'P0D0
        '
        Me.P0D0.AutoSize = True
        Me.P0D0.Location = New System.Drawing.Point(12, 45)
        Me.P0D0.Name = "P0D0"
        Me.P0D0.Size = New System.Drawing.Size(0, 12)
        Me.P0D0.TabIndex = 8
        '
        'PinLable7
        '
        Me.PinLable7.AutoSize = True
        Me.PinLable7.Location = New System.Drawing.Point(269, 22)
        Me.PinLable7.Name = "PinLable7"
        Me.PinLable7.Size = New System.Drawing.Size(35, 12)
        Me.PinLable7.TabIndex = 7
        Me.PinLable7.Text = "Pin.12"
        '
        'PinLable6
        '
        Me.PinLable6.AutoSize = True
        Me.PinLable6.Location = New System.Drawing.Point(228, 22)
        Me.PinLable6.Name = "PinLable6"
        Me.PinLable6.Size = New System.Drawing.Size(35, 12)
        Me.PinLable6.TabIndex = 6
        Me.PinLable6.Text = "Pin.11"
        '
        'PinLable5
        '
        Me.PinLable5.AutoSize = True
        Me.PinLable5.Location = New System.Drawing.Point(187, 22)
        Me.PinLable5.Name = "PinLable5"
        Me.PinLable5.Size = New System.Drawing.Size(35, 12)
        Me.PinLable5.TabIndex = 5
        Me.PinLable5.Text = "Pin.10"
        '
        'PinLable4
        '
        Me.PinLable4.AutoSize = True
        Me.PinLable4.Location = New System.Drawing.Point(152, 22)
        Me.PinLable4.Name = "PinLable4"
        Me.PinLable4.Size = New System.Drawing.Size(29, 12)
        Me.PinLable4.TabIndex = 4
        Me.PinLable4.Text = "Pin.9"
        '
        'PinLable3
        '
        Me.PinLable3.AutoSize = True
        Me.PinLable3.Location = New System.Drawing.Point(117, 22)
        Me.PinLable3.Name = "PinLable3"
        Me.PinLable3.Size = New System.Drawing.Size(29, 12)
        Me.PinLable3.TabIndex = 3
        Me.PinLable3.Text = "Pin.8"
        '
        'PinLable2
        '
        Me.PinLable2.AutoSize = True
        Me.PinLable2.Location = New System.Drawing.Point(82, 22)
        Me.PinLable2.Name = "PinLable2"
        Me.PinLable2.Size = New System.Drawing.Size(29, 12)
        Me.PinLable2.TabIndex = 2
        Me.PinLable2.Text = "Pin.7"
        '
        'PinLable1
        '
        Me.PinLable1.AutoSize = True
        Me.PinLable1.Location = New System.Drawing.Point(47, 22)
        Me.PinLable1.Name = "PinLable1"
        Me.PinLable1.Size = New System.Drawing.Size(29, 12)
        Me.PinLable1.TabIndex = 1
        Me.PinLable1.Text = "Pin.6"
        '
        'PinLable0
        '
        Me.PinLable0.AutoSize = True
        Me.PinLable0.Location = New System.Drawing.Point(12, 22)
        Me.PinLable0.Name = "PinLable0"
        Me.PinLable0.Size = New System.Drawing.Size(29, 12)
        Me.PinLable0.TabIndex = 0
        Me.PinLable0.Text = "Pin.5"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.P1D7)
        Me.GroupBox2.Controls.Add(Me.P1D6)
        Me.GroupBox2.Controls.Add(Me.P1D5)
        Me.GroupBox2.Controls.Add(Me.P1D4)
        Me.GroupBox2.Controls.Add(Me.P1D3)
        Me.GroupBox2.Controls.Add(Me.P1D2)
        Me.GroupBox2.Controls.Add(Me.P1D1)
        Me.GroupBox2.Controls.Add(Me.P1D0)
        Me.GroupBox2.Controls.Add(Me.PoutLable7)
        Me.GroupBox2.Controls.Add(Me.PoutLable6)
        Me.GroupBox2.Controls.Add(Me.PoutLable5)
        Me.GroupBox2.Controls.Add(Me.PoutLable4)
        Me.GroupBox2.Controls.Add(Me.PoutLable3)
        Me.GroupBox2.Controls.Add(Me.PoutLable2)
        Me.GroupBox2.Controls.Add(Me.PoutLable1)
        Me.GroupBox2.Controls.Add(Me.PoutLable0)
        Me.GroupBox2.Location = New System.Drawing.Point(98, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 71)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "JP3-Out"
        '
        'P1D7
        '
        Me.P1D7.Location = New System.Drawing.Point(300, 33)
        Me.P1D7.Name = "P1D7"
        Me.P1D7.Size = New System.Drawing.Size(25, 25)
        Me.P1D7.TabIndex = 15
        Me.P1D7.Text = "0"
        Me.P1D7.UseVisualStyleBackColor = True
        '
        'P1D6
        '
        Me.P1D6.Location = New System.Drawing.Point(263, 33)
        Me.P1D6.Name = "P1D6"
        Me.P1D6.Size = New System.Drawing.Size(25, 25)
        Me.P1D6.TabIndex = 14
        Me.P1D6.Text = "0"
        Me.P1D6.UseVisualStyleBackColor = True
        '
        'P1D5
        '
        Me.P1D5.Location = New System.Drawing.Point(222, 33)
        Me.P1D5.Name = "P1D5"
        Me.P1D5.Size = New System.Drawing.Size(25, 25)
        Me.P1D5.TabIndex = 13
        Me.P1D5.Text = "0"
        Me.P1D5.UseVisualStyleBackColor = True
        '
        'P1D4
        '
        Me.P1D4.Location = New System.Drawing.Point(181, 33)
        Me.P1D4.Name = "P1D4"
        Me.P1D4.Size = New System.Drawing.Size(25, 25)
        Me.P1D4.TabIndex = 12
        Me.P1D4.Text = "0"
        Me.P1D4.UseVisualStyleBackColor = True
        '
        'P1D3
        '
        Me.P1D3.Location = New System.Drawing.Point(140, 33)
        Me.P1D3.Name = "P1D3"
        Me.P1D3.Size = New System.Drawing.Size(25, 25)
        Me.P1D3.TabIndex = 11
        Me.P1D3.Text = "0"
        Me.P1D3.UseVisualStyleBackColor = True
        '
        'P1D2
        '
        Me.P1D2.Location = New System.Drawing.Point(99, 33)
        Me.P1D2.Name = "P1D2"
        Me.P1D2.Size = New System.Drawing.Size(25, 25)
        Me.P1D2.TabIndex = 10
        Me.P1D2.Text = "0"
        Me.P1D2.UseVisualStyleBackColor = True
        '
        'P1D1
        '
        Me.P1D1.Location = New System.Drawing.Point(58, 33)
        Me.P1D1.Name = "P1D1"
        Me.P1D1.Size = New System.Drawing.Size(25, 25)
        Me.P1D1.TabIndex = 9
        Me.P1D1.Text = "0"
        Me.P1D1.UseVisualStyleBackColor = True
        '
        'P1D0
        '
        Me.P1D0.Location = New System.Drawing.Point(17, 33)
        Me.P1D0.Name = "P1D0"
        Me.P1D0.Size = New System.Drawing.Size(25, 25)
        Me.P1D0.TabIndex = 8
        Me.P1D0.Text = "0"
        Me.P1D0.UseVisualStyleBackColor = True
        '
        'PoutLable7
        '
        Me.PoutLable7.AutoSize = True
        Me.PoutLable7.Location = New System.Drawing.Point(298, 18)
        Me.PoutLable7.Name = "PoutLable7"
        Me.PoutLable7.Size = New System.Drawing.Size(35, 12)
        Me.PoutLable7.TabIndex = 7
        Me.PoutLable7.Text = "Pin.20"
        '
        'PoutLable6
        '
        Me.PoutLable6.AutoSize = True
        Me.PoutLable6.Location = New System.Drawing.Point(261, 18)
        Me.PoutLable6.Name = "PoutLable6"
        Me.PoutLable6.Size = New System.Drawing.Size(35, 12)
        Me.PoutLable6.TabIndex = 6
        Me.PoutLable6.Text = "Pin.19"
        '
        'PoutLable5
        '
        Me.PoutLable5.AutoSize = True
        Me.PoutLable5.Location = New System.Drawing.Point(220, 18)
        Me.PoutLable5.Name = "PoutLable5"
        Me.PoutLable5.Size = New System.Drawing.Size(35, 12)
        Me.PoutLable5.TabIndex = 5
        Me.PoutLable5.Text = "Pin.18"
        '
        'PoutLable4
        '
        Me.PoutLable4.AutoSize = True
        Me.PoutLable4.Location = New System.Drawing.Point(179, 18)
        Me.PoutLable4.Name = "PoutLable4"
        Me.PoutLable4.Size = New System.Drawing.Size(35, 12)
        Me.PoutLable4.TabIndex = 4
        Me.PoutLable4.Text = "Pin.17"
        '
        'PoutLable3
        '
        Me.PoutLable3.AutoSize = True
        Me.PoutLable3.Location = New System.Drawing.Point(138, 18)
        Me.PoutLable3.Name = "PoutLable3"
        Me.PoutLable3.Size = New System.Drawing.Size(35, 12)
        Me.PoutLable3.TabIndex = 3
        Me.PoutLable3.Text = "Pin.16"
        '
        'PoutLable2
        '
        Me.PoutLable2.AutoSize = True
        Me.PoutLable2.Location = New System.Drawing.Point(97, 18)
        Me.PoutLable2.Name = "PoutLable2"
        Me.PoutLable2.Size = New System.Drawing.Size(35, 12)
        Me.PoutLable2.TabIndex = 2
        Me.PoutLable2.Text = "Pin.15"
        '
        'PoutLable1
        '
        Me.PoutLable1.AutoSize = True
        Me.PoutLable1.Location = New System.Drawing.Point(56, 18)
        Me.PoutLable1.Name = "PoutLable1"
        Me.PoutLable1.Size = New System.Drawing.Size(35, 12)
        Me.PoutLable1.TabIndex = 1
        Me.PoutLable1.Text = "Pin.14"
        '
        'PoutLable0
        '
        Me.PoutLable0.AutoSize = True
        Me.PoutLable0.Location = New System.Drawing.Point(15, 18)
        Me.PoutLable0.Name = "PoutLable0"
        Me.PoutLable0.Size = New System.Drawing.Size(35, 12)
        Me.PoutLable0.TabIndex = 0
        Me.PoutLable0.Text = "Pin.13"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ADC7)
        Me.GroupBox3.Controls.Add(Me.ADC6)
        Me.GroupBox3.Controls.Add(Me.ADC5)
        Me.GroupBox3.Controls.Add(Me.ADC4)
        Me.GroupBox3.Controls.Add(Me.ADC3)
        Me.GroupBox3.Controls.Add(Me.ADC2)
        Me.GroupBox3.Controls.Add(Me.ADC1)
        Me.GroupBox3.Controls.Add(Me.ADC0)
        Me.GroupBox3.Controls.Add(Me.ADCLabel7)
        Me.GroupBox3.Controls.Add(Me.ADCLabel6)
        Me.GroupBox3.Controls.Add(Me.ADCLabel5)
        Me.GroupBox3.Controls.Add(Me.ADCLabel4)
        Me.GroupBox3.Controls.Add(Me.ADCLabel3)
        Me.GroupBox3.Controls.Add(Me.ADCLabel2)
        Me.GroupBox3.Controls.Add(Me.ADCLabel1)
        Me.GroupBox3.Controls.Add(Me.ADCLabel0)
        Me.GroupBox3.Location = New System.Drawing.Point(98, 205)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(392, 93)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "JP4"
        '
        'ADC7
        '
        Me.ADC7.AutoSize = True
        Me.ADC7.Location = New System.Drawing.Point(342, 69)
        Me.ADC7.Name = "ADC7"
        Me.ADC7.Size = New System.Drawing.Size(35, 12)
        Me.ADC7.TabIndex = 15
        Me.ADC7.Text = "ADC7"
        '
        'ADC6
        '
        Me.ADC6.AutoSize = True
        Me.ADC6.Location = New System.Drawing.Point(292, 69)
        Me.ADC6.Name = "ADC6"
        Me.ADC6.Size = New System.Drawing.Size(35, 12)
        Me.ADC6.TabIndex = 14
        Me.ADC6.Text = "ADC6"
        '
        'ADC5
        '
        Me.ADC5.AutoSize = True
        Me.ADC5.Location = New System.Drawing.Point(242, 69)
        Me.ADC5.Name = "ADC5"
        Me.ADC5.Size = New System.Drawing.Size(35, 12)
        Me.ADC5.TabIndex = 13
        Me.ADC5.Text = "ADC5"
        '
        'ADC4
        '
        Me.ADC4.AutoSize = True
        Me.ADC4.Location = New System.Drawing.Point(192, 69)
        Me.ADC4.Name = "ADC4"
        Me.ADC4.Size = New System.Drawing.Size(35, 12)
        Me.ADC4.TabIndex = 12
        Me.ADC4.Text = "ADC4"
        '
        'ADC3
        '
        Me.ADC3.AutoSize = True
        Me.ADC3.Location = New System.Drawing.Point(147, 69)
        Me.ADC3.Name = "ADC3"
        Me.ADC3.Size = New System.Drawing.Size(35, 12)
        Me.ADC3.TabIndex = 11
        Me.ADC3.Text = "ADC3"
        '
        'ADC2
        '
        Me.ADC2.AutoSize = True
        Me.ADC2.Location = New System.Drawing.Point(103, 69)
        Me.ADC2.Name = "ADC2"
        Me.ADC2.Size = New System.Drawing.Size(35, 12)
        Me.ADC2.TabIndex = 10
        Me.ADC2.Text = "ADC2"
        '
        'ADC1
        '
        Me.ADC1.AutoSize = True
        Me.ADC1.Location = New System.Drawing.Point(59, 69)
        Me.ADC1.Name = "ADC1"
        Me.ADC1.Size = New System.Drawing.Size(35, 12)
        Me.ADC1.TabIndex = 9
        Me.ADC1.Text = "ADC1"
        '
        'ADC0
        '
        Me.ADC0.AutoSize = True
        Me.ADC0.Location = New System.Drawing.Point(15, 69)
        Me.ADC0.Name = "ADC0"
        Me.ADC0.Size = New System.Drawing.Size(35, 12)
        Me.ADC0.TabIndex = 8
        Me.ADC0.Text = "ADC0"
        '
        'ADCLabel7
        '
        Me.ADCLabel7.AutoSize = True
        Me.ADCLabel7.Location = New System.Drawing.Point(342, 22)
        Me.ADCLabel7.Name = "ADCLabel7"
        Me.ADCLabel7.Size = New System.Drawing.Size(44, 24)
        Me.ADCLabel7.TabIndex = 7
        Me.ADCLabel7.Text = "+Pin.17 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-Pin.18"
        '
        'ADCLabel6
        '
        Me.ADCLabel6.AutoSize = True
        Me.ADCLabel6.Location = New System.Drawing.Point(292, 22)
        Me.ADCLabel6.Name = "ADCLabel6"
        Me.ADCLabel6.Size = New System.Drawing.Size(44, 24)
        Me.ADCLabel6.TabIndex = 6
        Me.ADCLabel6.Text = "+Pin.15 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-Pin.16"
        '
        'ADCLabel5
        '
        Me.ADCLabel5.AutoSize = True
        Me.ADCLabel5.Location = New System.Drawing.Point(242, 22)
        Me.ADCLabel5.Name = "ADCLabel5"
        Me.ADCLabel5.Size = New System.Drawing.Size(44, 24)
        Me.ADCLabel5.TabIndex = 5
        Me.ADCLabel5.Text = "+Pin.13 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-Pin.14"
        '
        'ADCLabel4
        '
        Me.ADCLabel4.AutoSize = True
        Me.ADCLabel4.Location = New System.Drawing.Point(192, 22)
        Me.ADCLabel4.Name = "ADCLabel4"
        Me.ADCLabel4.Size = New System.Drawing.Size(44, 24)
        Me.ADCLabel4.TabIndex = 4
        Me.ADCLabel4.Text = "+Pin.11 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-Pin.12"
        '
        'ADCLabel3
        '
        Me.ADCLabel3.AutoSize = True
        Me.ADCLabel3.Location = New System.Drawing.Point(147, 22)
        Me.ADCLabel3.Name = "ADCLabel3"
        Me.ADCLabel3.Size = New System.Drawing.Size(39, 24)
        Me.ADCLabel3.TabIndex = 3
        Me.ADCLabel3.Text = "+Pin.9 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-Pin.10"
        '
        'ADCLabel2
        '
        Me.ADCLabel2.AutoSize = True
        Me.ADCLabel2.Location = New System.Drawing.Point(103, 22)
        Me.ADCLabel2.Name = "ADCLabel2"
        Me.ADCLabel2.Size = New System.Drawing.Size(38, 24)
        Me.ADCLabel2.TabIndex = 2
        Me.ADCLabel2.Text = "+Pin.7 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-Pin.8"
        '
        'ADCLabel1
        '
        Me.ADCLabel1.AutoSize = True
        Me.ADCLabel1.Location = New System.Drawing.Point(59, 22)
        Me.ADCLabel1.Name = "ADCLabel1"
        Me.ADCLabel1.Size = New System.Drawing.Size(38, 24)
        Me.ADCLabel1.TabIndex = 1
        Me.ADCLabel1.Text = "+Pin.5 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-Pin.6"
        '
        'ADCLabel0
        '
        Me.ADCLabel0.AutoSize = True
        Me.ADCLabel0.Location = New System.Drawing.Point(15, 22)
        Me.ADCLabel0.Name = "ADCLabel0"
        Me.ADCLabel0.Size = New System.Drawing.Size(38, 24)
        Me.ADCLabel0.TabIndex = 0
        Me.ADCLabel0.Text = "+Pin.3 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-Pin.4"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 307)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.DeviceNum)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "USB LAB KIT"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DeviceNum As System.Windows.Forms.ComboBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PinLable0 As System.Windows.Forms.Label
    Friend WithEvents PinLable7 As System.Windows.Forms.Label
    Friend WithEvents PinLable6 As System.Windows.Forms.Label
    Friend WithEvents PinLable5 As System.Windows.Forms.Label
    Friend WithEvents PinLable4 As System.Windows.Forms.Label
    Friend WithEvents PinLable3 As System.Windows.Forms.Label
    Friend WithEvents PinLable2 As System.Windows.Forms.Label
    Friend WithEvents PinLable1 As System.Windows.Forms.Label
    Friend WithEvents P0D7 As System.Windows.Forms.Label
    Friend WithEvents P0D6 As System.Windows.Forms.Label
    Friend WithEvents P0D5 As System.Windows.Forms.Label
    Friend WithEvents P0D4 As System.Windows.Forms.Label
    Friend WithEvents P0D3 As System.Windows.Forms.Label
    Friend WithEvents P0D2 As System.Windows.Forms.Label
    Friend WithEvents P0D1 As System.Windows.Forms.Label
    Friend WithEvents P0D0 As System.Windows.Forms.Label
    Friend WithEvents PoutLable6 As System.Windows.Forms.Label
    Friend WithEvents PoutLable5 As System.Windows.Forms.Label
    Friend WithEvents PoutLable4 As System.Windows.Forms.Label
    Friend WithEvents PoutLable3 As System.Windows.Forms.Label
    Friend WithEvents PoutLable2 As System.Windows.Forms.Label
    Friend WithEvents PoutLable1 As System.Windows.Forms.Label
    Friend WithEvents PoutLable0 As System.Windows.Forms.Label
    Friend WithEvents P1D7 As System.Windows.Forms.Button
    Friend WithEvents P1D6 As System.Windows.Forms.Button
    Friend WithEvents P1D5 As System.Windows.Forms.Button
    Friend WithEvents P1D4 As System.Windows.Forms.Button
    Friend WithEvents P1D3 As System.Windows.Forms.Button
    Friend WithEvents P1D2 As System.Windows.Forms.Button
    Friend WithEvents P1D1 As System.Windows.Forms.Button
    Friend WithEvents P1D0 As System.Windows.Forms.Button
    Friend WithEvents PoutLable7 As System.Windows.Forms.Label
    Friend WithEvents ADCLabel0 As System.Windows.Forms.Label
    Friend WithEvents ADCLabel7 As System.Windows.Forms.Label
    Friend WithEvents ADCLabel6 As System.Windows.Forms.Label
    Friend WithEvents ADCLabel5 As System.Windows.Forms.Label
    Friend WithEvents ADCLabel4 As System.Windows.Forms.Label
    Friend WithEvents ADCLabel3 As System.Windows.Forms.Label
    Friend WithEvents ADCLabel2 As System.Windows.Forms.Label
    Friend WithEvents ADCLabel1 As System.Windows.Forms.Label
    Friend WithEvents ADC7 As System.Windows.Forms.Label
    Friend WithEvents ADC6 As System.Windows.Forms.Label
    Friend WithEvents ADC5 As System.Windows.Forms.Label
    Friend WithEvents ADC4 As System.Windows.Forms.Label
    Friend WithEvents ADC3 As System.Windows.Forms.Label
    Friend WithEvents ADC2 As System.Windows.Forms.Label
    Friend WithEvents ADC1 As System.Windows.Forms.Label
    Friend WithEvents ADC0 As System.Windows.Forms.Label

End Class
