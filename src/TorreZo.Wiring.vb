Imports System.IO

''' <summary>
''' The members the modules and Startup call on the form, and the handlers that join the controls
''' to the module routines.
''' </summary>
Partial Public Class TorreZo
    Inherits System.Windows.Forms.Form

    Public Sub is_connected()
        ShowConnection("Connected", Color.LimeGreen, True)
    End Sub

    Public Sub not_connected()
        ShowConnection("Not Connected", Color.Red, False)
    End Sub

    Public Sub unknown_connection()
        ShowConnection("Connection Unknown", Color.LightGray, False)
    End Sub

    ' Status on the PC Com tab and the status bar; Reset Device is usable only while connected
    Private Sub ShowConnection(ByVal state As String, ByVal indicator As Color, ByVal connected As Boolean)
        ' When no port has been picked yet, LastPort is Nothing and the label shows four asterisks
        ' instead.
        ComStatus.Text = state
        lblCOM.Text = If(LastPort, "****")
        conInd.BackColor = indicator
        butDevRes.Enabled = connected
    End Sub

    Public Sub MessageGeneralComPort(ByVal message As String)
        MsgBox("COM port error: " & message, MsgBoxStyle.Exclamation, "COM Port")
    End Sub

    Public Sub MessageYouMustSelectComPort()
        MsgBox("You must select the COM port of the TorreZo dongle on the PC Com tab.", MsgBoxStyle.Exclamation, "COM Port")
    End Sub

    Public Sub IncProgBar(ByVal steps As Integer)
        ' ProgressBar.Value throws when set above Maximum, so the sum is capped: with Maximum 100
        ' and Value 95, IncProgBar(13) gives 100 rather than 108.
        progBar.Value = Math.Min(progBar.Maximum, progBar.Value + steps)
        progBar.Refresh()
    End Sub

    ' System IDs are 16 bit values
    Public Function LimitIDs(ByVal id As Decimal) As Decimal
        ' Clamps into 0..65535: 70000 becomes 65535, -5 becomes 0, and values inside the range
        ' pass unchanged.
        Return Math.Max(0, Math.Min(&HFFFF, id))
    End Function

    ' Shows the RF panels of the selected band only
    Public Sub rfCntlDisplay()
        rfCntl2400.Visible = rfType2400.Checked
        iniRF2400.Visible = rfType2400.Checked
        rfCntl900.Visible = rfType900.Checked
        iniRF900.Visible = rfType900.Checked
    End Sub

    Public Sub SetPortNameValues(ByVal list As ListBox)
        Dim names() As String = System.IO.Ports.SerialPort.GetPortNames()
        Array.Sort(names)
        ' Clearing first keeps a second call from listing the ports twice; it also drops the
        ' selection, which listCOM_SelectedIndexChanged skips through its SelectedIndex check.
        list.Items.Clear()
        list.Items.AddRange(names)
    End Sub

    ''' <summary>
    ''' Each ID is stored as the Long (ID * HASH_MULT + HASH_ADD) Xor HASH_XOR at its HASH_ADDR
    ''' offset. A missing file, or one that does not decode to 16 bit IDs, shows the first-time
    ''' message and leaves the IDs as they are.
    ''' </summary>
    Public Sub ReadIDhash(ByVal fileName As String)
        ' All three IDs are decoded and checked before any box is set, so a file that fails on its
        ' second or third slot changes none of them.
        Dim ids(2) As Long
        Try
            Using reader As New BinaryReader(File.OpenRead(fileName))
                For i = 0 To 2
                    ' Each slot is read at its own offset, so the bytes between slots are never
                    ' looked at.
                    reader.BaseStream.Position = HashAddresses(i)
                    ids(i) = (reader.ReadInt64() Xor HASH_XOR) - HASH_ADD
                    ' After the Xor and the addend are undone, a valid slot holds a nonnegative
                    ' multiple of HASH_MULT whose quotient fits in 16 bits; anything else counts
                    ' as a damaged file.
                    If ids(i) < 0 Or ids(i) Mod HASH_MULT <> 0 Or ids(i) \ HASH_MULT > &HFFFF Then
                        Throw New InvalidDataException(fileName)
                    End If
                Next
            End Using
        Catch ex As Exception
            ' This one handler takes a missing or short file, a read error and the
            ' InvalidDataException alike, and each of them leads to the same first-time message.
            MsgBox(FirstTimeMessage, MsgBoxStyle.Information, FirstTimeTitle)
            Exit Sub
        End Try
        ' Dividing by HASH_MULT undoes the multiplication done in WriteIDhash and gives the ID
        ' back.
        UpDwnID0.Value = ids(0) \ HASH_MULT
        UpDwnID1.Value = ids(1) \ HASH_MULT
        UpDwnID2.Value = ids(2) \ HASH_MULT
    End Sub

    Public Sub WriteIDhash(ByVal fileName As String)
        Dim ids() As Decimal = {UpDwnID0.Value, UpDwnID1.Value, UpDwnID2.Value}
        Using writer As New BinaryWriter(File.Create(fileName))
            ' New Byte(HASH_ADDR2 + 7) holds HASH_ADDR2 + 8 zero bytes, so the file already
            ' reaches past the last slot's offset, and every byte outside the three slots is zero
            ' before the seeks below.
            writer.Write(New Byte(HASH_ADDR2 + 7) {})
            For i = 0 To 2
                writer.Seek(HashAddresses(i), SeekOrigin.Begin)
                ' Xor binds more loosely than + and *, so this writes (ID * HASH_MULT + HASH_ADD)
                ' Xor HASH_XOR, which is the reverse of the decode in ReadIDhash.
                writer.Write(CInt(ids(i)) * HASH_MULT + HASH_ADD Xor HASH_XOR)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' ReadIDhash and WriteIDhash both index this by ID number 0..2, so the same slot always holds
    ''' the same ID.
    ''' </summary>
    Private ReadOnly HashAddresses() As Integer = {HASH_ADDR0, HASH_ADDR1, HASH_ADDR2}

    ' Every user action starts with no errors; the device routines report each failed exchange,
    ' so they only run on an open port.
    Private Function PortReady() As Boolean
        ' Clearing ComErrors first lets an action run after an earlier failed exchange, and any
        ' later check of ComErrors then reflects only this action.
        ComErrors = COM_NO_ERRORS
        If SerialPort.IsOpen Then Return True
        MessageYouMustSelectComPort()
        Return False
    End Function

    Private Sub ConfigureRadio()
        ComErrors = COM_NO_ERRORS
        ClearxbType()
        ' The ID comes from updwnComID, which butID_Click fills before calling this, and the RF
        ' value comes from updwnRF.
        XBconfig(xbTX, updwnComID.Value, updwnRF.Value)
    End Sub

    Private Sub listCOM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles listCOM.SelectedIndexChanged
        ' SelectedIndex is -1 when the list has been cleared or nothing is chosen, and no port is
        ' opened then.
        If listCOM.SelectedIndex < 0 Then Exit Sub
        Try
            ' SerialPort refuses a new PortName while it is open, so the old port is closed first.
            If SerialPort.IsOpen Then SerialPort.Close()
            ' LastPort is set before Open, so after a failed open the status label shows the port
            ' that was tried.
            LastPort = listCOM.SelectedItem
            SerialPort.PortName = LastPort
            SerialPort.Open()
        Catch ex As Exception
            not_connected()
            MessageGeneralComPort(ex.Message)
            Exit Sub
        End Try
        ' An open port does not show that the dongle answers, so the state stays Unknown until a
        ' device read succeeds.
        unknown_connection()
        ConfigureRadio()
    End Sub

    Private Sub butID_Click(sender As Object, e As EventArgs) Handles butID999.Click, butID0.Click, butID1.Click, butID2.Click
        ' butID999 matches none of these branches and so takes the Else, which gives PUBLIC_ID.
        If sender Is butID0 Then
            updwnComID.Value = UpDwnID0.Value
        ElseIf sender Is butID1 Then
            updwnComID.Value = UpDwnID1.Value
        ElseIf sender Is butID2 Then
            updwnComID.Value = UpDwnID2.Value
        Else
            updwnComID.Value = PUBLIC_ID
        End If
        ' Hex prints the ID in base 16, so &H1234 shows as 1234.
        lblID.Text = Hex(updwnComID.Value)
        ConfigureRadio()
    End Sub

    ' The RF type or Demo Mode changes what XBconfig sets up
    Private Sub RadioChoice_Changed(sender As Object, e As EventArgs) Handles rfType2400.Click, rfType900.Click, chkDemoMode.CheckedChanged
        rfCntlDisplay()
        ConfigureRadio()
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' ProcessCmdKey sees F5 before the focused control does; returning True keeps the key from
        ' reaching that control, so F5 reads the device from any tab.
        If keyData = Keys.F5 Then
            ReadDevice()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ' Reads, writes and actions go to the selected unit
    Private Sub UnitNumSettings_ValueChanged(sender As Object, e As EventArgs) Handles UnitNumSettings.ValueChanged
        UnitNum = UnitNumSettings.Value
    End Sub

    ' A type read or picked (Demo Mode) shows on the Settings tab and opens its boxes
    Private Sub DevType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DevType.SelectedIndexChanged
        DevType2.Text = DevType.Text
        ' EnableBoxes needs both a type and a mode; while TxRx has no selection, only the label is
        ' updated.
        If TxRx.SelectedIndex >= 0 Then EnableBoxes(DevType.SelectedIndex, TxRx.SelectedIndex)
    End Sub

    Private Sub butLoadIDfile_Click(sender As Object, e As EventArgs) Handles butLoadIDfile.Click
        Using dialog As New OpenFileDialog
            ' A cancelled dialog leaves the IDs and the reseller state as they are.
            If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            ReadIDhash(dialog.FileName)
        End Using
        ' setResellerState runs after every chosen file, including one that ReadIDhash rejected.
        setResellerState()
    End Sub

    Private Sub butReadType_Click(sender As Object, e As EventArgs) Handles butReadType.Click
        ReadDevice()
    End Sub

    Private Sub ReadDevice()
        If Not PortReady() Then Exit Sub
        progBar.Value = 0
        ClearDisplay()
        Dim type As Byte = get_E2data8(E2DEVTYPE, MAX_E2DEVTYPE)
        ' Only the device type read is checked. If it fails, the routine stops before the write
        ' buttons are enabled; the later reads are not checked one by one.
        If ComErrors <> COM_NO_ERRORS Then Exit Sub
        ' Settings are sent to a device that has been read
        butWriteSettings.Enabled = True
        ButWriteSettingsAdv.Enabled = True
        ' Setting DevType raises DevType_SelectedIndexChanged, which may call EnableBoxes with the
        ' old TxRx; the explicit call below applies the mode that was just read.
        DevType.SelectedIndex = type
        TxRx.SelectedIndex = get_E2data8(E2MODE, MAX_E2MODE)
        EnableBoxes(type, TxRx.SelectedIndex)
        ReadIDs()
        ReadSerNum()
        ReadDevName()
        ' Each get_E2data8 here is given, as its second argument, the highest index of the control
        ' it fills, as IDsel.Items.Count - 1 shows.
        IDsel.SelectedIndex = get_E2data8(E2IDSEL, IDsel.Items.Count - 1)
        ChGroups.SelectedIndex = get_E2data8(E2CHGRPS, MAX_E2CHGRPS)
        ' The power list is rebuilt from 0 to MAX_E2RFPOW, so an item's index equals the level it
        ' shows.
        RFpow.Items.Clear()
        For level = 0 To MAX_E2RFPOW
            RFpow.Items.Add(level)
        Next
        RFpow.SelectedIndex = get_E2data8(E2RFPOW, MAX_E2RFPOW)
        IncProgBar(4)
        ' Channels are stored 0-based and shown 1-based: a stored 3 shows as DMX channel 4.
        dimAdmx.Value = get_E2data16(E2DIM0CHAN, 511) + 1
        DimAcurve.SelectedIndex = get_E2data8(E2DIM0CURVE, MAX_E2DIMCURVE)
        dimBdmx.Value = get_E2data16(E2DIM1CHAN, 511) + 1
        DimBcurve.SelectedIndex = get_E2data8(E2DIM1CURVE, MAX_E2DIMCURVE)
        dimCdmx.Value = get_E2data16(E2DIM2CHAN, 511) + 1
        DimCcurve.SelectedIndex = get_E2data8(E2DIM2CURVE, MAX_E2DIMCURVE)
        dimDdmx.Value = get_E2data16(E2DIM3CHAN, 511) + 1
        DimDcurve.SelectedIndex = get_E2data8(E2DIM3CURVE, MAX_E2DIMCURVE)
        ReturnedUnitNum.Text = get_E2data8(E2UNITNUM, 255)
        IncProgBar(13)
        ReadGlobalEn()
        Read900mask()
        ' The 4 and 13 steps above only mark progress part way; the bar ends at Maximum whatever
        ' those steps add up to.
        progBar.Value = progBar.Maximum
    End Sub

    Private Sub butWriteIDs_Click(sender As Object, e As EventArgs) Handles butWriteIDs.Click
        If PortReady() Then WriteIDs()
    End Sub

    Private Sub butWriteSettings_Click(sender As Object, e As EventArgs) Handles butWriteSettings.Click
        If Not PortReady() Then Exit Sub
        progBar.Value = 0
        ' The writes run in this order and stop at the first failed exchange, leaving the later
        ' fields unwritten; each successful write adds 3 steps, 42 for all fourteen.
        For Each write As Action In New Action() {AddressOf WriteTxRx, AddressOf WriteIDsel, AddressOf WriteRFpow,
                AddressOf WriteChGroups, AddressOf WriteDimAdmx, AddressOf WriteDimAcurve, AddressOf WriteDimBdmx,
                AddressOf WriteDimBcurve, AddressOf WriteDimCdmx, AddressOf WriteDimCcurve, AddressOf WriteDimDdmx,
                AddressOf WriteDimDcurve, AddressOf WriteDevName, AddressOf WriteGlobalEn}
            write()
            If ComErrors <> COM_NO_ERRORS Then Exit Sub
            IncProgBar(3)
        Next
        progBar.Value = progBar.Maximum
    End Sub

    Private Sub butSetUnitNum_Click(sender As Object, e As EventArgs) Handles butSetUnitNum.Click
        If PortReady() Then WriteUnitNum()
    End Sub

    Private Sub ButWriteSettingsAdv_Click(sender As Object, e As EventArgs) Handles ButWriteSettingsAdv.Click
        If Not PortReady() Then Exit Sub
        ' Only the mask of the selected band is written: the 2.4 GHz channel set, or otherwise the
        ' 900 MHz mask.
        If rfType2400.Checked Then
            WriteATSC()
        Else
            Write900mask()
        End If
    End Sub

    Private Sub butDevRes_Click(sender As Object, e As EventArgs) Handles butDevRes.Click
        If PortReady() Then DeviceHardReset()
    End Sub

    ' Virtual TX: the tab sends the DMX config packet and runs the channel packets while it is open
    Private Sub tabs_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabs.SelectedIndexChanged
        ' Stopping first means channel packets are sent only while the TX tab is showing; leaving
        ' that tab ends them.
        TimerVTX.Stop()
        ' Opening the IDs tab reads the device every time, by the same path as Read Device and F5.
        If tabs.SelectedTab Is tabIDs Then ReadDevice()
        If tabs.SelectedTab Is tabTX Then
            ' This runs before the port check, so the universe is cleared even when no port is
            ' open.
            ClearDMXoutUniverse()
            If Not PortReady() Then Exit Sub
            ' Any rate other than 20 or 30 fps falls to the 44 packet count; 512 channels are
            ' announced in every case.
            If rbut20fps.Checked Then
                SendDMXconfigPacket(DMX_20_PACKETS, 512)
            ElseIf rbut30fps.Checked Then
                SendDMXconfigPacket(DMX_30_PACKETS, 512)
            Else
                SendDMXconfigPacket(DMX_44_PACKETS, 512)
            End If
            TimerVTX.Start()
        End If
    End Sub

    Private Sub TimerVTX_Tick(sender As Object, e As EventArgs) Handles TimerVTX.Tick
        ' Eight groups cover the 512 channels in blocks of 64, and a group whose dmxGroupEn entry
        ' is off sends nothing.
        For group As Byte = 0 To 7
            If dmxGroupEn(group) Then SendRC4MS2chanPacket(group)
        Next
    End Sub

    ' A fader shows its level and puts it into dmxOut at its channel
    Private Sub slide_ValueChanged(sender As Object, e As EventArgs) Handles slide1.ValueChanged, slide2.ValueChanged, slide3.ValueChanged, slide4.ValueChanged, slide5.ValueChanged, slide6.ValueChanged, slide7.ValueChanged, slide8.ValueChanged, slide9.ValueChanged, slide10.ValueChanged, slide11.ValueChanged, slide12.ValueChanged, slide13.ValueChanged, slide14.ValueChanged, slide15.ValueChanged, slide16.ValueChanged
        ' The fader number is the part of the name after "slide": slide12 gives 12, which finds
        ' lev12 and dmxch12 anywhere on the form.
        Dim fader As String = sender.Name.Substring("slide".Length)
        Dim level As NumericUpDown = Controls.Find("lev" & fader, True)(0)
        Dim channel As NumericUpDown = Controls.Find("dmxch" & fader, True)(0)
        ' Setting the level raises lev_ValueChanged, which writes the same value back to the
        ' fader; TrackBar raises ValueChanged only on a change, so this does not loop.
        level.Value = sender.Value
        ' dmxOut is 0-based: with dmxch3 at 10 and slide3 at 200, dmxOut(9) becomes 200.
        dmxOut(channel.Value - 1) = sender.Value
    End Sub

    ' A level box moves its fader; a double-click on its number toggles it between 0 and full
    Private Sub lev_ValueChanged(sender As Object, e As EventArgs) Handles lev1.ValueChanged, lev2.ValueChanged, lev3.ValueChanged, lev4.ValueChanged, lev5.ValueChanged, lev6.ValueChanged, lev7.ValueChanged, lev8.ValueChanged, lev9.ValueChanged, lev10.ValueChanged, lev11.ValueChanged, lev12.ValueChanged, lev13.ValueChanged, lev14.ValueChanged, lev15.ValueChanged, lev16.ValueChanged
        ' Uses the same suffix rule: lev7 drives slide7, whose handler then updates dmxOut.
        CType(Controls.Find("slide" & sender.Name.Substring("lev".Length), True)(0), TrackBar).Value = sender.Value
    End Sub

    Private Sub JoinControls_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono stacks Read Device under the tab row that it sits on
        butReadType.BringToFront()
        For fader = 1 To 16
            Dim level As NumericUpDown = Controls.Find("lev" & fader, True)(0)
            ' level is declared inside the loop, so each closure toggles its own box. Controls(1)
            ' is the box's text part, where the double-click lands. A level of 0 goes to Maximum,
            ' and any other level goes to 0.
            AddHandler level.Controls(1).DoubleClick, Sub() level.Value = If(level.Value = 0, level.Maximum, 0)
        Next
    End Sub

    Private Sub dmxch_ValueChanged(sender As Object, e As EventArgs) Handles dmxch1.ValueChanged, dmxch2.ValueChanged, dmxch3.ValueChanged, dmxch4.ValueChanged, dmxch5.ValueChanged, dmxch6.ValueChanged, dmxch7.ValueChanged, dmxch8.ValueChanged, dmxch9.ValueChanged, dmxch10.ValueChanged, dmxch11.ValueChanged, dmxch12.ValueChanged, dmxch13.ValueChanged, dmxch14.ValueChanged, dmxch15.ValueChanged, dmxch16.ValueChanged
        ' A changed channel clears the whole universe; the faders keep their positions and write
        ' into it again when they are moved.
        ClearDMXoutUniverse()
    End Sub

    Private Sub butResetChans_Click(sender As Object, e As EventArgs) Handles butResetChans.Click
        For fader = 1 To 16
            CType(Controls.Find("slide" & fader, True)(0), TrackBar).Value = 0
        Next
        ' Faders already at 0 raise no ValueChanged, so the universe is cleared afterwards as
        ' well.
        ClearDMXoutUniverse()
    End Sub

End Class
