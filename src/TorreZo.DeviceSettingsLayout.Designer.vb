Option Strict On

Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Xml.Serialization

Partial Public Class TorreZo
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'updwnRFchan
        '
        Me.updwnRFchan.Location = New System.Drawing.Point(122, 2)
        Me.updwnRFchan.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.updwnRFchan.Minimum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.updwnRFchan.Name = "updwnRFchan"
        Me.updwnRFchan.Size = New System.Drawing.Size(44, 20)
        Me.updwnRFchan.TabIndex = 173
        Me.updwnRFchan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnRFchan.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'autoCh
        '
        Me.autoCh.AutoSize = True
        Me.autoCh.Checked = True
        Me.autoCh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.autoCh.Location = New System.Drawing.Point(172, 4)
        Me.autoCh.Name = "autoCh"
        Me.autoCh.Size = New System.Drawing.Size(64, 17)
        Me.autoCh.TabIndex = 175
        Me.autoCh.Text = "Auto Ch"
        Me.autoCh.UseVisualStyleBackColor = True
        '
        'butSaveIDfile
        '
        Me.butSaveIDfile.Location = New System.Drawing.Point(146, 19)
        Me.butSaveIDfile.Name = "butSaveIDfile"
        Me.butSaveIDfile.Size = New System.Drawing.Size(95, 20)
        Me.butSaveIDfile.TabIndex = 180
        Me.butSaveIDfile.Text = "Save ID File"
        Me.butSaveIDfile.UseVisualStyleBackColor = True
        '
        'butLoadIDfile
        '
        Me.butLoadIDfile.Location = New System.Drawing.Point(247, 19)
        Me.butLoadIDfile.Name = "butLoadIDfile"
        Me.butLoadIDfile.Size = New System.Drawing.Size(96, 20)
        Me.butLoadIDfile.TabIndex = 179
        Me.butLoadIDfile.Text = "Load ID File"
        Me.butLoadIDfile.UseVisualStyleBackColor = True
        '
        'rfType900
        '
        Me.rfType900.AutoSize = True
        Me.rfType900.Checked = My.MySettings.Default.sel900
        Me.rfType900.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "sel900", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.rfType900.Location = New System.Drawing.Point(16, 95)
        Me.rfType900.Name = "rfType900"
        Me.rfType900.Size = New System.Drawing.Size(145, 17)
        Me.rfType900.TabIndex = 178
        Me.rfType900.TabStop = True
        Me.rfType900.Text = "RC4Magic-900 (900MHz)"
        Me.rfType900.UseVisualStyleBackColor = True
        '
        'rfType2400
        '
        Me.rfType2400.AutoSize = True
        Me.rfType2400.Checked = My.MySettings.Default.sel2400
        Me.rfType2400.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "sel2400", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.rfType2400.Location = New System.Drawing.Point(16, 77)
        Me.rfType2400.Name = "rfType2400"
        Me.rfType2400.Size = New System.Drawing.Size(120, 17)
        Me.rfType2400.TabIndex = 177
        Me.rfType2400.TabStop = True
        Me.rfType2400.Text = "RC4Magic (2.4GHz)"
        Me.rfType2400.UseVisualStyleBackColor = True
        '
        'butID2
        '
        Me.butID2.Location = New System.Drawing.Point(224, 117)
        Me.butID2.Name = "butID2"
        Me.butID2.Size = New System.Drawing.Size(119, 20)
        Me.butID2.TabIndex = 6
        Me.butID2.Text = "Use ID2"
        Me.butID2.UseVisualStyleBackColor = True
        '
        'butID1
        '
        Me.butID1.Location = New System.Drawing.Point(224, 93)
        Me.butID1.Name = "butID1"
        Me.butID1.Size = New System.Drawing.Size(119, 20)
        Me.butID1.TabIndex = 5
        Me.butID1.Text = "Use ID1"
        Me.butID1.UseVisualStyleBackColor = True
        '
        'butID0
        '
        Me.butID0.Location = New System.Drawing.Point(224, 69)
        Me.butID0.Name = "butID0"
        Me.butID0.Size = New System.Drawing.Size(119, 20)
        Me.butID0.TabIndex = 4
        Me.butID0.Text = "Use ID0"
        Me.butID0.UseVisualStyleBackColor = True
        '
        'updwnComID
        '
        Me.updwnComID.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "PCsystemID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.updwnComID.Hexadecimal = True
        Me.updwnComID.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.updwnComID.Location = New System.Drawing.Point(80, 19)
        Me.updwnComID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.updwnComID.Name = "updwnComID"
        Me.updwnComID.ReadOnly = True
        Me.updwnComID.Size = New System.Drawing.Size(59, 20)
        Me.updwnComID.TabIndex = 2
        Me.updwnComID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnComID.Value = My.MySettings.Default.PCsystemID
        '
        'butID999
        '
        Me.butID999.Location = New System.Drawing.Point(224, 45)
        Me.butID999.Name = "butID999"
        Me.butID999.Size = New System.Drawing.Size(119, 20)
        Me.butID999.TabIndex = 3
        Me.butID999.Text = "Use Public ID / 999"
        Me.butID999.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 159
        Me.Label17.Text = "BRANODOR Sys ID:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(229, 145)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 13)
        Me.Label18.TabIndex = 162
        Me.Label18.Text = "RF Power:"
        '
        'updwnRF
        '
        Me.updwnRF.Hexadecimal = True
        Me.updwnRF.Location = New System.Drawing.Point(292, 143)
        Me.updwnRF.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.updwnRF.Name = "updwnRF"
        Me.updwnRF.Size = New System.Drawing.Size(44, 20)
        Me.updwnRF.TabIndex = 7
        Me.updwnRF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabIDs
        '
        Me.tabIDs.Controls.Add(Me.TextBox9)
        Me.tabIDs.Controls.Add(Me.boxTypeSer)
        Me.tabIDs.Location = New System.Drawing.Point(4, 25)
        Me.tabIDs.Name = "tabIDs"
        Me.tabIDs.Padding = New System.Windows.Forms.Padding(3)
        Me.tabIDs.Size = New System.Drawing.Size(564, 396)
        Me.tabIDs.TabIndex = 5
        Me.tabIDs.Text = "Device and IDs"
        Me.tabIDs.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox9.Location = New System.Drawing.Point(113, 6)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(429, 48)
        Me.TextBox9.TabIndex = 181
        Me.TextBox9.Text = "With only one remote device powered up, or with a non-zero Unit number selected, " & _
            "click Read Device.  You can assign unique Unit numbers to specific devices on th" & _
            "e Settings tab." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'boxTypeSer
        '
        Me.boxTypeSer.Controls.Add(Me.butSetID0)
        Me.boxTypeSer.Controls.Add(Me.butTestIDs)
        Me.boxTypeSer.Controls.Add(Me.butMemTest)
        Me.boxTypeSer.Controls.Add(Me.butClrIDs)
        Me.boxTypeSer.Controls.Add(Me.DevType)
        Me.boxTypeSer.Controls.Add(Me.SerNumDec)
        Me.boxTypeSer.Controls.Add(Me.Label20)
        Me.boxTypeSer.Controls.Add(Me.lblFWnote)
        Me.boxTypeSer.Controls.Add(Me.linkZoho)
        Me.boxTypeSer.Controls.Add(Me.Label33)
        Me.boxTypeSer.Controls.Add(Me.fwVer)
        Me.boxTypeSer.Controls.Add(Me.butMakeConsec)
        Me.boxTypeSer.Controls.Add(Me.chkAutoInc)
        Me.boxTypeSer.Controls.Add(Me.ID2U)
        Me.boxTypeSer.Controls.Add(Me.ID2F)
        Me.boxTypeSer.Controls.Add(Me.SerNumInc)
        Me.boxTypeSer.Controls.Add(Me.ID1U)
        Me.boxTypeSer.Controls.Add(Me.butWriteType)
        Me.boxTypeSer.Controls.Add(Me.ID1F)
        Me.boxTypeSer.Controls.Add(Me.ID0U)
        Me.boxTypeSer.Controls.Add(Me.Label21)
        Me.boxTypeSer.Controls.Add(Me.ID0F)
        Me.boxTypeSer.Controls.Add(Me.ID2conf)
        Me.boxTypeSer.Controls.Add(Me.SerNum)
        Me.boxTypeSer.Controls.Add(Me.ID1conf)
        Me.boxTypeSer.Controls.Add(Me.ID0conf)
        Me.boxTypeSer.Controls.Add(Me.UpDwnID0)
        Me.boxTypeSer.Controls.Add(Me.UpDwnID1)
        Me.boxTypeSer.Controls.Add(Me.Label3)
        Me.boxTypeSer.Controls.Add(Me.UpDwnID2)
        Me.boxTypeSer.Controls.Add(Me.Label2)
        Me.boxTypeSer.Controls.Add(Me.butWriteIDs)
        Me.boxTypeSer.Controls.Add(Me.Label1)
        Me.boxTypeSer.Location = New System.Drawing.Point(75, 59)
        Me.boxTypeSer.Name = "boxTypeSer"
        Me.boxTypeSer.Size = New System.Drawing.Size(408, 312)
        Me.boxTypeSer.TabIndex = 0
        Me.boxTypeSer.TabStop = False
        Me.boxTypeSer.Text = "Device Type, Serial Number and System IDs"
        '
        'butSetID0
        '
        Me.butSetID0.Enabled = False
        Me.butSetID0.Location = New System.Drawing.Point(297, 273)
        Me.butSetID0.Name = "butSetID0"
        Me.butSetID0.Size = New System.Drawing.Size(85, 24)
        Me.butSetID0.TabIndex = 47
        Me.butSetID0.Text = "Set ID0"
        Me.butSetID0.UseVisualStyleBackColor = True
        Me.butSetID0.Visible = False
        '
        'butTestIDs
        '
        Me.butTestIDs.Enabled = False
        Me.butTestIDs.Location = New System.Drawing.Point(297, 243)
        Me.butTestIDs.Name = "butTestIDs"
        Me.butTestIDs.Size = New System.Drawing.Size(85, 24)
        Me.butTestIDs.TabIndex = 46
        Me.butTestIDs.Text = "Set Test IDs"
        Me.butTestIDs.UseVisualStyleBackColor = True
        Me.butTestIDs.Visible = False
        '
        'butMemTest
        '
        Me.butMemTest.Enabled = False
        Me.butMemTest.Location = New System.Drawing.Point(336, 217)
        Me.butMemTest.Name = "butMemTest"
        Me.butMemTest.Size = New System.Drawing.Size(85, 24)
        Me.butMemTest.TabIndex = 45
        Me.butMemTest.Text = "Memory Test"
        Me.butMemTest.UseVisualStyleBackColor = True
        Me.butMemTest.Visible = False
        '
        'butClrIDs
        '
        Me.butClrIDs.Enabled = False
        Me.butClrIDs.Location = New System.Drawing.Point(245, 243)
        Me.butClrIDs.Name = "butClrIDs"
        Me.butClrIDs.Size = New System.Drawing.Size(46, 24)
        Me.butClrIDs.TabIndex = 44
        Me.butClrIDs.Text = "Clr IDs"
        Me.butClrIDs.UseVisualStyleBackColor = True
        Me.butClrIDs.Visible = False
        '
        'DevType
        '
        Me.DevType.Enabled = False
        Me.DevType.FormattingEnabled = True
        Me.DevType.Items.AddRange(New Object() {"[type not set]", "DMXio (dipswitches)", "DMXioR3/S3 (buttons)", "DMX2dim", "DMX4dim", "DMX6dim", "DMX8dim", "DMXi2c/spi", "DMXfb", "DMX2flkr", "DMX4flkr", "DMX4servo", "DMXpix", "DMXmrx"})
        Me.DevType.Location = New System.Drawing.Point(153, 28)
        Me.DevType.MaxDropDownItems = 13
        Me.DevType.Name = "DevType"
        Me.DevType.Size = New System.Drawing.Size(152, 21)
        Me.DevType.TabIndex = 2
        '
        'SerNumDec
        '
        Me.SerNumDec.Enabled = False
        Me.SerNumDec.Location = New System.Drawing.Point(270, 84)
        Me.SerNumDec.Name = "SerNumDec"
        Me.SerNumDec.Size = New System.Drawing.Size(17, 20)
        Me.SerNumDec.TabIndex = 43
        Me.SerNumDec.Text = "-"
        Me.SerNumDec.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(116, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 13)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "Type"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFWnote
        '
        Me.lblFWnote.AutoSize = True
        Me.lblFWnote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFWnote.ForeColor = System.Drawing.Color.DarkRed
        Me.lblFWnote.Location = New System.Drawing.Point(227, 59)
        Me.lblFWnote.Name = "lblFWnote"
        Me.lblFWnote.Size = New System.Drawing.Size(0, 16)
        Me.lblFWnote.TabIndex = 42
        '
        'linkZoho
        '
        Me.linkZoho.AutoSize = True
        Me.linkZoho.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.linkZoho.Location = New System.Drawing.Point(52, 116)
        Me.linkZoho.Name = "linkZoho"
        Me.linkZoho.Size = New System.Drawing.Size(137, 13)
        Me.linkZoho.TabIndex = 41
        Me.linkZoho.TabStop = True
        Me.linkZoho.Text = "Open Online HW Database"
        Me.linkZoho.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(60, 58)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(87, 13)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "Firmware Version"
        '
        'fwVer
        '
        Me.fwVer.Location = New System.Drawing.Point(153, 55)
        Me.fwVer.Name = "fwVer"
        Me.fwVer.ReadOnly = True
        Me.fwVer.Size = New System.Drawing.Size(68, 20)
        Me.fwVer.TabIndex = 0
        Me.fwVer.TabStop = False
        Me.fwVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'butMakeConsec
        '
        Me.butMakeConsec.Enabled = False
        Me.butMakeConsec.Location = New System.Drawing.Point(119, 243)
        Me.butMakeConsec.Name = "butMakeConsec"
        Me.butMakeConsec.Size = New System.Drawing.Size(120, 24)
        Me.butMakeConsec.TabIndex = 11
        Me.butMakeConsec.Text = "Make Consecutive"
        Me.butMakeConsec.UseVisualStyleBackColor = True
        Me.butMakeConsec.Visible = False
        '
        'chkAutoInc
        '
        Me.chkAutoInc.AutoSize = True
        Me.chkAutoInc.Enabled = False
        Me.chkAutoInc.Location = New System.Drawing.Point(293, 86)
        Me.chkAutoInc.Name = "chkAutoInc"
        Me.chkAutoInc.Size = New System.Drawing.Size(77, 17)
        Me.chkAutoInc.TabIndex = 5
        Me.chkAutoInc.Text = "Auto Incr."
        Me.chkAutoInc.UseVisualStyleBackColor = True
        '
        'ID2U
        '
        Me.ID2U.AutoSize = True
        Me.ID2U.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID2U.Location = New System.Drawing.Point(129, 219)
        Me.ID2U.Name = "ID2U"
        Me.ID2U.Size = New System.Drawing.Size(28, 13)
        Me.ID2U.TabIndex = 40
        Me.ID2U.Text = "- - - -"
        Me.ID2U.Visible = False
        '
        'ID2F
        '
        Me.ID2F.AutoSize = True
        Me.ID2F.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID2F.Location = New System.Drawing.Point(95, 219)
        Me.ID2F.Name = "ID2F"
        Me.ID2F.Size = New System.Drawing.Size(28, 13)
        Me.ID2F.TabIndex = 39
        Me.ID2F.Text = "- - - -"
        Me.ID2F.Visible = False
        '
        'SerNumInc
        '
        Me.SerNumInc.Enabled = False
        Me.SerNumInc.Location = New System.Drawing.Point(227, 84)
        Me.SerNumInc.Name = "SerNumInc"
        Me.SerNumInc.Size = New System.Drawing.Size(39, 20)
        Me.SerNumInc.TabIndex = 4
        Me.SerNumInc.Text = "+"
        Me.SerNumInc.UseVisualStyleBackColor = True
        '
        'ID1U
        '
        Me.ID1U.AutoSize = True
        Me.ID1U.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID1U.Location = New System.Drawing.Point(129, 193)
        Me.ID1U.Name = "ID1U"
        Me.ID1U.Size = New System.Drawing.Size(28, 13)
        Me.ID1U.TabIndex = 38
        Me.ID1U.Text = "- - - -"
        Me.ID1U.Visible = False
        '
        'butWriteType
        '
        Me.butWriteType.Enabled = False
        Me.butWriteType.Location = New System.Drawing.Point(195, 110)
        Me.butWriteType.Name = "butWriteType"
        Me.butWriteType.Size = New System.Drawing.Size(141, 24)
        Me.butWriteType.TabIndex = 6
        Me.butWriteType.Text = "Write Type and Ser Num"
        Me.butWriteType.UseVisualStyleBackColor = True
        '
        'ID1F
        '
        Me.ID1F.AutoSize = True
        Me.ID1F.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID1F.Location = New System.Drawing.Point(95, 193)
        Me.ID1F.Name = "ID1F"
        Me.ID1F.Size = New System.Drawing.Size(28, 13)
        Me.ID1F.TabIndex = 37
        Me.ID1F.Text = "- - - -"
        Me.ID1F.Visible = False
        '
        'ID0U
        '
        Me.ID0U.AutoSize = True
        Me.ID0U.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID0U.Location = New System.Drawing.Point(129, 167)
        Me.ID0U.Name = "ID0U"
        Me.ID0U.Size = New System.Drawing.Size(28, 13)
        Me.ID0U.TabIndex = 36
        Me.ID0U.Text = "- - - -"
        Me.ID0U.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(44, 87)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 13)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Ser Num"
        '
        'ID0F
        '
        Me.ID0F.AutoSize = True
        Me.ID0F.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID0F.Location = New System.Drawing.Point(95, 167)
        Me.ID0F.Name = "ID0F"
        Me.ID0F.Size = New System.Drawing.Size(28, 13)
        Me.ID0F.TabIndex = 35
        Me.ID0F.Text = "- - - -"
        Me.ID0F.Visible = False
        '
        'ID2conf
        '
        Me.ID2conf.AutoSize = True
        Me.ID2conf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID2conf.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID2conf.Location = New System.Drawing.Point(278, 219)
        Me.ID2conf.Name = "ID2conf"
        Me.ID2conf.Size = New System.Drawing.Size(35, 13)
        Me.ID2conf.TabIndex = 34
        Me.ID2conf.Text = "- - - -"
        '
        'SerNum
        '
        Me.SerNum.Location = New System.Drawing.Point(98, 84)
        Me.SerNum.MaxLength = 20
        Me.SerNum.Name = "SerNum"
        Me.SerNum.ReadOnly = True
        Me.SerNum.Size = New System.Drawing.Size(123, 20)
        Me.SerNum.TabIndex = 3
        Me.SerNum.Text = "--------------------"
        Me.SerNum.WordWrap = False
        '
        'ID1conf
        '
        Me.ID1conf.AutoSize = True
        Me.ID1conf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID1conf.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID1conf.Location = New System.Drawing.Point(278, 193)
        Me.ID1conf.Name = "ID1conf"
        Me.ID1conf.Size = New System.Drawing.Size(35, 13)
        Me.ID1conf.TabIndex = 33
        Me.ID1conf.Text = "- - - -"
        '
        'ID0conf
        '
        Me.ID0conf.AutoSize = True
        Me.ID0conf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID0conf.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ID0conf.Location = New System.Drawing.Point(278, 167)
        Me.ID0conf.Name = "ID0conf"
        Me.ID0conf.Size = New System.Drawing.Size(35, 13)
        Me.ID0conf.TabIndex = 32
        Me.ID0conf.Text = "- - - -"
        '
        'UpDwnID0
        '
        Me.UpDwnID0.Hexadecimal = True
        Me.UpDwnID0.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UpDwnID0.Location = New System.Drawing.Point(195, 165)
        Me.UpDwnID0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDwnID0.Name = "UpDwnID0"
        Me.UpDwnID0.Size = New System.Drawing.Size(59, 20)
        Me.UpDwnID0.TabIndex = 7
        Me.UpDwnID0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UpDwnID1
        '
        Me.UpDwnID1.Hexadecimal = True
        Me.UpDwnID1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UpDwnID1.Location = New System.Drawing.Point(195, 191)
        Me.UpDwnID1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDwnID1.Name = "UpDwnID1"
        Me.UpDwnID1.Size = New System.Drawing.Size(59, 20)
        Me.UpDwnID1.TabIndex = 8
        Me.UpDwnID1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(165, 219)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "ID2"
        '
        'UpDwnID2
        '
        Me.UpDwnID2.Hexadecimal = True
        Me.UpDwnID2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.UpDwnID2.Location = New System.Drawing.Point(195, 217)
        Me.UpDwnID2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.UpDwnID2.Name = "UpDwnID2"
        Me.UpDwnID2.Size = New System.Drawing.Size(59, 20)
        Me.UpDwnID2.TabIndex = 9
        Me.UpDwnID2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(165, 193)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "ID1"
        '
        'butWriteIDs
        '
        Me.butWriteIDs.Enabled = False
        Me.butWriteIDs.Location = New System.Drawing.Point(119, 273)
        Me.butWriteIDs.Name = "butWriteIDs"
        Me.butWriteIDs.Size = New System.Drawing.Size(173, 24)
        Me.butWriteIDs.TabIndex = 12
        Me.butWriteIDs.Text = "Write Private IDs"
        Me.butWriteIDs.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(165, 167)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "ID0"
        '
        'tabBRANODOR
        '
        Me.tabBRANODOR.Controls.Add(Me.boxGlobEn)
        Me.tabBRANODOR.Controls.Add(Me.Label109)
        Me.tabBRANODOR.Controls.Add(Me.Albl)
        Me.tabBRANODOR.Controls.Add(Me.LoadAmps)
        Me.tabBRANODOR.Controls.Add(Me.Flbl)
        Me.tabBRANODOR.Controls.Add(Me.DegreesF)
        Me.tabBRANODOR.Controls.Add(Me.Vlbl)
        Me.tabBRANODOR.Controls.Add(Me.butSetUnitNum)
        Me.tabBRANODOR.Controls.Add(Me.BattV)
        Me.tabBRANODOR.Controls.Add(Me.DevType2)
        Me.tabBRANODOR.Controls.Add(Me.butAddToDevList)
        Me.tabBRANODOR.Controls.Add(Me.butWriteSettings)
        Me.tabBRANODOR.Controls.Add(Me.Label31)
        Me.tabBRANODOR.Controls.Add(Me.boxDimC)
        Me.tabBRANODOR.Controls.Add(Me.boxDimD)
        Me.tabBRANODOR.Controls.Add(Me.boxDimB)
        Me.tabBRANODOR.Controls.Add(Me.boxDimA)
        Me.tabBRANODOR.Controls.Add(Me.boxDeviceSysSettings)
        Me.tabBRANODOR.Location = New System.Drawing.Point(4, 25)
        Me.tabBRANODOR.Name = "tabBRANODOR"
        Me.tabBRANODOR.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBRANODOR.Size = New System.Drawing.Size(564, 396)
        Me.tabBRANODOR.TabIndex = 1
        Me.tabBRANODOR.Text = "Settings"
        Me.tabBRANODOR.UseVisualStyleBackColor = True
        '
        'boxGlobEn
        '
        Me.boxGlobEn.Controls.Add(Me.chkGlebEn)
        Me.boxGlobEn.Controls.Add(Me.GlobEnDMX)
        Me.boxGlobEn.Controls.Add(Me.Label112)
        Me.boxGlobEn.Enabled = False
        Me.boxGlobEn.Location = New System.Drawing.Point(22, 264)
        Me.boxGlobEn.Name = "boxGlobEn"
        Me.boxGlobEn.Size = New System.Drawing.Size(95, 94)
        Me.boxGlobEn.TabIndex = 42
        Me.boxGlobEn.TabStop = False
        Me.boxGlobEn.Text = "Global Enable"
        '
        'chkGlebEn
        '
        Me.chkGlebEn.AutoSize = True
        Me.chkGlebEn.Location = New System.Drawing.Point(20, 22)
        Me.chkGlebEn.Name = "chkGlebEn"
        Me.chkGlebEn.Size = New System.Drawing.Size(59, 17)
        Me.chkGlebEn.TabIndex = 56
        Me.chkGlebEn.Text = "Enable"
        Me.chkGlebEn.UseVisualStyleBackColor = True
        '
        'GlobEnDMX
        '
        Me.GlobEnDMX.Location = New System.Drawing.Point(48, 46)
        Me.GlobEnDMX.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.GlobEnDMX.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GlobEnDMX.Name = "GlobEnDMX"
        Me.GlobEnDMX.Size = New System.Drawing.Size(41, 20)
        Me.GlobEnDMX.TabIndex = 8
        Me.GlobEnDMX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.GlobEnDMX.Value = New Decimal(New Integer() {512, 0, 0, 0})
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(1, 49)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(47, 13)
        Me.Label112.TabIndex = 2
        Me.Label112.Text = "DMX Ch"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(304, 33)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(48, 13)
        Me.Label109.TabIndex = 41
        Me.Label109.Text = "Sensors:"
        '
        'Albl
        '
        Me.Albl.AutoSize = True
        Me.Albl.Enabled = False
        Me.Albl.Location = New System.Drawing.Point(522, 33)
        Me.Albl.Name = "Albl"
        Me.Albl.Size = New System.Drawing.Size(14, 13)
        Me.Albl.TabIndex = 40
        Me.Albl.Text = "A"
        '
        'LoadAmps
        '
        Me.LoadAmps.Enabled = False
        Me.LoadAmps.Location = New System.Drawing.Point(487, 30)
        Me.LoadAmps.MaxLength = 20
        Me.LoadAmps.Name = "LoadAmps"
        Me.LoadAmps.ReadOnly = True
        Me.LoadAmps.Size = New System.Drawing.Size(35, 20)
        Me.LoadAmps.TabIndex = 39
        Me.LoadAmps.TabStop = False
        Me.LoadAmps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.LoadAmps.WordWrap = False
        '
        'Flbl
        '
        Me.Flbl.AutoSize = True
        Me.Flbl.Enabled = False
        Me.Flbl.Location = New System.Drawing.Point(463, 33)
        Me.Flbl.Name = "Flbl"
        Me.Flbl.Size = New System.Drawing.Size(13, 13)
        Me.Flbl.TabIndex = 38
        Me.Flbl.Text = "F"
        '
        'DegreesF
        '
        Me.DegreesF.Enabled = False
        Me.DegreesF.Location = New System.Drawing.Point(418, 30)
        Me.DegreesF.MaxLength = 20
        Me.DegreesF.Name = "DegreesF"
        Me.DegreesF.ReadOnly = True
        Me.DegreesF.Size = New System.Drawing.Size(45, 20)
        Me.DegreesF.TabIndex = 37
        Me.DegreesF.TabStop = False
        Me.DegreesF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DegreesF.WordWrap = False
        '
        'Vlbl
        '
        Me.Vlbl.AutoSize = True
        Me.Vlbl.Enabled = False
        Me.Vlbl.Location = New System.Drawing.Point(394, 33)
        Me.Vlbl.Name = "Vlbl"
        Me.Vlbl.Size = New System.Drawing.Size(14, 13)
        Me.Vlbl.TabIndex = 36
        Me.Vlbl.Text = "V"
        '
        'butSetUnitNum
        '
        Me.butSetUnitNum.Location = New System.Drawing.Point(171, 363)
        Me.butSetUnitNum.Name = "butSetUnitNum"
        Me.butSetUnitNum.Size = New System.Drawing.Size(80, 24)
        Me.butSetUnitNum.TabIndex = 33
        Me.butSetUnitNum.Text = "Set Unit Num"
        Me.butSetUnitNum.UseVisualStyleBackColor = True
        '
        'BattV
        '
        Me.BattV.Enabled = False
        Me.BattV.Location = New System.Drawing.Point(358, 30)
        Me.BattV.MaxLength = 20
        Me.BattV.Name = "BattV"
        Me.BattV.ReadOnly = True
        Me.BattV.Size = New System.Drawing.Size(36, 20)
        Me.BattV.TabIndex = 35
        Me.BattV.TabStop = False
        Me.BattV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BattV.WordWrap = False
        '
        'DevType2
        '
        Me.DevType2.Location = New System.Drawing.Point(64, 30)
        Me.DevType2.MaxLength = 20
        Me.DevType2.Name = "DevType2"
        Me.DevType2.ReadOnly = True
        Me.DevType2.Size = New System.Drawing.Size(152, 20)
        Me.DevType2.TabIndex = 32
        Me.DevType2.TabStop = False
        Me.DevType2.WordWrap = False
        '
        'butAddToDevList
        '
        Me.butAddToDevList.Enabled = False
        Me.butAddToDevList.Location = New System.Drawing.Point(27, 364)
        Me.butAddToDevList.Name = "butAddToDevList"
        Me.butAddToDevList.Size = New System.Drawing.Size(103, 23)
        Me.butAddToDevList.TabIndex = 31
        Me.butAddToDevList.Text = "Add to Device List File"
        Me.butAddToDevList.UseVisualStyleBackColor = True
        '
        'butWriteSettings
        '
        Me.butWriteSettings.Enabled = False
        Me.butWriteSettings.Location = New System.Drawing.Point(353, 363)
        Me.butWriteSettings.Name = "butWriteSettings"
        Me.butWriteSettings.Size = New System.Drawing.Size(169, 24)
        Me.butWriteSettings.TabIndex = 16
        Me.butWriteSettings.Text = "Send Settings"
        Me.butWriteSettings.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(27, 33)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 13)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "Type"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'boxDimC
        '
        Me.boxDimC.Controls.Add(Me.dimCdmx)
        Me.boxDimC.Controls.Add(Me.Label25)
        Me.boxDimC.Controls.Add(Me.DimCcurve)
        Me.boxDimC.Enabled = False
        Me.boxDimC.Location = New System.Drawing.Point(344, 264)
        Me.boxDimC.Name = "boxDimC"
        Me.boxDimC.Size = New System.Drawing.Size(95, 94)
        Me.boxDimC.TabIndex = 2
        Me.boxDimC.TabStop = False
        Me.boxDimC.Text = "DimC"
        '
        'dimCdmx
        '
        Me.dimCdmx.Location = New System.Drawing.Point(48, 19)
        Me.dimCdmx.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dimCdmx.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dimCdmx.Name = "dimCdmx"
        Me.dimCdmx.Size = New System.Drawing.Size(41, 20)
        Me.dimCdmx.TabIndex = 12
        Me.dimCdmx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dimCdmx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(2, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "DMX Ch"
        '
        'DimCcurve
        '
        Me.DimCcurve.FormattingEnabled = True
        Me.DimCcurve.Items.AddRange(New Object() {"ISL Slow", "ISL Fast", "Linear", "Non-Dim", "ISL Slow Inv", "ISL Fast Inv", "Linear Inv", "Non-Dim Inv", "Servo CW", "Servo CCW", "AC Wave (A/B)", "DC Motor (Bidir)", "16-bit Raw (H/L)", "16-bit Raw (L/H)"})
        Me.DimCcurve.Location = New System.Drawing.Point(6, 45)
        Me.DimCcurve.MaxDropDownItems = 13
        Me.DimCcurve.Name = "DimCcurve"
        Me.DimCcurve.Size = New System.Drawing.Size(83, 21)
        Me.DimCcurve.TabIndex = 13
        '
        'boxDimD
        '
        Me.boxDimD.Controls.Add(Me.dimDdmx)
        Me.boxDimD.Controls.Add(Me.Label26)
        Me.boxDimD.Controls.Add(Me.DimDcurve)
        Me.boxDimD.Enabled = False
        Me.boxDimD.Location = New System.Drawing.Point(445, 264)
        Me.boxDimD.Name = "boxDimD"
        Me.boxDimD.Size = New System.Drawing.Size(95, 94)
        Me.boxDimD.TabIndex = 3
        Me.boxDimD.TabStop = False
        Me.boxDimD.Text = "DimD"
        '
        'dimDdmx
        '
        Me.dimDdmx.Location = New System.Drawing.Point(49, 19)
        Me.dimDdmx.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dimDdmx.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dimDdmx.Name = "dimDdmx"
        Me.dimDdmx.Size = New System.Drawing.Size(41, 20)
        Me.dimDdmx.TabIndex = 14
        Me.dimDdmx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dimDdmx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 13)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "DMX Ch"
        '
        'DimDcurve
        '
        Me.DimDcurve.FormattingEnabled = True
        Me.DimDcurve.Items.AddRange(New Object() {"ISL Slow", "ISL Fast", "Linear", "Non-Dim", "ISL Slow Inv", "ISL Fast Inv", "Linear Inv", "Non-Dim Inv", "Servo CW", "Servo CCW", "AC Wave (A/B)", "DC Motor (Bidir)", "16-bit Raw (H/L)", "16-bit Raw (L/H)"})
        Me.DimDcurve.Location = New System.Drawing.Point(6, 45)
        Me.DimDcurve.MaxDropDownItems = 13
        Me.DimDcurve.Name = "DimDcurve"
        Me.DimDcurve.Size = New System.Drawing.Size(84, 21)
        Me.DimDcurve.TabIndex = 15
        '
        'boxDimB
        '
        Me.boxDimB.Controls.Add(Me.dimBdmx)
        Me.boxDimB.Controls.Add(Me.Label24)
        Me.boxDimB.Controls.Add(Me.DimBcurve)
        Me.boxDimB.Enabled = False
        Me.boxDimB.Location = New System.Drawing.Point(243, 264)
        Me.boxDimB.Name = "boxDimB"
        Me.boxDimB.Size = New System.Drawing.Size(95, 94)
        Me.boxDimB.TabIndex = 2
        Me.boxDimB.TabStop = False
        Me.boxDimB.Text = "DimB"
        '
        'dimBdmx
        '
        Me.dimBdmx.Location = New System.Drawing.Point(48, 19)
        Me.dimBdmx.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dimBdmx.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dimBdmx.Name = "dimBdmx"
        Me.dimBdmx.Size = New System.Drawing.Size(41, 20)
        Me.dimBdmx.TabIndex = 10
        Me.dimBdmx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dimBdmx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(2, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 13)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "DMX Ch"
        '
        'DimBcurve
        '
        Me.DimBcurve.FormattingEnabled = True
        Me.DimBcurve.Items.AddRange(New Object() {"ISL Slow", "ISL Fast", "Linear", "Non-Dim", "ISL Slow Inv", "ISL Fast Inv", "Linear Inv", "Non-Dim Inv", "Servo CW", "Servo CCW", "AC Wave (A/B)", "DC Motor (Bidir)", "16-bit Raw (H/L)", "16-bit Raw (L/H)"})
        Me.DimBcurve.Location = New System.Drawing.Point(6, 45)
        Me.DimBcurve.MaxDropDownItems = 13
        Me.DimBcurve.Name = "DimBcurve"
        Me.DimBcurve.Size = New System.Drawing.Size(83, 21)
        Me.DimBcurve.TabIndex = 11
        '
        'boxDimA
        '
        Me.boxDimA.Controls.Add(Me.dimAdmx)
        Me.boxDimA.Controls.Add(Me.Label23)
        Me.boxDimA.Controls.Add(Me.DimAcurve)
        Me.boxDimA.Enabled = False
        Me.boxDimA.Location = New System.Drawing.Point(142, 264)
        Me.boxDimA.Name = "boxDimA"
        Me.boxDimA.Size = New System.Drawing.Size(95, 94)
        Me.boxDimA.TabIndex = 1
        Me.boxDimA.TabStop = False
        Me.boxDimA.Text = "DimA"
        '
        'dimAdmx
        '
        Me.dimAdmx.Location = New System.Drawing.Point(49, 19)
        Me.dimAdmx.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.dimAdmx.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.dimAdmx.Name = "dimAdmx"
        Me.dimAdmx.Size = New System.Drawing.Size(41, 20)
        Me.dimAdmx.TabIndex = 8
        Me.dimAdmx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dimAdmx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(2, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "DMX Ch"
        '
        'DimAcurve
        '
        Me.DimAcurve.FormattingEnabled = True
        Me.DimAcurve.Items.AddRange(New Object() {"ISL Slow", "ISL Fast", "Linear", "Non-Dim", "ISL Slow Inv", "ISL Fast Inv", "Linear Inv", "Non-Dim Inv", "Servo CW", "Servo CCW", "AC Wave (A/B)", "DC Motor (Bidir)", "16-bit Raw (H/L)", "16-bit Raw (L/H)"})
        Me.DimAcurve.Location = New System.Drawing.Point(6, 45)
        Me.DimAcurve.MaxDropDownItems = 13
        Me.DimAcurve.Name = "DimAcurve"
        Me.DimAcurve.Size = New System.Drawing.Size(84, 21)
        Me.DimAcurve.TabIndex = 9
        '
        'boxDeviceSysSettings
        '
        Me.boxDeviceSysSettings.Controls.Add(Me.boxS3DMXio)
        Me.boxDeviceSysSettings.Controls.Add(Me.Label42)
        Me.boxDeviceSysSettings.Controls.Add(Me.ReturnedUnitNum)
        Me.boxDeviceSysSettings.Controls.Add(Me.Label40)
        Me.boxDeviceSysSettings.Controls.Add(Me.DevName)
        Me.boxDeviceSysSettings.Controls.Add(Me.Label32)
        Me.boxDeviceSysSettings.Controls.Add(Me.TxRx)
        Me.boxDeviceSysSettings.Controls.Add(Me.lblChanGroups)
        Me.boxDeviceSysSettings.Controls.Add(Me.ChGroups)
        Me.boxDeviceSysSettings.Controls.Add(Me.Label28)
        Me.boxDeviceSysSettings.Controls.Add(Me.Label27)
        Me.boxDeviceSysSettings.Controls.Add(Me.RFpow)
        Me.boxDeviceSysSettings.Controls.Add(Me.IDsel)
        Me.boxDeviceSysSettings.Location = New System.Drawing.Point(22, 56)
        Me.boxDeviceSysSettings.Name = "boxDeviceSysSettings"
        Me.boxDeviceSysSettings.Size = New System.Drawing.Size(518, 202)
        Me.boxDeviceSysSettings.TabIndex = 0
        Me.boxDeviceSysSettings.TabStop = False
        Me.boxDeviceSysSettings.Text = "Device System Settings"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(39, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(51, 13)
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "Unit Num"
        '
        'ReturnedUnitNum
        '
        Me.ReturnedUnitNum.Location = New System.Drawing.Point(94, 22)
        Me.ReturnedUnitNum.MaxLength = 20
        Me.ReturnedUnitNum.Name = "ReturnedUnitNum"
        Me.ReturnedUnitNum.ReadOnly = True
        Me.ReturnedUnitNum.Size = New System.Drawing.Size(29, 20)
        Me.ReturnedUnitNum.TabIndex = 33
        Me.ReturnedUnitNum.TabStop = False
        Me.ReturnedUnitNum.WordWrap = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(146, 25)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 13)
        Me.Label40.TabIndex = 32
        Me.Label40.Text = "Device Name"
        '
        'DevName
        '
        Me.DevName.Location = New System.Drawing.Point(221, 22)
        Me.DevName.MaxLength = 20
        Me.DevName.Name = "DevName"
        Me.DevName.Size = New System.Drawing.Size(123, 20)
        Me.DevName.TabIndex = 31
        Me.DevName.Text = "--------------------"
        Me.DevName.WordWrap = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(47, 100)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 13)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "TX/RX"
        '
        'TxRx
        '
        Me.TxRx.FormattingEnabled = True
        Me.TxRx.Items.AddRange(New Object() {"Transmit", "Receive", "Auto"})
        Me.TxRx.Location = New System.Drawing.Point(93, 97)
        Me.TxRx.Name = "TxRx"
        Me.TxRx.Size = New System.Drawing.Size(89, 21)
        Me.TxRx.TabIndex = 3
        '
        'lblChanGroups
        '
        Me.lblChanGroups.AutoSize = True
        Me.lblChanGroups.Location = New System.Drawing.Point(19, 153)
        Me.lblChanGroups.Name = "lblChanGroups"
        Me.lblChanGroups.Size = New System.Drawing.Size(69, 13)
        Me.lblChanGroups.TabIndex = 8
        Me.lblChanGroups.Text = "Chan Groups"
        '
        'ChGroups
        '
        Me.ChGroups.Enabled = False
        Me.ChGroups.FormattingEnabled = True
        Me.ChGroups.Items.AddRange(New Object() {"All Chans", "Ch 1 - 128", "Ch 1 - 256", "Ch 1 - 384"})
        Me.ChGroups.Location = New System.Drawing.Point(93, 150)
        Me.ChGroups.Name = "ChGroups"
        Me.ChGroups.Size = New System.Drawing.Size(89, 21)
        Me.ChGroups.TabIndex = 5
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(19, 127)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(71, 13)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "RF TX Power"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(37, 73)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(51, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "ID Select"
        '
        'RFpow
        '
        Me.RFpow.Enabled = False
        Me.RFpow.FormattingEnabled = True
        Me.RFpow.Items.AddRange(New Object() {"Read Device to Get Range"})
        Me.RFpow.Location = New System.Drawing.Point(93, 124)
        Me.RFpow.Name = "RFpow"
        Me.RFpow.Size = New System.Drawing.Size(171, 21)
        Me.RFpow.TabIndex = 4
        '
        'IDsel
        '
        Me.IDsel.FormattingEnabled = True
        Me.IDsel.Items.AddRange(New Object() {"ID0", "ID1", "ID2", "ID3 Pub"})
        Me.IDsel.Location = New System.Drawing.Point(93, 70)
        Me.IDsel.Name = "IDsel"
        Me.IDsel.Size = New System.Drawing.Size(89, 21)
        Me.IDsel.TabIndex = 6
        '
        'tabAdv
        '
        Me.tabAdv.Controls.Add(Me.boxOneTouch)
        Me.tabAdv.Controls.Add(Me.debug)
        Me.tabAdv.Controls.Add(Me.AdvDebug)
        Me.tabAdv.Controls.Add(Me.GroupBox20)
        Me.tabAdv.Controls.Add(Me.GroupBox19)
        Me.tabAdv.Controls.Add(Me.GroupBox18)
        Me.tabAdv.Controls.Add(Me.GroupBox17)
        Me.tabAdv.Controls.Add(Me.ButWriteSettingsAdv)
        Me.tabAdv.Controls.Add(Me.BoxChannels)
    End Sub

End Class
