Partial Class TorreZo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label108.Location = New System.Drawing.Point(126, 88)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(81, 13)
        Me.Label108.TabIndex = 64
        Me.Label108.Text = "(DimB DMX Ch)"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(118, 167)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(21, 13)
        Me.Label105.TabIndex = 63
        Me.Label105.Text = "Pix"
        '
        'updwnPix2Glen
        '
        Me.updwnPix2Glen.Location = New System.Drawing.Point(73, 164)
        Me.updwnPix2Glen.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.updwnPix2Glen.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updwnPix2Glen.Name = "updwnPix2Glen"
        Me.updwnPix2Glen.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix2Glen.TabIndex = 62
        Me.updwnPix2Glen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix2Glen.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(10, 167)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(59, 13)
        Me.Label106.TabIndex = 61
        Me.Label106.Text = "Group Size"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(92, 195)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(17, 9)
        Me.Label88.TabIndex = 60
        Me.Label88.Text = "TM"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(3, 69)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(158, 12)
        Me.Label86.TabIndex = 59
        Me.Label86.Text = "DMX Control Profile Definition"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(3, 196)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(92, 12)
        Me.Label84.TabIndex = 58
        Me.Label84.Text = "Pixel ColorMatch"
        '
        'updwnPix2Bscale
        '
        Me.updwnPix2Bscale.Location = New System.Drawing.Point(72, 264)
        Me.updwnPix2Bscale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updwnPix2Bscale.Name = "updwnPix2Bscale"
        Me.updwnPix2Bscale.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix2Bscale.TabIndex = 57
        Me.updwnPix2Bscale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix2Bscale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(15, 267)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(57, 13)
        Me.Label74.TabIndex = 56
        Me.Label74.Text = "Scale Blue"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'updwnPix2Gscale
        '
        Me.updwnPix2Gscale.Location = New System.Drawing.Point(72, 238)
        Me.updwnPix2Gscale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updwnPix2Gscale.Name = "updwnPix2Gscale"
        Me.updwnPix2Gscale.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix2Gscale.TabIndex = 55
        Me.updwnPix2Gscale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix2Gscale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label75
        '
        Me.Label75.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label75.Location = New System.Drawing.Point(0, 240)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(72, 17)
        Me.Label75.TabIndex = 54
        Me.Label75.Text = "Scale Green"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'updwnPix2Rscale
        '
        Me.updwnPix2Rscale.Location = New System.Drawing.Point(72, 212)
        Me.updwnPix2Rscale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updwnPix2Rscale.Name = "updwnPix2Rscale"
        Me.updwnPix2Rscale.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix2Rscale.TabIndex = 53
        Me.updwnPix2Rscale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix2Rscale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label76
        '
        Me.Label76.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(10, 211)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(60, 20)
        Me.Label76.TabIndex = 52
        Me.Label76.Text = "Scale Red"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(118, 141)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(21, 13)
        Me.Label77.TabIndex = 51
        Me.Label77.Text = "Pix"
        '
        'updwnPix2Slen
        '
        Me.updwnPix2Slen.Location = New System.Drawing.Point(73, 138)
        Me.updwnPix2Slen.Maximum = New Decimal(New Integer() {170, 0, 0, 0})
        Me.updwnPix2Slen.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updwnPix2Slen.Name = "updwnPix2Slen"
        Me.updwnPix2Slen.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix2Slen.TabIndex = 50
        Me.updwnPix2Slen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix2Slen.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(20, 141)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(47, 13)
        Me.Label78.TabIndex = 49
        Me.Label78.Text = "Seq Len"
        '
        'updwnPix2Start
        '
        Me.updwnPix2Start.Location = New System.Drawing.Point(73, 85)
        Me.updwnPix2Start.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.updwnPix2Start.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updwnPix2Start.Name = "updwnPix2Start"
        Me.updwnPix2Start.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix2Start.TabIndex = 48
        Me.updwnPix2Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix2Start.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(11, 88)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(56, 13)
        Me.Label79.TabIndex = 47
        Me.Label79.Text = "DMX Start"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(7, 44)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(60, 13)
        Me.Label80.TabIndex = 45
        Me.Label80.Text = "Color Order"
        '
        'boxPix2ColSeq
        '
        Me.boxPix2ColSeq.FormattingEnabled = True
        Me.boxPix2ColSeq.Items.AddRange(New Object() {"RGB", "GRB", "RBG", "BRG", "GBR", "BGR"})
        Me.boxPix2ColSeq.Location = New System.Drawing.Point(73, 41)
        Me.boxPix2ColSeq.Name = "boxPix2ColSeq"
        Me.boxPix2ColSeq.Size = New System.Drawing.Size(65, 21)
        Me.boxPix2ColSeq.TabIndex = 46
        Me.boxPix2ColSeq.Text = "RGB"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(11, 114)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(56, 13)
        Me.Label81.TabIndex = 43
        Me.Label81.Text = "Seq Mode"
        '
        'boxPix2Mode
        '
        Me.boxPix2Mode.FormattingEnabled = True
        Me.boxPix2Mode.Items.AddRange(New Object() {"Incr. Channels", "Decr. Channels", "Inc./Dec. Chans", "Dec./Inc. Chans"})
        Me.boxPix2Mode.Location = New System.Drawing.Point(73, 111)
        Me.boxPix2Mode.MaxDropDownItems = 4
        Me.boxPix2Mode.Name = "boxPix2Mode"
        Me.boxPix2Mode.Size = New System.Drawing.Size(133, 21)
        Me.boxPix2Mode.TabIndex = 44
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(11, 17)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(56, 13)
        Me.Label82.TabIndex = 41
        Me.Label82.Text = "Pixel Type"
        '
        'boxPix2Type
        '
        Me.boxPix2Type.FormattingEnabled = True
        Me.boxPix2Type.Items.AddRange(New Object() {"Disabled", "WS2812 (3 wire)", "WS2801 (4 wire)", "LPD8806 (4 wire)", "APA102 (4 wire)", "MY9231 (4 wire)", "DMX (3 wire)"})
        Me.boxPix2Type.Location = New System.Drawing.Point(73, 14)
        Me.boxPix2Type.Name = "boxPix2Type"
        Me.boxPix2Type.Size = New System.Drawing.Size(133, 21)
        Me.boxPix2Type.TabIndex = 42
        '
        'ButWritePixelBSettings
        '
        Me.ButWritePixelBSettings.Location = New System.Drawing.Point(313, 357)
        Me.ButWritePixelBSettings.Name = "ButWritePixelBSettings"
        Me.ButWritePixelBSettings.Size = New System.Drawing.Size(227, 24)
        Me.ButWritePixelBSettings.TabIndex = 60
        Me.ButWritePixelBSettings.Text = "Send Pix Settings"
        Me.ButWritePixelBSettings.UseVisualStyleBackColor = True
        '
        'boxPix1
        '
        Me.boxPix1.Controls.Add(Me.Label110)
        Me.boxPix1.Controls.Add(Me.ButWritePixelASettings)
        Me.boxPix1.Controls.Add(Me.pix1quick5)
        Me.boxPix1.Controls.Add(Me.pix1quick3)
        Me.boxPix1.Controls.Add(Me.pix1quick4)
        Me.boxPix1.Controls.Add(Me.pix1quick2)
        Me.boxPix1.Controls.Add(Me.pix1quick1)
        Me.boxPix1.Controls.Add(Me.Label107)
        Me.boxPix1.Controls.Add(Me.Label103)
        Me.boxPix1.Controls.Add(Me.updwnPix1Glen)
        Me.boxPix1.Controls.Add(Me.Label104)
        Me.boxPix1.Controls.Add(Me.Label87)
        Me.boxPix1.Controls.Add(Me.Label85)
        Me.boxPix1.Controls.Add(Me.Label83)
        Me.boxPix1.Controls.Add(Me.updwnPix1Bscale)
        Me.boxPix1.Controls.Add(Me.Label71)
        Me.boxPix1.Controls.Add(Me.updwnPix1Gscale)
        Me.boxPix1.Controls.Add(Me.Label72)
        Me.boxPix1.Controls.Add(Me.updwnPix1Rscale)
        Me.boxPix1.Controls.Add(Me.Label73)
        Me.boxPix1.Controls.Add(Me.Label70)
        Me.boxPix1.Controls.Add(Me.updwnPix1Slen)
        Me.boxPix1.Controls.Add(Me.Label69)
        Me.boxPix1.Controls.Add(Me.updwnPix1Start)
        Me.boxPix1.Controls.Add(Me.Label68)
        Me.boxPix1.Controls.Add(Me.Label67)
        Me.boxPix1.Controls.Add(Me.boxPix1ColSeq)
        Me.boxPix1.Controls.Add(Me.Label66)
        Me.boxPix1.Controls.Add(Me.boxPix1Mode)
        Me.boxPix1.Controls.Add(Me.Label62)
        Me.boxPix1.Controls.Add(Me.boxPix1Type)
        Me.boxPix1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxPix1.Location = New System.Drawing.Point(5, 59)
        Me.boxPix1.Name = "boxPix1"
        Me.boxPix1.Size = New System.Drawing.Size(269, 292)
        Me.boxPix1.TabIndex = 58
        Me.boxPix1.TabStop = False
        Me.boxPix1.Text = "Pixel Driver A"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(140, 259)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(123, 13)
        Me.Label110.TabIndex = 67
        Me.Label110.Text = "(For ColorMatch Testing)"
        '
        'ButWritePixelASettings
        '
        Me.ButWritePixelASettings.Enabled = False
        Me.ButWritePixelASettings.Location = New System.Drawing.Point(127, 280)
        Me.ButWritePixelASettings.Name = "ButWritePixelASettings"
        Me.ButWritePixelASettings.Size = New System.Drawing.Size(116, 24)
        Me.ButWritePixelASettings.TabIndex = 66
        Me.ButWritePixelASettings.Text = "Send Pix A Settings"
        Me.ButWritePixelASettings.UseVisualStyleBackColor = True
        Me.ButWritePixelASettings.Visible = False
        '
        'pix1quick5
        '
        Me.pix1quick5.AutoSize = True
        Me.pix1quick5.Location = New System.Drawing.Point(157, 239)
        Me.pix1quick5.Name = "pix1quick5"
        Me.pix1quick5.Size = New System.Drawing.Size(58, 17)
        Me.pix1quick5.TabIndex = 53
        Me.pix1quick5.TabStop = True
        Me.pix1quick5.Text = "Unison"
        Me.pix1quick5.UseVisualStyleBackColor = True
        '
        'pix1quick3
        '
        Me.pix1quick3.AutoSize = True
        Me.pix1quick3.Location = New System.Drawing.Point(157, 176)
        Me.pix1quick3.Name = "pix1quick3"
        Me.pix1quick3.Size = New System.Drawing.Size(89, 17)
        Me.pix1quick3.TabIndex = 51
        Me.pix1quick3.TabStop = True
        Me.pix1quick3.Text = "Seq 5 (15 ch)"
        Me.pix1quick3.UseVisualStyleBackColor = True
        '
        'pix1quick4
        '
        Me.pix1quick4.AutoSize = True
        Me.pix1quick4.Location = New System.Drawing.Point(157, 194)
        Me.pix1quick4.Name = "pix1quick4"
        Me.pix1quick4.Size = New System.Drawing.Size(95, 17)
        Me.pix1quick4.TabIndex = 50
        Me.pix1quick4.TabStop = True
        Me.pix1quick4.Text = "Seq 16 (48 ch)"
        Me.pix1quick4.UseVisualStyleBackColor = True
        '
        'pix1quick2
        '
        Me.pix1quick2.AutoSize = True
        Me.pix1quick2.Location = New System.Drawing.Point(157, 158)
        Me.pix1quick2.Name = "pix1quick2"
        Me.pix1quick2.Size = New System.Drawing.Size(67, 17)
        Me.pix1quick2.TabIndex = 49
        Me.pix1quick2.TabStop = True
        Me.pix1quick2.Text = "DMX 1:3"
        Me.pix1quick2.UseVisualStyleBackColor = True
        '
        'pix1quick1
        '
        Me.pix1quick1.AutoSize = True
        Me.pix1quick1.Location = New System.Drawing.Point(157, 140)
        Me.pix1quick1.Name = "pix1quick1"
        Me.pix1quick1.Size = New System.Drawing.Size(67, 17)
        Me.pix1quick1.TabIndex = 48
        Me.pix1quick1.TabStop = True
        Me.pix1quick1.Text = "DMX 1:1"
        Me.pix1quick1.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(120, 88)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(81, 13)
        Me.Label107.TabIndex = 47
        Me.Label107.Text = "(DimA DMX Ch)"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(117, 167)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(21, 13)
        Me.Label103.TabIndex = 46
        Me.Label103.Text = "Pix"
        '
        'updwnPix1Glen
        '
        Me.updwnPix1Glen.Location = New System.Drawing.Point(72, 164)
        Me.updwnPix1Glen.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.updwnPix1Glen.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updwnPix1Glen.Name = "updwnPix1Glen"
        Me.updwnPix1Glen.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix1Glen.TabIndex = 45
        Me.updwnPix1Glen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix1Glen.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(9, 167)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(59, 13)
        Me.Label104.TabIndex = 44
        Me.Label104.Text = "Group Size"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(93, 193)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(17, 9)
        Me.Label87.TabIndex = 43
        Me.Label87.Text = "TM"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(4, 69)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(158, 12)
        Me.Label85.TabIndex = 42
        Me.Label85.Text = "DMX Control Profile Definition"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(4, 194)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(92, 12)
        Me.Label83.TabIndex = 41
        Me.Label83.Text = "Pixel ColorMatch"
        '
        'updwnPix1Bscale
        '
        Me.updwnPix1Bscale.Location = New System.Drawing.Point(72, 264)
        Me.updwnPix1Bscale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updwnPix1Bscale.Name = "updwnPix1Bscale"
        Me.updwnPix1Bscale.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix1Bscale.TabIndex = 40
        Me.updwnPix1Bscale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix1Bscale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(12, 267)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(57, 13)
        Me.Label71.TabIndex = 39
        Me.Label71.Text = "Scale Blue"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'updwnPix1Gscale
        '
        Me.updwnPix1Gscale.Location = New System.Drawing.Point(72, 238)
        Me.updwnPix1Gscale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updwnPix1Gscale.Name = "updwnPix1Gscale"
        Me.updwnPix1Gscale.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix1Gscale.TabIndex = 38
        Me.updwnPix1Gscale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix1Gscale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label72
        '
        Me.Label72.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label72.Location = New System.Drawing.Point(5, 241)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(68, 13)
        Me.Label72.TabIndex = 37
        Me.Label72.Text = "Scale Green"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'updwnPix1Rscale
        '
        Me.updwnPix1Rscale.Location = New System.Drawing.Point(72, 212)
        Me.updwnPix1Rscale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.updwnPix1Rscale.Name = "updwnPix1Rscale"
        Me.updwnPix1Rscale.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix1Rscale.TabIndex = 36
        Me.updwnPix1Rscale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix1Rscale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(9, 212)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(62, 16)
        Me.Label73.TabIndex = 35
        Me.Label73.Text = "Scale Red"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(117, 141)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(21, 13)
        Me.Label70.TabIndex = 25
        Me.Label70.Text = "Pix"
        '
        'updwnPix1Slen
        '
        Me.updwnPix1Slen.Location = New System.Drawing.Point(72, 138)
        Me.updwnPix1Slen.Maximum = New Decimal(New Integer() {170, 0, 0, 0})
        Me.updwnPix1Slen.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updwnPix1Slen.Name = "updwnPix1Slen"
        Me.updwnPix1Slen.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix1Slen.TabIndex = 24
        Me.updwnPix1Slen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix1Slen.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(19, 140)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(47, 13)
        Me.Label69.TabIndex = 23
        Me.Label69.Text = "Seq Len"
        '
        'updwnPix1Start
        '
        Me.updwnPix1Start.Location = New System.Drawing.Point(72, 85)
        Me.updwnPix1Start.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.updwnPix1Start.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updwnPix1Start.Name = "updwnPix1Start"
        Me.updwnPix1Start.Size = New System.Drawing.Size(45, 20)
        Me.updwnPix1Start.TabIndex = 22
        Me.updwnPix1Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.updwnPix1Start.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 88)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(56, 13)
        Me.Label68.TabIndex = 21
        Me.Label68.Text = "DMX Start"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(6, 47)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 13)
        Me.Label67.TabIndex = 19
        Me.Label67.Text = "Color Order"
        '
        'boxPix1ColSeq
        '
        Me.boxPix1ColSeq.FormattingEnabled = True
        Me.boxPix1ColSeq.Items.AddRange(New Object() {"RGB", "GRB", "RBG", "BRG", "GBR", "BGR"})
        Me.boxPix1ColSeq.Location = New System.Drawing.Point(72, 44)
        Me.boxPix1ColSeq.Name = "boxPix1ColSeq"
        Me.boxPix1ColSeq.Size = New System.Drawing.Size(65, 21)
        Me.boxPix1ColSeq.TabIndex = 20
        Me.boxPix1ColSeq.Text = "RGB"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(10, 114)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(56, 13)
        Me.Label66.TabIndex = 17
        Me.Label66.Text = "Seq Mode"
        '
        'boxPix1Mode
        '
        Me.boxPix1Mode.FormattingEnabled = True
        Me.boxPix1Mode.Items.AddRange(New Object() {"Incr. Channels", "Decr. Channels", "Inc./Dec. Chans", "Dec./Inc. Chans"})
        Me.boxPix1Mode.Location = New System.Drawing.Point(72, 111)
        Me.boxPix1Mode.MaxDropDownItems = 4
        Me.boxPix1Mode.Name = "boxPix1Mode"
        Me.boxPix1Mode.Size = New System.Drawing.Size(133, 21)
        Me.boxPix1Mode.TabIndex = 18
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(11, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(56, 13)
        Me.Label62.TabIndex = 15
        Me.Label62.Text = "Pixel Type"
        '
        'boxPix1Type
        '
        Me.boxPix1Type.FormattingEnabled = True
        Me.boxPix1Type.Items.AddRange(New Object() {"Disabled", "WS2812 (3 wire)", "WS2801 (4 wire)", "LPD8806 (4 wire)", "APA102 (4 wire)", "MY9231 (4 wire)"})
        Me.boxPix1Type.Location = New System.Drawing.Point(72, 17)
        Me.boxPix1Type.Name = "boxPix1Type"
        Me.boxPix1Type.Size = New System.Drawing.Size(133, 21)
        Me.boxPix1Type.TabIndex = 16
        '
        'panServoControl
        '
        Me.panServoControl.Controls.Add(Me.panServoConfig)
        Me.panServoControl.Controls.Add(Me.Label101)
        Me.panServoControl.Controls.Add(Me.QEIservoEn)
        Me.panServoControl.Controls.Add(Me.ButWriteServoSettings)
        Me.panServoControl.Enabled = False
        Me.panServoControl.Location = New System.Drawing.Point(3, 6)
        Me.panServoControl.Name = "panServoControl"
        Me.panServoControl.Size = New System.Drawing.Size(555, 387)
        Me.panServoControl.TabIndex = 59
        Me.panServoControl.Visible = False
        '
        'panServoConfig
        '
        Me.panServoConfig.Controls.Add(Me.Label100)
        Me.panServoConfig.Controls.Add(Me.ControlRes)
        Me.panServoConfig.Controls.Add(Me.Label99)
        Me.panServoConfig.Controls.Add(Me.EncDir)
        Me.panServoConfig.Controls.Add(Me.Label98)
        Me.panServoConfig.Controls.Add(Me.EncRes)
        Me.panServoConfig.Controls.Add(Me.updwnStopWin)
        Me.panServoConfig.Controls.Add(Me.Label97)
        Me.panServoConfig.Controls.Add(Me.updwnPmax)
        Me.panServoConfig.Controls.Add(Me.Label96)
        Me.panServoConfig.Controls.Add(Me.updwnPWMmax)
        Me.panServoConfig.Controls.Add(Me.Label95)
        Me.panServoConfig.Controls.Add(Me.updwnIlimit)
        Me.panServoConfig.Controls.Add(Me.Label94)
        Me.panServoConfig.Controls.Add(Me.updwnIgain)
        Me.panServoConfig.Controls.Add(Me.Label93)
        Me.panServoConfig.Controls.Add(Me.updwnDgain)
        Me.panServoConfig.Controls.Add(Me.Label92)
        Me.panServoConfig.Controls.Add(Me.updwnPgain)
        Me.panServoConfig.Controls.Add(Me.Label91)
        Me.panServoConfig.Controls.Add(Me.updwnSLimit)
        Me.panServoConfig.Controls.Add(Me.Label90)
        Me.panServoConfig.Location = New System.Drawing.Point(8, 62)
        Me.panServoConfig.Name = "panServoConfig"
        Me.panServoConfig.Size = New System.Drawing.Size(508, 281)
        Me.panServoConfig.TabIndex = 87
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(12, 19)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(120, 13)
        Me.Label100.TabIndex = 105
        Me.Label100.Text = "DMX Control Resolution"
        '
        'ControlRes
        '
        Me.ControlRes.AutoCompleteCustomSource.AddRange(New String() {"1 Chan (8-bit)", "2 Chan H/L (16-bit)", "2 Chan L/H (16-bit)"})
        Me.ControlRes.FormattingEnabled = True
        Me.ControlRes.Items.AddRange(New Object() {"2 Ch H/L (16-bit, 65536 steps)", "2 Ch L/H (16-bit, 65536 steps)", "1 Ch (8-bit 256 steps) "})
        Me.ControlRes.Location = New System.Drawing.Point(138, 16)
        Me.ControlRes.MaxDropDownItems = 3
        Me.ControlRes.Name = "ControlRes"
        Me.ControlRes.Size = New System.Drawing.Size(171, 21)
        Me.ControlRes.TabIndex = 106
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(305, 204)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(92, 13)
        Me.Label99.TabIndex = 103
        Me.Label99.Text = "Encoder Direction"
        '
        'EncDir
        '
        Me.EncDir.FormattingEnabled = True
        Me.EncDir.Items.AddRange(New Object() {"Normal", "Reversed"})
        Me.EncDir.Location = New System.Drawing.Point(402, 201)
        Me.EncDir.MaxDropDownItems = 2
        Me.EncDir.Name = "EncDir"
        Me.EncDir.Size = New System.Drawing.Size(80, 21)
        Me.EncDir.TabIndex = 104
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(298, 177)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(100, 13)
        Me.Label98.TabIndex = 101
        Me.Label98.Text = "Encoder Resolution"
        '
        'EncRes
        '
        Me.EncRes.FormattingEnabled = True
        Me.EncRes.Items.AddRange(New Object() {"2x", "4x"})
        Me.EncRes.Location = New System.Drawing.Point(402, 174)
        Me.EncRes.MaxDropDownItems = 2
        Me.EncRes.Name = "EncRes"
        Me.EncRes.Size = New System.Drawing.Size(80, 21)
        Me.EncRes.TabIndex = 102
        '
        'updwnStopWin
        '
        Me.updwnStopWin.Location = New System.Drawing.Point(176, 175)
        Me.updwnStopWin.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.updwnStopWin.Name = "updwnStopWin"
        Me.updwnStopWin.Size = New System.Drawing.Size(58, 20)
        Me.updwnStopWin.TabIndex = 100
        Me.updwnStopWin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(101, 178)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(69, 13)
        Me.Label97.TabIndex = 99
        Me.Label97.Text = "Stop Window"
        '
        'updwnPmax
        '
        Me.updwnPmax.Location = New System.Drawing.Point(138, 124)
        Me.updwnPmax.Maximum = New Decimal(New Integer() {-294967296, 0, 0, 0})
        Me.updwnPmax.Minimum = New Decimal(New Integer() {-294967296, 0, 0, -2147483648})
        Me.updwnPmax.Name = "updwnPmax"
        Me.updwnPmax.Size = New System.Drawing.Size(96, 20)
        Me.updwnPmax.TabIndex = 98
        Me.updwnPmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(95, 127)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(37, 13)
        Me.Label96.TabIndex = 97
        Me.Label96.Text = "P Max"
        '
        'updwnPWMmax
        '
        Me.updwnPWMmax.Location = New System.Drawing.Point(184, 97)
        Me.updwnPWMmax.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.updwnPWMmax.Name = "updwnPWMmax"
        Me.updwnPWMmax.Size = New System.Drawing.Size(50, 20)
        Me.updwnPWMmax.TabIndex = 96
        Me.updwnPWMmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(83, 100)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(94, 13)
        Me.Label95.TabIndex = 95
        Me.Label95.Text = "PWM (Power) Max"
        '
        'updwnIlimit
        '
        Me.updwnIlimit.Location = New System.Drawing.Point(386, 124)
        Me.updwnIlimit.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.updwnIlimit.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.updwnIlimit.Name = "updwnIlimit"
        Me.updwnIlimit.Size = New System.Drawing.Size(96, 20)
        Me.updwnIlimit.TabIndex = 94
        Me.updwnIlimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(346, 127)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(34, 13)
        Me.Label94.TabIndex = 93
        Me.Label94.Text = "I Limit"
        '
        'updwnIgain
        '
        Me.updwnIgain.Location = New System.Drawing.Point(386, 97)
        Me.updwnIgain.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.updwnIgain.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.updwnIgain.Name = "updwnIgain"
        Me.updwnIgain.Size = New System.Drawing.Size(96, 20)
        Me.updwnIgain.TabIndex = 92
        Me.updwnIgain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(346, 100)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(35, 13)
        Me.Label93.TabIndex = 91
        Me.Label93.Text = "I Gain"
        '
        'updwnDgain
        '
        Me.updwnDgain.Location = New System.Drawing.Point(386, 69)
        Me.updwnDgain.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.updwnDgain.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.updwnDgain.Name = "updwnDgain"
        Me.updwnDgain.Size = New System.Drawing.Size(96, 20)
        Me.updwnDgain.TabIndex = 90
        Me.updwnDgain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(346, 72)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(40, 13)
        Me.Label92.TabIndex = 89
        Me.Label92.Text = "D Gain"
        '
        'updwnPgain
        '
        Me.updwnPgain.Location = New System.Drawing.Point(386, 43)
        Me.updwnPgain.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.updwnPgain.Minimum = New Decimal(New Integer() {32767, 0, 0, -2147483648})
        Me.updwnPgain.Name = "updwnPgain"
        Me.updwnPgain.Size = New System.Drawing.Size(96, 20)
        Me.updwnPgain.TabIndex = 88
        Me.updwnPgain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(346, 46)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(39, 13)
        Me.Label91.TabIndex = 87
        Me.Label91.Text = "P Gain"
        '
        'updwnSLimit
        '
        Me.updwnSLimit.Location = New System.Drawing.Point(138, 43)
        Me.updwnSLimit.Maximum = New Decimal(New Integer() {-294967296, 0, 0, 0})
        Me.updwnSLimit.Minimum = New Decimal(New Integer() {-294967296, 0, 0, -2147483648})
        Me.updwnSLimit.Name = "updwnSLimit"
        Me.updwnSLimit.Size = New System.Drawing.Size(96, 20)
        Me.updwnSLimit.TabIndex = 86
        Me.updwnSLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(59, 46)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(73, 13)
        Me.Label90.TabIndex = 85
        Me.Label90.Text = "Scaled Range"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(69, 33)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(71, 13)
        Me.Label101.TabIndex = 85
        Me.Label101.Text = "Servo Enable"
        '
        'QEIservoEn
        '
        Me.QEIservoEn.FormattingEnabled = True
        Me.QEIservoEn.Items.AddRange(New Object() {"Servo Disabled (Direct Motor Control)", "Servo ON (Encoder-Based Positioning)"})
        Me.QEIservoEn.Location = New System.Drawing.Point(146, 30)
        Me.QEIservoEn.MaxDropDownItems = 2
        Me.QEIservoEn.Name = "QEIservoEn"
        Me.QEIservoEn.Size = New System.Drawing.Size(248, 21)
        Me.QEIservoEn.TabIndex = 86
        '
        'ButWriteServoSettings
        '
        Me.ButWriteServoSettings.Location = New System.Drawing.Point(312, 350)
        Me.ButWriteServoSettings.Name = "ButWriteServoSettings"
        Me.ButWriteServoSettings.Size = New System.Drawing.Size(181, 24)
        Me.ButWriteServoSettings.TabIndex = 62
        Me.ButWriteServoSettings.Text = "Send Servo Settings"
        Me.ButWriteServoSettings.UseVisualStyleBackColor = True
        '
        'tabTX
        '
        Me.tabTX.Controls.Add(Me.butBotFillL)
        Me.tabTX.Controls.Add(Me.butTopFillL)
        Me.tabTX.Controls.Add(Me.butBotFillR)
        Me.tabTX.Controls.Add(Me.butTopFillR)
        Me.tabTX.Controls.Add(Me.GroupBox9)
        Me.tabTX.Controls.Add(Me.GroupBox5)
        Me.tabTX.Controls.Add(Me.GroupBox10)
        Me.tabTX.Controls.Add(Me.GroupBox1)
        Me.tabTX.Controls.Add(Me.GroupBox11)
        Me.tabTX.Controls.Add(Me.GroupBox6)
        Me.tabTX.Controls.Add(Me.GroupBox12)
        Me.tabTX.Controls.Add(Me.GroupBox2)
        Me.tabTX.Controls.Add(Me.GroupBox13)
        Me.tabTX.Controls.Add(Me.GroupBox7)
        Me.tabTX.Controls.Add(Me.GroupBox14)
        Me.tabTX.Controls.Add(Me.contMaster)
        Me.tabTX.Controls.Add(Me.GroupBox15)
        Me.tabTX.Controls.Add(Me.GroupBox8)
        Me.tabTX.Controls.Add(Me.GroupBox16)
        Me.tabTX.Controls.Add(Me.cont2)
        Me.tabTX.Controls.Add(Me.cont1)
        Me.tabTX.Location = New System.Drawing.Point(4, 25)
        Me.tabTX.Name = "tabTX"
        Me.tabTX.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTX.Size = New System.Drawing.Size(564, 396)
        Me.tabTX.TabIndex = 4
        Me.tabTX.Text = "Virtual TX"
        Me.tabTX.UseVisualStyleBackColor = True
        '
        'butBotFillL
        '
        Me.butBotFillL.Location = New System.Drawing.Point(8, 253)
        Me.butBotFillL.Name = "butBotFillL"
        Me.butBotFillL.Size = New System.Drawing.Size(32, 35)
        Me.butBotFillL.TabIndex = 26
        Me.butBotFillL.Text = "Fill <-"
        Me.butBotFillL.UseVisualStyleBackColor = True
        '
        'butTopFillL
        '
        Me.butTopFillL.Location = New System.Drawing.Point(8, 64)
        Me.butTopFillL.Name = "butTopFillL"
        Me.butTopFillL.Size = New System.Drawing.Size(32, 35)
        Me.butTopFillL.TabIndex = 25
        Me.butTopFillL.Text = "Fill <-"
        Me.butTopFillL.UseVisualStyleBackColor = True
        '
        'butBotFillR
        '
        Me.butBotFillR.Location = New System.Drawing.Point(8, 212)
        Me.butBotFillR.Name = "butBotFillR"
    End Sub

End Class
