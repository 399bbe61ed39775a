Partial Class TorreZo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TorreZo))
        '
        'Label19
        '
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "DMX ch"
        '
        'slide1
        '
        Me.slide1.Location = New System.Drawing.Point(2, 42)
        Me.slide1.Maximum = 255
        Me.slide1.Name = "slide1"
        Me.slide1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.slide1.Size = New System.Drawing.Size(45, 104)
        Me.slide1.TabIndex = 1
        Me.slide1.TickFrequency = 5
        Me.slide1.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'lev1
        '
        Me.lev1.Location = New System.Drawing.Point(4, 147)
        Me.lev1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.lev1.Name = "lev1"
        Me.lev1.Size = New System.Drawing.Size(41, 20)
        Me.lev1.TabIndex = 2
        Me.lev1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmxch1
        '
        Me.dmxch1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DMXch1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.dmxch1.Location = New System.Drawing.Point(4, 22)
        Me.dmxch1.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dmxch1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dmxch1.Name = "dmxch1"
        Me.dmxch1.Size = New System.Drawing.Size(41, 20)
        Me.dmxch1.TabIndex = 0
        Me.dmxch1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dmxch1.Value = My.MySettings.Default.DMXch1
        '
        'ReadRetries
        '
        Me.ReadRetries.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadRetries.Location = New System.Drawing.Point(168, 459)
        Me.ReadRetries.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ReadRetries.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ReadRetries.Name = "ReadRetries"
        Me.ReadRetries.Size = New System.Drawing.Size(47, 18)
        Me.ReadRetries.TabIndex = &HA5
        Me.ReadRetries.TabStop = False
        Me.ReadRetries.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ReadRetries.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ReadRetries.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(123, 461)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 12)
        Me.Label34.TabIndex = &HA8
        Me.Label34.Text = "R Retries"
        Me.Label34.Visible = False
        '
        'E2WriteTime
        '
        Me.E2WriteTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2WriteTime.Location = New System.Drawing.Point(272, 459)
        Me.E2WriteTime.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.E2WriteTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.E2WriteTime.Name = "E2WriteTime"
        Me.E2WriteTime.Size = New System.Drawing.Size(47, 18)
        Me.E2WriteTime.TabIndex = &HA7
        Me.E2WriteTime.TabStop = False
        Me.E2WriteTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.E2WriteTime.Value = New Decimal(New Integer() {110, 0, 0, 0})
        Me.E2WriteTime.Visible = False
        '
        'PacketReadDelay
        '
        Me.PacketReadDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PacketReadDelay.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PacketReadDelay.Location = New System.Drawing.Point(490, 459)
        Me.PacketReadDelay.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.PacketReadDelay.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.PacketReadDelay.Name = "PacketReadDelay"
        Me.PacketReadDelay.Size = New System.Drawing.Size(49, 18)
        Me.PacketReadDelay.TabIndex = &HAC
        Me.PacketReadDelay.TabStop = False
        Me.PacketReadDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PacketReadDelay.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Me.PacketReadDelay.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(428, 461)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(61, 12)
        Me.Label37.TabIndex = &HAB
        Me.Label37.Text = "Pack R Delay"
        Me.Label37.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(222, 461)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 12)
        Me.Label36.TabIndex = &HAA
        Me.Label36.Text = "E2 W Time"
        Me.Label36.Visible = False
        '
        'WriteRetries
        '
        Me.WriteRetries.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WriteRetries.Location = New System.Drawing.Point(375, 459)
        Me.WriteRetries.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.WriteRetries.Name = "WriteRetries"
        Me.WriteRetries.Size = New System.Drawing.Size(47, 18)
        Me.WriteRetries.TabIndex = &HA6
        Me.WriteRetries.TabStop = False
        Me.WriteRetries.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.WriteRetries.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.WriteRetries.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(328, 461)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 12)
        Me.Label35.TabIndex = &HA9
        Me.Label35.Text = "W Retries"
        Me.Label35.Visible = False
        '
        'chkReseller
        '
        Me.chkReseller.AutoSize = True
        Me.chkReseller.Location = New System.Drawing.Point(443, 483)
        Me.chkReseller.Name = "chkReseller"
        Me.chkReseller.Size = New System.Drawing.Size(131, 17)
        Me.chkReseller.TabIndex = 176
        Me.chkReseller.TabStop = False
        Me.chkReseller.Text = "Reseller FULL Access"
        Me.chkReseller.UseVisualStyleBackColor = True
        '
        'butReadType
        '
        Me.butReadType.Location = New System.Drawing.Point(488, 6)
        Me.butReadType.Name = "butReadType"
        Me.butReadType.Size = New System.Drawing.Size(90, 24)
        Me.butReadType.TabIndex = 1
        Me.butReadType.Text = "Read Device"
        Me.butReadType.UseVisualStyleBackColor = True
        '
        'UnitNumSettings
        '
        Me.UnitNumSettings.Location = New System.Drawing.Point(445, 8)
        Me.UnitNumSettings.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.UnitNumSettings.Name = "UnitNumSettings"
        Me.UnitNumSettings.Size = New System.Drawing.Size(40, 20)
        Me.UnitNumSettings.TabIndex = 7
        Me.UnitNumSettings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UNumLabel
        '
        Me.UNumLabel.AutoSize = True
        Me.UNumLabel.Location = New System.Drawing.Point(418, 10)
        Me.UNumLabel.Name = "UNumLabel"
        Me.UNumLabel.Size = New System.Drawing.Size(26, 13)
        Me.UNumLabel.TabIndex = 6
        Me.UNumLabel.Text = "Unit"
        Me.UNumLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DebugRec
        '
        Me.DebugRec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DebugRec.Location = New System.Drawing.Point(52, 459)
        Me.DebugRec.Name = "DebugRec"
        Me.DebugRec.Size = New System.Drawing.Size(247, 20)
        Me.DebugRec.TabIndex = 129
        Me.DebugRec.Text = "[debug: incoming configuration packet data]"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(151, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "- - - -"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(151, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "- - - -"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(151, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "- - - -"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(57, 169)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(154, 13)
        Me.ProgressBar1.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(40, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "ID2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(40, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "ID1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(40, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "ID0"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(57, 134)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(154, 29)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Overwrite Factory IDs"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Hexadecimal = True
        Me.NumericUpDown1.Location = New System.Drawing.Point(70, 93)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {12290, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Hexadecimal = True
        Me.NumericUpDown2.Location = New System.Drawing.Point(70, 67)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown2.TabIndex = 1
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {12289, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Hexadecimal = True
        Me.NumericUpDown3.Location = New System.Drawing.Point(70, 41)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown3.TabIndex = 0
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.Value = New Decimal(New Integer() {12288, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(151, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "- - - -"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(151, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "- - - -"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(151, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "- - - -"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(57, 169)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(154, 13)
        Me.ProgressBar2.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(40, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "ID2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(40, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "ID1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(40, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "ID0"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(57, 134)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(154, 29)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Overwrite Factory IDs"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Hexadecimal = True
        Me.NumericUpDown4.Location = New System.Drawing.Point(70, 93)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown4.TabIndex = 2
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.Value = New Decimal(New Integer() {12290, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Hexadecimal = True
        Me.NumericUpDown5.Location = New System.Drawing.Point(70, 67)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown5.TabIndex = 1
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.Value = New Decimal(New Integer() {12289, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Hexadecimal = True
        Me.NumericUpDown6.Location = New System.Drawing.Point(70, 41)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown6.TabIndex = 0
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown6.Value = New Decimal(New Integer() {12288, 0, 0, 0})
        '
        'diagDec
        '
        Me.diagDec.AutoSize = True
        Me.diagDec.Checked = True
        Me.diagDec.Location = New System.Drawing.Point(6, 457)
        Me.diagDec.Name = "diagDec"
        Me.diagDec.Size = New System.Drawing.Size(45, 17)
        Me.diagDec.TabIndex = &H33
        Me.diagDec.TabStop = True
        Me.diagDec.Text = "Dec"
        Me.diagDec.UseVisualStyleBackColor = True
        '
        'DiagHex
        '
        Me.DiagHex.AutoSize = True
        Me.DiagHex.Location = New System.Drawing.Point(6, 480)
        Me.DiagHex.Name = "DiagHex"
        Me.DiagHex.Size = New System.Drawing.Size(44, 17)
        Me.DiagHex.TabIndex = &H34
        Me.DiagHex.Text = "Hex"
        Me.DiagHex.UseVisualStyleBackColor = True
        '
        'timerKeepAlive
        '
        Me.timerKeepAlive.Enabled = True
        Me.timerKeepAlive.Interval = 5000
        '
        'TimerVTX
        '
        Me.TimerVTX.Interval = 6
        '
        'conInd
        '
        Me.conInd.BackColor = System.Drawing.Color.LightGray
        Me.conInd.Location = New System.Drawing.Point(558, 435)
        Me.conInd.Name = "conInd"
        Me.conInd.Size = New System.Drawing.Size(16, 17)
        Me.conInd.TabIndex = &H84
        Me.conInd.TabStop = False
        Me.conInd.UseVisualStyleBackColor = False
        '
        'recRetries
        '
        Me.recRetries.Location = New System.Drawing.Point(488, 438)
        Me.recRetries.Name = "recRetries"
        Me.recRetries.Size = New System.Drawing.Size(25, 13)
        Me.recRetries.TabIndex = &H85
        Me.recRetries.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sendRetries
        '
        Me.sendRetries.Location = New System.Drawing.Point(442, 439)
        Me.sendRetries.Name = "sendRetries"
        Me.sendRetries.Size = New System.Drawing.Size(25, 13)
        Me.sendRetries.TabIndex = &H86
        Me.sendRetries.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'progBar
        '
        Me.progBar.Location = New System.Drawing.Point(307, 436)
        Me.progBar.Name = "progBar"
        Me.progBar.Size = New System.Drawing.Size(245, 15)
        Me.progBar.TabIndex = &H88
        '
        'supportLink
        '
        Me.supportLink.AutoSize = True
        Me.supportLink.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.supportLink.Location = New System.Drawing.Point(171, 482)
        Me.supportLink.Name = "supportLink"
        Me.supportLink.Size = New System.Drawing.Size(206, 13)
        Me.supportLink.TabIndex = &H35
        Me.supportLink.TabStop = True
        Me.supportLink.Text = "TorreZo at www.vendor-site.example"
        '
        'DebugSend
        '
        Me.DebugSend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DebugSend.Location = New System.Drawing.Point(307, 459)
        Me.DebugSend.Name = "DebugSend"
        Me.DebugSend.Size = New System.Drawing.Size(267, 20)
        Me.DebugSend.TabIndex = &H80
        Me.DebugSend.Text = "[debug: outbound configuration packet data]"
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 300
        Me.ToolTip.AutoPopDelay = 6000
        Me.ToolTip.InitialDelay = 300
        Me.ToolTip.ReshowDelay = 60
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(165, 438)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 13)
        Me.Label39.TabIndex = &H89
        Me.Label39.Text = "ID"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(179, 438)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(23, 13)
        Me.lblID.TabIndex = &H8A
        Me.lblID.Text = "****"
        Me.lblID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCOM
        '
        Me.lblCOM.AutoSize = True
        Me.lblCOM.Location = New System.Drawing.Point(12, 438)
        Me.lblCOM.Name = "lblCOM"
        Me.lblCOM.Size = New System.Drawing.Size(23, 13)
        Me.lblCOM.TabIndex = &H8B
        Me.lblCOM.Text = "****"
        Me.lblCOM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'butDevRes
        '
        Me.butDevRes.Enabled = False
        Me.butDevRes.Location = New System.Drawing.Point(219, 433)
        Me.butDevRes.Name = "butDevRes"
        Me.butDevRes.Size = New System.Drawing.Size(80, 22)
        Me.butDevRes.TabIndex = &H8C
        Me.butDevRes.Text = "Reset Device"
        Me.butDevRes.UseVisualStyleBackColor = True
        '
        'test1
        '
        Me.test1.AutoSize = True
        Me.test1.Location = New System.Drawing.Point(264, 479)
        Me.test1.Name = "test1"
        Me.test1.Size = New System.Drawing.Size(0, 13)
        Me.test1.TabIndex = &H8D
        Me.test1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'test2
        '
        Me.test2.AutoSize = True
        Me.test2.Location = New System.Drawing.Point(335, 479)
        Me.test2.Name = "test2"
        Me.test2.Size = New System.Drawing.Size(0, 13)
        Me.test2.TabIndex = &H8E
        Me.test2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSysFreq
        '
        Me.lblSysFreq.AutoSize = True
        Me.lblSysFreq.Location = New System.Drawing.Point(65, 438)
        Me.lblSysFreq.Name = "lblSysFreq"
        Me.lblSysFreq.Size = New System.Drawing.Size(23, 13)
        Me.lblSysFreq.TabIndex = &H8F
        Me.lblSysFreq.Text = "****"
        Me.lblSysFreq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'boxS3DMXio
        '
        Me.boxS3DMXio.Controls.Add(Me.DMXtopCh)
        Me.boxS3DMXio.Controls.Add(Me.Label46)
        Me.boxS3DMXio.Controls.Add(Me.DMXbotCh)
        Me.boxS3DMXio.Controls.Add(Me.Label45)
        Me.boxS3DMXio.Controls.Add(Me.DMXterm)
        Me.boxS3DMXio.Controls.Add(Me.radS2pack)
        Me.boxS3DMXio.Controls.Add(Me.radS3pack)
        Me.boxS3DMXio.Location = New System.Drawing.Point(283, 53)
        Me.boxS3DMXio.Name = "boxS3DMXio"
        Me.boxS3DMXio.Size = New System.Drawing.Size(217, 135)
        Me.boxS3DMXio.TabIndex = &H3E
        Me.boxS3DMXio.TabStop = False
        Me.boxS3DMXio.Text = "Series 3 DMXio"
        '
        'DMXtopCh
        '
        Me.DMXtopCh.Location = New System.Drawing.Point(80, 107)
        Me.DMXtopCh.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.DMXtopCh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DMXtopCh.Name = "DMXtopCh"
        Me.DMXtopCh.Size = New System.Drawing.Size(41, 20)
        Me.DMXtopCh.TabIndex = &H44
        Me.DMXtopCh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DMXtopCh.Value = New Decimal(New Integer() {512, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(7, 110)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(71, 13)
        Me.Label46.TabIndex = &H43
        Me.Label46.Text = "DMX High Ch"
        '
        'DMXbotCh
        '
        Me.DMXbotCh.Location = New System.Drawing.Point(79, 81)
        Me.DMXbotCh.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.DMXbotCh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DMXbotCh.Name = "DMXbotCh"
        Me.DMXbotCh.Size = New System.Drawing.Size(41, 20)
        Me.DMXbotCh.TabIndex = &H42
        Me.DMXbotCh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DMXbotCh.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(7, 84)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(70, 13)
        Me.Label45.TabIndex = &H41
        Me.Label45.Text = "DMX Low Ch"
        '
        'DMXterm
        '
        Me.DMXterm.AutoSize = True
        Me.DMXterm.Location = New System.Drawing.Point(6, 19)
        Me.DMXterm.Name = "DMXterm"
        Me.DMXterm.Size = New System.Drawing.Size(108, 17)
        Me.DMXterm.TabIndex = &H40
        Me.DMXterm.Text = "DMX Termination"
        Me.DMXterm.UseVisualStyleBackColor = True
        '
        'radS2pack
        '
        Me.radS2pack.AutoSize = True
        Me.radS2pack.Checked = True
        Me.radS2pack.Location = New System.Drawing.Point(6, 39)
        Me.radS2pack.Name = "radS2pack"
        Me.radS2pack.Size = New System.Drawing.Size(161, 17)
        Me.radS2pack.TabIndex = &H3F
        Me.radS2pack.TabStop = True
        Me.radS2pack.Text = "S2 Data (Compatibility Mode)"
        Me.radS2pack.UseVisualStyleBackColor = True
        '
        'radS3pack
        '
        Me.radS3pack.AutoSize = True
        Me.radS3pack.Location = New System.Drawing.Point(6, 58)
        Me.radS3pack.Name = "radS3pack"
        Me.radS3pack.Size = New System.Drawing.Size(209, 17)
        Me.radS3pack.TabIndex = &H3E
        Me.radS3pack.Text = "S3 Packets (Improved Pixel Response)"
        Me.radS3pack.UseVisualStyleBackColor = True
        '
        'TorreZo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(582, 503)
        Me.Controls.Add(Me.lblSysFreq)
        Me.Controls.Add(Me.butReadType)
        Me.Controls.Add(Me.test2)
        Me.Controls.Add(Me.test1)
        Me.Controls.Add(Me.butDevRes)
        Me.Controls.Add(Me.UNumLabel)
        Me.Controls.Add(Me.lblCOM)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.ReadRetries)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.chkReseller)
        Me.Controls.Add(Me.E2WriteTime)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.PacketReadDelay)
        Me.Controls.Add(Me.supportLink)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.progBar)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.sendRetries)
        Me.Controls.Add(Me.WriteRetries)
        Me.Controls.Add(Me.recRetries)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.UnitNumSettings)
        Me.Controls.Add(Me.conInd)
        Me.Controls.Add(Me.DiagHex)
        Me.Controls.Add(Me.diagDec)
        Me.Controls.Add(Me.DebugRec)
        Me.Controls.Add(Me.DebugSend)
        Me.Controls.Add(Me.tabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "TorreZo"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TorreZo"
        Me.tabs.ResumeLayout(False)
        Me.tabCOM.ResumeLayout(False)
        Me.tabCOM.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.iniRF900.ResumeLayout(False)
        Me.iniRF900.PerformLayout()
        CType(Me.iniFHSSmask0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iniFHSSmask1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iniFHSSmask7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iniFHSSmask2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iniFHSSmask6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iniFHSSmask3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iniFHSSmask5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iniFHSSmask4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.iniRF2400.ResumeLayout(False)
        Me.iniRF2400.PerformLayout()
        CType(Me.updwnRFchan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnComID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnRF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabIDs.ResumeLayout(False)
        Me.tabIDs.PerformLayout()
        Me.boxTypeSer.ResumeLayout(False)
        Me.boxTypeSer.PerformLayout()
        CType(Me.UpDwnID0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDwnID1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpDwnID2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBRANODOR.ResumeLayout(False)
        Me.tabBRANODOR.PerformLayout()
        Me.boxGlobEn.ResumeLayout(False)
        Me.boxGlobEn.PerformLayout()
        CType(Me.GlobEnDMX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxDimC.ResumeLayout(False)
        Me.boxDimC.PerformLayout()
        CType(Me.dimCdmx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxDimD.ResumeLayout(False)
        Me.boxDimD.PerformLayout()
        CType(Me.dimDdmx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxDimB.ResumeLayout(False)
        Me.boxDimB.PerformLayout()
        CType(Me.dimBdmx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxDimA.ResumeLayout(False)
        Me.boxDimA.PerformLayout()
        CType(Me.dimAdmx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxDeviceSysSettings.ResumeLayout(False)
        Me.boxDeviceSysSettings.PerformLayout()
        Me.tabAdv.ResumeLayout(False)
        Me.tabAdv.PerformLayout()
        Me.boxOneTouch.ResumeLayout(False)
        Me.boxOneTouch.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.HSLwhiteScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSLblueScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSLgreenScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSLredScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.ndthresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ndhyst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DMXtimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PUblinktime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.sldrSlope, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BoxChannels.ResumeLayout(False)
        Me.rfCntl900.ResumeLayout(False)
        Me.rfCntl900.PerformLayout()
        CType(Me.FHSSmask7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHSSmask0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHSSmask6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHSSmask1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHSSmask5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHSSmask2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHSSmask4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FHSSmask3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rfCntl2400.ResumeLayout(False)
        Me.rfCntl2400.PerformLayout()
        Me.tabVariable.ResumeLayout(False)
        Me.panPixelControl.ResumeLayout(False)
        Me.boxI2C.ResumeLayout(False)
        Me.boxI2C.PerformLayout()
        CType(Me.i2cAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxPix2.ResumeLayout(False)
        Me.boxPix2.PerformLayout()
        CType(Me.updwnPix2Glen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix2Bscale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix2Gscale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix2Rscale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix2Slen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix2Start, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxPix1.ResumeLayout(False)
        Me.boxPix1.PerformLayout()
        CType(Me.updwnPix1Glen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix1Bscale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix1Gscale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix1Rscale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix1Slen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPix1Start, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panServoControl.ResumeLayout(False)
        Me.panServoControl.PerformLayout()
        Me.panServoConfig.ResumeLayout(False)
        Me.panServoConfig.PerformLayout()
        CType(Me.updwnStopWin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPmax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPWMmax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnIlimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnIgain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnDgain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnPgain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updwnSLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTX.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.slide16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.slide8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.slide12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.slide4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.slide15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.slide7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.slide11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.slide3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.slide14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.slide6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.slide13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.contMaster.ResumeLayout(False)
        Me.contMaster.PerformLayout()
        CType(Me.chaseSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.slide10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.slide5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.slide9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cont2.ResumeLayout(False)
        Me.cont2.PerformLayout()
        CType(Me.slide2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cont1.ResumeLayout(False)
        Me.cont1.PerformLayout()
        CType(Me.slide1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lev1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dmxch1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReadRetries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E2WriteTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PacketReadDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WriteRetries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitNumSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxS3DMXio.ResumeLayout(False)
        Me.boxS3DMXio.PerformLayout()
        CType(Me.DMXtopCh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DMXbotCh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
