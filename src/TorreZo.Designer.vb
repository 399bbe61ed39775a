Partial Class TorreZo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.tabs = New System.Windows.Forms.TabControl()
        Me.tabCOM = New System.Windows.Forms.TabPage()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkDemoMode = New System.Windows.Forms.CheckBox()
        Me.listCOM = New System.Windows.Forms.ListBox()
        Me.ComStatus = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkDefMasks = New System.Windows.Forms.CheckBox()
        Me.iniRF900 = New System.Windows.Forms.Panel()
        Me.iniFHSSmask0 = New System.Windows.Forms.NumericUpDown()
        Me.inilblFHSSmask = New System.Windows.Forms.Label()
        Me.iniFHSSmask1 = New System.Windows.Forms.NumericUpDown()
        Me.iniFHSSmask7 = New System.Windows.Forms.NumericUpDown()
        Me.iniFHSSmask2 = New System.Windows.Forms.NumericUpDown()
        Me.iniFHSSmask6 = New System.Windows.Forms.NumericUpDown()
        Me.iniFHSSmask3 = New System.Windows.Forms.NumericUpDown()
        Me.iniFHSSmask5 = New System.Windows.Forms.NumericUpDown()
        Me.iniFHSSmask4 = New System.Windows.Forms.NumericUpDown()
        Me.iniRF2400 = New System.Windows.Forms.Panel()
        Me.rfchlabel = New System.Windows.Forms.Label()
        Me.updwnRFchan = New System.Windows.Forms.NumericUpDown()
        Me.autoCh = New System.Windows.Forms.CheckBox()
        Me.butSaveIDfile = New System.Windows.Forms.Button()
        Me.butLoadIDfile = New System.Windows.Forms.Button()
        Me.rfType900 = New System.Windows.Forms.RadioButton()
        Me.rfType2400 = New System.Windows.Forms.RadioButton()
        Me.butID2 = New System.Windows.Forms.Button()
        Me.butID1 = New System.Windows.Forms.Button()
        Me.butID0 = New System.Windows.Forms.Button()
        Me.updwnComID = New System.Windows.Forms.NumericUpDown()
        Me.butID999 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.updwnRF = New System.Windows.Forms.NumericUpDown()
        Me.tabIDs = New System.Windows.Forms.TabPage()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.boxTypeSer = New System.Windows.Forms.GroupBox()
        Me.butSetID0 = New System.Windows.Forms.Button()
        Me.butTestIDs = New System.Windows.Forms.Button()
        Me.butMemTest = New System.Windows.Forms.Button()
        Me.butClrIDs = New System.Windows.Forms.Button()
        Me.DevType = New System.Windows.Forms.ComboBox()
        Me.SerNumDec = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblFWnote = New System.Windows.Forms.Label()
        Me.linkZoho = New System.Windows.Forms.LinkLabel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.fwVer = New System.Windows.Forms.TextBox()
        Me.butMakeConsec = New System.Windows.Forms.Button()
        Me.chkAutoInc = New System.Windows.Forms.CheckBox()
        Me.ID2U = New System.Windows.Forms.Label()
        Me.ID2F = New System.Windows.Forms.Label()
        Me.SerNumInc = New System.Windows.Forms.Button()
        Me.ID1U = New System.Windows.Forms.Label()
        Me.butWriteType = New System.Windows.Forms.Button()
        Me.ID1F = New System.Windows.Forms.Label()
        Me.ID0U = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ID0F = New System.Windows.Forms.Label()
        Me.ID2conf = New System.Windows.Forms.Label()
        Me.SerNum = New System.Windows.Forms.TextBox()
        Me.ID1conf = New System.Windows.Forms.Label()
        Me.ID0conf = New System.Windows.Forms.Label()
        Me.UpDwnID0 = New System.Windows.Forms.NumericUpDown()
        Me.UpDwnID1 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UpDwnID2 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.butWriteIDs = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabBRANODOR = New System.Windows.Forms.TabPage()
        Me.boxGlobEn = New System.Windows.Forms.GroupBox()
        Me.chkGlebEn = New System.Windows.Forms.CheckBox()
        Me.GlobEnDMX = New System.Windows.Forms.NumericUpDown()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Albl = New System.Windows.Forms.Label()
        Me.LoadAmps = New System.Windows.Forms.TextBox()
        Me.Flbl = New System.Windows.Forms.Label()
        Me.DegreesF = New System.Windows.Forms.TextBox()
        Me.Vlbl = New System.Windows.Forms.Label()
        Me.butSetUnitNum = New System.Windows.Forms.Button()
        Me.BattV = New System.Windows.Forms.TextBox()
        Me.DevType2 = New System.Windows.Forms.TextBox()
        Me.butAddToDevList = New System.Windows.Forms.Button()
        Me.butWriteSettings = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.boxDimC = New System.Windows.Forms.GroupBox()
        Me.dimCdmx = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.DimCcurve = New System.Windows.Forms.ComboBox()
        Me.boxDimD = New System.Windows.Forms.GroupBox()
        Me.dimDdmx = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DimDcurve = New System.Windows.Forms.ComboBox()
        Me.boxDimB = New System.Windows.Forms.GroupBox()
        Me.dimBdmx = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DimBcurve = New System.Windows.Forms.ComboBox()
        Me.boxDimA = New System.Windows.Forms.GroupBox()
        Me.dimAdmx = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DimAcurve = New System.Windows.Forms.ComboBox()
        Me.boxDeviceSysSettings = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ReturnedUnitNum = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.DevName = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxRx = New System.Windows.Forms.ComboBox()
        Me.lblChanGroups = New System.Windows.Forms.Label()
        Me.ChGroups = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RFpow = New System.Windows.Forms.ComboBox()
        Me.IDsel = New System.Windows.Forms.ComboBox()
        Me.tabAdv = New System.Windows.Forms.TabPage()
        Me.boxOneTouch = New System.Windows.Forms.GroupBox()
        Me.TopCurve = New System.Windows.Forms.ComboBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.debug = New System.Windows.Forms.TextBox()
        Me.AdvDebug = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.chkCMen = New System.Windows.Forms.CheckBox()
        Me.HSLwhiteScale = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.HSLblueScale = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.HSLgreenScale = New System.Windows.Forms.NumericUpDown()
        Me.lblHSLgreen = New System.Windows.Forms.Label()
        Me.HSLredScale = New System.Windows.Forms.NumericUpDown()
        Me.lblHSLred = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.DimDSource = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.DimCSource = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.DimBSource = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.DimASource = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.DimMode = New System.Windows.Forms.ComboBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ndthresh = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ndhyst = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.chInBRANODOR = New System.Windows.Forms.RadioButton()
        Me.chInDMX = New System.Windows.Forms.RadioButton()
        Me.DMXtimeout = New System.Windows.Forms.NumericUpDown()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PUblinktime = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.acfreq_selector = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ISLsmooth = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ISLfreq = New System.Windows.Forms.ComboBox()
        Me.sldrSlope = New System.Windows.Forms.TrackBar()
        Me.ButWriteSettingsAdv = New System.Windows.Forms.Button()
        Me.BoxChannels = New System.Windows.Forms.GroupBox()
        Me.rfCntl900 = New System.Windows.Forms.Panel()
        Me.butSetIDmask = New System.Windows.Forms.Button()
        Me.lblFHSSmask = New System.Windows.Forms.Label()
        Me.FHSSmask7 = New System.Windows.Forms.NumericUpDown()
        Me.FHSSmask0 = New System.Windows.Forms.NumericUpDown()
        Me.FHSSmask6 = New System.Windows.Forms.NumericUpDown()
        Me.FHSSmask1 = New System.Windows.Forms.NumericUpDown()
        Me.FHSSmask5 = New System.Windows.Forms.NumericUpDown()
        Me.FHSSmask2 = New System.Windows.Forms.NumericUpDown()
        Me.FHSSmask4 = New System.Windows.Forms.NumericUpDown()
        Me.FHSSmask3 = New System.Windows.Forms.NumericUpDown()
        Me.rfCntl2400 = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ChEn11 = New System.Windows.Forms.CheckBox()
        Me.ChEn12 = New System.Windows.Forms.CheckBox()
        Me.ChEn24 = New System.Windows.Forms.CheckBox()
        Me.ChEn13 = New System.Windows.Forms.CheckBox()
        Me.ChEn23 = New System.Windows.Forms.CheckBox()
        Me.ChEn14 = New System.Windows.Forms.CheckBox()
        Me.ChEn22 = New System.Windows.Forms.CheckBox()
        Me.ChEn25 = New System.Windows.Forms.CheckBox()
        Me.ChEn21 = New System.Windows.Forms.CheckBox()
        Me.ChEn26 = New System.Windows.Forms.CheckBox()
        Me.ChEn20 = New System.Windows.Forms.CheckBox()
        Me.ChEn15 = New System.Windows.Forms.CheckBox()
        Me.ChEn19 = New System.Windows.Forms.CheckBox()
        Me.ChEn16 = New System.Windows.Forms.CheckBox()
        Me.ChEn18 = New System.Windows.Forms.CheckBox()
        Me.ChEn17 = New System.Windows.Forms.CheckBox()
        Me.tabVariable = New System.Windows.Forms.TabPage()
        Me.panPixelControl = New System.Windows.Forms.Panel()
        Me.boxI2C = New System.Windows.Forms.GroupBox()
        Me.i2cAddr = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.I2Cenable = New System.Windows.Forms.ComboBox()
        Me.boxPix2 = New System.Windows.Forms.GroupBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.pix2quick5 = New System.Windows.Forms.RadioButton()
        Me.pix2quick3 = New System.Windows.Forms.RadioButton()
        Me.pix2quick4 = New System.Windows.Forms.RadioButton()
        Me.pix2quick2 = New System.Windows.Forms.RadioButton()
        Me.pix2quick1 = New System.Windows.Forms.RadioButton()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.updwnPix2Glen = New System.Windows.Forms.NumericUpDown()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.updwnPix2Bscale = New System.Windows.Forms.NumericUpDown()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.updwnPix2Gscale = New System.Windows.Forms.NumericUpDown()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.updwnPix2Rscale = New System.Windows.Forms.NumericUpDown()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.updwnPix2Slen = New System.Windows.Forms.NumericUpDown()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.updwnPix2Start = New System.Windows.Forms.NumericUpDown()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.boxPix2ColSeq = New System.Windows.Forms.ComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.boxPix2Mode = New System.Windows.Forms.ComboBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.boxPix2Type = New System.Windows.Forms.ComboBox()
        Me.ButWritePixelBSettings = New System.Windows.Forms.Button()
        Me.boxPix1 = New System.Windows.Forms.GroupBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.ButWritePixelASettings = New System.Windows.Forms.Button()
        Me.pix1quick5 = New System.Windows.Forms.RadioButton()
        Me.pix1quick3 = New System.Windows.Forms.RadioButton()
        Me.pix1quick4 = New System.Windows.Forms.RadioButton()
        Me.pix1quick2 = New System.Windows.Forms.RadioButton()
        Me.pix1quick1 = New System.Windows.Forms.RadioButton()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.updwnPix1Glen = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.updwnPix1Bscale = New System.Windows.Forms.NumericUpDown()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.updwnPix1Gscale = New System.Windows.Forms.NumericUpDown()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.updwnPix1Rscale = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.updwnPix1Slen = New System.Windows.Forms.NumericUpDown()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.updwnPix1Start = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.boxPix1ColSeq = New System.Windows.Forms.ComboBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.boxPix1Mode = New System.Windows.Forms.ComboBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.boxPix1Type = New System.Windows.Forms.ComboBox()
        Me.panServoControl = New System.Windows.Forms.Panel()
        Me.panServoConfig = New System.Windows.Forms.Panel()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.ControlRes = New System.Windows.Forms.ComboBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.EncDir = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.EncRes = New System.Windows.Forms.ComboBox()
        Me.updwnStopWin = New System.Windows.Forms.NumericUpDown()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.updwnPmax = New System.Windows.Forms.NumericUpDown()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.updwnPWMmax = New System.Windows.Forms.NumericUpDown()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.updwnIlimit = New System.Windows.Forms.NumericUpDown()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.updwnIgain = New System.Windows.Forms.NumericUpDown()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.updwnDgain = New System.Windows.Forms.NumericUpDown()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.updwnPgain = New System.Windows.Forms.NumericUpDown()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.updwnSLimit = New System.Windows.Forms.NumericUpDown()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.QEIservoEn = New System.Windows.Forms.ComboBox()
        Me.ButWriteServoSettings = New System.Windows.Forms.Button()
        Me.tabTX = New System.Windows.Forms.TabPage()
        Me.butBotFillL = New System.Windows.Forms.Button()
        Me.butTopFillL = New System.Windows.Forms.Button()
        Me.butBotFillR = New System.Windows.Forms.Button()
        Me.butTopFillR = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.chase16 = New System.Windows.Forms.CheckBox()
        Me.slide16 = New System.Windows.Forms.TrackBar()
        Me.lev16 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch16 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chase8 = New System.Windows.Forms.CheckBox()
        Me.slide8 = New System.Windows.Forms.TrackBar()
        Me.lev8 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch8 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.chase12 = New System.Windows.Forms.CheckBox()
        Me.slide12 = New System.Windows.Forms.TrackBar()
        Me.lev12 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch12 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chase4 = New System.Windows.Forms.CheckBox()
        Me.slide4 = New System.Windows.Forms.TrackBar()
        Me.lev4 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch4 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.chase15 = New System.Windows.Forms.CheckBox()
        Me.slide15 = New System.Windows.Forms.TrackBar()
        Me.lev15 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch15 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chase7 = New System.Windows.Forms.CheckBox()
        Me.slide7 = New System.Windows.Forms.TrackBar()
        Me.lev7 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch7 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.chase11 = New System.Windows.Forms.CheckBox()
        Me.slide11 = New System.Windows.Forms.TrackBar()
        Me.lev11 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch11 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chase3 = New System.Windows.Forms.CheckBox()
        Me.slide3 = New System.Windows.Forms.TrackBar()
        Me.lev3 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch3 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.chase14 = New System.Windows.Forms.CheckBox()
        Me.slide14 = New System.Windows.Forms.TrackBar()
        Me.lev14 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch14 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chase6 = New System.Windows.Forms.CheckBox()
        Me.slide6 = New System.Windows.Forms.TrackBar()
        Me.lev6 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch6 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.chase13 = New System.Windows.Forms.CheckBox()
        Me.slide13 = New System.Windows.Forms.TrackBar()
        Me.lev13 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch13 = New System.Windows.Forms.NumericUpDown()
        Me.contMaster = New System.Windows.Forms.GroupBox()
        Me.butResetChans = New System.Windows.Forms.Button()
        Me.rbut30fps = New System.Windows.Forms.RadioButton()
        Me.rbut20fps = New System.Windows.Forms.RadioButton()
        Me.rbut44fps = New System.Windows.Forms.RadioButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.chaseSpeed = New System.Windows.Forms.TrackBar()
        Me.selSwCh = New System.Windows.Forms.Button()
        Me.allOn = New System.Windows.Forms.Button()
        Me.allOff = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.chase10 = New System.Windows.Forms.CheckBox()
        Me.slide10 = New System.Windows.Forms.TrackBar()
        Me.lev10 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch10 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chase5 = New System.Windows.Forms.CheckBox()
        Me.slide5 = New System.Windows.Forms.TrackBar()
        Me.lev5 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch5 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.chase9 = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.slide9 = New System.Windows.Forms.TrackBar()
        Me.lev9 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch9 = New System.Windows.Forms.NumericUpDown()
        Me.cont2 = New System.Windows.Forms.GroupBox()
        Me.chase2 = New System.Windows.Forms.CheckBox()
        Me.slide2 = New System.Windows.Forms.TrackBar()
        Me.lev2 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch2 = New System.Windows.Forms.NumericUpDown()
        Me.cont1 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.chase1 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.slide1 = New System.Windows.Forms.TrackBar()
        Me.lev1 = New System.Windows.Forms.NumericUpDown()
        Me.dmxch1 = New System.Windows.Forms.NumericUpDown()
        Me.ReadRetries = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.E2WriteTime = New System.Windows.Forms.NumericUpDown()
        Me.PacketReadDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.WriteRetries = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.chkReseller = New System.Windows.Forms.CheckBox()
        Me.butReadType = New System.Windows.Forms.Button()
        Me.UnitNumSettings = New System.Windows.Forms.NumericUpDown()
        Me.UNumLabel = New System.Windows.Forms.Label()
        Me.DebugRec = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.diagDec = New System.Windows.Forms.RadioButton()
        Me.DiagHex = New System.Windows.Forms.RadioButton()
        Me.timerKeepAlive = New System.Windows.Forms.Timer(Me.components)
        Me.TimerVTX = New System.Windows.Forms.Timer(Me.components)
        Me.conInd = New System.Windows.Forms.Button()
        Me.recRetries = New System.Windows.Forms.Label()
        Me.sendRetries = New System.Windows.Forms.Label()
        Me.progBar = New System.Windows.Forms.ProgressBar()
        Me.supportLink = New System.Windows.Forms.LinkLabel()
        Me.DebugSend = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblCOM = New System.Windows.Forms.Label()
        Me.butDevRes = New System.Windows.Forms.Button()
        Me.test1 = New System.Windows.Forms.Label()
        Me.test2 = New System.Windows.Forms.Label()
        Me.lblSysFreq = New System.Windows.Forms.Label()
        Me.boxS3DMXio = New System.Windows.Forms.GroupBox()
        Me.DMXtopCh = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.DMXbotCh = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.DMXterm = New System.Windows.Forms.CheckBox()
        Me.radS2pack = New System.Windows.Forms.RadioButton()
        Me.radS3pack = New System.Windows.Forms.RadioButton()
        Me.tabs.SuspendLayout()
        Me.tabCOM.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.iniRF900.SuspendLayout()
        CType(Me.iniFHSSmask0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iniFHSSmask1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iniFHSSmask7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iniFHSSmask2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iniFHSSmask6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iniFHSSmask3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iniFHSSmask5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iniFHSSmask4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.iniRF2400.SuspendLayout()
        CType(Me.updwnRFchan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnComID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnRF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabIDs.SuspendLayout()
        Me.boxTypeSer.SuspendLayout()
        CType(Me.UpDwnID0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDwnID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpDwnID2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBRANODOR.SuspendLayout()
        Me.boxGlobEn.SuspendLayout()
        CType(Me.GlobEnDMX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxDimC.SuspendLayout()
        CType(Me.dimCdmx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxDimD.SuspendLayout()
        CType(Me.dimDdmx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxDimB.SuspendLayout()
        CType(Me.dimBdmx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxDimA.SuspendLayout()
        CType(Me.dimAdmx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxDeviceSysSettings.SuspendLayout()
        Me.tabAdv.SuspendLayout()
        Me.boxOneTouch.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.HSLwhiteScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSLblueScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSLgreenScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSLredScale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.ndthresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ndhyst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DMXtimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PUblinktime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.sldrSlope, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BoxChannels.SuspendLayout()
        Me.rfCntl900.SuspendLayout()
        CType(Me.FHSSmask7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHSSmask0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHSSmask6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHSSmask1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHSSmask5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHSSmask2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHSSmask4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FHSSmask3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rfCntl2400.SuspendLayout()
        Me.tabVariable.SuspendLayout()
        Me.panPixelControl.SuspendLayout()
        Me.boxI2C.SuspendLayout()
        CType(Me.i2cAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxPix2.SuspendLayout()
        CType(Me.updwnPix2Glen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix2Bscale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix2Gscale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix2Rscale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix2Slen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix2Start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxPix1.SuspendLayout()
        CType(Me.updwnPix1Glen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix1Bscale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix1Gscale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix1Rscale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix1Slen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPix1Start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panServoControl.SuspendLayout()
        Me.panServoConfig.SuspendLayout()
        CType(Me.updwnStopWin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPWMmax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnIlimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnIgain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnDgain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnPgain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updwnSLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTX.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.slide16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.slide8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.slide12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.slide4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.slide15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.slide7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.slide11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.slide3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.slide14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.slide6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.slide13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.contMaster.SuspendLayout()
        CType(Me.chaseSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.slide10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.slide5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.slide9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cont2.SuspendLayout()
        CType(Me.slide2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cont1.SuspendLayout()
        CType(Me.slide1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lev1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dmxch1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReadRetries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E2WriteTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PacketReadDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WriteRetries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitNumSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.boxS3DMXio.SuspendLayout()
        CType(Me.DMXtopCh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DMXbotCh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SerialPort
        '
        Me.SerialPort.BaudRate = 115200
        Me.SerialPort.ReadBufferSize = 512
        Me.SerialPort.ReadTimeout = 100
        Me.SerialPort.StopBits = System.IO.Ports.StopBits.Two
        Me.SerialPort.WriteBufferSize = 68
        Me.SerialPort.WriteTimeout = 100
        '
        'tabs
        '
        Me.tabs.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tabs.Controls.Add(Me.tabCOM)
        Me.tabs.Controls.Add(Me.tabIDs)
        Me.tabs.Controls.Add(Me.tabBRANODOR)
        Me.tabs.Controls.Add(Me.tabAdv)
        Me.tabs.Controls.Add(Me.tabVariable)
        Me.tabs.Controls.Add(Me.tabTX)
        Me.tabs.Location = New System.Drawing.Point(6, 6)
        Me.tabs.Name = "tabs"
        Me.tabs.SelectedIndex = 0
        Me.tabs.Size = New System.Drawing.Size(572, 425)
        Me.tabs.TabIndex = 0
        '
        'tabCOM
        '
        Me.tabCOM.Controls.Add(Me.TextBox8)
        Me.tabCOM.Controls.Add(Me.TextBox7)
        Me.tabCOM.Controls.Add(Me.TextBox2)
        Me.tabCOM.Controls.Add(Me.TextBox6)
        Me.tabCOM.Controls.Add(Me.TextBox5)
        Me.tabCOM.Controls.Add(Me.TextBox4)
        Me.tabCOM.Controls.Add(Me.TextBox3)
        Me.tabCOM.Controls.Add(Me.GroupBox22)
        Me.tabCOM.Controls.Add(Me.GroupBox4)
        Me.tabCOM.Controls.Add(Me.GroupBox3)
        Me.tabCOM.Location = New System.Drawing.Point(4, 25)
        Me.tabCOM.Name = "tabCOM"
        Me.tabCOM.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCOM.Size = New System.Drawing.Size(564, 396)
        Me.tabCOM.TabIndex = 0
        Me.tabCOM.Text = "PC Com"
        Me.tabCOM.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox8.Location = New System.Drawing.Point(9, 348)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(164, 48)
        Me.TextBox8.TabIndex = 185
        Me.TextBox8.Text = "5. Click the Device and IDs tab above and wait for connection to complete."
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Location = New System.Drawing.Point(47, 292)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(125, 34)
        Me.TextBox7.TabIndex = 184
        Me.TextBox7.Text = "Your hardware must match the type selected."
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox2.Location = New System.Drawing.Point(58, 261)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(114, 34)
        Me.TextBox2.TabIndex = 183
        Me.TextBox2.Text = "4. Select your system type:"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox6.Location = New System.Drawing.Point(8, 184)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(165, 48)
        Me.TextBox6.TabIndex = 182
        Me.TextBox6.Text = "3. Select a System ID for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "communication with your" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "remote RC4Magic devices:"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox5.Location = New System.Drawing.Point(7, 86)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(165, 33)
        Me.TextBox5.TabIndex = 181
        Me.TextBox5.Text = "2. Click the COM port for your dongle hardware:"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox4.Location = New System.Drawing.Point(25, 29)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(147, 33)
        Me.TextBox4.TabIndex = 180
        Me.TextBox4.Text = "1. Plug in and enable USB dongle hardware:"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox3.Location = New System.Drawing.Point(5, 6)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(178, 22)
        Me.TextBox3.TabIndex = 179
        Me.TextBox3.Text = "5 Easy Steps to Connect:"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.TextBox1)
        Me.GroupBox22.Location = New System.Drawing.Point(189, 6)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(352, 62)
        Me.GroupBox22.TabIndex = 177
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "PC Com Device"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(45, 17)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(298, 39)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "Connect Series 2 Dongle, or CodeLoader + Series 3 Device." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Put the Series 3 device in d" & _
    "ongle mode with a long-press of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the Func button.  Device LEDs will in" & _
    "dicate dongle mode."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkDemoMode)
        Me.GroupBox4.Controls.Add(Me.listCOM)
        Me.GroupBox4.Controls.Add(Me.ComStatus)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Location = New System.Drawing.Point(189, 86)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(353, 99)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "PC COM Port Select"
        '
        'chkDemoMode
        '
        Me.chkDemoMode.AutoSize = True
        Me.chkDemoMode.Location = New System.Drawing.Point(6, 76)
        Me.chkDemoMode.Name = "chkDemoMode"
        Me.chkDemoMode.Size = New System.Drawing.Size(168, 17)
        Me.chkDemoMode.TabIndex = 158
        Me.chkDemoMode.Text = "Demo Mode (No Connectivity)"
        Me.chkDemoMode.UseVisualStyleBackColor = True
        '
        'listCOM
        '
        Me.listCOM.FormattingEnabled = True
        Me.listCOM.Location = New System.Drawing.Point(198, 11)
        Me.listCOM.Name = "listCOM"
        Me.listCOM.Size = New System.Drawing.Size(145, 82)
        Me.listCOM.TabIndex = 1
        '
        'ComStatus
        '
        Me.ComStatus.AutoSize = True
        Me.ComStatus.Location = New System.Drawing.Point(89, 29)
        Me.ComStatus.Name = "ComStatus"
        Me.ComStatus.Size = New System.Drawing.Size(103, 13)
        Me.ComStatus.TabIndex = 156
        Me.ComStatus.Text = "(Click Port to Select)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(130, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 13)
        Me.Label11.TabIndex = 157
        Me.Label11.Text = "Select Port:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkDefMasks)
        Me.GroupBox3.Controls.Add(Me.iniRF900)
        Me.GroupBox3.Controls.Add(Me.iniRF2400)
        Me.GroupBox3.Controls.Add(Me.butSaveIDfile)
        Me.GroupBox3.Controls.Add(Me.butLoadIDfile)
        Me.GroupBox3.Controls.Add(Me.rfType900)
        Me.GroupBox3.Controls.Add(Me.rfType2400)
        Me.GroupBox3.Controls.Add(Me.butID2)
        Me.GroupBox3.Controls.Add(Me.butID1)
        Me.GroupBox3.Controls.Add(Me.butID0)
        Me.GroupBox3.Controls.Add(Me.updwnComID)
        Me.GroupBox3.Controls.Add(Me.butID999)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.updwnRF)
        Me.GroupBox3.Location = New System.Drawing.Point(189, 176)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(353, 217)
        Me.GroupBox3.TabIndex = 164
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "BRANODOR System ID and RF Type"
        '
        'chkDefMasks
        '
        Me.chkDefMasks.AutoSize = True
        Me.chkDefMasks.Checked = True
        Me.chkDefMasks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDefMasks.Location = New System.Drawing.Point(35, 117)
        Me.chkDefMasks.Name = "chkDefMasks"
        Me.chkDefMasks.Size = New System.Drawing.Size(160, 17)
        Me.chkDefMasks.TabIndex = 182
        Me.chkDefMasks.Text = "Apply Standard Chan Masks"
        Me.chkDefMasks.UseVisualStyleBackColor = True
        '
        'iniRF900
        '
        Me.iniRF900.Controls.Add(Me.iniFHSSmask0)
        Me.iniRF900.Controls.Add(Me.inilblFHSSmask)
        Me.iniRF900.Controls.Add(Me.iniFHSSmask1)
        Me.iniRF900.Controls.Add(Me.iniFHSSmask7)
        Me.iniRF900.Controls.Add(Me.iniFHSSmask2)
        Me.iniRF900.Controls.Add(Me.iniFHSSmask6)
        Me.iniRF900.Controls.Add(Me.iniFHSSmask3)
        Me.iniRF900.Controls.Add(Me.iniFHSSmask5)
        Me.iniRF900.Controls.Add(Me.iniFHSSmask4)
        Me.iniRF900.Location = New System.Drawing.Point(16, 166)
        Me.iniRF900.Name = "iniRF900"
        Me.iniRF900.Size = New System.Drawing.Size(331, 45)
        Me.iniRF900.TabIndex = 143
        '
        'iniFHSSmask0
        '
        Me.iniFHSSmask0.Hexadecimal = True
        Me.iniFHSSmask0.Location = New System.Drawing.Point(285, 18)
        Me.iniFHSSmask0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.iniFHSSmask0.Name = "iniFHSSmask0"
        Me.iniFHSSmask0.Size = New System.Drawing.Size(37, 20)
        Me.iniFHSSmask0.TabIndex = 187
        Me.iniFHSSmask0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iniFHSSmask0.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'inilblFHSSmask
        '
        Me.inilblFHSSmask.AutoSize = True
        Me.inilblFHSSmask.Location = New System.Drawing.Point(1, 2)
        Me.inilblFHSSmask.Name = "inilblFHSSmask"
        Me.inilblFHSSmask.Size = New System.Drawing.Size(139, 13)
        Me.inilblFHSSmask.TabIndex = 180
        Me.inilblFHSSmask.Text = "900Mhz FHSS Chan Mask: "
        '
        'iniFHSSmask1
        '
        Me.iniFHSSmask1.Hexadecimal = True
        Me.iniFHSSmask1.Location = New System.Drawing.Point(245, 18)
        Me.iniFHSSmask1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.iniFHSSmask1.Name = "iniFHSSmask1"
        Me.iniFHSSmask1.Size = New System.Drawing.Size(37, 20)
        Me.iniFHSSmask1.TabIndex = 186
        Me.iniFHSSmask1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iniFHSSmask1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'iniFHSSmask7
        '
        Me.iniFHSSmask7.Hexadecimal = True
        Me.iniFHSSmask7.Location = New System.Drawing.Point(4, 18)
        Me.iniFHSSmask7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.iniFHSSmask7.Name = "iniFHSSmask7"
        Me.iniFHSSmask7.Size = New System.Drawing.Size(37, 20)
        Me.iniFHSSmask7.TabIndex = 179
        Me.iniFHSSmask7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iniFHSSmask7.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'iniFHSSmask2
        '
        Me.iniFHSSmask2.Hexadecimal = True
        Me.iniFHSSmask2.Location = New System.Drawing.Point(206, 18)
        Me.iniFHSSmask2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.iniFHSSmask2.Name = "iniFHSSmask2"
        Me.iniFHSSmask2.Size = New System.Drawing.Size(37, 20)
        Me.iniFHSSmask2.TabIndex = 185
        Me.iniFHSSmask2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iniFHSSmask2.Value = New Decimal(New Integer() {247, 0, 0, 0})
        '
        'iniFHSSmask6
        '
        Me.iniFHSSmask6.Hexadecimal = True
        Me.iniFHSSmask6.Location = New System.Drawing.Point(44, 18)
        Me.iniFHSSmask6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.iniFHSSmask6.Name = "iniFHSSmask6"
        Me.iniFHSSmask6.Size = New System.Drawing.Size(37, 20)
        Me.iniFHSSmask6.TabIndex = 181
        Me.iniFHSSmask6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iniFHSSmask6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'iniFHSSmask3
        '
        Me.iniFHSSmask3.Hexadecimal = True
        Me.iniFHSSmask3.Location = New System.Drawing.Point(166, 18)
        Me.iniFHSSmask3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.iniFHSSmask3.Name = "iniFHSSmask3"
        Me.iniFHSSmask3.Size = New System.Drawing.Size(37, 20)
        Me.iniFHSSmask3.TabIndex = 184
        Me.iniFHSSmask3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iniFHSSmask3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'iniFHSSmask5
        '
        Me.iniFHSSmask5.Hexadecimal = True
        Me.iniFHSSmask5.Location = New System.Drawing.Point(85, 18)
        Me.iniFHSSmask5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.iniFHSSmask5.Name = "iniFHSSmask5"
        Me.iniFHSSmask5.Size = New System.Drawing.Size(37, 20)
        Me.iniFHSSmask5.TabIndex = 182
        Me.iniFHSSmask5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iniFHSSmask5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'iniFHSSmask4
        '
        Me.iniFHSSmask4.Hexadecimal = True
        Me.iniFHSSmask4.Location = New System.Drawing.Point(125, 18)
        Me.iniFHSSmask4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.iniFHSSmask4.Name = "iniFHSSmask4"
        Me.iniFHSSmask4.Size = New System.Drawing.Size(37, 20)
        Me.iniFHSSmask4.TabIndex = 183
        Me.iniFHSSmask4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.iniFHSSmask4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'iniRF2400
        '
        Me.iniRF2400.Controls.Add(Me.rfchlabel)
        Me.iniRF2400.Controls.Add(Me.updwnRFchan)
        Me.iniRF2400.Controls.Add(Me.autoCh)
        Me.iniRF2400.Location = New System.Drawing.Point(105, 168)
        Me.iniRF2400.Name = "iniRF2400"
        Me.iniRF2400.Size = New System.Drawing.Size(235, 30)
        Me.iniRF2400.TabIndex = 181
        '
        'rfchlabel
        '
        Me.rfchlabel.AutoSize = True
        Me.rfchlabel.Location = New System.Drawing.Point(10, 5)
        Me.rfchlabel.Name = "rfchlabel"
        Me.rfchlabel.Size = New System.Drawing.Size(106, 13)
        Me.rfchlabel.TabIndex = 174
        Me.rfchlabel.Text = "2.4GHz DSSS Chan:"
        '
        'updwnRFchan
        '
        Me.updwnRFchan.Enabled = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

#Region " Codice generato da Progettazione Windows Form "

#End Region

End Class
