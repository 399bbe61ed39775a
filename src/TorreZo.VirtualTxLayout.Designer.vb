Option Explicit On


Partial Public Class TorreZo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'butBotFillR
        '
        Me.butBotFillR.Size = New System.Drawing.Size(32, 35)
        Me.butBotFillR.TabIndex = 21
        Me.butBotFillR.Text = "Fill ->"
        Me.butBotFillR.UseVisualStyleBackColor = True
        '
        'butTopFillR
        '
        Me.butTopFillR.Location = New System.Drawing.Point(8, 23)
        Me.butTopFillR.Name = "butTopFillR"
        Me.butTopFillR.Size = New System.Drawing.Size(32, 35)
        Me.butTopFillR.TabIndex = 18
        Me.butTopFillR.Text = "Fill ->"
        Me.butTopFillR.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.chase16)
        Me.GroupBox9.Controls.Add(Me.slide16)
        Me.GroupBox9.Controls.Add(Me.lev16)
        Me.GroupBox9.Controls.Add(Me.dmxch16)
        Me.GroupBox9.Location = New System.Drawing.Point(439, 199)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox9.TabIndex = 17
        Me.GroupBox9.TabStop = False
        '
        'chase16
        '
        Me.chase16.AutoSize = True
        Me.chase16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase16.Location = New System.Drawing.Point(30, 168)
        Me.chase16.Name = "chase16"
        Me.chase16.Size = New System.Drawing.Size(15, 14)
        Me.chase16.TabIndex = 3
        Me.chase16.UseVisualStyleBackColor = True
        '
        'slide16
        '
        Me.slide16.Location = New System.Drawing.Point(4, 42)
        Me.slide16.Maximum = 255
        Me.slide16.Name = "slide16"
        Me.slide16.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide16.Size = New System.Drawing.Size(45, 104)
        Me.slide16.TabIndex = 1
        Me.slide16.TickFrequency = 5
        Me.slide16.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev16
        '
        Me.lev16.Location = New System.Drawing.Point(4, 147)
        Me.lev16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev16.Name = "lev16"
        Me.lev16.Size = New System.Drawing.Size(41, 20)
        Me.lev16.TabIndex = 2
        Me.lev16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch16
        '
        Me.dmxch16.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch16", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch16.Location = New System.Drawing.Point(6, 22)
        Me.dmxch16.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch16.Name = "dmxch16"
        Me.dmxch16.Size = New System.Drawing.Size(41, 20)
        Me.dmxch16.TabIndex = 0
        Me.dmxch16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch16.Value = My.MySettings.Default.DMXch16
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chase8)
        Me.GroupBox5.Controls.Add(Me.slide8)
        Me.GroupBox5.Controls.Add(Me.lev8)
        Me.GroupBox5.Controls.Add(Me.dmxch8)
        Me.GroupBox5.Location = New System.Drawing.Point(439, 10)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        '
        'chase8
        '
        Me.chase8.AutoSize = True
        Me.chase8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase8.Location = New System.Drawing.Point(30, 168)
        Me.chase8.Name = "chase8"
        Me.chase8.Size = New System.Drawing.Size(15, 14)
        Me.chase8.TabIndex = 3
        Me.chase8.UseVisualStyleBackColor = True
        '
        'slide8
        '
        Me.slide8.Location = New System.Drawing.Point(4, 42)
        Me.slide8.Maximum = 255
        Me.slide8.Name = "slide8"
        Me.slide8.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide8.Size = New System.Drawing.Size(45, 104)
        Me.slide8.TabIndex = 1
        Me.slide8.TickFrequency = 5
        Me.slide8.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev8
        '
        Me.lev8.Location = New System.Drawing.Point(4, 147)
        Me.lev8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev8.Name = "lev8"
        Me.lev8.Size = New System.Drawing.Size(41, 20)
        Me.lev8.TabIndex = 2
        Me.lev8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch8
        '
        Me.dmxch8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch8.Location = New System.Drawing.Point(6, 22)
        Me.dmxch8.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch8.Name = "dmxch8"
        Me.dmxch8.Size = New System.Drawing.Size(41, 20)
        Me.dmxch8.TabIndex = 0
        Me.dmxch8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch8.Value = My.MySettings.Default.DMXch8
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.chase12)
        Me.GroupBox10.Controls.Add(Me.slide12)
        Me.GroupBox10.Controls.Add(Me.lev12)
        Me.GroupBox10.Controls.Add(Me.dmxch12)
        Me.GroupBox10.Location = New System.Drawing.Point(212, 199)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox10.TabIndex = 13
        Me.GroupBox10.TabStop = False
        '
        'chase12
        '
        Me.chase12.AutoSize = True
        Me.chase12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase12.Location = New System.Drawing.Point(30, 168)
        Me.chase12.Name = "chase12"
        Me.chase12.Size = New System.Drawing.Size(15, 14)
        Me.chase12.TabIndex = 3
        Me.chase12.UseVisualStyleBackColor = True
        '
        'slide12
        '
        Me.slide12.Location = New System.Drawing.Point(4, 42)
        Me.slide12.Maximum = 255
        Me.slide12.Name = "slide12"
        Me.slide12.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide12.Size = New System.Drawing.Size(45, 104)
        Me.slide12.TabIndex = 1
        Me.slide12.TickFrequency = 5
        Me.slide12.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev12
        '
        Me.lev12.Location = New System.Drawing.Point(4, 147)
        Me.lev12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev12.Name = "lev12"
        Me.lev12.Size = New System.Drawing.Size(41, 20)
        Me.lev12.TabIndex = 2
        Me.lev12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch12
        '
        Me.dmxch12.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch12.Location = New System.Drawing.Point(6, 22)
        Me.dmxch12.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch12.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch12.Name = "dmxch12"
        Me.dmxch12.Size = New System.Drawing.Size(41, 20)
        Me.dmxch12.TabIndex = 0
        Me.dmxch12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch12.Value = My.MySettings.Default.DMXch12
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chase4)
        Me.GroupBox1.Controls.Add(Me.slide4)
        Me.GroupBox1.Controls.Add(Me.lev4)
        Me.GroupBox1.Controls.Add(Me.dmxch4)
        Me.GroupBox1.Location = New System.Drawing.Point(212, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'chase4
        '
        Me.chase4.AutoSize = True
        Me.chase4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase4.Location = New System.Drawing.Point(30, 168)
        Me.chase4.Name = "chase4"
        Me.chase4.Size = New System.Drawing.Size(15, 14)
        Me.chase4.TabIndex = 3
        Me.chase4.UseVisualStyleBackColor = True
        '
        'slide4
        '
        Me.slide4.Location = New System.Drawing.Point(4, 42)
        Me.slide4.Maximum = 255
        Me.slide4.Name = "slide4"
        Me.slide4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide4.Size = New System.Drawing.Size(45, 104)
        Me.slide4.TabIndex = 1
        Me.slide4.TickFrequency = 5
        Me.slide4.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev4
        '
        Me.lev4.Location = New System.Drawing.Point(4, 147)
        Me.lev4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev4.Name = "lev4"
        Me.lev4.Size = New System.Drawing.Size(41, 20)
        Me.lev4.TabIndex = 2
        Me.lev4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch4
        '
        Me.dmxch4.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch4.Location = New System.Drawing.Point(6, 22)
        Me.dmxch4.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch4.Name = "dmxch4"
        Me.dmxch4.Size = New System.Drawing.Size(41, 20)
        Me.dmxch4.TabIndex = 0
        Me.dmxch4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch4.Value = My.MySettings.Default.DMXch4
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.chase15)
        Me.GroupBox11.Controls.Add(Me.slide15)
        Me.GroupBox11.Controls.Add(Me.lev15)
        Me.GroupBox11.Controls.Add(Me.dmxch15)
        Me.GroupBox11.Location = New System.Drawing.Point(382, 199)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox11.TabIndex = 16
        Me.GroupBox11.TabStop = False
        '
        'chase15
        '
        Me.chase15.AutoSize = True
        Me.chase15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase15.Location = New System.Drawing.Point(32, 168)
        Me.chase15.Name = "chase15"
        Me.chase15.Size = New System.Drawing.Size(15, 14)
        Me.chase15.TabIndex = 4
        Me.chase15.UseVisualStyleBackColor = True
        '
        'slide15
        '
        Me.slide15.Location = New System.Drawing.Point(2, 42)
        Me.slide15.Maximum = 255
        Me.slide15.Name = "slide15"
        Me.slide15.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide15.Size = New System.Drawing.Size(45, 104)
        Me.slide15.TabIndex = 1
        Me.slide15.TickFrequency = 5
        Me.slide15.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev15
        '
        Me.lev15.Location = New System.Drawing.Point(4, 147)
        Me.lev15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev15.Name = "lev15"
        Me.lev15.Size = New System.Drawing.Size(41, 20)
        Me.lev15.TabIndex = 2
        Me.lev15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch15
        '
        Me.dmxch15.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch15.Location = New System.Drawing.Point(4, 22)
        Me.dmxch15.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch15.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch15.Name = "dmxch15"
        Me.dmxch15.Size = New System.Drawing.Size(41, 20)
        Me.dmxch15.TabIndex = 0
        Me.dmxch15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch15.Value = My.MySettings.Default.DMXch15
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chase7)
        Me.GroupBox6.Controls.Add(Me.slide7)
        Me.GroupBox6.Controls.Add(Me.lev7)
        Me.GroupBox6.Controls.Add(Me.dmxch7)
        Me.GroupBox6.Location = New System.Drawing.Point(382, 10)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        '
        'chase7
        '
        Me.chase7.AutoSize = True
        Me.chase7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase7.Location = New System.Drawing.Point(32, 168)
        Me.chase7.Name = "chase7"
        Me.chase7.Size = New System.Drawing.Size(15, 14)
        Me.chase7.TabIndex = 4
        Me.chase7.UseVisualStyleBackColor = True
        '
        'slide7
        '
        Me.slide7.Location = New System.Drawing.Point(2, 42)
        Me.slide7.Maximum = 255
        Me.slide7.Name = "slide7"
        Me.slide7.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide7.Size = New System.Drawing.Size(45, 104)
        Me.slide7.TabIndex = 1
        Me.slide7.TickFrequency = 5
        Me.slide7.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev7
        '
        Me.lev7.Location = New System.Drawing.Point(4, 147)
        Me.lev7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev7.Name = "lev7"
        Me.lev7.Size = New System.Drawing.Size(41, 20)
        Me.lev7.TabIndex = 2
        Me.lev7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch7
        '
        Me.dmxch7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch7.Location = New System.Drawing.Point(4, 22)
        Me.dmxch7.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch7.Name = "dmxch7"
        Me.dmxch7.Size = New System.Drawing.Size(41, 20)
        Me.dmxch7.TabIndex = 0
        Me.dmxch7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch7.Value = My.MySettings.Default.DMXch7
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.chase11)
        Me.GroupBox12.Controls.Add(Me.slide11)
        Me.GroupBox12.Controls.Add(Me.lev11)
        Me.GroupBox12.Controls.Add(Me.dmxch11)
        Me.GroupBox12.Location = New System.Drawing.Point(155, 199)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox12.TabIndex = 12
        Me.GroupBox12.TabStop = False
        '
        'chase11
        '
        Me.chase11.AutoSize = True
        Me.chase11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase11.Location = New System.Drawing.Point(32, 168)
        Me.chase11.Name = "chase11"
        Me.chase11.Size = New System.Drawing.Size(15, 14)
        Me.chase11.TabIndex = 4
        Me.chase11.UseVisualStyleBackColor = True
        '
        'slide11
        '
        Me.slide11.Location = New System.Drawing.Point(2, 42)
        Me.slide11.Maximum = 255
        Me.slide11.Name = "slide11"
        Me.slide11.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide11.Size = New System.Drawing.Size(45, 104)
        Me.slide11.TabIndex = 1
        Me.slide11.TickFrequency = 5
        Me.slide11.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev11
        '
        Me.lev11.Location = New System.Drawing.Point(4, 147)
        Me.lev11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev11.Name = "lev11"
        Me.lev11.Size = New System.Drawing.Size(41, 20)
        Me.lev11.TabIndex = 2
        Me.lev11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch11
        '
        Me.dmxch11.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch11.Location = New System.Drawing.Point(4, 22)
        Me.dmxch11.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch11.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch11.Name = "dmxch11"
        Me.dmxch11.Size = New System.Drawing.Size(41, 20)
        Me.dmxch11.TabIndex = 0
        Me.dmxch11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch11.Value = My.MySettings.Default.DMXch11
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chase3)
        Me.GroupBox2.Controls.Add(Me.slide3)
        Me.GroupBox2.Controls.Add(Me.lev3)
        Me.GroupBox2.Controls.Add(Me.dmxch3)
        Me.GroupBox2.Location = New System.Drawing.Point(155, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'chase3
        '
        Me.chase3.AutoSize = True
        Me.chase3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase3.Location = New System.Drawing.Point(32, 168)
        Me.chase3.Name = "chase3"
        Me.chase3.Size = New System.Drawing.Size(15, 14)
        Me.chase3.TabIndex = 4
        Me.chase3.UseVisualStyleBackColor = True
        '
        'slide3
        '
        Me.slide3.Location = New System.Drawing.Point(2, 42)
        Me.slide3.Maximum = 255
        Me.slide3.Name = "slide3"
        Me.slide3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide3.Size = New System.Drawing.Size(45, 104)
        Me.slide3.TabIndex = 1
        Me.slide3.TickFrequency = 5
        Me.slide3.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev3
        '
        Me.lev3.Location = New System.Drawing.Point(4, 147)
        Me.lev3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev3.Name = "lev3"
        Me.lev3.Size = New System.Drawing.Size(41, 20)
        Me.lev3.TabIndex = 2
        Me.lev3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch3
        '
        Me.dmxch3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch3.Location = New System.Drawing.Point(4, 22)
        Me.dmxch3.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch3.Name = "dmxch3"
        Me.dmxch3.Size = New System.Drawing.Size(41, 20)
        Me.dmxch3.TabIndex = 0
        Me.dmxch3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch3.Value = My.MySettings.Default.DMXch3
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.chase14)
        Me.GroupBox13.Controls.Add(Me.slide14)
        Me.GroupBox13.Controls.Add(Me.lev14)
        Me.GroupBox13.Controls.Add(Me.dmxch14)
        Me.GroupBox13.Location = New System.Drawing.Point(326, 199)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        '
        'chase14
        '
        Me.chase14.AutoSize = True
        Me.chase14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase14.Location = New System.Drawing.Point(30, 168)
        Me.chase14.Name = "chase14"
        Me.chase14.Size = New System.Drawing.Size(15, 14)
        Me.chase14.TabIndex = 3
        Me.chase14.UseVisualStyleBackColor = True
        '
        'slide14
        '
        Me.slide14.Location = New System.Drawing.Point(4, 42)
        Me.slide14.Maximum = 255
        Me.slide14.Name = "slide14"
        Me.slide14.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide14.Size = New System.Drawing.Size(45, 104)
        Me.slide14.TabIndex = 1
        Me.slide14.TickFrequency = 5
        Me.slide14.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev14
        '
        Me.lev14.Location = New System.Drawing.Point(4, 147)
        Me.lev14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev14.Name = "lev14"
        Me.lev14.Size = New System.Drawing.Size(41, 20)
        Me.lev14.TabIndex = 2
        Me.lev14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch14
        '
        Me.dmxch14.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch14.Location = New System.Drawing.Point(6, 22)
        Me.dmxch14.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch14.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch14.Name = "dmxch14"
        Me.dmxch14.Size = New System.Drawing.Size(41, 20)
        Me.dmxch14.TabIndex = 0
        Me.dmxch14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch14.Value = My.MySettings.Default.DMXch14
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chase6)
        Me.GroupBox7.Controls.Add(Me.slide6)
        Me.GroupBox7.Controls.Add(Me.lev6)
        Me.GroupBox7.Controls.Add(Me.dmxch6)
        Me.GroupBox7.Location = New System.Drawing.Point(326, 10)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        '
        'chase6
        '
        Me.chase6.AutoSize = True
        Me.chase6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase6.Location = New System.Drawing.Point(30, 168)
        Me.chase6.Name = "chase6"
        Me.chase6.Size = New System.Drawing.Size(15, 14)
        Me.chase6.TabIndex = 3
        Me.chase6.UseVisualStyleBackColor = True
        '
        'slide6
        '
        Me.slide6.Location = New System.Drawing.Point(4, 42)
        Me.slide6.Maximum = 255
        Me.slide6.Name = "slide6"
        Me.slide6.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide6.Size = New System.Drawing.Size(45, 104)
        Me.slide6.TabIndex = 1
        Me.slide6.TickFrequency = 5
        Me.slide6.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev6
        '
        Me.lev6.Location = New System.Drawing.Point(4, 147)
        Me.lev6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev6.Name = "lev6"
        Me.lev6.Size = New System.Drawing.Size(41, 20)
        Me.lev6.TabIndex = 2
        Me.lev6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch6
        '
        Me.dmxch6.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch6.Location = New System.Drawing.Point(6, 22)
        Me.dmxch6.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch6.Name = "dmxch6"
        Me.dmxch6.Size = New System.Drawing.Size(41, 20)
        Me.dmxch6.TabIndex = 0
        Me.dmxch6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch6.Value = My.MySettings.Default.DMXch6
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.chase13)
        Me.GroupBox14.Controls.Add(Me.slide13)
        Me.GroupBox14.Controls.Add(Me.lev13)
        Me.GroupBox14.Controls.Add(Me.dmxch13)
        Me.GroupBox14.Location = New System.Drawing.Point(269, 199)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox14.TabIndex = 14
        Me.GroupBox14.TabStop = False
        '
        'chase13
        '
        Me.chase13.AutoSize = True
        Me.chase13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase13.Location = New System.Drawing.Point(32, 168)
        Me.chase13.Name = "chase13"
        Me.chase13.Size = New System.Drawing.Size(15, 14)
        Me.chase13.TabIndex = 4
        Me.chase13.UseVisualStyleBackColor = True
        '
        'slide13
        '
        Me.slide13.Location = New System.Drawing.Point(2, 42)
        Me.slide13.Maximum = 255
        Me.slide13.Name = "slide13"
        Me.slide13.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide13.Size = New System.Drawing.Size(45, 104)
        Me.slide13.TabIndex = 1
        Me.slide13.TickFrequency = 5
        Me.slide13.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev13
        '
        Me.lev13.Location = New System.Drawing.Point(4, 147)
        Me.lev13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev13.Name = "lev13"
        Me.lev13.Size = New System.Drawing.Size(41, 20)
        Me.lev13.TabIndex = 2
        Me.lev13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch13
        '
        Me.dmxch13.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch13.Location = New System.Drawing.Point(4, 22)
        Me.dmxch13.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch13.Name = "dmxch13"
        Me.dmxch13.Size = New System.Drawing.Size(41, 20)
        Me.dmxch13.TabIndex = 0
        Me.dmxch13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch13.Value = My.MySettings.Default.DMXch13
        '
        'contMaster
        '
        Me.contMaster.Controls.Add(Me.butResetChans)
        Me.contMaster.Controls.Add(Me.rbut30fps)
        Me.contMaster.Controls.Add(Me.rbut20fps)
        Me.contMaster.Controls.Add(Me.rbut44fps)
        Me.contMaster.Controls.Add(Me.Label22)
        Me.contMaster.Controls.Add(Me.chaseSpeed)
        Me.contMaster.Controls.Add(Me.selSwCh)
        Me.contMaster.Controls.Add(Me.allOn)
        Me.contMaster.Controls.Add(Me.allOff)
        Me.contMaster.Location = New System.Drawing.Point(502, 10)
        Me.contMaster.Name = "contMaster"
        Me.contMaster.Size = New System.Drawing.Size(56, 375)
        Me.contMaster.TabIndex = 6
        Me.contMaster.TabStop = False
        '
        'butResetChans
        '
        Me.butResetChans.Location = New System.Drawing.Point(5, 11)
        Me.butResetChans.Name = "butResetChans"
        Me.butResetChans.Size = New System.Drawing.Size(45, 38)
        Me.butResetChans.TabIndex = 145
        Me.butResetChans.Text = "Clear Chans"
        Me.butResetChans.UseVisualStyleBackColor = True
        '
        'rbut30fps
        '
        Me.rbut30fps.AutoSize = True
        Me.rbut30fps.Location = New System.Drawing.Point(5, 331)
        Me.rbut30fps.Name = "rbut30fps"
        Me.rbut30fps.Size = New System.Drawing.Size(51, 17)
        Me.rbut30fps.TabIndex = 144
        Me.rbut30fps.Text = "30fps"
        Me.rbut30fps.UseVisualStyleBackColor = True
        '
        'rbut20fps
        '
        Me.rbut20fps.AutoSize = True
        Me.rbut20fps.Location = New System.Drawing.Point(5, 354)
        Me.rbut20fps.Name = "rbut20fps"
        Me.rbut20fps.Size = New System.Drawing.Size(51, 17)
        Me.rbut20fps.TabIndex = 144
        Me.rbut20fps.Text = "20fps"
        Me.rbut20fps.UseVisualStyleBackColor = True
        '
        'rbut44fps
        '
        Me.rbut44fps.AutoSize = True
        Me.rbut44fps.Checked = True
        Me.rbut44fps.Location = New System.Drawing.Point(5, 308)
        Me.rbut44fps.Name = "rbut44fps"
        Me.rbut44fps.Size = New System.Drawing.Size(51, 17)
        Me.rbut44fps.TabIndex = 143
        Me.rbut44fps.TabStop = True
        Me.rbut44fps.Text = "44fps"
        Me.rbut44fps.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(14, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 12)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Speed"
        '
        'chaseSpeed
        '
        Me.chaseSpeed.LargeChange = 1
        Me.chaseSpeed.Location = New System.Drawing.Point(7, 75)
        Me.chaseSpeed.Maximum = 50
        Me.chaseSpeed.Minimum = 1
        Me.chaseSpeed.Name = "chaseSpeed"
        Me.chaseSpeed.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.chaseSpeed.Size = New System.Drawing.Size(45, 92)
        Me.chaseSpeed.TabIndex = 0
        Me.chaseSpeed.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.chaseSpeed.Value = 20
        '
        'selSwCh
        '
        Me.selSwCh.BackColor = System.Drawing.SystemColors.Control
        Me.selSwCh.Location = New System.Drawing.Point(6, 166)
        Me.selSwCh.Name = "selSwCh"
        Me.selSwCh.Size = New System.Drawing.Size(45, 39)
        Me.selSwCh.TabIndex = 1
        Me.selSwCh.Text = "Chase"
        Me.selSwCh.UseVisualStyleBackColor = False
        '
        'allOn
        '
        Me.allOn.Location = New System.Drawing.Point(6, 211)
        Me.allOn.Name = "allOn"
        Me.allOn.Size = New System.Drawing.Size(45, 38)
        Me.allOn.TabIndex = 2
        Me.allOn.Text = "All ON"
        Me.allOn.UseVisualStyleBackColor = True
        '
        'allOff
        '
        Me.allOff.Location = New System.Drawing.Point(6, 255)
        Me.allOff.Name = "allOff"
        Me.allOff.Size = New System.Drawing.Size(45, 39)
        Me.allOff.TabIndex = 3
        Me.allOff.Text = "All OFF"
        Me.allOff.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.chase10)
        Me.GroupBox15.Controls.Add(Me.slide10)
        Me.GroupBox15.Controls.Add(Me.lev10)
        Me.GroupBox15.Controls.Add(Me.dmxch10)
        Me.GroupBox15.Location = New System.Drawing.Point(99, 199)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox15.TabIndex = 11
        Me.GroupBox15.TabStop = False
        '
        'chase10
        '
        Me.chase10.AutoSize = True
        Me.chase10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase10.Location = New System.Drawing.Point(30, 168)
        Me.chase10.Name = "chase10"
        Me.chase10.Size = New System.Drawing.Size(15, 14)
        Me.chase10.TabIndex = 3
        Me.chase10.UseVisualStyleBackColor = True
        '
        'slide10
        '
        Me.slide10.Location = New System.Drawing.Point(4, 42)
        Me.slide10.Maximum = 255
        Me.slide10.Name = "slide10"
        Me.slide10.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide10.Size = New System.Drawing.Size(45, 104)
        Me.slide10.TabIndex = 1
        Me.slide10.TickFrequency = 5
        Me.slide10.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev10
        '
        Me.lev10.Location = New System.Drawing.Point(4, 147)
        Me.lev10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev10.Name = "lev10"
        Me.lev10.Size = New System.Drawing.Size(41, 20)
        Me.lev10.TabIndex = 2
        Me.lev10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch10
        '
        Me.dmxch10.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch10.Location = New System.Drawing.Point(6, 22)
        Me.dmxch10.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch10.Name = "dmxch10"
        Me.dmxch10.Size = New System.Drawing.Size(41, 20)
        Me.dmxch10.TabIndex = 0
        Me.dmxch10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch10.Value = My.MySettings.Default.DMXch10
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chase5)
        Me.GroupBox8.Controls.Add(Me.slide5)
        Me.GroupBox8.Controls.Add(Me.lev5)
        Me.GroupBox8.Controls.Add(Me.dmxch5)
        Me.GroupBox8.Location = New System.Drawing.Point(269, 10)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        '
        'chase5
        '
        Me.chase5.AutoSize = True
        Me.chase5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase5.Location = New System.Drawing.Point(32, 168)
        Me.chase5.Name = "chase5"
        Me.chase5.Size = New System.Drawing.Size(15, 14)
        Me.chase5.TabIndex = 4
        Me.chase5.UseVisualStyleBackColor = True
        '
        'slide5
        '
        Me.slide5.Location = New System.Drawing.Point(2, 42)
        Me.slide5.Maximum = 255
        Me.slide5.Name = "slide5"
        Me.slide5.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide5.Size = New System.Drawing.Size(45, 104)
        Me.slide5.TabIndex = 1
        Me.slide5.TickFrequency = 5
        Me.slide5.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev5
        '
        Me.lev5.Location = New System.Drawing.Point(4, 147)
        Me.lev5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev5.Name = "lev5"
        Me.lev5.Size = New System.Drawing.Size(41, 20)
        Me.lev5.TabIndex = 2
        Me.lev5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch5
        '
        Me.dmxch5.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch5.Location = New System.Drawing.Point(4, 22)
        Me.dmxch5.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch5.Name = "dmxch5"
        Me.dmxch5.Size = New System.Drawing.Size(41, 20)
        Me.dmxch5.TabIndex = 0
        Me.dmxch5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch5.Value = My.MySettings.Default.DMXch5
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label57)
        Me.GroupBox16.Controls.Add(Me.chase9)
        Me.GroupBox16.Controls.Add(Me.Label58)
        Me.GroupBox16.Controls.Add(Me.slide9)
        Me.GroupBox16.Controls.Add(Me.lev9)
        Me.GroupBox16.Controls.Add(Me.dmxch9)
        Me.GroupBox16.Location = New System.Drawing.Point(42, 199)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(51, 186)
        Me.GroupBox16.TabIndex = 10
        Me.GroupBox16.TabStop = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(2, 168)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 12)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "chase"
        '
        'chase9
        '
        Me.chase9.AutoSize = True
        Me.chase9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase9.Location = New System.Drawing.Point(32, 168)
        Me.chase9.Name = "chase9"
        Me.chase9.Size = New System.Drawing.Size(15, 14)
        Me.chase9.TabIndex = 4
        Me.chase9.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 8)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(39, 12)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "DMX ch"
        '
        'slide9
        '
        Me.slide9.Location = New System.Drawing.Point(2, 42)
        Me.slide9.Maximum = 255
        Me.slide9.Name = "slide9"
        Me.slide9.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide9.Size = New System.Drawing.Size(45, 104)
        Me.slide9.TabIndex = 1
        Me.slide9.TickFrequency = 5
        Me.slide9.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev9
        '
        Me.lev9.Location = New System.Drawing.Point(4, 147)
        Me.lev9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev9.Name = "lev9"
        Me.lev9.Size = New System.Drawing.Size(41, 20)
        Me.lev9.TabIndex = 2
        Me.lev9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch9
        '
        Me.dmxch9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch9.Location = New System.Drawing.Point(4, 22)
        Me.dmxch9.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch9.Name = "dmxch9"
        Me.dmxch9.Size = New System.Drawing.Size(41, 20)
        Me.dmxch9.TabIndex = 0
        Me.dmxch9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch9.Value = My.MySettings.Default.DMXch9
        '
        'cont2
        '
        Me.cont2.Controls.Add(Me.chase2)
        Me.cont2.Controls.Add(Me.slide2)
        Me.cont2.Controls.Add(Me.lev2)
        Me.cont2.Controls.Add(Me.dmxch2)
        Me.cont2.Location = New System.Drawing.Point(99, 10)
        Me.cont2.Name = "cont2"
        Me.cont2.Size = New System.Drawing.Size(51, 186)
        Me.cont2.TabIndex = 1
        Me.cont2.TabStop = False
        '
        'chase2
        '
        Me.chase2.AutoSize = True
        Me.chase2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase2.Location = New System.Drawing.Point(30, 168)
        Me.chase2.Name = "chase2"
        Me.chase2.Size = New System.Drawing.Size(15, 14)
        Me.chase2.TabIndex = 3
        Me.chase2.UseVisualStyleBackColor = True
        '
        'slide2
        '
        Me.slide2.Location = New System.Drawing.Point(4, 42)
        Me.slide2.Maximum = 255
        Me.slide2.Name = "slide2"
        Me.slide2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide2.Size = New System.Drawing.Size(45, 104)
        Me.slide2.TabIndex = 1
        Me.slide2.TickFrequency = 5
        Me.slide2.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev2
        '
        Me.lev2.Location = New System.Drawing.Point(4, 147)
        Me.lev2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev2.Name = "lev2"
        Me.lev2.Size = New System.Drawing.Size(41, 20)
        Me.lev2.TabIndex = 2
        Me.lev2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch2
        '
        Me.dmxch2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch2.Location = New System.Drawing.Point(6, 22)
        Me.dmxch2.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch2.Name = "dmxch2"
        Me.dmxch2.Size = New System.Drawing.Size(41, 20)
        Me.dmxch2.TabIndex = 0
        Me.dmxch2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch2.Value = My.MySettings.Default.DMXch2
        '
        'cont1
        '
        Me.cont1.Controls.Add(Me.Label38)
        Me.cont1.Controls.Add(Me.chase1)
        Me.cont1.Controls.Add(Me.Label19)
        Me.cont1.Controls.Add(Me.slide1)
        Me.cont1.Controls.Add(Me.lev1)
        Me.cont1.Controls.Add(Me.dmxch1)
        Me.cont1.Location = New System.Drawing.Point(42, 10)
        Me.cont1.Name = "cont1"
        Me.cont1.Size = New System.Drawing.Size(51, 186)
        Me.cont1.TabIndex = 0
        Me.cont1.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(2, 168)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 12)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "chase"
        '
        'chase1
        '
        Me.chase1.AutoSize = True
        Me.chase1.Checked = True
        Me.chase1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chase1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chase1.Location = New System.Drawing.Point(32, 168)
        Me.chase1.Name = "chase1"
        Me.chase1.Size = New System.Drawing.Size(15, 14)
        Me.chase1.TabIndex = 4
        Me.chase1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 8)
    End Sub
End Class
