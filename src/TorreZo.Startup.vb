' Partial form class that prepares the main window on load and tidies up on close. Load hides and
' clears the reseller checkbox, then runs Startup. Startup sets the title and calls ReadIDhash,
' attaches tooltips, applies the access level through setResellerState, picks default list entries
' and fills the COM port list. setResellerState reads chkReseller and the ID up/down values, then
' shows or hides the privileged controls and locks or unlocks editing. On closing, the form sends
' DMX config packets. If the serial port is open it calls XBconfig and closes the port, then calls
' WriteIDhash with the same ID_HASH_NAME that startup read.
Partial Public Class TorreZo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load calls this once, after it has forced reseller mode off. The order matters because
    ''' setResellerState, near the end, reads control values and overwrites the title set on the
    ''' first line.
    ''' </summary>
    Public Sub Startup()

        ' This title is provisional, because setResellerState replaces Me.Text in both of its
        ' branches. A change to the title format has to be made there as well.
        Me.Text = "TorreZo " + Application.ProductVersion
        ' This is paired with WriteIDhash in FormClosing, which uses the same ID_HASH_NAME, so
        ' what is saved on close is read back on the next start.
        ReadIDhash(ID_HASH_NAME)
        ' RemoveAll drops every tooltip on the form first, so a second call to Startup leaves no
        ' stale text on controls that are not set again below.
        ToolTip.RemoveAll()
        ToolTip.SetToolTip(listCOM, "click COM port of TorreZo dongle")
        ' Controls(1) attaches the tip to the composite control's second child rather than to the
        ' whole control. For a NumericUpDown that child is the text-entry box the mouse hovers
        ' over, so the tip appears where the user points.
        ToolTip.SetToolTip(Me.updwnRF.Controls(1), "use the lowest possible" & vbCrLf &
            "setting (usually zero)")
        ToolTip.SetToolTip(Me.updwnComID.Controls(1), "must match the RC4Magic device ID")
        ToolTip.SetToolTip(Me.butReadType, "get all settings from RC4Magic device" & vbCrLf &
            "Shortcut: F5")
        ' The sixteen level controls, lev1 to lev16, each get the same hint about double-clicking.
        ToolTip.SetToolTip(Me.lev1.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev2.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev3.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev4.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev5.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev6.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev7.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev8.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev9.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev10.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev11.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev12.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev13.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev14.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev15.Controls(1), "double-click 0/100%")
        ToolTip.SetToolTip(Me.lev16.Controls(1), "double-click 0/100%")
        ' Only faders 1 to 6 have chase checkboxes, unlike the sixteen level and DMX channel
        ' controls.
        ToolTip.SetToolTip(Me.chase1, "include fader 1 in chase")
        ToolTip.SetToolTip(Me.chase2, "include fader 2 in chase")
        ToolTip.SetToolTip(Me.chase3, "include fader 3 in chase")
        ToolTip.SetToolTip(Me.chase4, "include fader 4 in chase")
        ToolTip.SetToolTip(Me.chase5, "include fader 5 in chase")
        ToolTip.SetToolTip(Me.chase6, "include fader 6 in chase")
        ' The DMX channel selectors are numbered 1 to 16 to match the faders. Each tip names its
        ' own fader, so the text must stay aligned with the control.
        ToolTip.SetToolTip(Me.dmxch1.Controls(1), "fader 1 DMX channel")
        ToolTip.SetToolTip(Me.dmxch2.Controls(1), "fader 2 DMX channel")
        ToolTip.SetToolTip(Me.dmxch3.Controls(1), "fader 3 DMX channel")
        ToolTip.SetToolTip(Me.dmxch4.Controls(1), "fader 4 DMX channel")
        ToolTip.SetToolTip(Me.dmxch5.Controls(1), "fader 5 DMX channel")
        ToolTip.SetToolTip(Me.dmxch6.Controls(1), "fader 6 DMX channel")
        ToolTip.SetToolTip(Me.dmxch7.Controls(1), "fader 7 DMX channel")
        ToolTip.SetToolTip(Me.dmxch8.Controls(1), "fader 8 DMX channel")
        ToolTip.SetToolTip(Me.dmxch9.Controls(1), "fader 9 DMX channel")
        ToolTip.SetToolTip(Me.dmxch10.Controls(1), "fader 10 DMX channel")
        ToolTip.SetToolTip(Me.dmxch11.Controls(1), "fader 11 DMX channel")
        ToolTip.SetToolTip(Me.dmxch12.Controls(1), "fader 12 DMX channel")
        ToolTip.SetToolTip(Me.dmxch13.Controls(1), "fader 13 DMX channel")
        ToolTip.SetToolTip(Me.dmxch14.Controls(1), "fader 14 DMX channel")
        ToolTip.SetToolTip(Me.dmxch15.Controls(1), "fader 15 DMX channel")
        ToolTip.SetToolTip(Me.dmxch16.Controls(1), "fader 16 DMX channel")
        ToolTip.SetToolTip(Me.lblID, "Communicating with devices on this ID." & vbCrLf &
            "Change setting on PC Com tab.")
        ToolTip.SetToolTip(Me.rfType2400, "Use only with 2.4GHz RC4Magic S2/S3 devices.")
        ToolTip.SetToolTip(Me.rfType900, "Use only with 900MHz RC4Magic-900 devices.")
        ToolTip.SetToolTip(Me.lblFHSSmask, "Enable/disable specific" & vbCrLf &
            "RF channels in the" & vbCrLf &
            "902-928Mhz band.")
        ' The eight mask fields are set from 7 down to 0, and the ini-prefixed copies further down
        ' repeat the same text. The two groups must be edited together to stay consistent.
        ToolTip.SetToolTip(Me.FHSSmask7, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.FHSSmask6, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.FHSSmask5, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.FHSSmask4, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.FHSSmask3, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.FHSSmask2, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.FHSSmask1, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.FHSSmask0, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.inilblFHSSmask, "Enable/disable specific" & vbCrLf &
            "RF channels in the" & vbCrLf &
            "902-928Mhz band.")
        ToolTip.SetToolTip(Me.iniFHSSmask7, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.iniFHSSmask6, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.iniFHSSmask5, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.iniFHSSmask4, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.iniFHSSmask3, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.iniFHSSmask2, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.iniFHSSmask1, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ToolTip.SetToolTip(Me.iniFHSSmask0, "Use the RC4Magic-900" & vbCrLf &
            "FHSS Mask Builder Spreadsheet" & vbCrLf &
            "to create new values.")
        ' ChEn11 to ChEn26 are sixteen channel checkboxes that all share one tip.
        ToolTip.SetToolTip(Me.ChEn11, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn12, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn13, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn14, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn15, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn16, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn17, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn18, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn19, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn20, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn21, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn22, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn23, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn24, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn25, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ToolTip.SetToolTip(Me.ChEn26, "Enable/disable specific" & vbCrLf &
            "DSSS channels in" & vbCrLf &
            "the 2.4GHz band.")
        ' At this point Load has already unchecked chkReseller, so the restricted branch runs. The
        ' defaults below are set after it, so nothing it does is overwritten by them.
        setResellerState()
        ' These are default selections by list position. Each index must exist in the list's items
        ' or the assignment throws.
        DevType.SelectedIndex = 0
        DevType2.Text = ""
        ' The transmit/receive list starts at the entry numbered by MODE_RX rather than at a
        ' literal index.
        TxRx.SelectedIndex = MODE_RX
        RFpow.SelectedIndex = 0
        ChGroups.SelectedIndex = 0
        IDsel.SelectedIndex = 0
        ' All four dimmer curve lists start on their third entry, index 2.
        DimAcurve.SelectedIndex = 2
        DimBcurve.SelectedIndex = 2
        DimCcurve.SelectedIndex = 2
        DimDcurve.SelectedIndex = 2
        unknown_connection()
        ' The COM list is filled after unknown_connection has run, so the connection display is
        ' reset before any port is offered.
        SetPortNameValues(listCOM)
        ' The label shows the communication ID in hexadecimal, so a value of 26 displays as "1A".
        lblID.Text = Hex(updwnComID.Value)
        ' rfCntlDisplay runs last, after the list selections above have been made.
        rfCntlDisplay()
    End Sub

    'Set the Reseller State
    Private Sub setResellerState()
        If chkReseller.Checked Then
            boxGlobEn.Enabled = False
            diagDec.Visible = True
            DiagHex.Visible = True
            DebugRec.Visible = True
            DebugSend.Visible = True
            DevType.Enabled = True
            butWriteType.Enabled = True
            SerNumInc.Enabled = True
            SerNumDec.Enabled = True
            chkAutoInc.Enabled = True
            butWriteType.Visible = True
            SerNumInc.Visible = True
            SerNumDec.Visible = True
            chkAutoInc.Visible = True
            butWriteIDs.Enabled = True
            butWriteIDs.Visible = True
            butMakeConsec.Enabled = True
            butMakeConsec.Visible = True
            butMakeConsec.Enabled = True
            butClrIDs.Visible = True
            butClrIDs.Enabled = True
            butTestIDs.Visible = True
            butTestIDs.Enabled = True
            butSetID0.Visible = True
            butSetID0.Enabled = True
            butMemTest.Visible = False
            butMemTest.Enabled = False
            SerNum.ReadOnly = False
            updwnComID.ReadOnly = False
            ' An increment of 1 here undoes the Increment of 0 the restricted branch sets.
            ' Together with ReadOnly False, the arrows and typing both work again.
            updwnComID.Increment = 1
            UpDwnID0.ReadOnly = False
            UpDwnID0.Increment = 1
            UpDwnID1.ReadOnly = False
            UpDwnID1.Increment = 1
            UpDwnID2.ReadOnly = False
            UpDwnID2.Increment = 1
            linkZoho.Visible = True
            butSaveIDfile.Visible = True
            butSaveIDfile.Enabled = True
            ' The suffix is the only visible sign of full access in the title. The other branch
            ' restores the plain title.
            Me.Text = "TorreZo " + Application.ProductVersion + " FULL ACCESS"
        Else
            boxGlobEn.Enabled = False
            diagDec.Visible = False
            DiagHex.Visible = False
            DebugRec.Visible = False
            DebugSend.Visible = False
            DevType.Enabled = False
            butWriteType.Enabled = False
            SerNumInc.Enabled = False
            SerNumDec.Enabled = False
            chkAutoInc.Enabled = False
            butWriteType.Visible = False
            SerNumInc.Visible = False
            SerNumDec.Visible = False
            chkAutoInc.Visible = False
            butMakeConsec.Visible = False
            butMakeConsec.Enabled = False
            butClrIDs.Visible = False
            butClrIDs.Enabled = False
            butTestIDs.Visible = False
            butTestIDs.Enabled = False
            butSetID0.Visible = False
            butSetID0.Enabled = False
            butMemTest.Visible = False
            butMemTest.Enabled = False
            butMakeConsec.Enabled = False
            SerNum.ReadOnly = True
            updwnComID.ReadOnly = True
            ' With Increment set to 0 the up/down arrows leave the value unchanged, and ReadOnly
            ' blocks typing, so the ID fields become display-only.
            updwnComID.Increment = 0
            UpDwnID0.Increment = 0
            UpDwnID1.Increment = 0
            UpDwnID2.Increment = 0
            linkZoho.Visible = False
            butSaveIDfile.Visible = False
            butSaveIDfile.Enabled = False
            UpDwnID0.ReadOnly = True
            UpDwnID1.ReadOnly = True
            UpDwnID2.ReadOnly = True
            ' The write button appears only when none of the three IDs is 0 or 65535. For example,
            ' ID0 = 5, ID1 = 0, ID2 = 7 hides it, while 5, 6, 7 shows it. This test reads the
            ' values before LimitIDs rewrites them below.
            If UpDwnID0.Value <> 0 And UpDwnID0.Value <> 65535 _
                And UpDwnID1.Value <> 0 And UpDwnID1.Value <> 65535 _
                And UpDwnID2.Value <> 0 And UpDwnID2.Value <> 65535 Then
                butWriteIDs.Enabled = True
                butWriteIDs.Visible = True
            Else
                butWriteIDs.Enabled = False
                butWriteIDs.Visible = False
            End If
            ' lblID is refreshed from updwnComID right after this, and each of the three device
            ' IDs is replaced by what LimitIDs returns for it.
            LimitIDs(updwnComID.Value)
            lblID.Text = Hex(updwnComID.Value)
            UpDwnID0.Value = LimitIDs(UpDwnID0.Value)
            UpDwnID1.Value = LimitIDs(UpDwnID1.Value)
            UpDwnID2.Value = LimitIDs(UpDwnID2.Value)
            Me.Text = "TorreZo " + Application.ProductVersion
        End If
    End Sub

    ''' <summary>
    ''' The reseller checkbox is cleared, hidden and disabled before Startup runs, so every launch
    ''' begins in the restricted branch of setResellerState.
    ''' </summary>
    Private Sub TorreZo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        chkReseller.Checked = False
        chkReseller.Visible = False
        chkReseller.Enabled = False
        Startup()
    End Sub

    Private Sub TorreZo_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The packet is sent whether or not the serial port is open, before the IsOpen check
        ' below.
        SendDMXconfigPacket(0, 0)
        SendDMXconfigPacket(0, 0) 'send it twice, the first one seems to drop alot
        ' XBconfig is called only while the port is open, and the port is closed only after that
        ' call, so the configuration is sent before the connection ends.
        If SerialPort.IsOpen Then
            XBconfig(2, 0, 0)
            SerialPort.Close()
        End If
        ' This runs whether or not the port was open, saving the ID data under the name ReadIDhash
        ' reads at the next startup.
        WriteIDhash(ID_HASH_NAME)
    End Sub

End Class
