Partial Class Aqua1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aqua1))
        Me.Label170.Size = New System.Drawing.Size(50, 13)
        Me.Label170.TabIndex = 10
        Me.Label170.Text = "Зарядка"
        Me.Label170.Visible = False
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(15, 189)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 13)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Батарея"
        Me.TextBox18.Location = New System.Drawing.Point(70, 186)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(45, 20)
        Me.TextBox18.TabIndex = 8
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox18, "Заряд аккумуляторной батареи")
        Me.TextBox22.Location = New System.Drawing.Point(70, 30)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(45, 20)
        Me.TextBox22.TabIndex = 7
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(11, 137)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 13)
        Me.Label40.TabIndex = 6
        Me.Label40.Text = "Редокс-2"
        Me.TextBox23.Location = New System.Drawing.Point(70, 56)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(45, 20)
        Me.TextBox23.TabIndex = 5
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(11, 111)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 13)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "Редокс-1"
        Me.TextBox24.Location = New System.Drawing.Point(70, 108)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(45, 20)
        Me.TextBox24.TabIndex = 3
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(33, 59)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(31, 13)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "РН-2"
        Me.TextBox25.Location = New System.Drawing.Point(70, 134)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(45, 20)
        Me.TextBox25.TabIndex = 1
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(33, 33)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(31, 13)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "РН-1"
        Me.GroupBox7.Controls.Add(Me.TextBox14)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.TextBox15)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.TextBox17)
        Me.GroupBox7.Controls.Add(Me.TextBox16)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.TextBox13)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.TextBox12)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.TextBox11)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.TextBox10)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(49, 26)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(125, 262)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Температура"
        Me.TextBox14.Location = New System.Drawing.Point(56, 134)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(36, 20)
        Me.TextBox14.TabIndex = 15
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(26, 215)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 13)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "№8"
        Me.TextBox15.Location = New System.Drawing.Point(56, 160)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(36, 20)
        Me.TextBox15.TabIndex = 13
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(26, 189)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 13)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "№7"
        Me.TextBox17.Location = New System.Drawing.Point(56, 212)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(36, 20)
        Me.TextBox17.TabIndex = 9
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox16.Location = New System.Drawing.Point(56, 186)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(36, 20)
        Me.TextBox16.TabIndex = 11
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(26, 163)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 13)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "№6"
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(26, 137)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 13)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "№5"
        Me.TextBox13.Location = New System.Drawing.Point(56, 108)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(36, 20)
        Me.TextBox13.TabIndex = 7
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(26, 111)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 13)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "№4"
        Me.TextBox12.Location = New System.Drawing.Point(56, 82)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(36, 20)
        Me.TextBox12.TabIndex = 5
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(26, 85)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 13)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "№3"
        Me.TextBox11.Location = New System.Drawing.Point(56, 56)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(36, 20)
        Me.TextBox11.TabIndex = 3
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(26, 59)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "№2"
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.Location = New System.Drawing.Point(56, 30)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(36, 20)
        Me.TextBox10.TabIndex = 1
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(26, 33)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 13)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "№1"
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 59)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(587, 408)
        Me.TabControl1.TabIndex = 0
        Me.TabPage9.Controls.Add(Me.Button16)
        Me.TabPage9.Controls.Add(Me.Button17)
        Me.TabPage9.Controls.Add(Me.GroupBox22)
        Me.TabPage9.Controls.Add(Me.GroupBox21)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(579, 382)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "ШИМ"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.Button16.Location = New System.Drawing.Point(312, 341)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(101, 24)
        Me.Button16.TabIndex = 85
        Me.Button16.Text = "Обновить"
        Me.ToolTip1.SetToolTip(Me.Button16, "Обновить данные")
        Me.Button16.UseVisualStyleBackColor = True
        Me.Button17.Location = New System.Drawing.Point(419, 341)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(122, 24)
        Me.Button17.TabIndex = 84
        Me.Button17.Text = "Отправить в МК"
        Me.ToolTip1.SetToolTip(Me.Button17, "Отправить новые данные в микроконтроллер")
        Me.Button17.UseVisualStyleBackColor = True
        Me.GroupBox22.Controls.Add(Me.Label169)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown88)
        Me.GroupBox22.Controls.Add(Me.Label159)
        Me.GroupBox22.Controls.Add(Me.Label156)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown85)
        Me.GroupBox22.Controls.Add(Me.ComboBox21)
        Me.GroupBox22.Controls.Add(Me.Label165)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown82)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown86)
        Me.GroupBox22.Controls.Add(Me.Label166)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown81)
        Me.GroupBox22.Controls.Add(Me.Label167)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown80)
        Me.GroupBox22.Controls.Add(Me.Label158)
        Me.GroupBox22.Controls.Add(Me.Label147)
        Me.GroupBox22.Controls.Add(Me.DateTimePicker27)
        Me.GroupBox22.Controls.Add(Me.DateTimePicker28)
        Me.GroupBox22.Controls.Add(Me.Label155)
        Me.GroupBox22.Controls.Add(Me.Label148)
        Me.GroupBox22.Controls.Add(Me.Label149)
        Me.GroupBox22.Controls.Add(Me.Label150)
        Me.GroupBox22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox22.Location = New System.Drawing.Point(39, 177)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(502, 158)
        Me.GroupBox22.TabIndex = 82
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "ШИМ 2 (Line 4)"
        Me.Label169.AutoSize = True
        Me.Label169.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label169.Location = New System.Drawing.Point(219, 99)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(169, 13)
        Me.Label169.TabIndex = 129
        Me.Label169.Text = "Номер температурного датчика"
        Me.NumericUpDown88.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown88.Location = New System.Drawing.Point(394, 97)
        Me.NumericUpDown88.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown88.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown88.Name = "NumericUpDown88"
        Me.NumericUpDown88.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown88.TabIndex = 128
        Me.NumericUpDown88.Value = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Label159.AutoSize = True
        Me.Label159.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label159.Location = New System.Drawing.Point(258, 125)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(130, 13)
        Me.Label159.TabIndex = 127
        Me.Label159.Text = "Максимальный уровень"
        Me.Label156.AutoSize = True
        Me.Label156.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label156.Location = New System.Drawing.Point(46, 125)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(124, 13)
        Me.Label156.TabIndex = 126
        Me.Label156.Text = "Минимальный уровень"
        Me.NumericUpDown85.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown85.DecimalPlaces = 1
        Me.NumericUpDown85.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown85.Location = New System.Drawing.Point(289, 71)
        Me.NumericUpDown85.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown85.Name = "NumericUpDown85"
        Me.NumericUpDown85.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown85.TabIndex = 122
        Me.NumericUpDown85.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"Не активен", "Таймер", "Температура"})
        Me.ComboBox21.Location = New System.Drawing.Point(6, 23)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox21.TabIndex = 125
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(455, 73)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(33, 13)
        Me.Label165.TabIndex = 124
        Me.Label165.Text = "град."
        Me.NumericUpDown82.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown82.Location = New System.Drawing.Point(394, 123)
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown82.TabIndex = 118
        Me.NumericUpDown82.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown86.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown86.DecimalPlaces = 1
        Me.NumericUpDown86.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown86.Location = New System.Drawing.Point(394, 71)
        Me.NumericUpDown86.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown86.Name = "NumericUpDown86"
        Me.NumericUpDown86.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown86.TabIndex = 121
        Me.NumericUpDown86.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(356, 73)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(32, 13)
        Me.Label166.TabIndex = 120
        Me.Label166.Text = "t max"
        Me.NumericUpDown81.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown81.Location = New System.Drawing.Point(176, 123)
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown81.TabIndex = 117
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(215, 73)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(68, 13)
        Me.Label167.TabIndex = 123
        Me.Label167.Text = "t включения"
        Me.NumericUpDown80.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown80.Location = New System.Drawing.Point(394, 45)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown80.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        Me.NumericUpDown80.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown80.TabIndex = 116
        Me.NumericUpDown80.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(455, 125)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(15, 13)
        Me.Label158.TabIndex = 97
        Me.Label158.Text = "%"
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(351, 23)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(37, 13)
        Me.Label147.TabIndex = 115
        Me.Label147.Text = "Выкл."
        Me.DateTimePicker27.CustomFormat = "HH:mm"
        Me.DateTimePicker27.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker27.Location = New System.Drawing.Point(289, 19)
        Me.DateTimePicker27.Name = "DateTimePicker27"
        Me.DateTimePicker27.ShowUpDown = True
        Me.DateTimePicker27.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker27.TabIndex = 114
        Me.ToolTip1.SetToolTip(Me.DateTimePicker27, "Время включения ШИМ")
        Me.DateTimePicker27.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        Me.DateTimePicker28.CustomFormat = "HH:mm"
        Me.DateTimePicker28.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker28.Location = New System.Drawing.Point(394, 19)
        Me.DateTimePicker28.Name = "DateTimePicker28"
        Me.DateTimePicker28.ShowUpDown = True
        Me.DateTimePicker28.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker28.TabIndex = 113
        Me.ToolTip1.SetToolTip(Me.DateTimePicker28, "Время остановки")
        Me.DateTimePicker28.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(237, 125)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(15, 13)
        Me.Label155.TabIndex = 94
        Me.Label155.Text = "%"
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(254, 23)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(29, 13)
        Me.Label148.TabIndex = 112
        Me.Label148.Text = "Вкл."
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(455, 47)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(30, 13)
        Me.Label149.TabIndex = 85
        Me.Label149.Text = "мин."
        Me.Label150.AutoSize = True
        Me.Label150.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label150.Location = New System.Drawing.Point(163, 47)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(225, 13)
        Me.Label150.TabIndex = 82
        Me.Label150.Text = "Длительность нарастания (спада) сигнала"
        Me.GroupBox21.Controls.Add(Me.Label168)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown87)
        Me.GroupBox21.Controls.Add(Me.ComboBox20)
        Me.GroupBox21.Controls.Add(Me.Label164)
        Me.GroupBox21.Controls.Add(Me.Label163)
        Me.GroupBox21.Controls.Add(Me.Label162)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown84)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown83)
        Me.GroupBox21.Controls.Add(Me.Label144)
        Me.GroupBox21.Controls.Add(Me.DateTimePicker25)
        Me.GroupBox21.Controls.Add(Me.DateTimePicker26)
        Me.GroupBox21.Controls.Add(Me.Label145)
        Me.GroupBox21.Controls.Add(Me.Label146)
        Me.GroupBox21.Controls.Add(Me.Label157)
        Me.GroupBox21.Controls.Add(Me.Label153)
        Me.GroupBox21.Controls.Add(Me.Label154)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown79)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown78)
        Me.GroupBox21.Controls.Add(Me.Label151)
        Me.GroupBox21.Controls.Add(Me.Label152)
        Me.GroupBox21.Controls.Add(Me.NumericUpDown77)
        Me.GroupBox21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox21.Location = New System.Drawing.Point(39, 17)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(502, 154)
        Me.GroupBox21.TabIndex = 81
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "ШИМ 1 (Line 3)"
        Me.Label168.AutoSize = True
        Me.Label168.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label168.Location = New System.Drawing.Point(219, 97)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(169, 13)
        Me.Label168.TabIndex = 122
        Me.Label168.Text = "Номер температурного датчика"
        Me.NumericUpDown87.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown87.Location = New System.Drawing.Point(394, 95)
        Me.NumericUpDown87.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown87.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown87.Name = "NumericUpDown87"
        Me.NumericUpDown87.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown87.TabIndex = 121
        Me.NumericUpDown87.Value = New Decimal(New Integer() {8, 0, 0, 0})
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"Не активен", "Таймер", "Температура"})
        Me.ComboBox20.Location = New System.Drawing.Point(6, 21)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox20.TabIndex = 120
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(455, 71)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(33, 13)
        Me.Label164.TabIndex = 119
        Me.Label164.Text = "град."
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(356, 71)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(32, 13)
        Me.Label163.TabIndex = 116
        Me.Label163.Text = "t max"
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(215, 71)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(68, 13)
        Me.Label162.TabIndex = 118
        Me.Label162.Text = "t включения"
        Me.NumericUpDown84.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown84.DecimalPlaces = 1
        Me.NumericUpDown84.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown84.Location = New System.Drawing.Point(394, 69)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        Me.NumericUpDown84.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown84.TabIndex = 117
        Me.NumericUpDown84.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown83.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown83.DecimalPlaces = 1
        Me.NumericUpDown83.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown83.Location = New System.Drawing.Point(289, 69)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown83.TabIndex = 116
        Me.NumericUpDown83.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(351, 21)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(37, 13)
        Me.Label144.TabIndex = 115
        Me.Label144.Text = "Выкл."
        Me.DateTimePicker25.CustomFormat = "HH:mm"
        Me.DateTimePicker25.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker25.Location = New System.Drawing.Point(289, 17)
        Me.DateTimePicker25.Name = "DateTimePicker25"
        Me.DateTimePicker25.ShowUpDown = True
        Me.DateTimePicker25.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker25.TabIndex = 114
        Me.ToolTip1.SetToolTip(Me.DateTimePicker25, "Время включения (старт ШИ-модуляции")
        Me.DateTimePicker25.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        Me.DateTimePicker26.CustomFormat = "HH:mm"
        Me.DateTimePicker26.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker26.Location = New System.Drawing.Point(394, 17)
        Me.DateTimePicker26.Name = "DateTimePicker26"
        Me.DateTimePicker26.ShowUpDown = True
        Me.DateTimePicker26.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker26.TabIndex = 113
        Me.ToolTip1.SetToolTip(Me.DateTimePicker26, "Время остановки")
        Me.DateTimePicker26.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(254, 21)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(29, 13)
        Me.Label145.TabIndex = 112
        Me.Label145.Text = "Вкл."
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(455, 45)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(30, 13)
        Me.Label146.TabIndex = 85
        Me.Label146.Text = "мин."
        Me.Label157.AutoSize = True
        Me.Label157.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label157.Location = New System.Drawing.Point(163, 45)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(225, 13)
        Me.Label157.TabIndex = 82
        Me.Label157.Text = "Длительность нарастания (спада) сигнала"
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(455, 123)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(15, 13)
        Me.Label153.TabIndex = 91
        Me.Label153.Text = "%"
        Me.Label154.AutoSize = True
        Me.Label154.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label154.Location = New System.Drawing.Point(258, 123)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(130, 13)
        Me.Label154.TabIndex = 90
        Me.Label154.Text = "Максимальный уровень"
        Me.NumericUpDown79.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown79.Location = New System.Drawing.Point(394, 121)
        Me.NumericUpDown79.Name = "NumericUpDown79"
        Me.NumericUpDown79.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown79.TabIndex = 89
        Me.NumericUpDown79.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown78.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown78.Location = New System.Drawing.Point(176, 121)
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown78.TabIndex = 86
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(237, 123)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(15, 13)
        Me.Label151.TabIndex = 88
        Me.Label151.Text = "%"
        Me.Label152.AutoSize = True
        Me.Label152.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label152.Location = New System.Drawing.Point(46, 123)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(124, 13)
        Me.Label152.TabIndex = 87
        Me.Label152.Text = "Минимальный уровень"
        Me.NumericUpDown77.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown77.Location = New System.Drawing.Point(394, 43)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown77.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown77.TabIndex = 81
        Me.NumericUpDown77.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Button18.Location = New System.Drawing.Point(411, 473)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(89, 24)
        Me.Button18.TabIndex = 21
        Me.Button18.Text = "Tray"
        Me.ToolTip1.SetToolTip(Me.Button18, "Свернуть...")
        Me.Button18.UseVisualStyleBackColor = True
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Aqua Control 2007"
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem11})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(150, 70)
        Me.ToolStripMenuItem12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem12.Text = "Развернуть"
        Me.ToolStripMenuItem13.Image = My.Resources.Resources.questionBubble
        Me.ToolStripMenuItem13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem13.Text = "О программе"
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.BuilderDialog_delete
        Me.ToolStripMenuItem11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripMenuItem11.Text = "Выход"
        Me.SaveFileDialog1.FileName = "eeprom"
        Me.SaveFileDialog1.Title = "Сохранение настроек МК"
        Me.OpenFileDialog1.Title = "Открыть..."
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 529)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Aqua1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aqua Control 2007"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
