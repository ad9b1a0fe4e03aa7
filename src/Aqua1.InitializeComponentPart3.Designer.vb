Partial Class Aqua1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(138, 82)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(65, 13)
        Me.Label128.TabIndex = 109
        Me.Label128.Text = "Включить с"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(138, 56)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(65, 13)
        Me.Label127.TabIndex = 108
        Me.Label127.Text = "Включить с"
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.Location = New System.Drawing.Point(209, 28)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(35, 20)
        Me.NumericUpDown63.TabIndex = 107
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label126.Location = New System.Drawing.Point(381, 108)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(30, 13)
        Me.Label126.TabIndex = 106
        Me.Label126.Text = "Line:"
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox50.Location = New System.Drawing.Point(44, 107)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox50.TabIndex = 100
        Me.CheckBox50.Text = "Таймер 4"
        Me.CheckBox50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label130.Location = New System.Drawing.Point(381, 82)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(30, 13)
        Me.Label130.TabIndex = 98
        Me.Label130.Text = "Line:"
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox51.Location = New System.Drawing.Point(44, 81)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox51.TabIndex = 92
        Me.CheckBox51.Text = "Таймер 3"
        Me.CheckBox51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label134.Location = New System.Drawing.Point(381, 56)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(30, 13)
        Me.Label134.TabIndex = 90
        Me.Label134.Text = "Line:"
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox52.Location = New System.Drawing.Point(44, 55)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox52.TabIndex = 84
        Me.CheckBox52.Text = "Таймер 2"
        Me.CheckBox52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label138.Location = New System.Drawing.Point(381, 30)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(30, 13)
        Me.Label138.TabIndex = 82
        Me.Label138.Text = "Line:"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(138, 30)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(65, 13)
        Me.Label141.TabIndex = 77
        Me.Label141.Text = "Включить с"
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox53.Location = New System.Drawing.Point(44, 29)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox53.TabIndex = 76
        Me.CheckBox53.Text = "Таймер 1"
        Me.CheckBox53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(314, 333)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(101, 24)
        Me.Button12.TabIndex = 34
        Me.Button12.Text = "Обновить"
        Me.ToolTip1.SetToolTip(Me.Button12, "Обновить данные")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(421, 333)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(122, 24)
        Me.Button13.TabIndex = 33
        Me.Button13.Text = "Отправить в МК"
        Me.ToolTip1.SetToolTip(Me.Button13, "Отправить новые данные в микроконтроллер")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label91)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown43)
        Me.GroupBox18.Controls.Add(Me.Label92)
        Me.GroupBox18.Controls.Add(Me.Label93)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown44)
        Me.GroupBox18.Controls.Add(Me.Label94)
        Me.GroupBox18.Controls.Add(Me.CheckBox35)
        Me.GroupBox18.Controls.Add(Me.DateTimePicker4)
        Me.GroupBox18.Controls.Add(Me.Label79)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown41)
        Me.GroupBox18.Controls.Add(Me.Label80)
        Me.GroupBox18.Controls.Add(Me.Label81)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown42)
        Me.GroupBox18.Controls.Add(Me.Label82)
        Me.GroupBox18.Controls.Add(Me.CheckBox34)
        Me.GroupBox18.Controls.Add(Me.DateTimePicker3)
        Me.GroupBox18.Controls.Add(Me.Label75)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown35)
        Me.GroupBox18.Controls.Add(Me.Label76)
        Me.GroupBox18.Controls.Add(Me.Label77)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown36)
        Me.GroupBox18.Controls.Add(Me.Label78)
        Me.GroupBox18.Controls.Add(Me.CheckBox33)
        Me.GroupBox18.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox18.Controls.Add(Me.Label70)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown34)
        Me.GroupBox18.Controls.Add(Me.Label69)
        Me.GroupBox18.Controls.Add(Me.Label68)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown33)
        Me.GroupBox18.Controls.Add(Me.Label67)
        Me.GroupBox18.Controls.Add(Me.CheckBox32)
        Me.GroupBox18.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox18.Location = New System.Drawing.Point(37, 26)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(506, 135)
        Me.GroupBox18.TabIndex = 32
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Установка секундного таймера"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label91.Location = New System.Drawing.Point(381, 108)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(30, 13)
        Me.Label91.TabIndex = 106
        Me.Label91.Text = "Line:"
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown43.Location = New System.Drawing.Point(417, 106)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown43.TabIndex = 105
        Me.NumericUpDown43.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(337, 108)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(28, 13)
        Me.Label92.TabIndex = 104
        Me.Label92.Text = "сек."
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(255, 108)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(19, 13)
        Me.Label93.TabIndex = 103
        Me.Label93.Text = "на"
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(280, 106)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown44.TabIndex = 102
        Me.NumericUpDown44.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(138, 108)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(29, 13)
        Me.Label94.TabIndex = 101
        Me.Label94.Text = "Вкл."
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox35.Location = New System.Drawing.Point(44, 107)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox35.TabIndex = 100
        Me.CheckBox35.Text = "Таймер 4"
        Me.CheckBox35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CustomFormat = "HH:mm"
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Location = New System.Drawing.Point(173, 106)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.ShowUpDown = True
        Me.DateTimePicker4.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker4.TabIndex = 99
        Me.DateTimePicker4.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label79.Location = New System.Drawing.Point(381, 82)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(30, 13)
        Me.Label79.TabIndex = 98
        Me.Label79.Text = "Line:"
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown41.Location = New System.Drawing.Point(417, 80)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown41.TabIndex = 97
        Me.NumericUpDown41.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(337, 82)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(28, 13)
        Me.Label80.TabIndex = 96
        Me.Label80.Text = "сек."
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(255, 82)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(19, 13)
        Me.Label81.TabIndex = 95
        Me.Label81.Text = "на"
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Location = New System.Drawing.Point(280, 80)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown42.TabIndex = 94
        Me.NumericUpDown42.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(138, 82)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 13)
        Me.Label82.TabIndex = 93
        Me.Label82.Text = "Вкл."
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox34.Location = New System.Drawing.Point(44, 81)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox34.TabIndex = 92
        Me.CheckBox34.Text = "Таймер 3"
        Me.CheckBox34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "HH:mm"
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(173, 80)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.ShowUpDown = True
        Me.DateTimePicker3.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker3.TabIndex = 91
        Me.DateTimePicker3.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label75.Location = New System.Drawing.Point(381, 56)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(30, 13)
        Me.Label75.TabIndex = 90
        Me.Label75.Text = "Line:"
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown35.Location = New System.Drawing.Point(417, 54)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown35.TabIndex = 89
        Me.NumericUpDown35.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(337, 56)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(28, 13)
        Me.Label76.TabIndex = 88
        Me.Label76.Text = "сек."
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(255, 56)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(19, 13)
        Me.Label77.TabIndex = 87
        Me.Label77.Text = "на"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(280, 54)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown36.TabIndex = 86
        Me.NumericUpDown36.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(138, 56)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(29, 13)
        Me.Label78.TabIndex = 85
        Me.Label78.Text = "Вкл."
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox33.Location = New System.Drawing.Point(44, 55)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox33.TabIndex = 84
        Me.CheckBox33.Text = "Таймер 2"
        Me.CheckBox33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "HH:mm"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(173, 54)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker2.TabIndex = 83
        Me.DateTimePicker2.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label70.Location = New System.Drawing.Point(381, 30)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 13)
        Me.Label70.TabIndex = 82
        Me.Label70.Text = "Line:"
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown34.Location = New System.Drawing.Point(417, 28)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown34.TabIndex = 81
        Me.NumericUpDown34.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(337, 30)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(28, 13)
        Me.Label69.TabIndex = 80
        Me.Label69.Text = "сек."
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(255, 30)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(19, 13)
        Me.Label68.TabIndex = 79
        Me.Label68.Text = "на"
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(280, 28)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown33.TabIndex = 78
        Me.NumericUpDown33.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(138, 30)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(29, 13)
        Me.Label67.TabIndex = 77
        Me.Label67.Text = "Вкл."
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox32.Location = New System.Drawing.Point(44, 29)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox32.TabIndex = 76
        Me.CheckBox32.Text = "Таймер 1"
        Me.CheckBox32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "HH:mm"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(173, 28)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker1.TabIndex = 75
        Me.DateTimePicker1.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button14)
        Me.TabPage8.Controls.Add(Me.Button15)
        Me.TabPage8.Controls.Add(Me.GroupBox19)
        Me.TabPage8.Controls.Add(Me.Label95)
        Me.TabPage8.Controls.Add(Me.RadioButton6)
        Me.TabPage8.Controls.Add(Me.RadioButton5)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(579, 382)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Таймер"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(328, 339)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(101, 24)
        Me.Button14.TabIndex = 36
        Me.Button14.Text = "Обновить"
        Me.ToolTip1.SetToolTip(Me.Button14, "Обновить данные")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(435, 339)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(122, 24)
        Me.Button15.TabIndex = 35
        Me.Button15.Text = "Отправить в МК"
        Me.ToolTip1.SetToolTip(Me.Button15, "Отправить новые данные в микроконтроллер")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label125)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown62)
        Me.GroupBox19.Controls.Add(Me.Label124)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown61)
        Me.GroupBox19.Controls.Add(Me.Label123)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown60)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown59)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker8)
        Me.GroupBox19.Controls.Add(Me.CheckBox41)
        Me.GroupBox19.Controls.Add(Me.Label122)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown58)
        Me.GroupBox19.Controls.Add(Me.Label121)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown57)
        Me.GroupBox19.Controls.Add(Me.Label120)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown48)
        Me.GroupBox19.Controls.Add(Me.Label119)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown47)
        Me.GroupBox19.Controls.Add(Me.Label118)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown46)
        Me.GroupBox19.Controls.Add(Me.Label117)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown45)
        Me.GroupBox19.Controls.Add(Me.ComboBox19)
        Me.GroupBox19.Controls.Add(Me.ComboBox18)
        Me.GroupBox19.Controls.Add(Me.ComboBox17)
        Me.GroupBox19.Controls.Add(Me.ComboBox16)
        Me.GroupBox19.Controls.Add(Me.ComboBox15)
        Me.GroupBox19.Controls.Add(Me.ComboBox14)
        Me.GroupBox19.Controls.Add(Me.ComboBox13)
        Me.GroupBox19.Controls.Add(Me.ComboBox12)
        Me.GroupBox19.Controls.Add(Me.ComboBox11)
        Me.GroupBox19.Controls.Add(Me.ComboBox10)
        Me.GroupBox19.Controls.Add(Me.Label116)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker24)
        Me.GroupBox19.Controls.Add(Me.Label115)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker23)
        Me.GroupBox19.Controls.Add(Me.Label114)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker22)
        Me.GroupBox19.Controls.Add(Me.Label113)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker21)
        Me.GroupBox19.Controls.Add(Me.Label112)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker20)
        Me.GroupBox19.Controls.Add(Me.Label110)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker19)
        Me.GroupBox19.Controls.Add(Me.Label109)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker18)
        Me.GroupBox19.Controls.Add(Me.Label107)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker17)
        Me.GroupBox19.Controls.Add(Me.Label106)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker16)
        Me.GroupBox19.Controls.Add(Me.Label105)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker15)
        Me.GroupBox19.Controls.Add(Me.CheckBox49)
        Me.GroupBox19.Controls.Add(Me.CheckBox48)
        Me.GroupBox19.Controls.Add(Me.CheckBox47)
        Me.GroupBox19.Controls.Add(Me.CheckBox46)
        Me.GroupBox19.Controls.Add(Me.CheckBox45)
        Me.GroupBox19.Controls.Add(Me.CheckBox44)
        Me.GroupBox19.Controls.Add(Me.CheckBox42)
        Me.GroupBox19.Controls.Add(Me.CheckBox40)
        Me.GroupBox19.Controls.Add(Me.Label104)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker14)
        Me.GroupBox19.Controls.Add(Me.Label103)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker13)
        Me.GroupBox19.Controls.Add(Me.Label102)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker12)
        Me.GroupBox19.Controls.Add(Me.Label101)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker11)
        Me.GroupBox19.Controls.Add(Me.Label100)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker10)
        Me.GroupBox19.Controls.Add(Me.Label99)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker9)
        Me.GroupBox19.Controls.Add(Me.Label98)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker7)
        Me.GroupBox19.Controls.Add(Me.Label97)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker6)
        Me.GroupBox19.Controls.Add(Me.Label96)
        Me.GroupBox19.Controls.Add(Me.DateTimePicker5)
        Me.GroupBox19.Controls.Add(Me.Label108)
        Me.GroupBox19.Controls.Add(Me.Label111)
        Me.GroupBox19.Controls.Add(Me.CheckBox43)
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox19.Location = New System.Drawing.Point(19, 16)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(538, 308)
        Me.GroupBox19.TabIndex = 33
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Установка таймера"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label125.Location = New System.Drawing.Point(444, 269)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(30, 13)
        Me.Label125.TabIndex = 157
        Me.Label125.Text = "Line:"
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown62.Location = New System.Drawing.Point(480, 268)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown62.TabIndex = 156
        Me.NumericUpDown62.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label124.Location = New System.Drawing.Point(444, 243)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(30, 13)
        Me.Label124.TabIndex = 155
        Me.Label124.Text = "Line:"
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown61.Location = New System.Drawing.Point(480, 242)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown61.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown61.TabIndex = 154
        Me.NumericUpDown61.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label123.Location = New System.Drawing.Point(444, 217)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(30, 13)
        Me.Label123.TabIndex = 153
        Me.Label123.Text = "Line:"
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown60.Location = New System.Drawing.Point(480, 216)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown60.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown60.TabIndex = 152
        Me.NumericUpDown60.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown59.Location = New System.Drawing.Point(480, 190)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown59.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown59.TabIndex = 81
        Me.NumericUpDown59.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.CustomFormat = "HH:mm"
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker8.Location = New System.Drawing.Point(149, 99)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.ShowUpDown = True
        Me.DateTimePicker8.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker8.TabIndex = 75
        Me.DateTimePicker8.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'CheckBox41
        '
        Me.CheckBox41.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox41.Location = New System.Drawing.Point(6, 49)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox41.TabIndex = 102
        Me.CheckBox41.Text = "Таймер 2"
        Me.CheckBox41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label122.Location = New System.Drawing.Point(444, 191)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(30, 13)
        Me.Label122.TabIndex = 151
        Me.Label122.Text = "Line:"
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown58.Location = New System.Drawing.Point(480, 164)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown58.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown58.TabIndex = 150
        Me.NumericUpDown58.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label121.Location = New System.Drawing.Point(444, 165)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(30, 13)
        Me.Label121.TabIndex = 149
        Me.Label121.Text = "Line:"
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown57.Location = New System.Drawing.Point(480, 126)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown57.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown57.TabIndex = 148
        Me.NumericUpDown57.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label120.Location = New System.Drawing.Point(444, 127)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(30, 13)
        Me.Label120.TabIndex = 147
        Me.Label120.Text = "Line:"
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown48.Location = New System.Drawing.Point(480, 100)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown48.TabIndex = 146
        Me.NumericUpDown48.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label119.Location = New System.Drawing.Point(444, 101)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(30, 13)
        Me.Label119.TabIndex = 145
        Me.Label119.Text = "Line:"
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown47.Location = New System.Drawing.Point(480, 74)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown47.TabIndex = 144
        Me.NumericUpDown47.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label118.Location = New System.Drawing.Point(444, 75)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(30, 13)
        Me.Label118.TabIndex = 143
        Me.Label118.Text = "Line:"
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown46.Location = New System.Drawing.Point(480, 48)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown46.TabIndex = 142
        Me.NumericUpDown46.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label117.Location = New System.Drawing.Point(444, 49)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(30, 13)
        Me.Label117.TabIndex = 141
        Me.Label117.Text = "Line:"
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown45.Location = New System.Drawing.Point(480, 22)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown45.TabIndex = 140
        Me.NumericUpDown45.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox19.Location = New System.Drawing.Point(332, 268)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox19.TabIndex = 139
        Me.ComboBox19.Text = "Каждый день"
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox18.Location = New System.Drawing.Point(332, 242)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox18.TabIndex = 138
        Me.ComboBox18.Text = "Каждый день"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox17.Location = New System.Drawing.Point(332, 216)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox17.TabIndex = 137
        Me.ComboBox17.Text = "Каждый день"
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox16.Location = New System.Drawing.Point(332, 190)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox16.TabIndex = 136
        Me.ComboBox16.Text = "Каждый день"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox15.Location = New System.Drawing.Point(332, 164)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox15.TabIndex = 135
        Me.ComboBox15.Text = "Каждый день"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox14.Location = New System.Drawing.Point(332, 126)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox14.TabIndex = 134
        Me.ComboBox14.Text = "Каждый день"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox13.Location = New System.Drawing.Point(332, 100)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox13.TabIndex = 133
        Me.ComboBox13.Text = "Каждый день"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox12.Location = New System.Drawing.Point(332, 74)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox12.TabIndex = 132
        Me.ComboBox12.Text = "Каждый день"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox11.Location = New System.Drawing.Point(332, 48)
        Me.ComboBox11.Name = "ComboBox11"
    End Sub
End Class
