Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ComboBox11
        '
        Me.ComboBox11.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox11.TabIndex = 131
        Me.ComboBox11.Text = "Каждый день"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Понедельник", "Вторник", "Среда", "Четверг", "Пятница", "Суббота", "Воскресенье", "Каждый день"})
        Me.ComboBox10.Location = New System.Drawing.Point(332, 22)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(96, 21)
        Me.ComboBox10.TabIndex = 130
        Me.ComboBox10.Text = "Каждый день"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(210, 270)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(37, 13)
        Me.Label116.TabIndex = 129
        Me.Label116.Text = "Выкл."
        '
        'DateTimePicker24
        '
        Me.DateTimePicker24.CustomFormat = "HH:mm"
        Me.DateTimePicker24.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker24.Location = New System.Drawing.Point(253, 268)
        Me.DateTimePicker24.Name = "DateTimePicker24"
        Me.DateTimePicker24.ShowUpDown = True
        Me.DateTimePicker24.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker24.TabIndex = 128
        Me.DateTimePicker24.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(210, 244)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(37, 13)
        Me.Label115.TabIndex = 127
        Me.Label115.Text = "Выкл."
        '
        'DateTimePicker23
        '
        Me.DateTimePicker23.CustomFormat = "HH:mm"
        Me.DateTimePicker23.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker23.Location = New System.Drawing.Point(253, 242)
        Me.DateTimePicker23.Name = "DateTimePicker23"
        Me.DateTimePicker23.ShowUpDown = True
        Me.DateTimePicker23.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker23.TabIndex = 126
        Me.DateTimePicker23.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(210, 218)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(37, 13)
        Me.Label114.TabIndex = 125
        Me.Label114.Text = "Выкл."
        '
        'DateTimePicker22
        '
        Me.DateTimePicker22.CustomFormat = "HH:mm"
        Me.DateTimePicker22.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker22.Location = New System.Drawing.Point(253, 216)
        Me.DateTimePicker22.Name = "DateTimePicker22"
        Me.DateTimePicker22.ShowUpDown = True
        Me.DateTimePicker22.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker22.TabIndex = 124
        Me.DateTimePicker22.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(210, 192)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(37, 13)
        Me.Label113.TabIndex = 123
        Me.Label113.Text = "Выкл."
        '
        'DateTimePicker21
        '
        Me.DateTimePicker21.CustomFormat = "HH:mm"
        Me.DateTimePicker21.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker21.Location = New System.Drawing.Point(253, 190)
        Me.DateTimePicker21.Name = "DateTimePicker21"
        Me.DateTimePicker21.ShowUpDown = True
        Me.DateTimePicker21.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker21.TabIndex = 122
        Me.DateTimePicker21.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(210, 166)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(37, 13)
        Me.Label112.TabIndex = 121
        Me.Label112.Text = "Выкл."
        '
        'DateTimePicker20
        '
        Me.DateTimePicker20.CustomFormat = "HH:mm"
        Me.DateTimePicker20.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker20.Location = New System.Drawing.Point(253, 164)
        Me.DateTimePicker20.Name = "DateTimePicker20"
        Me.DateTimePicker20.ShowUpDown = True
        Me.DateTimePicker20.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker20.TabIndex = 120
        Me.DateTimePicker20.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(210, 128)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(37, 13)
        Me.Label110.TabIndex = 119
        Me.Label110.Text = "Выкл."
        '
        'DateTimePicker19
        '
        Me.DateTimePicker19.CustomFormat = "HH:mm"
        Me.DateTimePicker19.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker19.Location = New System.Drawing.Point(253, 126)
        Me.DateTimePicker19.Name = "DateTimePicker19"
        Me.DateTimePicker19.ShowUpDown = True
        Me.DateTimePicker19.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker19.TabIndex = 118
        Me.DateTimePicker19.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(210, 102)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(37, 13)
        Me.Label109.TabIndex = 117
        Me.Label109.Text = "Выкл."
        '
        'DateTimePicker18
        '
        Me.DateTimePicker18.CustomFormat = "HH:mm"
        Me.DateTimePicker18.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker18.Location = New System.Drawing.Point(253, 100)
        Me.DateTimePicker18.Name = "DateTimePicker18"
        Me.DateTimePicker18.ShowUpDown = True
        Me.DateTimePicker18.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker18.TabIndex = 116
        Me.DateTimePicker18.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(210, 76)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(37, 13)
        Me.Label107.TabIndex = 115
        Me.Label107.Text = "Выкл."
        '
        'DateTimePicker17
        '
        Me.DateTimePicker17.CustomFormat = "HH:mm"
        Me.DateTimePicker17.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker17.Location = New System.Drawing.Point(253, 74)
        Me.DateTimePicker17.Name = "DateTimePicker17"
        Me.DateTimePicker17.ShowUpDown = True
        Me.DateTimePicker17.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker17.TabIndex = 114
        Me.DateTimePicker17.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(210, 50)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(37, 13)
        Me.Label106.TabIndex = 113
        Me.Label106.Text = "Выкл."
        '
        'DateTimePicker16
        '
        Me.DateTimePicker16.CustomFormat = "HH:mm"
        Me.DateTimePicker16.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker16.Location = New System.Drawing.Point(253, 48)
        Me.DateTimePicker16.Name = "DateTimePicker16"
        Me.DateTimePicker16.ShowUpDown = True
        Me.DateTimePicker16.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker16.TabIndex = 112
        Me.DateTimePicker16.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(210, 24)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(37, 13)
        Me.Label105.TabIndex = 111
        Me.Label105.Text = "Выкл."
        '
        'DateTimePicker15
        '
        Me.DateTimePicker15.CustomFormat = "HH:mm"
        Me.DateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker15.Location = New System.Drawing.Point(253, 22)
        Me.DateTimePicker15.Name = "DateTimePicker15"
        Me.DateTimePicker15.ShowUpDown = True
        Me.DateTimePicker15.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker15.TabIndex = 110
        Me.DateTimePicker15.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'CheckBox49
        '
        Me.CheckBox49.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox49.Location = New System.Drawing.Point(6, 269)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox49.TabIndex = 109
        Me.CheckBox49.Text = "Таймер 10"
        Me.CheckBox49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox48.Location = New System.Drawing.Point(6, 243)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox48.TabIndex = 108
        Me.CheckBox48.Text = "Таймер 9"
        Me.CheckBox48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox47.Location = New System.Drawing.Point(6, 217)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox47.TabIndex = 107
        Me.CheckBox47.Text = "Таймер 8"
        Me.CheckBox47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox46.Location = New System.Drawing.Point(6, 191)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox46.TabIndex = 106
        Me.CheckBox46.Text = "Таймер 7"
        Me.CheckBox46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox45.Location = New System.Drawing.Point(6, 165)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox45.TabIndex = 105
        Me.CheckBox45.Text = "Таймер 6"
        Me.CheckBox45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox44.Location = New System.Drawing.Point(6, 127)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox44.TabIndex = 104
        Me.CheckBox44.Text = "Таймер 5"
        Me.CheckBox44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox42.Location = New System.Drawing.Point(6, 75)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox42.TabIndex = 103
        Me.CheckBox42.Text = "Таймер 3"
        Me.CheckBox42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox40.Location = New System.Drawing.Point(6, 23)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox40.TabIndex = 101
        Me.CheckBox40.Text = "Таймер 1"
        Me.CheckBox40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(114, 270)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(29, 13)
        Me.Label104.TabIndex = 100
        Me.Label104.Text = "Вкл."
        '
        'DateTimePicker14
        '
        Me.DateTimePicker14.CustomFormat = "HH:mm"
        Me.DateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker14.Location = New System.Drawing.Point(149, 267)
        Me.DateTimePicker14.Name = "DateTimePicker14"
        Me.DateTimePicker14.ShowUpDown = True
        Me.DateTimePicker14.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker14.TabIndex = 99
        Me.DateTimePicker14.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(114, 244)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(29, 13)
        Me.Label103.TabIndex = 98
        Me.Label103.Text = "Вкл."
        '
        'DateTimePicker13
        '
        Me.DateTimePicker13.CustomFormat = "HH:mm"
        Me.DateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker13.Location = New System.Drawing.Point(149, 241)
        Me.DateTimePicker13.Name = "DateTimePicker13"
        Me.DateTimePicker13.ShowUpDown = True
        Me.DateTimePicker13.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker13.TabIndex = 97
        Me.DateTimePicker13.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(114, 218)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(29, 13)
        Me.Label102.TabIndex = 96
        Me.Label102.Text = "Вкл."
        '
        'DateTimePicker12
        '
        Me.DateTimePicker12.CustomFormat = "HH:mm"
        Me.DateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker12.Location = New System.Drawing.Point(149, 215)
        Me.DateTimePicker12.Name = "DateTimePicker12"
        Me.DateTimePicker12.ShowUpDown = True
        Me.DateTimePicker12.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker12.TabIndex = 95
        Me.DateTimePicker12.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(114, 192)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(29, 13)
        Me.Label101.TabIndex = 94
        Me.Label101.Text = "Вкл."
        '
        'DateTimePicker11
        '
        Me.DateTimePicker11.CustomFormat = "HH:mm"
        Me.DateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker11.Location = New System.Drawing.Point(149, 189)
        Me.DateTimePicker11.Name = "DateTimePicker11"
        Me.DateTimePicker11.ShowUpDown = True
        Me.DateTimePicker11.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker11.TabIndex = 93
        Me.DateTimePicker11.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(114, 166)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(29, 13)
        Me.Label100.TabIndex = 92
        Me.Label100.Text = "Вкл."
        '
        'DateTimePicker10
        '
        Me.DateTimePicker10.CustomFormat = "HH:mm"
        Me.DateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker10.Location = New System.Drawing.Point(149, 163)
        Me.DateTimePicker10.Name = "DateTimePicker10"
        Me.DateTimePicker10.ShowUpDown = True
        Me.DateTimePicker10.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker10.TabIndex = 91
        Me.DateTimePicker10.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(114, 128)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(29, 13)
        Me.Label99.TabIndex = 90
        Me.Label99.Text = "Вкл."
        '
        'DateTimePicker9
        '
        Me.DateTimePicker9.CustomFormat = "HH:mm"
        Me.DateTimePicker9.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker9.Location = New System.Drawing.Point(149, 125)
        Me.DateTimePicker9.Name = "DateTimePicker9"
        Me.DateTimePicker9.ShowUpDown = True
        Me.DateTimePicker9.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker9.TabIndex = 89
        Me.DateTimePicker9.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(114, 102)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(29, 13)
        Me.Label98.TabIndex = 88
        Me.Label98.Text = "Вкл."
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.CustomFormat = "HH:mm"
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker7.Location = New System.Drawing.Point(149, 73)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.ShowUpDown = True
        Me.DateTimePicker7.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker7.TabIndex = 87
        Me.DateTimePicker7.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(114, 76)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(29, 13)
        Me.Label97.TabIndex = 86
        Me.Label97.Text = "Вкл."
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.CustomFormat = "HH:mm"
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker6.Location = New System.Drawing.Point(149, 47)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.ShowUpDown = True
        Me.DateTimePicker6.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker6.TabIndex = 85
        Me.DateTimePicker6.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(114, 50)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(29, 13)
        Me.Label96.TabIndex = 84
        Me.Label96.Text = "Вкл."
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.CustomFormat = "HH:mm"
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker5.Location = New System.Drawing.Point(149, 21)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.ShowUpDown = True
        Me.DateTimePicker5.Size = New System.Drawing.Size(55, 20)
        Me.DateTimePicker5.TabIndex = 83
        Me.DateTimePicker5.Value = New Date(2007, 9, 18, 0, 0, 0, 0)
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label108.Location = New System.Drawing.Point(444, 23)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(30, 13)
        Me.Label108.TabIndex = 82
        Me.Label108.Text = "Line:"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(114, 24)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(29, 13)
        Me.Label111.TabIndex = 77
        Me.Label111.Text = "Вкл."
        '
        'CheckBox43
        '
        Me.CheckBox43.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox43.Location = New System.Drawing.Point(6, 101)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox43.TabIndex = 76
        Me.CheckBox43.Text = "Таймер 4"
        Me.CheckBox43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(16, 345)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(59, 13)
        Me.Label95.TabIndex = 2
        Me.Label95.Text = "Показать:"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(168, 343)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(76, 17)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.Text = "с 11 по 20"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Location = New System.Drawing.Point(92, 343)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "с 1 по 10"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button10)
        Me.TabPage6.Controls.Add(Me.Button11)
        Me.TabPage6.Controls.Add(Me.GroupBox17)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(579, 382)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "PH & Red"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(312, 332)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(101, 24)
        Me.Button10.TabIndex = 31
        Me.Button10.Text = "Обновить"
        Me.ToolTip1.SetToolTip(Me.Button10, "Обновить данные")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(419, 332)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(122, 24)
        Me.Button11.TabIndex = 30
        Me.Button11.Text = "Отправить в МК"
        Me.ToolTip1.SetToolTip(Me.Button11, "Отправить новые данные в микроконтроллер")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label71)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown37)
        Me.GroupBox17.Controls.Add(Me.Label72)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown38)
        Me.GroupBox17.Controls.Add(Me.Label73)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown39)
        Me.GroupBox17.Controls.Add(Me.Label74)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown40)
        Me.GroupBox17.Controls.Add(Me.CheckBox36)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown49)
        Me.GroupBox17.Controls.Add(Me.Label83)
        Me.GroupBox17.Controls.Add(Me.Label84)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown50)
        Me.GroupBox17.Controls.Add(Me.CheckBox37)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown51)
        Me.GroupBox17.Controls.Add(Me.Label85)
        Me.GroupBox17.Controls.Add(Me.Label86)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown52)
        Me.GroupBox17.Controls.Add(Me.CheckBox38)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown53)
        Me.GroupBox17.Controls.Add(Me.Label87)
        Me.GroupBox17.Controls.Add(Me.Label88)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown54)
        Me.GroupBox17.Controls.Add(Me.CheckBox39)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown55)
        Me.GroupBox17.Controls.Add(Me.Label89)
        Me.GroupBox17.Controls.Add(Me.Label90)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown56)
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox17.Location = New System.Drawing.Point(35, 28)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(506, 284)
        Me.GroupBox17.TabIndex = 29
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Установка PH и редокс-потенциала"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label71.Location = New System.Drawing.Point(389, 164)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(30, 13)
        Me.Label71.TabIndex = 54
        Me.Label71.Text = "Line:"
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown37.Location = New System.Drawing.Point(422, 162)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown37.TabIndex = 53
        Me.NumericUpDown37.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.Location = New System.Drawing.Point(389, 138)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 13)
        Me.Label72.TabIndex = 52
        Me.Label72.Text = "Line:"
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown38.Location = New System.Drawing.Point(422, 136)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown38.TabIndex = 51
        Me.NumericUpDown38.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label73.Location = New System.Drawing.Point(389, 68)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 13)
        Me.Label73.TabIndex = 50
        Me.Label73.Text = "Line:"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown39.Location = New System.Drawing.Point(422, 66)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown39.TabIndex = 49
        Me.NumericUpDown39.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label74.Location = New System.Drawing.Point(389, 42)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 13)
        Me.Label74.TabIndex = 48
        Me.Label74.Text = "Line:"
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown40.Location = New System.Drawing.Point(422, 40)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown40.TabIndex = 47
        Me.NumericUpDown40.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox36.Location = New System.Drawing.Point(51, 163)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox36.TabIndex = 18
        Me.CheckBox36.Text = "Redox-2"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown49.Location = New System.Drawing.Point(183, 162)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown49.TabIndex = 20
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label83.Location = New System.Drawing.Point(254, 164)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(37, 13)
        Me.Label83.TabIndex = 22
        Me.Label83.Text = "Выкл."
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label84.Location = New System.Drawing.Point(148, 164)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(29, 13)
        Me.Label84.TabIndex = 19
        Me.Label84.Text = "Вкл."
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown50.Location = New System.Drawing.Point(297, 162)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown50.TabIndex = 21
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox37.Location = New System.Drawing.Point(51, 137)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox37.TabIndex = 12
        Me.CheckBox37.Text = "Redox-1"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown51.Location = New System.Drawing.Point(183, 136)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown51.TabIndex = 14
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label85.Location = New System.Drawing.Point(254, 138)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(37, 13)
        Me.Label85.TabIndex = 16
        Me.Label85.Text = "Выкл."
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label86.Location = New System.Drawing.Point(148, 138)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(29, 13)
        Me.Label86.TabIndex = 13
        Me.Label86.Text = "Вкл."
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown52.Location = New System.Drawing.Point(297, 136)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown52.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown52.TabIndex = 15
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox38.Location = New System.Drawing.Point(67, 67)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox38.TabIndex = 6
        Me.CheckBox38.Text = "PH-2"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.DecimalPlaces = 2
        Me.NumericUpDown53.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown53.Location = New System.Drawing.Point(183, 66)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDown53.Minimum = New Decimal(New Integer() {40, 0, 0, 65536})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown53.TabIndex = 8
        Me.NumericUpDown53.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label87.Location = New System.Drawing.Point(254, 68)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(37, 13)
        Me.Label87.TabIndex = 10
        Me.Label87.Text = "Выкл."
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label88.Location = New System.Drawing.Point(148, 68)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(29, 13)
        Me.Label88.TabIndex = 7
        Me.Label88.Text = "Вкл."
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.DecimalPlaces = 2
        Me.NumericUpDown54.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown54.Location = New System.Drawing.Point(297, 66)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDown54.Minimum = New Decimal(New Integer() {40, 0, 0, 65536})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown54.TabIndex = 9
        Me.NumericUpDown54.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox39.Location = New System.Drawing.Point(67, 41)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox39.TabIndex = 0
        Me.CheckBox39.Text = "PH-1"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.DecimalPlaces = 2
        Me.NumericUpDown55.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown55.Location = New System.Drawing.Point(183, 40)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDown55.Minimum = New Decimal(New Integer() {40, 0, 0, 65536})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown55.TabIndex = 2
        Me.NumericUpDown55.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label89.Location = New System.Drawing.Point(254, 42)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(37, 13)
        Me.Label89.TabIndex = 4
        Me.Label89.Text = "Выкл."
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label90.Location = New System.Drawing.Point(148, 42)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(29, 13)
        Me.Label90.TabIndex = 2
        Me.Label90.Text = "Вкл."
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.DecimalPlaces = 2
        Me.NumericUpDown56.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NumericUpDown56.Location = New System.Drawing.Point(297, 40)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.NumericUpDown56.Minimum = New Decimal(New Integer() {40, 0, 0, 65536})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown56.TabIndex = 3
        Me.NumericUpDown56.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button8)
        Me.TabPage5.Controls.Add(Me.Button9)
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(579, 382)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Термостат"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(312, 332)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(101, 24)
        Me.Button8.TabIndex = 28
        Me.Button8.Text = "Обновить"
        Me.ToolTip1.SetToolTip(Me.Button8, "Обновить данные")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(419, 332)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(122, 24)
        Me.Button9.TabIndex = 27
        Me.Button9.Text = "Отправить в МК"
        Me.ToolTip1.SetToolTip(Me.Button9, "Отправить новые данные в микроконтроллер")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label64)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown32)
        Me.GroupBox16.Controls.Add(Me.Label61)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown31)
        Me.GroupBox16.Controls.Add(Me.Label58)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown30)
        Me.GroupBox16.Controls.Add(Me.Label55)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown29)
        Me.GroupBox16.Controls.Add(Me.Label52)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox16.Controls.Add(Me.Label49)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox16.Controls.Add(Me.Label46)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox16.Controls.Add(Me.Label45)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox16.Controls.Add(Me.CheckBox31)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox16.Controls.Add(Me.Label65)
        Me.GroupBox16.Controls.Add(Me.Label66)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox16.Controls.Add(Me.CheckBox30)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox16.Controls.Add(Me.Label62)
        Me.GroupBox16.Controls.Add(Me.Label63)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox16.Controls.Add(Me.CheckBox29)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox16.Controls.Add(Me.Label59)
        Me.GroupBox16.Controls.Add(Me.Label60)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox16.Controls.Add(Me.CheckBox28)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox16.Controls.Add(Me.Label56)
        Me.GroupBox16.Controls.Add(Me.Label57)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox16.Controls.Add(Me.CheckBox27)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox16.Controls.Add(Me.Label53)
        Me.GroupBox16.Controls.Add(Me.Label54)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox16.Controls.Add(Me.CheckBox26)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox16.Controls.Add(Me.Label50)
        Me.GroupBox16.Controls.Add(Me.Label51)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox16.Controls.Add(Me.CheckBox25)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox16.Controls.Add(Me.Label47)
        Me.GroupBox16.Controls.Add(Me.Label48)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox16.Controls.Add(Me.CheckBox24)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox16.Controls.Add(Me.Label44)
        Me.GroupBox16.Controls.Add(Me.Label39)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(35, 28)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(506, 284)
        Me.GroupBox16.TabIndex = 6
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Установка температуры"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label64.Location = New System.Drawing.Point(403, 224)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 13)
        Me.Label64.TabIndex = 62
        Me.Label64.Text = "Line:"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
