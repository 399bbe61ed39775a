Partial Public Class TorreZo
    Inherits System.Windows.Forms.Form

#Region " Form Builder Generated Code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'tabAdv
        '
        Me.tabAdv.Location = New System.Drawing.Point(4, 25)
        Me.tabAdv.Name = "tabAdv"
        Me.tabAdv.Size = New System.Drawing.Size(564, 396)
        Me.tabAdv.TabIndex = 6
        Me.tabAdv.Text = "Adv. Settings"
        Me.tabAdv.UseVisualStyleBackColor = True
        '
        'boxOneTouch
        '
        Me.boxOneTouch.Controls.Add(Me.TopCurve)
        Me.boxOneTouch.Controls.Add(Me.Label64)
        Me.boxOneTouch.Location = New System.Drawing.Point(286, 156)
        Me.boxOneTouch.Name = "boxOneTouch"
        Me.boxOneTouch.Size = New System.Drawing.Size(250, 47)
        Me.boxOneTouch.TabIndex = 63
        Me.boxOneTouch.TabStop = False
        Me.boxOneTouch.Text = "OneTouch"
        '
        'TopCurve
        '
        Me.TopCurve.AutoCompleteCustomSource.AddRange(New String() {"ISL Slow", "ISL Fast", "Linear", "Non-Dim", "ISL Slow Inv", "ISL Fast Inv", "Linear Inv", "Non-Dim Inv", "Servo CW", "Servo CCW", "AC Wave", "DC Motor"})
        Me.TopCurve.FormattingEnabled = True
        Me.TopCurve.Items.AddRange(New Object() {"ISL Slow", "ISL Fast", "Linear", "Non-Dim", "ISL Slow Inv", "ISL Fast Inv", "Linear Inv", "Non-Dim Inv", "Servo CW", "Servo CCW", "AC Wave (2-Ch)", "DC Motor (2-Ch)"})
        Me.TopCurve.Location = New System.Drawing.Point(99, 19)
        Me.TopCurve.Name = "TopCurve"
        Me.TopCurve.Size = New System.Drawing.Size(135, 21)
        Me.TopCurve.TabIndex = 34
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(8, 22)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(92, 13)
        Me.Label64.TabIndex = 33
        Me.Label64.Text = "Top Curve (100%)"
        '
        'debug
        '
        Me.debug.Enabled = False
        Me.debug.Location = New System.Drawing.Point(285, 371)
        Me.debug.Name = "debug"
        Me.debug.Size = New System.Drawing.Size(67, 20)
        Me.debug.TabIndex = 62
        Me.debug.Text = "[debug]"
        Me.debug.Visible = False
        '
        'AdvDebug
        '
        Me.AdvDebug.AutoSize = True
        Me.AdvDebug.Enabled = False
        Me.AdvDebug.Location = New System.Drawing.Point(273, 328)
        Me.AdvDebug.Name = "AdvDebug"
        Me.AdvDebug.Size = New System.Drawing.Size(0, 13)
        Me.AdvDebug.TabIndex = 61
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label89)
        Me.GroupBox20.Controls.Add(Me.chkCMen)
        Me.GroupBox20.Controls.Add(Me.HSLwhiteScale)
        Me.GroupBox20.Controls.Add(Me.Label61)
        Me.GroupBox20.Controls.Add(Me.HSLblueScale)
        Me.GroupBox20.Controls.Add(Me.Label60)
        Me.GroupBox20.Controls.Add(Me.HSLgreenScale)
        Me.GroupBox20.Controls.Add(Me.lblHSLgreen)
        Me.GroupBox20.Controls.Add(Me.HSLredScale)
        Me.GroupBox20.Controls.Add(Me.lblHSLred)
        Me.GroupBox20.Location = New System.Drawing.Point(21, 295)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(258, 94)
        Me.GroupBox20.TabIndex = 60
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "ColorMatch"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(171, 16)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(17, 9)
        Me.Label89.TabIndex = 57
        Me.Label89.Text = "TM"
        '
        'chkCMen
        '
        Me.chkCMen.AutoSize = True
        Me.chkCMen.Location = New System.Drawing.Point(99, 15)
        Me.chkCMen.Name = "chkCMen"
        Me.chkCMen.Size = New System.Drawing.Size(128, 17)
        Me.chkCMen.TabIndex = 56
        Me.chkCMen.Text = "ColorMatch     Enable"
        Me.chkCMen.UseVisualStyleBackColor = True
        '
        'HSLwhiteScale
        '
        Me.HSLwhiteScale.Location = New System.Drawing.Point(207, 59)
        Me.HSLwhiteScale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.HSLwhiteScale.Name = "HSLwhiteScale"
        Me.HSLwhiteScale.Size = New System.Drawing.Size(41, 20)
        Me.HSLwhiteScale.TabIndex = 36
        Me.HSLwhiteScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HSLwhiteScale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(142, 62)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(62, 13)
        Me.Label61.TabIndex = 35
        Me.Label61.Text = "Scale White"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HSLblueScale
        '
        Me.HSLblueScale.Location = New System.Drawing.Point(207, 35)
        Me.HSLblueScale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.HSLblueScale.Name = "HSLblueScale"
        Me.HSLblueScale.Size = New System.Drawing.Size(41, 20)
        Me.HSLblueScale.TabIndex = 34
        Me.HSLblueScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HSLblueScale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(147, 38)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(57, 13)
        Me.Label60.TabIndex = 33
        Me.Label60.Text = "Scale Blue"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HSLgreenScale
        '
        Me.HSLgreenScale.Location = New System.Drawing.Point(88, 59)
        Me.HSLgreenScale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.HSLgreenScale.Name = "HSLgreenScale"
        Me.HSLgreenScale.Size = New System.Drawing.Size(41, 20)
        Me.HSLgreenScale.TabIndex = 32
        Me.HSLgreenScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HSLgreenScale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'lblHSLgreen
        '
        Me.lblHSLgreen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHSLgreen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHSLgreen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHSLgreen.Location = New System.Drawing.Point(13, 62)
        Me.lblHSLgreen.Name = "lblHSLgreen"
        Me.lblHSLgreen.Size = New System.Drawing.Size(69, 13)
        Me.lblHSLgreen.TabIndex = 31
        Me.lblHSLgreen.Text = "Scale Green"
        Me.lblHSLgreen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HSLredScale
        '
        Me.HSLredScale.Location = New System.Drawing.Point(88, 35)
        Me.HSLredScale.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.HSLredScale.Name = "HSLredScale"
        Me.HSLredScale.Size = New System.Drawing.Size(41, 20)
        Me.HSLredScale.TabIndex = 30
        Me.HSLredScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.HSLredScale.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'lblHSLred
        '
        Me.lblHSLred.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHSLred.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHSLred.Location = New System.Drawing.Point(13, 38)
        Me.lblHSLred.Name = "lblHSLred"
        Me.lblHSLred.Size = New System.Drawing.Size(69, 13)
        Me.lblHSLred.TabIndex = 29
        Me.lblHSLred.Text = "Scale Red"
        Me.lblHSLred.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label55)
        Me.GroupBox19.Controls.Add(Me.DimDSource)
        Me.GroupBox19.Controls.Add(Me.Label54)
        Me.GroupBox19.Controls.Add(Me.DimCSource)
        Me.GroupBox19.Controls.Add(Me.Label53)
        Me.GroupBox19.Controls.Add(Me.DimBSource)
        Me.GroupBox19.Controls.Add(Me.Label52)
        Me.GroupBox19.Controls.Add(Me.DimASource)
        Me.GroupBox19.Controls.Add(Me.Label51)
        Me.GroupBox19.Controls.Add(Me.DimMode)
        Me.GroupBox19.Location = New System.Drawing.Point(286, 209)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(250, 153)
        Me.GroupBox19.TabIndex = 59
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Modes and Patching"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(48, 129)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(70, 13)
        Me.Label55.TabIndex = 23
        Me.Label55.Text = "DimD Source"
        '
        'DimDSource
        '
        Me.DimDSource.FormattingEnabled = True
        Me.DimDSource.Items.AddRange(New Object() {"DMX D", "Flkr D", "HSL White", "X-Fade C/D"})
        Me.DimDSource.Location = New System.Drawing.Point(124, 126)
        Me.DimDSource.Name = "DimDSource"
        Me.DimDSource.Size = New System.Drawing.Size(111, 21)
        Me.DimDSource.TabIndex = 24
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(49, 102)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(69, 13)
        Me.Label54.TabIndex = 21
        Me.Label54.Text = "DimC Source"
        '
        'DimCSource
        '
        Me.DimCSource.FormattingEnabled = True
        Me.DimCSource.Items.AddRange(New Object() {"DMX C", "Flkr C", "HSL Blue", "X-Fade C/D"})
        Me.DimCSource.Location = New System.Drawing.Point(124, 99)
        Me.DimCSource.Name = "DimCSource"
        Me.DimCSource.Size = New System.Drawing.Size(111, 21)
        Me.DimCSource.TabIndex = 22
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(49, 75)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(69, 13)
        Me.Label53.TabIndex = 19
        Me.Label53.Text = "DimB Source"
        '
        'DimBSource
        '
        Me.DimBSource.FormattingEnabled = True
        Me.DimBSource.Items.AddRange(New Object() {"DMX B", "Flkr B", "HSL Green", "X-Fade A/B"})
        Me.DimBSource.Location = New System.Drawing.Point(124, 72)
        Me.DimBSource.Name = "DimBSource"
        Me.DimBSource.Size = New System.Drawing.Size(111, 21)
        Me.DimBSource.TabIndex = 20
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(49, 48)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(69, 13)
        Me.Label52.TabIndex = 17
        Me.Label52.Text = "DimA Source"
        '
        'DimASource
        '
        Me.DimASource.FormattingEnabled = True
        Me.DimASource.Items.AddRange(New Object() {"DMX A", "Flkr A", "HSL Red", "X-Fade A/B"})
        Me.DimASource.Location = New System.Drawing.Point(124, 45)
        Me.DimASource.Name = "DimASource"
        Me.DimASource.Size = New System.Drawing.Size(111, 21)
        Me.DimASource.TabIndex = 18
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 21)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 13)
        Me.Label51.TabIndex = 15
        Me.Label51.Text = "Mode"
        '
        'DimMode
        '
        Me.DimMode.FormattingEnabled = True
        Me.DimMode.Items.AddRange(New Object() {"DMX DimA/B/C/D (Normal)"})
        Me.DimMode.Location = New System.Drawing.Point(46, 18)
        Me.DimMode.MaxDropDownItems = 10
        Me.DimMode.Name = "DimMode"
        Me.DimMode.Size = New System.Drawing.Size(189, 21)
        Me.DimMode.TabIndex = 16
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ndthresh)
        Me.GroupBox18.Controls.Add(Me.Label29)
        Me.GroupBox18.Controls.Add(Me.ndhyst)
        Me.GroupBox18.Controls.Add(Me.Label41)
        Me.GroupBox18.Controls.Add(Me.chInBRANODOR)
        Me.GroupBox18.Controls.Add(Me.chInDMX)
        Me.GroupBox18.Controls.Add(Me.DMXtimeout)
        Me.GroupBox18.Controls.Add(Me.Label50)
        Me.GroupBox18.Controls.Add(Me.PUblinktime)
        Me.GroupBox18.Controls.Add(Me.Label49)
        Me.GroupBox18.Location = New System.Drawing.Point(21, 80)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(515, 70)
        Me.GroupBox18.TabIndex = 58
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Series 3 Global Parameters"
        '
        'ndthresh
        '
        Me.ndthresh.Location = New System.Drawing.Point(346, 18)
        Me.ndthresh.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ndthresh.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ndthresh.Name = "ndthresh"
        Me.ndthresh.Size = New System.Drawing.Size(41, 20)
        Me.ndthresh.TabIndex = 59
        Me.ndthresh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ndthresh.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(266, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 13)
        Me.Label29.TabIndex = 58
        Me.Label29.Text = "NonDim Thresh"
        '
        'ndhyst
        '
        Me.ndhyst.Location = New System.Drawing.Point(346, 44)
        Me.ndhyst.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.ndhyst.Name = "ndhyst"
        Me.ndhyst.Size = New System.Drawing.Size(41, 20)
        Me.ndhyst.TabIndex = 57
        Me.ndhyst.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ndhyst.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(277, 47)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(67, 13)
        Me.Label41.TabIndex = 56
        Me.Label41.Text = "NonDim Hyst"
        '
        'chInBRANODOR
        '
        Me.chInBRANODOR.AutoSize = True
        Me.chInBRANODOR.Location = New System.Drawing.Point(426, 14)
        Me.chInBRANODOR.Name = "chInBRANODOR"
        Me.chInBRANODOR.Size = New System.Drawing.Size(73, 17)
        Me.chInBRANODOR.TabIndex = 54
        Me.chInBRANODOR.Text = "BRANODOR Data"
        Me.chInBRANODOR.UseVisualStyleBackColor = True
        '
        'chInDMX
        '
        Me.chInDMX.AutoSize = True
        Me.chInDMX.Location = New System.Drawing.Point(426, 30)
        Me.chInDMX.Name = "chInDMX"
        Me.chInDMX.Size = New System.Drawing.Size(61, 17)
        Me.chInDMX.TabIndex = 53
        Me.chInDMX.Text = "DMX In"
        Me.chInDMX.UseVisualStyleBackColor = True
        '
        'DMXtimeout
        '
        Me.DMXtimeout.Location = New System.Drawing.Point(211, 18)
        Me.DMXtimeout.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.DMXtimeout.Name = "DMXtimeout"
        Me.DMXtimeout.Size = New System.Drawing.Size(41, 20)
        Me.DMXtimeout.TabIndex = 28
        Me.DMXtimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(137, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 13)
        Me.Label50.TabIndex = 27
        Me.Label50.Text = "DMX Timeout"
        '
        'PUblinktime
        '
        Me.PUblinktime.Location = New System.Drawing.Point(211, 44)
        Me.PUblinktime.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PUblinktime.Name = "PUblinktime"
        Me.PUblinktime.Size = New System.Drawing.Size(41, 20)
        Me.PUblinktime.TabIndex = 26
        Me.PUblinktime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(130, 47)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(79, 13)
        Me.Label49.TabIndex = 25
        Me.Label49.Text = "Power-On Blink"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label65)
        Me.GroupBox17.Controls.Add(Me.Label63)
        Me.GroupBox17.Controls.Add(Me.Label44)
        Me.GroupBox17.Controls.Add(Me.acfreq_selector)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.Label48)
        Me.GroupBox17.Controls.Add(Me.ISLsmooth)
        Me.GroupBox17.Controls.Add(Me.Label47)
        Me.GroupBox17.Controls.Add(Me.ISLfreq)
        Me.GroupBox17.Controls.Add(Me.sldrSlope)
        Me.GroupBox17.Location = New System.Drawing.Point(21, 156)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(258, 133)
        Me.GroupBox17.TabIndex = 57
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "PWM Configuration"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label65.Location = New System.Drawing.Point(236, 20)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(14, 16)
        Me.Label65.TabIndex = 31
        Me.Label65.Text = "æ"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Symbol", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label63.Location = New System.Drawing.Point(238, 74)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 16)
        Me.Label63.TabIndex = 30
        Me.Label63.Text = "ø"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(36, 74)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(54, 13)
        Me.Label44.TabIndex = 28
        Me.Label44.Text = "ISL Curve"
        '
        'acfreq_selector
        '
        Me.acfreq_selector.FormattingEnabled = True
        Me.acfreq_selector.Items.AddRange(New Object() {"20Hz US Telephone", "25Hz EU Telephone", "281Hz EL-Wire", "400Hz EL-Wire", "Other"})
        Me.acfreq_selector.Location = New System.Drawing.Point(103, 102)
        Me.acfreq_selector.Name = "acfreq_selector"
        Me.acfreq_selector.Size = New System.Drawing.Size(145, 21)
        Me.acfreq_selector.TabIndex = 26
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(16, 105)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 13)
        Me.Label56.TabIndex = 25
        Me.Label56.Text = "AC Wave Freq"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(15, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(76, 13)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "ISL Smoothing"
        '
        'ISLsmooth
        '
        Me.ISLsmooth.FormattingEnabled = True
        Me.ISLsmooth.Items.AddRange(New Object() {"OFF (No Smoothing)", "Very Fast", "Fast", "Fast Medium", "Medium", "Slow Medium", "Slow", "Very Slow (Max. Smoothing)"})
        Me.ISLsmooth.Location = New System.Drawing.Point(103, 45)
        Me.ISLsmooth.Name = "ISLsmooth"
        Me.ISLsmooth.Size = New System.Drawing.Size(145, 21)
        Me.ISLsmooth.TabIndex = 16
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(15, 21)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(77, 13)
        Me.Label47.TabIndex = 13
        Me.Label47.Text = "ISL PWM Freq"
        '
        'ISLfreq
        '
        Me.ISLfreq.FormattingEnabled = True
        Me.ISLfreq.Location = New System.Drawing.Point(103, 18)
        Me.ISLfreq.Name = "ISLfreq"
        Me.ISLfreq.Size = New System.Drawing.Size(145, 21)
        Me.ISLfreq.TabIndex = 14
        '
        'sldrSlope
        '
        Me.sldrSlope.Location = New System.Drawing.Point(107, 70)
        Me.sldrSlope.Maximum = 255
        Me.sldrSlope.Name = "sldrSlope"
        Me.sldrSlope.Size = New System.Drawing.Size(137, 45)
        Me.sldrSlope.TabIndex = 27
        Me.sldrSlope.TickFrequency = 5
        Me.sldrSlope.TickStyle = System.Windows.Forms.TickStyle.None
        Me.sldrSlope.Value = 255
        '
        'ButWriteSettingsAdv
        '
        Me.ButWriteSettingsAdv.Enabled = False
        Me.ButWriteSettingsAdv.Location = New System.Drawing.Point(354, 368)
        Me.ButWriteSettingsAdv.Name = "ButWriteSettingsAdv"
        Me.ButWriteSettingsAdv.Size = New System.Drawing.Size(181, 24)
        Me.ButWriteSettingsAdv.TabIndex = 56
        Me.ButWriteSettingsAdv.Text = "Send Advanced Settings"
        Me.ButWriteSettingsAdv.UseVisualStyleBackColor = True
        '
        'BoxChannels
        '
        Me.BoxChannels.Controls.Add(Me.rfCntl900)
        Me.BoxChannels.Controls.Add(Me.rfCntl2400)
        Me.BoxChannels.Location = New System.Drawing.Point(21, 7)
        Me.BoxChannels.Name = "BoxChannels"
        Me.BoxChannels.Size = New System.Drawing.Size(515, 67)
        Me.BoxChannels.TabIndex = 55
        Me.BoxChannels.TabStop = False
        Me.BoxChannels.Text = "Series 3 RF Channel Enable (802.15.4)"
        '
        'rfCntl900
        '
        Me.rfCntl900.Controls.Add(Me.butSetIDmask)
        Me.rfCntl900.Controls.Add(Me.lblFHSSmask)
        Me.rfCntl900.Controls.Add(Me.FHSSmask7)
        Me.rfCntl900.Controls.Add(Me.FHSSmask0)
        Me.rfCntl900.Controls.Add(Me.FHSSmask6)
        Me.rfCntl900.Controls.Add(Me.FHSSmask1)
        Me.rfCntl900.Controls.Add(Me.FHSSmask5)
        Me.rfCntl900.Controls.Add(Me.FHSSmask2)
        Me.rfCntl900.Controls.Add(Me.FHSSmask4)
        Me.rfCntl900.Controls.Add(Me.FHSSmask3)
        Me.rfCntl900.Location = New System.Drawing.Point(11, 13)
        Me.rfCntl900.Name = "rfCntl900"
        Me.rfCntl900.Size = New System.Drawing.Size(493, 48)
        Me.rfCntl900.TabIndex = 146
        '
        'butSetIDmask
        '
        Me.butSetIDmask.Location = New System.Drawing.Point(149, 26)
        Me.butSetIDmask.Name = "butSetIDmask"
        Me.butSetIDmask.Size = New System.Drawing.Size(210, 20)
        Me.butSetIDmask.TabIndex = 197
        Me.butSetIDmask.Text = "Apply Standard Mask for Selected ID"
        Me.butSetIDmask.UseVisualStyleBackColor = True
        '
        'lblFHSSmask
        '
        Me.lblFHSSmask.AutoSize = True
        Me.lblFHSSmask.Location = New System.Drawing.Point(5, 7)
        Me.lblFHSSmask.Name = "lblFHSSmask"
        Me.lblFHSSmask.Size = New System.Drawing.Size(139, 13)
        Me.lblFHSSmask.TabIndex = 189
        Me.lblFHSSmask.Text = "900Mhz FHSS Chan Mask: "
        '
        'FHSSmask7
        '
        Me.FHSSmask7.Hexadecimal = True
        Me.FHSSmask7.Location = New System.Drawing.Point(150, 4)
        Me.FHSSmask7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FHSSmask7.Name = "FHSSmask7"
        Me.FHSSmask7.Size = New System.Drawing.Size(37, 20)
        Me.FHSSmask7.TabIndex = 188
        Me.FHSSmask7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHSSmask7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'FHSSmask0
        '
        Me.FHSSmask0.Hexadecimal = True
        Me.FHSSmask0.Location = New System.Drawing.Point(451, 4)
        Me.FHSSmask0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FHSSmask0.Name = "FHSSmask0"
        Me.FHSSmask0.Size = New System.Drawing.Size(37, 20)
        Me.FHSSmask0.TabIndex = 196
        Me.FHSSmask0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHSSmask0.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'FHSSmask6
        '
        Me.FHSSmask6.Hexadecimal = True
        Me.FHSSmask6.Location = New System.Drawing.Point(193, 4)
        Me.FHSSmask6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FHSSmask6.Name = "FHSSmask6"
        Me.FHSSmask6.Size = New System.Drawing.Size(37, 20)
        Me.FHSSmask6.TabIndex = 190
        Me.FHSSmask6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHSSmask6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'FHSSmask1
        '
        Me.FHSSmask1.Hexadecimal = True
        Me.FHSSmask1.Location = New System.Drawing.Point(408, 4)
        Me.FHSSmask1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FHSSmask1.Name = "FHSSmask1"
        Me.FHSSmask1.Size = New System.Drawing.Size(37, 20)
        Me.FHSSmask1.TabIndex = 195
        Me.FHSSmask1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHSSmask1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'FHSSmask5
        '
        Me.FHSSmask5.Hexadecimal = True
        Me.FHSSmask5.Location = New System.Drawing.Point(236, 4)
        Me.FHSSmask5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FHSSmask5.Name = "FHSSmask5"
        Me.FHSSmask5.Size = New System.Drawing.Size(37, 20)
        Me.FHSSmask5.TabIndex = 191
        Me.FHSSmask5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHSSmask5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'FHSSmask2
        '
        Me.FHSSmask2.Hexadecimal = True
        Me.FHSSmask2.Location = New System.Drawing.Point(365, 4)
        Me.FHSSmask2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FHSSmask2.Name = "FHSSmask2"
        Me.FHSSmask2.Size = New System.Drawing.Size(37, 20)
        Me.FHSSmask2.TabIndex = 194
        Me.FHSSmask2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHSSmask2.Value = New Decimal(New Integer() {247, 0, 0, 0})
        '
        'FHSSmask4
        '
        Me.FHSSmask4.Hexadecimal = True
        Me.FHSSmask4.Location = New System.Drawing.Point(279, 4)
        Me.FHSSmask4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FHSSmask4.Name = "FHSSmask4"
        Me.FHSSmask4.Size = New System.Drawing.Size(37, 20)
        Me.FHSSmask4.TabIndex = 192
        Me.FHSSmask4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHSSmask4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'FHSSmask3
        '
        Me.FHSSmask3.Hexadecimal = True
        Me.FHSSmask3.Location = New System.Drawing.Point(322, 4)
        Me.FHSSmask3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.FHSSmask3.Name = "FHSSmask3"
        Me.FHSSmask3.Size = New System.Drawing.Size(37, 20)
        Me.FHSSmask3.TabIndex = 193
        Me.FHSSmask3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FHSSmask3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'rfCntl2400
        '
        Me.rfCntl2400.Controls.Add(Me.Label59)
        Me.rfCntl2400.Controls.Add(Me.ChEn11)
        Me.rfCntl2400.Controls.Add(Me.ChEn12)
        Me.rfCntl2400.Controls.Add(Me.ChEn24)
        Me.rfCntl2400.Controls.Add(Me.ChEn13)
        Me.rfCntl2400.Controls.Add(Me.ChEn23)
        Me.rfCntl2400.Controls.Add(Me.ChEn14)
        Me.rfCntl2400.Controls.Add(Me.ChEn22)
        Me.rfCntl2400.Controls.Add(Me.ChEn25)
        Me.rfCntl2400.Controls.Add(Me.ChEn21)
        Me.rfCntl2400.Controls.Add(Me.ChEn26)
        Me.rfCntl2400.Controls.Add(Me.ChEn20)
        Me.rfCntl2400.Controls.Add(Me.ChEn15)
        Me.rfCntl2400.Controls.Add(Me.ChEn19)
        Me.rfCntl2400.Controls.Add(Me.ChEn16)
        Me.rfCntl2400.Controls.Add(Me.ChEn18)
        Me.rfCntl2400.Controls.Add(Me.ChEn17)
        Me.rfCntl2400.Location = New System.Drawing.Point(4, 16)
        Me.rfCntl2400.Name = "rfCntl2400"
        Me.rfCntl2400.Size = New System.Drawing.Size(509, 38)
        Me.rfCntl2400.TabIndex = 144
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(5, 5)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(79, 13)
        Me.Label59.TabIndex = 190
        Me.Label59.Text = "2.4GHz Chans:"
        '
        'ChEn11
        '
        Me.ChEn11.AutoCheck = False
        Me.ChEn11.AutoSize = True
        Me.ChEn11.Enabled = False
        Me.ChEn11.Location = New System.Drawing.Point(56, 30)
        Me.ChEn11.Name = "ChEn11"
        Me.ChEn11.Size = New System.Drawing.Size(38, 17)
        Me.ChEn11.TabIndex = 52
        Me.ChEn11.Text = "11"
        Me.ChEn11.UseVisualStyleBackColor = True
        Me.ChEn11.Visible = False
        '
        'ChEn12
        '
        Me.ChEn12.AutoSize = True
        Me.ChEn12.Location = New System.Drawing.Point(41, 21)
        Me.ChEn12.Name = "ChEn12"
        Me.ChEn12.Size = New System.Drawing.Size(38, 17)
        Me.ChEn12.TabIndex = 37
        Me.ChEn12.Text = "12"
        Me.ChEn12.UseVisualStyleBackColor = True
        '
        'ChEn24
        '
        Me.ChEn24.AutoSize = True
        Me.ChEn24.Enabled = False
        Me.ChEn24.Location = New System.Drawing.Point(354, 31)
        Me.ChEn24.Name = "ChEn24"
        Me.ChEn24.Size = New System.Drawing.Size(38, 17)
        Me.ChEn24.TabIndex = 49
        Me.ChEn24.Text = "24"
        Me.ChEn24.UseVisualStyleBackColor = True
        Me.ChEn24.Visible = False
        '
        'ChEn13
        '
        Me.ChEn13.AutoSize = True
        Me.ChEn13.Location = New System.Drawing.Point(79, 21)
        Me.ChEn13.Name = "ChEn13"
        Me.ChEn13.Size = New System.Drawing.Size(38, 17)
        Me.ChEn13.TabIndex = 38
        Me.ChEn13.Text = "13"
        Me.ChEn13.UseVisualStyleBackColor = True
        '
        'ChEn23
        '
        Me.ChEn23.AutoSize = True
        Me.ChEn23.Location = New System.Drawing.Point(459, 21)
        Me.ChEn23.Name = "ChEn23"
        Me.ChEn23.Size = New System.Drawing.Size(38, 17)
        Me.ChEn23.TabIndex = 48
        Me.ChEn23.Text = "23"
        Me.ChEn23.UseVisualStyleBackColor = True
        '
        'ChEn14
        '
        Me.ChEn14.AutoSize = True
        Me.ChEn14.Location = New System.Drawing.Point(117, 21)
        Me.ChEn14.Name = "ChEn14"
        Me.ChEn14.Size = New System.Drawing.Size(38, 17)
        Me.ChEn14.TabIndex = 39
        Me.ChEn14.Text = "14"
        Me.ChEn14.UseVisualStyleBackColor = True
        '
        'ChEn22
        '
        Me.ChEn22.AutoSize = True
        Me.ChEn22.Location = New System.Drawing.Point(421, 21)
        Me.ChEn22.Name = "ChEn22"
        Me.ChEn22.Size = New System.Drawing.Size(38, 17)
        Me.ChEn22.TabIndex = 47
        Me.ChEn22.Text = "22"
        Me.ChEn22.UseVisualStyleBackColor = True
        '
        'ChEn25
        '
        Me.ChEn25.AutoCheck = False
        Me.ChEn25.AutoSize = True
        Me.ChEn25.Enabled = False
        Me.ChEn25.Location = New System.Drawing.Point(313, 30)
        Me.ChEn25.Name = "ChEn25"
        Me.ChEn25.Size = New System.Drawing.Size(38, 17)
        Me.ChEn25.TabIndex = 50
        Me.ChEn25.Text = "25"
        Me.ChEn25.UseVisualStyleBackColor = True
        Me.ChEn25.Visible = False
        '
        'ChEn21
        '
        Me.ChEn21.AutoSize = True
        Me.ChEn21.Location = New System.Drawing.Point(383, 21)
        Me.ChEn21.Name = "ChEn21"
        Me.ChEn21.Size = New System.Drawing.Size(38, 17)
        Me.ChEn21.TabIndex = 46
        Me.ChEn21.Text = "21"
        Me.ChEn21.UseVisualStyleBackColor = True
        '
        'ChEn26
        '
        Me.ChEn26.AutoCheck = False
        Me.ChEn26.AutoSize = True
        Me.ChEn26.Enabled = False
        Me.ChEn26.Location = New System.Drawing.Point(389, 31)
        Me.ChEn26.Name = "ChEn26"
        Me.ChEn26.Size = New System.Drawing.Size(38, 17)
        Me.ChEn26.TabIndex = 51
        Me.ChEn26.Text = "26"
        Me.ChEn26.UseVisualStyleBackColor = True
        Me.ChEn26.Visible = False
        '
        'ChEn20
        '
        Me.ChEn20.AutoSize = True
        Me.ChEn20.Location = New System.Drawing.Point(345, 21)
        Me.ChEn20.Name = "ChEn20"
        Me.ChEn20.Size = New System.Drawing.Size(38, 17)
        Me.ChEn20.TabIndex = 45
        Me.ChEn20.Text = "20"
        Me.ChEn20.UseVisualStyleBackColor = True
        '
        'ChEn15
        '
        Me.ChEn15.AutoSize = True
        Me.ChEn15.Location = New System.Drawing.Point(155, 21)
        Me.ChEn15.Name = "ChEn15"
        Me.ChEn15.Size = New System.Drawing.Size(38, 17)
        Me.ChEn15.TabIndex = 40
        Me.ChEn15.Text = "15"
        Me.ChEn15.UseVisualStyleBackColor = True
        '
        'ChEn19
        '
        Me.ChEn19.AutoSize = True
        Me.ChEn19.Location = New System.Drawing.Point(307, 21)
        Me.ChEn19.Name = "ChEn19"
        Me.ChEn19.Size = New System.Drawing.Size(38, 17)
        Me.ChEn19.TabIndex = 44
        Me.ChEn19.Text = "19"
        Me.ChEn19.UseVisualStyleBackColor = True
        '
        'ChEn16
        '
        Me.ChEn16.AutoSize = True
        Me.ChEn16.Location = New System.Drawing.Point(193, 21)
        Me.ChEn16.Name = "ChEn16"
        Me.ChEn16.Size = New System.Drawing.Size(38, 17)
        Me.ChEn16.TabIndex = 41
        Me.ChEn16.Text = "16"
        Me.ChEn16.UseVisualStyleBackColor = True
        '
        'ChEn18
        '
        Me.ChEn18.AutoSize = True
        Me.ChEn18.Location = New System.Drawing.Point(269, 21)
        Me.ChEn18.Name = "ChEn18"
        Me.ChEn18.Size = New System.Drawing.Size(38, 17)
        Me.ChEn18.TabIndex = 43
        Me.ChEn18.Text = "18"
        Me.ChEn18.UseVisualStyleBackColor = True
        '
        'ChEn17
        '
        Me.ChEn17.AutoSize = True
        Me.ChEn17.Location = New System.Drawing.Point(231, 21)
        Me.ChEn17.Name = "ChEn17"
        Me.ChEn17.Size = New System.Drawing.Size(38, 17)
        Me.ChEn17.TabIndex = 42
        Me.ChEn17.Text = "17"
        Me.ChEn17.UseVisualStyleBackColor = True
        '
        'tabVariable
        '
        Me.tabVariable.Controls.Add(Me.panPixelControl)
        Me.tabVariable.Controls.Add(Me.panServoControl)
        Me.tabVariable.Location = New System.Drawing.Point(4, 25)
        Me.tabVariable.Name = "tabVariable"
        Me.tabVariable.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVariable.Size = New System.Drawing.Size(564, 396)
        Me.tabVariable.TabIndex = 7
        Me.tabVariable.Text = "Special"
        Me.tabVariable.UseVisualStyleBackColor = True
        '
        'panPixelControl
        '
        Me.panPixelControl.Controls.Add(Me.boxI2C)
        Me.panPixelControl.Controls.Add(Me.boxPix2)
        Me.panPixelControl.Controls.Add(Me.ButWritePixelBSettings)
        Me.panPixelControl.Controls.Add(Me.boxPix1)
        Me.panPixelControl.Enabled = False
        Me.panPixelControl.Location = New System.Drawing.Point(6, 6)
        Me.panPixelControl.Name = "panPixelControl"
        Me.panPixelControl.Size = New System.Drawing.Size(549, 384)
        Me.panPixelControl.TabIndex = 60
        Me.panPixelControl.Visible = False
        '
        'boxI2C
        '
        Me.boxI2C.Controls.Add(Me.i2cAddr)
        Me.boxI2C.Controls.Add(Me.Label43)
        Me.boxI2C.Controls.Add(Me.Label102)
        Me.boxI2C.Controls.Add(Me.I2Cenable)
        Me.boxI2C.Location = New System.Drawing.Point(5, 7)
        Me.boxI2C.Name = "boxI2C"
        Me.boxI2C.Size = New System.Drawing.Size(544, 46)
        Me.boxI2C.TabIndex = 65
        Me.boxI2C.TabStop = False
        Me.boxI2C.Text = "I2C Interface"
        '
        'i2cAddr
        '
        Me.i2cAddr.Hexadecimal = True
        Me.i2cAddr.Location = New System.Drawing.Point(329, 18)
        Me.i2cAddr.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.i2cAddr.Name = "i2cAddr"
        Me.i2cAddr.Size = New System.Drawing.Size(47, 20)
        Me.i2cAddr.TabIndex = 68
        Me.i2cAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.i2cAddr.Value = New Decimal(New Integer() {84, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(262, 21)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(68, 13)
        Me.Label43.TabIndex = 67
        Me.Label43.Text = "I2C Addr:  0x"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(33, 20)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(59, 13)
        Me.Label102.TabIndex = 65
        Me.Label102.Text = "I2C Enable"
        '
        'I2Cenable
        '
        Me.I2Cenable.FormattingEnabled = True
        Me.I2Cenable.Items.AddRange(New Object() {"I2C Disabled", "I2C Enabled with Priority"})
        Me.I2Cenable.Location = New System.Drawing.Point(98, 17)
        Me.I2Cenable.Name = "I2Cenable"
        Me.I2Cenable.Size = New System.Drawing.Size(150, 21)
        Me.I2Cenable.TabIndex = 66
        '
        'boxPix2
        '
        Me.boxPix2.Controls.Add(Me.Label111)
        Me.boxPix2.Controls.Add(Me.pix2quick5)
        Me.boxPix2.Controls.Add(Me.pix2quick3)
        Me.boxPix2.Controls.Add(Me.pix2quick4)
        Me.boxPix2.Controls.Add(Me.pix2quick2)
        Me.boxPix2.Controls.Add(Me.pix2quick1)
        Me.boxPix2.Controls.Add(Me.Label108)
        Me.boxPix2.Controls.Add(Me.Label105)
        Me.boxPix2.Controls.Add(Me.updwnPix2Glen)
        Me.boxPix2.Controls.Add(Me.Label106)
        Me.boxPix2.Controls.Add(Me.Label88)
        Me.boxPix2.Controls.Add(Me.Label86)
        Me.boxPix2.Controls.Add(Me.Label84)
        Me.boxPix2.Controls.Add(Me.updwnPix2Bscale)
        Me.boxPix2.Controls.Add(Me.Label74)
        Me.boxPix2.Controls.Add(Me.updwnPix2Gscale)
        Me.boxPix2.Controls.Add(Me.Label75)
        Me.boxPix2.Controls.Add(Me.updwnPix2Rscale)
        Me.boxPix2.Controls.Add(Me.Label76)
        Me.boxPix2.Controls.Add(Me.Label77)
        Me.boxPix2.Controls.Add(Me.updwnPix2Slen)
        Me.boxPix2.Controls.Add(Me.Label78)
        Me.boxPix2.Controls.Add(Me.updwnPix2Start)
        Me.boxPix2.Controls.Add(Me.Label79)
        Me.boxPix2.Controls.Add(Me.Label80)
        Me.boxPix2.Controls.Add(Me.boxPix2ColSeq)
        Me.boxPix2.Controls.Add(Me.Label81)
        Me.boxPix2.Controls.Add(Me.boxPix2Mode)
        Me.boxPix2.Controls.Add(Me.Label82)
        Me.boxPix2.Controls.Add(Me.boxPix2Type)
        Me.boxPix2.Location = New System.Drawing.Point(280, 59)
        Me.boxPix2.Name = "boxPix2"
        Me.boxPix2.Size = New System.Drawing.Size(269, 292)
        Me.boxPix2.TabIndex = 59
        Me.boxPix2.TabStop = False
        Me.boxPix2.Text = "Pixel Driver B"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(140, 259)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(123, 13)
        Me.Label111.TabIndex = 71
        Me.Label111.Text = "(For ColorMatch Testing)"
        '
        'pix2quick5
        '
        Me.pix2quick5.AutoSize = True
        Me.pix2quick5.Location = New System.Drawing.Point(157, 239)
        Me.pix2quick5.Name = "pix2quick5"
        Me.pix2quick5.Size = New System.Drawing.Size(58, 17)
        Me.pix2quick5.TabIndex = 70
        Me.pix2quick5.TabStop = True
        Me.pix2quick5.Text = "Unison"
        Me.pix2quick5.UseVisualStyleBackColor = True
        '
        'pix2quick3
        '
        Me.pix2quick3.AutoSize = True
        Me.pix2quick3.Location = New System.Drawing.Point(157, 176)
        Me.pix2quick3.Name = "pix2quick3"
        Me.pix2quick3.Size = New System.Drawing.Size(89, 17)
        Me.pix2quick3.TabIndex = 68
        Me.pix2quick3.TabStop = True
        Me.pix2quick3.Text = "Seq 5 (15 ch)"
        Me.pix2quick3.UseVisualStyleBackColor = True
        '
        'pix2quick4
        '
        Me.pix2quick4.AutoSize = True
        Me.pix2quick4.Location = New System.Drawing.Point(157, 194)
        Me.pix2quick4.Name = "pix2quick4"
        Me.pix2quick4.Size = New System.Drawing.Size(95, 17)
        Me.pix2quick4.TabIndex = 67
        Me.pix2quick4.TabStop = True
        Me.pix2quick4.Text = "Seq 16 (48 ch)"
        Me.pix2quick4.UseVisualStyleBackColor = True
        '
        'pix2quick2
        '
        Me.pix2quick2.AutoSize = True
        Me.pix2quick2.Location = New System.Drawing.Point(157, 158)
        Me.pix2quick2.Name = "pix2quick2"
        Me.pix2quick2.Size = New System.Drawing.Size(67, 17)
        Me.pix2quick2.TabIndex = 66
        Me.pix2quick2.TabStop = True
        Me.pix2quick2.Text = "DMX 1:3"
        Me.pix2quick2.UseVisualStyleBackColor = True
        '
        'pix2quick1
        '
        Me.pix2quick1.AutoSize = True
        Me.pix2quick1.Location = New System.Drawing.Point(157, 140)
        Me.pix2quick1.Name = "pix2quick1"
        Me.pix2quick1.Size = New System.Drawing.Size(67, 17)
        Me.pix2quick1.TabIndex = 65
        Me.pix2quick1.TabStop = True
        Me.pix2quick1.Text = "DMX 1:1"
        Me.pix2quick1.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
