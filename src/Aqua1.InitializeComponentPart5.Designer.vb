Partial Public Class Aqua1
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(436, 222)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown32.TabIndex = 61
        Me.NumericUpDown32.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label61.Location = New System.Drawing.Point(403, 198)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 13)
        Me.Label61.TabIndex = 60
        Me.Label61.Text = "Line:"
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown31.Location = New System.Drawing.Point(436, 196)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown31.TabIndex = 59
        Me.NumericUpDown31.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label58.Location = New System.Drawing.Point(403, 172)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 13)
        Me.Label58.TabIndex = 58
        Me.Label58.Text = "Line:"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown30.Location = New System.Drawing.Point(436, 170)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown30.TabIndex = 57
        Me.NumericUpDown30.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label55.Location = New System.Drawing.Point(403, 146)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(30, 13)
        Me.Label55.TabIndex = 56
        Me.Label55.Text = "Line:"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown29.Location = New System.Drawing.Point(436, 144)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown29.TabIndex = 55
        Me.NumericUpDown29.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label52.Location = New System.Drawing.Point(403, 120)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(30, 13)
        Me.Label52.TabIndex = 54
        Me.Label52.Text = "Line:"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown28.Location = New System.Drawing.Point(436, 118)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown28.TabIndex = 53
        Me.NumericUpDown28.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label49.Location = New System.Drawing.Point(403, 94)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 13)
        Me.Label49.TabIndex = 52
        Me.Label49.Text = "Line:"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown27.Location = New System.Drawing.Point(436, 92)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown27.TabIndex = 51
        Me.NumericUpDown27.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label46.Location = New System.Drawing.Point(403, 68)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 13)
        Me.Label46.TabIndex = 50
        Me.Label46.Text = "Line:"
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown26.Location = New System.Drawing.Point(436, 66)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown26.TabIndex = 49
        Me.NumericUpDown26.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Location = New System.Drawing.Point(403, 42)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 13)
        Me.Label45.TabIndex = 48
        Me.Label45.Text = "Line:"
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown25.Location = New System.Drawing.Point(436, 40)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDown25.TabIndex = 47
        Me.NumericUpDown25.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox31.Location = New System.Drawing.Point(29, 223)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox31.TabIndex = 42
        Me.CheckBox31.Text = "Датчик №8"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.DecimalPlaces = 1
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown23.Location = New System.Drawing.Point(197, 222)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown23.TabIndex = 44
        Me.NumericUpDown23.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label65.Location = New System.Drawing.Point(259, 224)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(37, 13)
        Me.Label65.TabIndex = 46
        Me.Label65.Text = "Выкл."
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label66.Location = New System.Drawing.Point(162, 224)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(29, 13)
        Me.Label66.TabIndex = 43
        Me.Label66.Text = "Вкл."
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.DecimalPlaces = 1
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown24.Location = New System.Drawing.Point(302, 222)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown24.TabIndex = 45
        Me.NumericUpDown24.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox30.Location = New System.Drawing.Point(29, 197)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox30.TabIndex = 36
        Me.CheckBox30.Text = "Датчик №7"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(197, 196)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown21.TabIndex = 38
        Me.NumericUpDown21.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label62.Location = New System.Drawing.Point(259, 198)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 13)
        Me.Label62.TabIndex = 40
        Me.Label62.Text = "Выкл."
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label63.Location = New System.Drawing.Point(162, 198)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(29, 13)
        Me.Label63.TabIndex = 37
        Me.Label63.Text = "Вкл."
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.DecimalPlaces = 1
        Me.NumericUpDown22.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown22.Location = New System.Drawing.Point(302, 196)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown22.TabIndex = 39
        Me.NumericUpDown22.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox29.Location = New System.Drawing.Point(29, 171)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox29.TabIndex = 30
        Me.CheckBox29.Text = "Датчик №6"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown19.Location = New System.Drawing.Point(197, 170)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown19.TabIndex = 32
        Me.NumericUpDown19.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label59.Location = New System.Drawing.Point(259, 172)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(37, 13)
        Me.Label59.TabIndex = 34
        Me.Label59.Text = "Выкл."
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label60.Location = New System.Drawing.Point(162, 172)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 13)
        Me.Label60.TabIndex = 31
        Me.Label60.Text = "Вкл."
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.DecimalPlaces = 1
        Me.NumericUpDown20.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown20.Location = New System.Drawing.Point(302, 170)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown20.TabIndex = 33
        Me.NumericUpDown20.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox28.Location = New System.Drawing.Point(29, 145)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox28.TabIndex = 24
        Me.CheckBox28.Text = "Датчик №5"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown17.Location = New System.Drawing.Point(197, 144)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown17.TabIndex = 26
        Me.NumericUpDown17.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label56.Location = New System.Drawing.Point(259, 146)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(37, 13)
        Me.Label56.TabIndex = 28
        Me.Label56.Text = "Выкл."
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label57.Location = New System.Drawing.Point(162, 146)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 13)
        Me.Label57.TabIndex = 25
        Me.Label57.Text = "Вкл."
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown18.Location = New System.Drawing.Point(302, 144)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown18.TabIndex = 27
        Me.NumericUpDown18.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox27.Location = New System.Drawing.Point(29, 119)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox27.TabIndex = 18
        Me.CheckBox27.Text = "Датчик №4"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown15.Location = New System.Drawing.Point(197, 118)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown15.TabIndex = 20
        Me.NumericUpDown15.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label53.Location = New System.Drawing.Point(259, 120)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 13)
        Me.Label53.TabIndex = 22
        Me.Label53.Text = "Выкл."
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label54.Location = New System.Drawing.Point(162, 120)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 13)
        Me.Label54.TabIndex = 19
        Me.Label54.Text = "Вкл."
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown16.Location = New System.Drawing.Point(302, 118)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown16.TabIndex = 21
        Me.NumericUpDown16.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox26.Location = New System.Drawing.Point(29, 93)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox26.TabIndex = 12
        Me.CheckBox26.Text = "Датчик №3"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 1
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown13.Location = New System.Drawing.Point(197, 92)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown13.TabIndex = 14
        Me.NumericUpDown13.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.Location = New System.Drawing.Point(259, 94)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(37, 13)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Выкл."
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label51.Location = New System.Drawing.Point(162, 94)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(29, 13)
        Me.Label51.TabIndex = 13
        Me.Label51.Text = "Вкл."
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown14.Location = New System.Drawing.Point(302, 92)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown14.TabIndex = 15
        Me.NumericUpDown14.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox25.Location = New System.Drawing.Point(29, 67)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox25.TabIndex = 6
        Me.CheckBox25.Text = "Датчик №2"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.DecimalPlaces = 1
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown11.Location = New System.Drawing.Point(197, 66)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown11.TabIndex = 8
        Me.NumericUpDown11.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label47.Location = New System.Drawing.Point(259, 68)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 13)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "Выкл."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.Location = New System.Drawing.Point(162, 68)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 13)
        Me.Label48.TabIndex = 7
        Me.Label48.Text = "Вкл."
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.DecimalPlaces = 1
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown12.Location = New System.Drawing.Point(302, 66)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown12.TabIndex = 9
        Me.NumericUpDown12.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox24.Location = New System.Drawing.Point(29, 41)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox24.TabIndex = 0
        Me.CheckBox24.Text = "Датчик №1"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DecimalPlaces = 1
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown9.Location = New System.Drawing.Point(197, 40)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown9.TabIndex = 2
        Me.NumericUpDown9.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Location = New System.Drawing.Point(259, 42)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(37, 13)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "Выкл."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.Location = New System.Drawing.Point(162, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 13)
        Me.Label39.TabIndex = 2
        Me.Label39.Text = "Вкл."
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.DecimalPlaces = 1
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDown10.Location = New System.Drawing.Point(302, 40)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown10.TabIndex = 3
        Me.NumericUpDown10.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.NumericUpDown8)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Controls.Add(Me.GroupBox14)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(579, 382)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Датчики"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox20)
        Me.GroupBox6.Controls.Add(Me.TextBox19)
        Me.GroupBox6.Controls.Add(Me.Label161)
        Me.GroupBox6.Controls.Add(Me.Label160)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(49, 304)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(231, 54)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ШИМ (%)"
        Me.GroupBox6.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(164, 19)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(38, 20)
        Me.TextBox20.TabIndex = 7
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(77, 19)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(38, 20)
        Me.TextBox19.TabIndex = 6
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(122, 22)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(36, 13)
        Me.Label161.TabIndex = 5
        Me.Label161.Text = "Line 4"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(35, 22)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(36, 13)
        Me.Label160.TabIndex = 4
        Me.Label160.Text = "Line 3"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(516, 325)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(28, 13)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "сек."
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(464, 323)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDown8.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.NumericUpDown8, "Рекомендуемый период обновления данных 5-10 секунд")
        Me.NumericUpDown8.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(296, 325)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(162, 13)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "Обновлять показания каждые"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ComboBox9)
        Me.GroupBox15.Controls.Add(Me.ComboBox8)
        Me.GroupBox15.Controls.Add(Me.ComboBox7)
        Me.GroupBox15.Controls.Add(Me.ComboBox6)
        Me.GroupBox15.Controls.Add(Me.ComboBox5)
        Me.GroupBox15.Controls.Add(Me.ComboBox4)
        Me.GroupBox15.Controls.Add(Me.ComboBox3)
        Me.GroupBox15.Controls.Add(Me.ComboBox1)
        Me.GroupBox15.Controls.Add(Me.CheckBox22)
        Me.GroupBox15.Controls.Add(Me.CheckBox23)
        Me.GroupBox15.Controls.Add(Me.CheckBox16)
        Me.GroupBox15.Controls.Add(Me.CheckBox17)
        Me.GroupBox15.Controls.Add(Me.CheckBox21)
        Me.GroupBox15.Controls.Add(Me.CheckBox18)
        Me.GroupBox15.Controls.Add(Me.CheckBox20)
        Me.GroupBox15.Controls.Add(Me.CheckBox19)
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(368, 26)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(165, 262)
        Me.GroupBox15.TabIndex = 17
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Управление нагрузкой"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox9.Location = New System.Drawing.Point(78, 212)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox9.TabIndex = 18
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox8.Location = New System.Drawing.Point(78, 186)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox8.TabIndex = 17
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox7.Location = New System.Drawing.Point(78, 160)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox7.TabIndex = 16
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox6.Location = New System.Drawing.Point(78, 134)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox6.TabIndex = 15
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox5.Location = New System.Drawing.Point(78, 108)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox5.TabIndex = 14
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox4.Location = New System.Drawing.Point(78, 82)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox4.TabIndex = 13
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox3.Location = New System.Drawing.Point(78, 56)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox3.TabIndex = 12
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Auto", "Manual"})
        Me.ComboBox1.Location = New System.Drawing.Point(78, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(64, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(24, 189)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox22.TabIndex = 9
        Me.CheckBox22.Text = "Line 7"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(24, 215)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox23.TabIndex = 10
        Me.CheckBox23.Text = "Line 8"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(24, 33)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox16.TabIndex = 3
        Me.CheckBox16.Text = "Line 1"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(24, 59)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox17.TabIndex = 4
        Me.CheckBox17.Text = "Line 2"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(24, 163)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox21.TabIndex = 8
        Me.CheckBox21.Text = "Line 6"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(24, 85)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox18.TabIndex = 5
        Me.CheckBox18.Text = "Line 3"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(24, 137)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox20.TabIndex = 7
        Me.CheckBox20.Text = "Line 5"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(24, 111)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox19.TabIndex = 6
        Me.CheckBox19.Text = "Line 4"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label170)
        Me.GroupBox14.Controls.Add(Me.Label36)
        Me.GroupBox14.Controls.Add(Me.TextBox18)
        Me.GroupBox14.Controls.Add(Me.TextBox22)
        Me.GroupBox14.Controls.Add(Me.Label40)
        Me.GroupBox14.Controls.Add(Me.TextBox23)
        Me.GroupBox14.Controls.Add(Me.Label41)
        Me.GroupBox14.Controls.Add(Me.TextBox24)
        Me.GroupBox14.Controls.Add(Me.Label42)
        Me.GroupBox14.Controls.Add(Me.TextBox25)
        Me.GroupBox14.Controls.Add(Me.Label43)
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(199, 26)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(143, 262)
        Me.GroupBox14.TabIndex = 16
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "РН и Редокс"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(70, 212)
        Me.Label170.Name = "Label170"
    End Sub

End Class
