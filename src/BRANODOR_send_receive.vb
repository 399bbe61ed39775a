''' <summary>
''' Talks to radio devices over the form's serial port. It builds fixed-layout packets that start
''' with byte 170 (0xAA), appends an inverted-sum checksum and sends them; for reads it waits and
''' parses a reply of fixed length. Single-byte reads and writes of the device's EEPROM settings go
''' through send_E2data8 and get_E2data8. These add a unit number to the packet when the firmware is
''' 3000 or above and UnitNum is not 0, and use the layout without one otherwise. The 16- and
''' 32-bit, ID, name, serial-number and mask routines are all built from those byte calls, and
''' writes are checked by reading the byte back and retrying. All packets share DataBuffer and
''' DataRecBuffer, and failures set the shared ComErrors flag and mark TorreZo disconnected; TorreZo
''' also supplies the port, timings and retry counts.
''' </summary>
Module BRANODOR_send_receive
#Const RC4Magic = 0     'SET to 1 for RC4Magic Devices, 0 for ZENVOBEX Devices


    ''' <summary>
    ''' Unit number put into packets on firmware 3000 and above; 0 makes every send and read use the
    ''' packet layout without a unit number, whatever the firmware. WriteUnitNum stores this value
    ''' on the device.
    ''' </summary>
    Public UnitNum As Byte = 0

    ''' <summary>
    ''' Shared error flag. Code in this module only ever sets it to COM_ERROR, after a port
    ''' exception, a missing or bad reply, or used-up read retries. WriteIDs, ReadIDs and the name
    ''' and serial loops test it after each step, so it has to hold COM_NO_ERRORS before they start.
    ''' </summary>
    Public ComErrors As Byte
    Public Const COM_NO_ERRORS = 0
    Public Const COM_ERROR = 1

    Public Const COM_E2_READ_DELAY As Byte = 5
    ''' <summary>
    ''' SendSerialPacket waits this many milliseconds after every write. A verified byte write
    ''' therefore costs at least 10 ms for the write packet plus 10 ms for the read-back request, on
    ''' top of E2WriteTime and PacketReadDelay.
    ''' </summary>
    Public Const PACK_END_DELAY = 10    'changed to 10 to match device for return after TX

    ''' <summary>
    ''' Byte offsets in the device settings memory, passed as E2addr. Offsets two apart hold 16-bit
    ''' values stored low byte first, e.g. E2ID0F uses 0 and 1. E2SERNUM and E2DEVNAME each span 20
    ''' bytes (44 to 63 and 64 to 83), and E2CHMASK900 spans the eight bytes 106 to 113.
    ''' </summary>
    Public Const E2ID0F As Byte = 0
    Public Const E2ID1F As Byte = 2
    Public Const E2ID2F As Byte = 4
    Public Const E2ID0U As Byte = 6
    Public Const E2ID1U As Byte = 8
    Public Const E2ID2U As Byte = 10
    Public Const E2REMDIP As Byte = 12
    Public Const E2IDSEL As Byte = 13
    Public Const E2DIM0CHAN As Byte = 14
    Public Const E2DIM0CURVE As Byte = 16
    Public Const E2DIM1CHAN As Byte = 18
    Public Const E2DIM1CURVE As Byte = 20
    Public Const E2DIM2CHAN As Byte = 22
    Public Const E2DIM2CURVE As Byte = 24
    Public Const E2DIM3CHAN As Byte = 26
    Public Const E2DIM3CURVE As Byte = 28
    Public Const E2DIM4CHAN As Byte = 30
    Public Const E2DIM4CURVE As Byte = 32
    Public Const E2DIM5CHAN As Byte = 34
    Public Const E2DIM5CURVE As Byte = 36
    Public Const E2HW_TEST As Byte = 38
    Public Const E2UNITNUM As Byte = 39
    Public Const E2MODE As Byte = 40
    Public Const MODE_TX As Byte = 0
    Public Const MODE_RX As Byte = 1
    Public Const E2RFPOW As Byte = 41
    Public Const E2CHGRPS As Byte = 42
    Public Const E2DEVTYPE As Byte = 43
    Public Const E2SERNUM As Byte = 44
    Public Const E2DEVNAME As Byte = 64
    Public Const E2ATSC As Byte = 84
    Public Const E2I2CADDR As Byte = 86
    Public Const E2ATCH As Byte = 88
    Public Const E2PWRBLINKTIME As Byte = 89
    Public Const E2DMXBOTCH As Byte = 90
    Public Const E2DMXTOPCH As Byte = 92
    Public Const E2ISLFREQ As Byte = 94
    Public Const E2ISLSMOOTH As Byte = 95
    Public Const E2DIMOFFTIME As Byte = 96
    Public Const E2DIMPATCH As Byte = 97
    Public Const E2DIMMODE As Byte = 98
    Public Const E2RSCALE As Byte = 99
    Public Const E2GSCALE As Byte = 100
    Public Const E2BSCALE As Byte = 101
    Public Const E2WSCALE As Byte = 102
    Public Const E2NONDIMTHRESH As Byte = 103
    Public Const E2NONDIMHYST As Byte = 104
    Public Const E2ACFREQ As Byte = 105
    Public Const E2CHMASK900 As Byte = 106
    Public Const E2ISLSLOPE As Byte = 114
    Public Const E2TOPCURVE As Byte = 115
    Public Const E2I2CCONFIG As Byte = 116
    Public Const E2PIX1_CSEQ As Byte = 117
    Public Const E2PIX1_MODE As Byte = 118
    Public Const E2PIX1_TYPE As Byte = 16
    Public Const E2PIX1_OFFSET As Byte = 119
    Public Const E2PIX1SLEN As Byte = 120
    Public Const E2PIX1GLEN As Byte = 122
    Public Const E2PIX1RSCALE As Byte = 124
    Public Const E2PIX1GSCALE As Byte = 125
    Public Const E2PIX1BSCALE As Byte = 126
    Public Const E2PIX2_CSEQ As Byte = 127
    Public Const E2PIX2_MODE As Byte = 128
    Public Const E2PIX2_TYPE As Byte = 20
    Public Const E2PIX2_OFFSET As Byte = 129
    Public Const E2PIX2SLEN As Byte = 130
    Public Const E2PIX2GLEN As Byte = 132
    Public Const E2PIX2RSCALE As Byte = 134
    Public Const E2PIX2GSCALE As Byte = 135
    Public Const E2PIX2BSCALE As Byte = 136
    Public Const E2BYTE137 As Byte = 137
    Public Const E2SLIMIT As Byte = 138
    Public Const E2PGAIN As Byte = 142
    Public Const E2DGAIN As Byte = 144
    Public Const E2IGAIN As Byte = 146
    Public Const E2ILIM As Byte = 148
    Public Const E2PWMMAX As Byte = 150
    Public Const E2POSMAX As Byte = 152
    Public Const E2STOPWIN As Byte = 156
    Public Const E2ENCCONFIG As Byte = 158
    Public Const E2BYTE159 As Byte = 159
    Public Const E2GLOBDISCHAN As Byte = 160
    Public Const E2BYTE162 As Byte = 162
    Public Const E2BYTE163 As Byte = 163
    Public Const E2BYTE164 As Byte = 164
    Public Const E2BYTE165 As Byte = 165
    Public Const E2BYTE166 As Byte = 166
    Public Const E2BYTE167 As Byte = 167

    ''' <summary>
    ''' Device type codes for the byte at E2DEVTYPE. WriteType stores the combo box SelectedIndex
    ''' directly, so a position in that list is the stored code. DEVTYPE_LAST and MAX_E2DEVTYPE both
    ''' equal the highest code, 13.
    ''' </summary>
    Public Const DEVTYPE_DMXIO As Byte = 1
    Public Const DEVTYPE_DMXIOR3 As Byte = 2
    Public Const DEVTYPE_DMX2DIM As Byte = 3
    Public Const DEVTYPE_DMX4DIM As Byte = 4
    Public Const DEVTYPE_DMX6DIM As Byte = 5
    Public Const DEVTYPE_DMX8DIM As Byte = 6
    Public Const DEVTYPE_DMXI2C As Byte = 7
    Public Const DEVTYPE_DMXFB As Byte = 8
    Public Const DEVTYPE_DMX2FLKR As Byte = 9
    Public Const DEVTYPE_DMX4FLKR As Byte = 10
    Public Const DEVTYPE_DMX4SERVO As Byte = 11
    Public Const DEVTYPE_DMXPIX As Byte = 12
    Public Const DEVTYPE_DMXMRX As Byte = 13
    Public Const DEVTYPE_LAST As Byte = 13

    ''' <summary>
    ''' NUM_OF_CURVES is 14 while the curve maximums are 13, i.e. curve indexes 0 to 13.
    ''' </summary>
    Public Const NUM_OF_CURVES As Byte = 14
    Public Const MAX_E2MODE As Byte = 255
    Public Const MAX_E2ACFREQ As Byte = 4
    Public Const MAX_E2DIMOFFTIME As Byte = 255
    Public Const MAX_E2ISLFREQ As Byte = 6
    Public Const MAX_E2ISLSMOOTH As Byte = 7
    Public Const MAX_E2TOPCURVE As Byte = 13
    Public Const MAX_E2DIMMODE As Byte = 7
    Public Const MAX_E2CHGRPS As Byte = 7
    Public Const MAX_E2RFPOW As Byte = 4
    Public Const MAX_E2DIMCURVE As Byte = 13
    Public Const MAX_E2DEVTYPE As Byte = 13

    ''' <summary>
    ''' Action codes placed in the last data byte of a send_action packet; each is a single bit
    ''' (128, 64, 32).
    ''' </summary>
    Public Const ACTION_HARD_RESET As Byte = 128
    Public Const ACTION_SEND_CONFIG As Byte = 64
    Public Const ACTION_GET_BATTV As Byte = 32

    ''' <summary>
    ''' MODE_DMX to MODE_FLKR_HSLW number 0 to 7, giving MODE_COUNT = 8. MODE_COLORMATCH_EN is bit
    ''' 7, outside that range, so adding it to any of them gives a distinct value.
    ''' </summary>
    Public Const MODE_DMX = 0
    Public Const MODE_HSLD = 1
    Public Const MODE_HSLW = 2
    Public Const MODE_FLKR_FFFD = 3
    Public Const MODE_FLKR_FFFF = 4
    Public Const MODE_FLKR_HSLD = 5
    Public Const MODE_FLKR_HSLF = 6
    Public Const MODE_FLKR_HSLW = 7
    Public Const MODE_COUNT = 8
    Public Const MODE_COLORMATCH_EN = 128

    Public Const PATCH_DMX = 0
    Public Const PATCH_FLKR = 1
    Public Const PATCH_HSL = 2

    Public Const DDDD = 0
    Public Const HSLD = 42
    Public Const HSLW = 170
    Public Const FFFD = 21
    Public Const FFFF = 85
    Public Const HSLF = 106
    Public Const FFFW = 149
    Public Const XFADE = 255

    ''' <summary>
    ''' Eight entries, as many as MODE_COUNT, each one of the named patch bytes above.
    ''' </summary>
    Public PATCH_SEL() As Byte = New Byte() {DDDD, XFADE, FFFD, FFFF, HSLD, HSLW, HSLD, HSLW}
    ''' <summary>
    ''' Five entries, indexes 0 to 4, the same range MAX_E2ACFREQ allows.
    ''' </summary>
    Public FREQ_SEL() As Byte = New Byte() {162, 181, 253, 255, 227}

    ''' <summary>
    ''' Outgoing packet buffer shared by every sender. Each builder overwrites it from byte 0 and
    ''' sends only the count it filled, so sends must not overlap. Its 68 bytes exactly fit
    ''' SendRC4MS2chanPacket, the largest packet.
    ''' </summary>
    Public DataBuffer(67) As Byte
    ''' <summary>
    ''' Reply buffer. get_E2data8_legacy reads 5 bytes into it, get_E2data8_UnitNum reads 6 and
    ''' RecConfigPacket reads length, so that length must not exceed 68. The contents stay there
    ''' after a read.
    ''' </summary>
    Public DataRecBuffer(67) As Byte
    ''' <summary>
    ''' 512 channel values. SendRC4MS2chanPacket sends them 64 at a time, group g covering indexes
    ''' 64*g to 64*g+63.
    ''' </summary>
    Public dmxOut(511) As Byte
    Public dmxIn(511) As Byte
    Public dmxGroupEn(8) As Boolean
    ''' <summary>
    ''' Last codes read by ReadIDs. It first presets the fixed codes to 0 and the updatable ones to
    ''' 65535; codes not reached after an earlier failure keep those presets.
    ''' </summary>
    Public ID0Fconf As UInt16 = 0
    Public ID0Uconf As UInt16 = 0
    Public ID1Fconf As UInt16 = 0
    Public ID1Uconf As UInt16 = 0
    Public ID2Fconf As UInt16 = 0
    Public ID2Uconf As UInt16 = 0

    Public RXTXTermType As Byte = 0


    ''' <summary>
    ''' Sends ACTION_HARD_RESET through send_action, which adds the unit number when the firmware
    ''' allows it; no reply is read.
    ''' </summary>
    Public Sub DeviceHardReset()
        send_action(ACTION_HARD_RESET)
    End Sub

    ''' <summary>
    ''' Firmware below 3000 or UnitNum 0 selects the packet without a unit number; otherwise the
    ''' packet is addressed to UnitNum. Both paths write, wait, read back through get_E2data8 and
    ''' retry until the byte matches.
    ''' </summary>
    Public Sub send_E2data8(ByVal E2addr As Byte, ByVal E2value As Byte)
        If (TorreZo.DeviceFirmwareVersion < 3000 Or UnitNum = 0) Then
            send_E2data8_legacy(E2addr, E2value)
        Else
            send_E2data8_unitnum(UnitNum, E2addr, E2value)
        End If
    End Sub

    ''' <summary>
    ''' Makes the same layout choice as send_E2data8; the addressed read goes to the global UnitNum.
    ''' </summary>
    Public Function get_E2data8(ByVal E2addr As Byte, ByVal max As Byte) As Byte
        If (TorreZo.DeviceFirmwareVersion < 3000 Or UnitNum = 0) Then
            ' Clamps the byte read to max; passing 255 leaves it unchanged. A failed read
            ' gives 0 whatever max is.
            Return Math.Min(get_E2data8_legacy(E2addr), max)
        Else
            Return Math.Min(get_E2data8_UnitNum(UnitNum, E2addr), max)
        End If
    End Function

    Public Sub send_action(ByVal action As Byte)
        If (TorreZo.DeviceFirmwareVersion < 3000 Or UnitNum = 0) Then
            send_action_legacy(action)
        Else
            send_action_UnitNum(UnitNum, action)
        End If
    End Sub

    ''' <summary>
    ''' Builds the 5-byte packet AA 5E 00 action checksum, sends it without reading any reply, then
    ''' waits E2WriteTime.
    ''' </summary>
    Public Sub send_action_legacy(ByVal action As Byte)
        ' Legacy function that does not contain unit num data in the packet
        Dim i As Byte
        Dim ChkSum As Single
        Dim tempstr As String

        tempstr = ""

        ' 170, the start byte every packet in this module begins with.
        DataBuffer(0) = Convert.ToInt32("AA", 16)
        DataBuffer(1) = Convert.ToInt32("5E", 16)
        DataBuffer(2) = 0
        DataBuffer(3) = action

        ChkSum = 0
        For i = 0 To 3
            ChkSum = ChkSum + DataBuffer(i)
        Next
        ' Checksum is the low byte of the sum of bytes 0 to 3, inverted. For action 128:
        ' 170+94+0+128 = 392, low byte 136, inverted 119.
        DataBuffer(4) = ((Math.Round(ChkSum) And &HFF) Xor &HFF)

        Try

            SendSerialPacket(DataBuffer, 0, 5)

            ' The debug text is built only after the send succeeds. In decimal mode each Str value
            ' carries its own leading space, and in hex mode the space is added here.
            For i = 0 To 4
                If (TorreZo.diagDec.Checked) Then
                    tempstr = tempstr & Str(DataBuffer(i))
                Else
                    tempstr = tempstr & " " & Hex(DataBuffer(i))
                End If
            Next

            TorreZo.DebugSend.Text = tempstr
            TorreZo.DebugSend.Refresh()
        Catch ex As Exception
            ComErrors = COM_ERROR
            TorreZo.not_connected()
            TorreZo.MessageGeneralComPort(ex.Message)
        End Try

        ' This wait runs even after a port exception, since it sits outside the Try.
        delay_ms(TorreZo.E2WriteTime.Value)  'Allow time for write

    End Sub

    ''' <summary>
    ''' 6-byte packet AA 5C unit 00 action, with the checksum over bytes 0 to 4. For example, unit 3
    ''' and action 64 give 170+92+3+0+64 = 329, low byte 73, inverted 182.
    ''' </summary>
    Public Sub send_action_UnitNum(ByVal UnitNum As Byte, ByVal action As Byte)
        ' Function that does contain unit num data in the packet
        Dim i As Byte
        Dim ChkSum As Single
        Dim tempstr As String

        tempstr = ""

        DataBuffer(0) = Convert.ToInt32("AA", 16)
        DataBuffer(1) = Convert.ToInt32("5C", 16)
        DataBuffer(2) = UnitNum
        DataBuffer(3) = 0
        DataBuffer(4) = action

        ChkSum = 0
        For i = 0 To 4
            ChkSum = ChkSum + DataBuffer(i)
        Next
        DataBuffer(5) = ((Math.Round(ChkSum) And &HFF) Xor &HFF)

        Try

            SendSerialPacket(DataBuffer, 0, 6)

            For i = 0 To 5
                If (TorreZo.diagDec.Checked) Then
                    tempstr = tempstr & Str(DataBuffer(i))
                Else
                    tempstr = tempstr & " " & Hex(DataBuffer(i))
                End If
            Next

            TorreZo.DebugSend.Text = tempstr
            TorreZo.DebugSend.Refresh()
        Catch ex As Exception
            ComErrors = COM_ERROR
            TorreZo.not_connected()
            TorreZo.MessageGeneralComPort(ex.Message)
        End Try

        delay_ms(TorreZo.E2WriteTime.Value)  'Allow time for write

    End Sub

    ''' <summary>
    ''' Rounds the value, then writes the low byte at E2addr and the high byte at E2addr+1, each as
    ''' its own verified write. For 513, E2addr gets 1 and E2addr+1 gets 2. Only the low 16 bits
    ''' reach the device, so 65536 writes 0 and 0.
    ''' </summary>
    Public Sub send_E2data16(ByVal E2addr As Byte, ByVal E2value16 As Single)
        send_E2data8(E2addr, Make8(Math.Round(E2value16), 0))
        send_E2data8(E2addr + 1, Make8(Math.Round(E2value16), 1))
    End Sub


    ''' <summary>
    ''' Opposite byte order: 513 puts 2 at E2addr and 1 at E2addr+1. get_E2data16_RevBytes reads
    ''' this layout back.
    ''' </summary>
    Public Sub send_E2data16_RevBytes(ByVal E2addr As Byte, ByVal E2value16 As Single)
        send_E2data8(E2addr, Make8(Math.Round(E2value16), 1))
        send_E2data8(E2addr + 1, Make8(Math.Round(E2value16), 0))
    End Sub

    ''' <summary>
    ''' Four verified writes with the lowest byte first: 0x12345678 stores 0x78, 0x56, 0x34, 0x12 at
    ''' E2addr to E2addr+3.
    ''' </summary>
    Public Sub send_E2data32(ByVal E2addr As Byte, ByVal E2value32 As Double)
        send_E2data8(E2addr, Make8(Math.Round(E2value32), 0))
        send_E2data8(E2addr + 1, Make8(Math.Round(E2value32), 1))
        send_E2data8(E2addr + 2, Make8(Math.Round(E2value32), 2))
        send_E2data8(E2addr + 3, Make8(Math.Round(E2value32), 3))
    End Sub

    ''' <summary>
    ''' Write packet AA 5F addr value 01 checksum. The 01 in byte 4 is what separates it from the
    ''' read request, which carries 00 00 there. returndata starts at 256, a value no byte can hold,
    ''' so the loop runs at least once unless WriteRetries is 0, in which case nothing is sent.
    ''' </summary>
    Public Sub send_E2data8_legacy(ByVal E2addr As Byte, ByVal E2value As Byte)
        Dim i As Byte
        Dim ChkSum As Single
        Dim tempstr As String = ""
        Dim retries As Byte
        Dim returndata As UInt16 = 256

        retries = Convert.ToByte(TorreZo.WriteRetries.Value)
        TorreZo.sendRetries.Text = Str(retries)
        TorreZo.sendRetries.Refresh()

        ' Ends once the read-back equals E2value or retries reach 0. Running out of retries
        ' reports nothing here; only what the reads put in ComErrors.
        Do While ((returndata <> E2value) And (retries <> 0))
            DataBuffer(0) = Convert.ToInt32("AA", 16)
            DataBuffer(1) = Convert.ToInt32("5F", 16)
            DataBuffer(2) = E2addr
            DataBuffer(3) = E2value
            DataBuffer(4) = 1

            ChkSum = 0
            For i = 0 To 4
                ChkSum = ChkSum + DataBuffer(i)
            Next
            DataBuffer(5) = ((Math.Round(ChkSum) And &HFF) Xor &HFF)

            Try
                ' Drops stale input so the read-back that follows sees only the reply to its own
                ' request.
                TorreZo.SerialPort.DiscardInBuffer()
                SendSerialPacket(DataBuffer, 0, 6)

                For i = 0 To 5
                    If (TorreZo.diagDec.Checked) Then
                        tempstr = tempstr & Str(DataBuffer(i))
                    Else
                        tempstr = tempstr & " " & Hex(DataBuffer(i))
                    End If
                Next

                TorreZo.DebugSend.Text = tempstr
                TorreZo.DebugSend.refresh()
            Catch ex As Exception
                ComErrors = COM_ERROR
                TorreZo.not_connected()
                TorreZo.MessageGeneralComPort(ex.Message)
            End Try

            delay_ms(TorreZo.E2WriteTime.Value)      'Allow time for write

            ' The 255 limit leaves the byte unclamped. A failed read returns 0, which ends the
            ' loop when E2value is 0, though ComErrors is still set.
            returndata = get_E2data8(E2addr, 255)     'Read the value back
            retries = retries - 1                                 'Decrement number of retries available
            TorreZo.sendRetries.Text = Str(retries)
            TorreZo.sendRetries.Refresh()
        Loop

        TorreZo.sendRetries.Text = ""
        TorreZo.sendRetries.Refresh()
    End Sub

    ''' <summary>
    ''' 7-byte write AA 5D unit addr value 01, with the checksum over bytes 0 to 5. It uses the same
    ''' loop, retry count and read-back as send_E2data8_legacy.
    ''' </summary>
    Public Sub send_E2data8_unitnum(ByVal UnitNum As Byte, ByVal E2addr As Byte, ByVal E2value As Byte)
        Dim i As Byte
        Dim ChkSum As Single
        Dim tempstr As String = ""
        Dim retries As Byte
        Dim returndata As UInt16 = 256

        retries = Convert.ToByte(TorreZo.WriteRetries.Value)
        TorreZo.sendRetries.Text = Str(retries)
        TorreZo.sendRetries.Refresh()

        Do While ((returndata <> E2value) And (retries <> 0))
            DataBuffer(0) = Convert.ToInt32("AA", 16)
            DataBuffer(1) = Convert.ToInt32("5D", 16)
            DataBuffer(2) = UnitNum
            DataBuffer(3) = E2addr
            DataBuffer(4) = E2value
            DataBuffer(5) = 1

            ChkSum = 0
            For i = 0 To 5
                ChkSum = ChkSum + DataBuffer(i)
            Next
            DataBuffer(6) = ((Math.Round(ChkSum) And &HFF) Xor &HFF)

            Try
                TorreZo.SerialPort.DiscardInBuffer()
                SendSerialPacket(DataBuffer, 0, 7)

                For i = 0 To 6
                    If (TorreZo.diagDec.Checked) Then
                        tempstr = tempstr & Str(DataBuffer(i))
                    Else
                        tempstr = tempstr & " " & hex(DataBuffer(i))
                    End If
                Next

                TorreZo.DebugSend.Text = tempstr
                TorreZo.DebugSend.refresh()
            Catch ex As Exception
                ComErrors = COM_ERROR
                TorreZo.not_connected()
                TorreZo.MessageGeneralComPort(ex.Message)
            End Try

            delay_ms(TorreZo.E2WriteTime.Value)      'Allow time for write

            returndata = get_E2data8(E2addr, 255)     'Read the value back
            retries = retries - 1                                 'Decrement number of retries available
            TorreZo.sendRetries.Text = Str(retries)
            TorreZo.sendRetries.Refresh()
        Loop

        TorreZo.sendRetries.Text = ""
        TorreZo.sendRetries.Refresh()
    End Sub

    ''' <summary>
    ''' Reads E2addr+1 as the high byte and E2addr as the low byte, matching send_E2data16, then
    ''' caps at max. Bytes 0x34 at E2addr and 0x12 at E2addr+1 give 0x1234 = 4660, which a max of
    ''' 1023 would cut to 1023. A failed byte read contributes 0.
    ''' </summary>
    Public Function get_E2data16(ByVal E2addr As Byte, ByVal max As UInt16) As UInt16
        Dim bytetempM As Byte
        Dim bytetempL As Byte
        Dim returnval As UInt16

        bytetempM = get_E2data8(E2addr + 1, 255)
        bytetempL = get_E2data8(E2addr, 255)   ' Two calls necessary for a 16 bit value   
        returnval = Make16(bytetempM, bytetempL)
        If (returnval > max) Then
            Return (max)
        Else
            Return (returnval)
        End If

    End Function

    ''' <summary>
    ''' Here E2addr holds the high byte: 0x12 at E2addr and 0x34 at E2addr+1 give 0x1234. No clamp
    ''' is applied.
    ''' </summary>
    Public Function get_E2data16_RevBytes(ByVal E2addr As Byte) As UInt16
        Dim bytetempM As Byte
        Dim bytetempL As Byte

        bytetempM = get_E2data8(E2addr + 1, 255)
        bytetempL = get_E2data8(E2addr, 255)   ' Two calls necessary for a 16 bit value   
        Return (Make16(bytetempL, bytetempM))
    End Function

    ''' <summary>
    ''' Reads from the highest offset down and joins the bytes with Make32, E2addr being the lowest
    ''' byte, which is the layout send_E2data32 writes.
    ''' </summary>
    Public Function get_E2data32(ByVal E2addr As Byte) As UInt32
        Dim bytetemp3 As Byte
        Dim bytetemp2 As Byte
        Dim bytetempM As Byte
        Dim bytetempL As Byte

        bytetemp3 = get_E2data8(E2addr + 3, 255)
        bytetemp2 = get_E2data8(E2addr + 2, 255)
        bytetempM = get_E2data8(E2addr + 1, 255)
        bytetempL = get_E2data8(E2addr, 255)
        Return (Make32(bytetemp3, bytetemp2, bytetempM, bytetempL))

    End Function

    ''' <summary>
    ''' Sends the request AA 5F addr 00 00 checksum, waits PacketReadDelay, then accepts only
    ''' exactly five waiting bytes. After ReadRetries failed tries it returns 0, sets ComErrors and
    ''' marks the form disconnected. A ReadRetries of 0 sends nothing and fails at once.
    ''' </summary>
    Public Function get_E2data8_legacy(ByVal E2addr As Byte) As Byte
        Dim i As Byte
        Dim tempstr As String
        Dim success As Boolean = False
        Dim ChkSum As Single
        Dim retries As Byte

        retries = Convert.ToByte(TorreZo.ReadRetries.Value)
        tempstr = ""
        TorreZo.recRetries.Text = Str(retries)
        TorreZo.recRetries.Refresh()

        Do While ((success = False) And (retries <> 0))
            DataBuffer(0) = Convert.ToInt32("AA", 16)
            DataBuffer(1) = Convert.ToInt32("5F", 16)
            DataBuffer(2) = E2addr
            DataBuffer(3) = 0
            DataBuffer(4) = 0

            ChkSum = 0
            For i = 0 To 4
                ChkSum = ChkSum + DataBuffer(i)
            Next
            DataBuffer(5) = ((Math.Round(ChkSum) And &HFF) Xor &HFF)

            Try
                TorreZo.SerialPort.DiscardInBuffer()
                SendSerialPacket(DataBuffer, 0, 6)

                For i = 0 To 5
                    If (TorreZo.diagDec.Checked) Then
                        tempstr = tempstr & Str(DataBuffer(i))
                    Else
                        tempstr = tempstr & " " & hex(DataBuffer(i))
                    End If
                Next

                TorreZo.DebugSend.Text = tempstr
                TorreZo.DebugSend.refresh()
            Catch ex As Exception
                ComErrors = COM_ERROR
                TorreZo.not_connected()
                TorreZo.MessageGeneralComPort(ex.Message)
            End Try

            tempstr = ""
            Try

                delay_ms(TorreZo.PacketReadDelay.Value)    'Allow time for transmitter to send the packet

                ' The count must be exact, so a late or partial reply, or extra bytes, counts as a
                ' failed try; Exit Try leaves success False.
                If (TorreZo.SerialPort.BytesToRead = 5) Then
                    TorreZo.SerialPort.Read(DataRecBuffer, 0, 5)                 'read the bytes from the serial port
                Else
                    Exit Try
                End If

                ' Bytes that arrive after the five are thrown away so they cannot be taken as the
                ' next reply.
                TorreZo.SerialPort.DiscardInBuffer()

                For i = 0 To 4
                    If (TorreZo.diagDec.Checked) Then
                        tempstr = tempstr & Str(DataRecBuffer(i))
                    Else
                        tempstr = tempstr & " " & hex(DataRecBuffer(i))
                    End If
                Next

                ChkSum = 0
                For i = 0 To 3
                    ChkSum = ChkSum + DataRecBuffer(i)
                Next
                ChkSum = ((Math.Round(ChkSum) Xor 255) And 255)

                ' A valid reply starts with 170 (the 0xAA start byte) and 177. It carries the value
                ' in byte 3 and the inverted-sum checksum of bytes 0 to 3 in byte 4.
                If (((DataRecBuffer(0) = 170) And (DataRecBuffer(1) = 177)) And (DataRecBuffer(4) = ChkSum)) Then
                    TorreZo.is_connected()
                    success = True
                Else
                    success = False
                End If

            Catch ex As Exception
                ComErrors = COM_ERROR
                TorreZo.not_connected()
                TorreZo.MessageGeneralComPort(ex.Message)
            End Try
            ' Retries drop on every pass, success or not; the loop condition ends it on success.
            retries = retries - 1                                 'Decrement number of retries available
            TorreZo.recRetries.Text = Str(retries)
            TorreZo.recRetries.Refresh()
            TorreZo.DebugRec.Text = tempstr
            TorreZo.DebugRec.Refresh()
        Loop

        TorreZo.recRetries.Text = ""
        TorreZo.recRetries.Refresh()

        If (success = True) Then
            TorreZo.is_connected()
            Return (DataRecBuffer(3))
        Else
            TorreZo.not_connected()
            ComErrors = COM_ERROR
            Return (0)
        End If
    End Function

    ''' <summary>
    ''' Sends the 7-byte request AA 5D unit addr 00 00 checksum. The 6-byte reply must start with
    ''' 170 and 178, holds the value in byte 4 and the inverted sum of bytes 0 to 4 in byte 5; bytes
    ''' 2 and 3 enter only the checksum. Retry, failure and zero-return behaviour match
    ''' get_E2data8_legacy.
    ''' </summary>
    Public Function get_E2data8_UnitNum(ByVal UnitNum As Byte, ByVal E2addr As Byte) As Byte
        Dim i As Byte
        Dim tempstr As String
        Dim success As Boolean = False
        Dim ChkSum As Single
        Dim retries As Byte

        retries = Convert.ToByte(TorreZo.ReadRetries.Value)
        tempstr = ""
        TorreZo.recRetries.Text = Str(retries)
        TorreZo.recRetries.Refresh()

        Do While ((success = False) And (retries <> 0))
            DataBuffer(0) = Convert.ToInt32("AA", 16)
            DataBuffer(1) = Convert.ToInt32("5D", 16)
            DataBuffer(2) = UnitNum
            DataBuffer(3) = E2addr
            DataBuffer(4) = 0
            DataBuffer(5) = 0

            ChkSum = 0
            For i = 0 To 5
                ChkSum = ChkSum + DataBuffer(i)
            Next
            DataBuffer(6) = ((Math.Round(ChkSum) And &HFF) Xor &HFF)

            Try
                TorreZo.SerialPort.DiscardInBuffer()
                SendSerialPacket(DataBuffer, 0, 7)

                For i = 0 To 6
                    If (TorreZo.diagDec.Checked) Then
                        tempstr = tempstr & Str(DataBuffer(i))
                    Else
                        tempstr = tempstr & " " & Hex(DataBuffer(i))
                    End If
                Next

                TorreZo.DebugSend.Text = tempstr
                TorreZo.DebugSend.Refresh()
            Catch ex As Exception
                ComErrors = COM_ERROR
                TorreZo.not_connected()
                TorreZo.MessageGeneralComPort(ex.Message)
            End Try

            tempstr = ""
            Try

                delay_ms(TorreZo.PacketReadDelay.Value)    'Allow time for transmitter to send the packet

                If (TorreZo.SerialPort.BytesToRead = 6) Then
                    TorreZo.SerialPort.Read(DataRecBuffer, 0, 6)                 'read the bytes from the serial port
                Else
                    Exit Try
                End If

                TorreZo.SerialPort.DiscardInBuffer()

                For i = 0 To 5
                    If (TorreZo.diagDec.Checked) Then
                        tempstr = tempstr & Str(DataRecBuffer(i))
                    Else
                        tempstr = tempstr & " " & Hex(DataRecBuffer(i))
                    End If
                Next

                ChkSum = 0
                For i = 0 To 4
                    ChkSum = ChkSum + DataRecBuffer(i)
                Next
                ChkSum = ((Math.Round(ChkSum) Xor 255) And 255)

                If (((DataRecBuffer(0) = 170) And (DataRecBuffer(1) = 178)) And (DataRecBuffer(5) = ChkSum)) Then
                    TorreZo.is_connected()
                    success = True
                Else
                    success = False
                End If

            Catch ex As Exception
                ComErrors = COM_ERROR
                TorreZo.not_connected()
                TorreZo.MessageGeneralComPort(ex.Message)
            End Try
            retries = retries - 1                                 'Decrement number of retries available
            TorreZo.recRetries.Text = Str(retries)
            TorreZo.recRetries.Refresh()
            TorreZo.DebugRec.Text = tempstr
            TorreZo.DebugRec.Refresh()
        Loop

        TorreZo.recRetries.Text = ""
        TorreZo.recRetries.Refresh()

        If (success = True) Then
            TorreZo.is_connected()
            Return (DataRecBuffer(4))
        Else
            TorreZo.not_connected()
            ComErrors = COM_ERROR
            Return (0)
        End If
    End Function

    ''' <summary>
    ''' Packs the top four bits of time and the low bit of each LED argument into one byte. For
    ''' example, time 100 with led0=1 and led3=1 gives (100 And 240) + 1 + 8 = 105. The packet is AA
    ''' 5E byte 00 checksum: the header of send_action_legacy with the data in position 2 instead of
    ''' 3. No reply is read.
    ''' </summary>
    Public Sub send_LED_write(ByVal led0 As Byte, ByVal led1 As Byte, ByVal led2 As Byte, ByVal led3 As Byte, ByVal time As Byte)
        Dim i As Byte
        Dim ChkSum As Single
        Dim tempstr As String = ""
        Dim tempbyte As Byte

        tempbyte = CByte(((time And 240) + (led0 And 1) * 1 + (led1 And 1) * 2 + (led2 And 1) * 4 + (led3 And 1) * 8) And &HFF)
        DataBuffer(0) = Convert.ToInt32("AA", 16)
        DataBuffer(1) = Convert.ToInt32("5E", 16)
        DataBuffer(2) = tempbyte
        DataBuffer(3) = 0


        ChkSum = 0
        For i = 0 To 3
            ChkSum = ChkSum + DataBuffer(i)
        Next
        DataBuffer(4) = ((Math.Round(ChkSum) And &HFF) Xor &HFF)

        Try
            SendSerialPacket(DataBuffer, 0, 5)
            For i = 0 To 4
                If (TorreZo.diagDec.Checked) Then
                    tempstr = tempstr & Str(DataBuffer(i))
                Else
                    tempstr = tempstr & " " & Hex(DataBuffer(i))
                End If
            Next
            TorreZo.DebugSend.Text = tempstr
            TorreZo.DebugSend.Refresh()
        Catch ex As Exception
            ComErrors = COM_ERROR
            TorreZo.not_connected()
            TorreZo.MessageGeneralComPort(ex.Message)
        End Try

        ' The wait uses the whole time value, not just the four bits sent, so time 100 waits 105
        ' ms.
        delay_ms(5 + time) 'Time required for packet to be sent + time for LED response
    End Sub

    ''' <summary>
    ''' Reads a reply of exactly length bytes but sends nothing itself, so the caller must have sent
    ''' the request just before. The last byte must equal the inverted low byte of the sum of the
    ''' others. The result shows only in DebugRec, the connected state and ComErrors; the bytes stay
    ''' in DataRecBuffer for the caller.
    ''' </summary>
    Public Sub RecConfigPacket(ByVal length As Byte)
        Dim i As Byte = 0
        Dim ChkSum As Single
        Dim tempstr As String = ""

        Try
            delay_ms(TorreZo.PacketReadDelay.Value)    'Allow time for transmitter to send the packet

            If (TorreZo.SerialPort.BytesToRead = length) Then
                TorreZo.SerialPort.Read(DataRecBuffer, 0, length)                 'read the bytes from the serial port
                TorreZo.SerialPort.DiscardInBuffer()
            Else
                TorreZo.DebugRec.Text = TorreZo.DebugRec.Text & " (fail)"
                TorreZo.not_connected()
                ComErrors = COM_ERROR
                Exit Sub
            End If

            ' This first pass only builds the debug text. Its sum is discarded and recomputed
            ' below without the checksum byte.
            ChkSum = 0
            For i = 0 To length - 1
                ChkSum = ChkSum + DataRecBuffer(i)
                If (TorreZo.diagDec.Checked) Then
                    tempstr = tempstr & Str(DataRecBuffer(i))
                Else
                    tempstr = tempstr & " " & Hex(DataRecBuffer(i))
                End If
            Next
            TorreZo.DebugRec.Text = tempstr
            TorreZo.DebugRec.Refresh()


            ChkSum = 0
            For i = 0 To length - 2
                ChkSum = ChkSum + DataRecBuffer(i)
            Next
            ChkSum = ((Math.Round(ChkSum) Xor 255) And 255)

            If (ChkSum = DataRecBuffer(length - 1)) Then
                TorreZo.is_connected()
                TorreZo.DebugRec.Text = TorreZo.DebugRec.Text & " (good)"
            Else
                TorreZo.DebugRec.Text = TorreZo.DebugRec.Text & " (fail)"
                TorreZo.not_connected()
                ComErrors = COM_ERROR
            End If
        Catch ex As Exception
            ComErrors = COM_ERROR
            TorreZo.not_connected()
            TorreZo.MessageGeneralComPort(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For each of the three IDs, writes the UpDwn value to both the fixed and the updatable slot,
    ''' reads each back, and shows PASS only when both match. It stops at the first step that leaves
    ''' ComErrors set, leaving later displays untouched and the progress bar short of 100.
    ''' </summary>
    Public Sub WriteIDs()
        Dim ID0FbakConf As Single = 0
        Dim ID0UbakConf As Single = 0
        Dim ID1FbakConf As Single = 0
        Dim ID1UbakConf As Single = 0
        Dim ID2FbakConf As Single = 0
        Dim ID2UbakConf As Single = 0

        TorreZo.progBar.Value = 10

        send_E2data16(E2ID0F, TorreZo.UpDwnID0.Value)                'Write ID0 Fixed
        ID0FbakConf = get_E2data16(E2ID0F, 65535)                        'Read back ID0 Fixed
        If ComErrors <> COM_NO_ERRORS Then Exit Sub

        TorreZo.ID0F.Text = Hex(ID0FbakConf)
        TorreZo.ID0F.Refresh()
        TorreZo.IncProgBar(5)

        send_E2data16(E2ID0U, TorreZo.UpDwnID0.Value)                'Write ID0 Updatable
        ID0UbakConf = get_E2data16(E2ID0U, 65535)                        'Read back ID0 Updatable
        If ComErrors <> COM_NO_ERRORS Then Exit Sub

        TorreZo.ID0U.Text = Hex(ID0UbakConf)
        TorreZo.ID0U.Refresh()
        TorreZo.IncProgBar(5)

        ' A mismatch in either slot shows FAIL, even after the write loop has already retried.
        If ((ID0FbakConf = TorreZo.UpDwnID0.Value) And (ID0UbakConf = TorreZo.UpDwnID0.Value)) Then
            TorreZo.ID0conf.Text = "PASS"
            TorreZo.ID0conf.ForeColor = Color.Green
        Else
            TorreZo.ID0conf.Text = "FAIL"
            TorreZo.ID0conf.ForeColor = Color.Red
        End If
        TorreZo.ID0conf.Refresh()
        TorreZo.IncProgBar(5)

        send_E2data16(E2ID1F, TorreZo.UpDwnID1.Value)                'Write ID1 Fixed
        ID1FbakConf = get_E2data16(E2ID1F, 65535)                       'Read back ID1 Fixed
        If ComErrors <> COM_NO_ERRORS Then Exit Sub

        TorreZo.ID1F.Text = Hex(ID1FbakConf)                        'Display results
        TorreZo.ID1F.Refresh()
        TorreZo.IncProgBar(5)

        send_E2data16(E2ID1U, TorreZo.UpDwnID1.Value)                'Write ID1 Updatable
        ID1UbakConf = get_E2data16(E2ID1U, 65535)                       'Read back ID1 Updatable
        If ComErrors <> COM_NO_ERRORS Then Exit Sub

        TorreZo.ID1U.Text = Hex(ID1UbakConf)                        'Display results
        TorreZo.ID1U.Refresh()
        TorreZo.IncProgBar(5)

        If ((ID1FbakConf = TorreZo.UpDwnID1.Value) And (ID1UbakConf = TorreZo.UpDwnID1.Value)) Then
            TorreZo.ID1conf.Text = "PASS"
            TorreZo.ID1conf.ForeColor = Color.Green
        Else
            TorreZo.ID1conf.Text = "FAIL"                               'Confirm results
            TorreZo.ID1conf.ForeColor = Color.Red
        End If
        TorreZo.ID1conf.Refresh()
        TorreZo.IncProgBar(5)

        send_E2data16(E2ID2F, TorreZo.UpDwnID2.Value)                'Write ID2 Fixed
        ID2FbakConf = get_E2data16(E2ID2F, 65535)                       'Read back ID2 Fixed
        If ComErrors <> COM_NO_ERRORS Then Exit Sub

        TorreZo.ID2F.text = Hex(ID2FbakConf)                         'Display results
        TorreZo.ID2F.refresh()
        TorreZo.IncProgBar(5)

        send_E2data16(E2ID2U, TorreZo.UpDwnID2.Value)                'Write ID2 Updatable
        ID2UbakConf = get_E2data16(E2ID2U, 65535)                       'Read back ID2 Updatable
        If ComErrors <> COM_NO_ERRORS Then Exit Sub

        TorreZo.ID2U.text = Hex(ID2UbakConf)                         'Display results
        TorreZo.ID2U.refresh()
        TorreZo.IncProgBar(5)

        If ((ID2FbakConf = TorreZo.UpDwnID2.Value) And (ID2UbakConf = TorreZo.UpDwnID2.Value)) Then
            TorreZo.ID2conf.Text = "PASS"
            TorreZo.ID2conf.ForeColor = Color.Green
        Else
            TorreZo.ID2conf.Text = "FAIL"
            TorreZo.ID2conf.ForeColor = Color.Red
        End If
        TorreZo.ID2conf.Refresh()
        TorreZo.progBar.Value = 100
    End Sub

    ''' <summary>
    ''' Reads the fixed and updatable codes of each ID in turn, each next ID nested inside the
    ''' success check of the one before. A failure therefore leaves the later controls disabled and
    ''' their globals at the presets. The fixed code goes into AvailIDs and the updatable code into
    ''' the UpDwn control.
    ''' </summary>
    Public Sub ReadIDs()
        ID0Fconf = 0                                                    'Initialize Values
        ID0Uconf = 65535
        ID1Fconf = 0
        ID1Uconf = 65535
        ID2Fconf = 0
        ID2Uconf = 65535

        TorreZo.UpDwnID0.Enabled = False                             'Disable enties while reading
        TorreZo.UpDwnID0.Refresh()

        TorreZo.UpDwnID1.Enabled = False
        TorreZo.UpDwnID1.Refresh()

        TorreZo.UpDwnID2.Enabled = False
        TorreZo.UpDwnID2.Refresh()

        ' Both halves are read before the single ComErrors check, so a failure in the first still
        ' lets the second read run.
        ID0Fconf = get_E2data16(E2ID0F, 65535)                          'Read ID0 Fixed code
        ID0Uconf = get_E2data16(E2ID0U, 65535)                          'Read ID0 Updatable code
        If ComErrors = COM_NO_ERRORS Then
            TorreZo.AvailIDs(0) = ID0Fconf                            'load combo box with region 1
            TorreZo.ID0F.Text = Hex(ID0Fconf)
            TorreZo.ID0U.Text = Hex(ID0Uconf)
            TorreZo.UpDwnID0.Value = ID0Uconf
            TorreZo.UpDwnID0.Enabled = True
            TorreZo.UpDwnID0.Refresh()
            TorreZo.IncProgBar(1)
            ID1Fconf = get_E2data16(E2ID1F, 65535)                      'Read ID1 Fixed code
            ID1Uconf = get_E2data16(E2ID1U, 65535)                      'Read ID1 Updatable code
            If ComErrors = COM_NO_ERRORS Then

                TorreZo.AvailIDs(1) = ID1Fconf                        'load combo box with region 1
                TorreZo.ID1F.Text = Hex(ID1Fconf)
                TorreZo.ID1U.Text = Hex(ID1Uconf)
                TorreZo.UpDwnID1.Value = ID1Uconf
                TorreZo.UpDwnID1.Enabled = True
                TorreZo.UpDwnID1.Refresh()
                TorreZo.IncProgBar(1)
                ID2Fconf = get_E2data16(E2ID2F, 65535)                  'Read ID2 Fixed code
                ID2Uconf = get_E2data16(E2ID2U, 65535)                  'Read ID2 Updatable code
                If ComErrors = COM_NO_ERRORS Then
                    TorreZo.AvailIDs(2) = ID2Fconf                    'load combo box with region 2
                    TorreZo.ID2F.Text = Hex(ID2Fconf)
                    TorreZo.ID2U.Text = Hex(ID2Uconf)
                    TorreZo.UpDwnID2.Value = ID2Uconf
                    TorreZo.UpDwnID2.Enabled = True
                    TorreZo.UpDwnID2.Refresh()
                    TorreZo.IncProgBar(1)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' For 0 To repeats runs repeats + 1 times, so 0 still flashes one pair. Each pair alternates
    ''' LEDs 1 and 2 with LEDs 0 and 3, and the final call turns all four off.
    ''' </summary>
    Public Sub send_light_show(ByVal repeats As Byte, ByVal time As Byte)
        Dim i As Byte

        For i = 0 To repeats
            send_LED_write(0, 1, 1, 0, time)
            send_LED_write(1, 0, 0, 1, time)
        Next

        send_LED_write(0, 0, 0, 0, time)
    End Sub

    Public Sub WriteType()

        send_E2data8(E2DEVTYPE, TorreZo.DevType.SelectedIndex)             'write Device Type to EEPROM

    End Sub

    Public Sub WriteTxRx()
        send_E2data8(E2MODE, TorreZo.TxRx.SelectedIndex)             'write Tx/Rx mode to EEPROM

    End Sub

    ''' <summary>
    ''' Puts the enable flag in bit 9 (&amp;H200) and the channel, stored one lower, in the low nine
    ''' bits. Channel 100 enabled gives 99 + 512 = 611.
    ''' </summary>
    Public Sub WriteGlobalEn()
        Dim val As Integer

        If (TorreZo.chkGlebEn.Checked) Then
            val = &H200
        Else
            val = 0
        End If

        send_E2data16(E2GLOBDISCHAN, TorreZo.GlobEnDMX.Value - 1 + val)
    End Sub

    ''' <summary>
    ''' Reverses WriteGlobalEn: the 1023 cap keeps ten bits, Temps &gt;&gt; 9 gives the flag, and
    ''' the low nine bits plus one give the channel, so 611 reads as enabled, channel 100. A failed
    ''' read gives 0, shown as disabled, channel 1.
    ''' </summary>
    Public Sub ReadGlobalEn()
        Dim Temps As Integer
        Dim TempAddr As Integer
        Dim GlobEn As Integer

        Temps = get_E2data16(E2GLOBDISCHAN, 1023)

        GlobEn = (Temps >> 9)
        TempAddr = (Temps And 511) + 1

        If (GlobEn = 1) Then
            TorreZo.chkGlebEn.Checked = True
            TorreZo.GlobEnDMX.Enabled = True
        Else
            TorreZo.chkGlebEn.Checked = False
            TorreZo.GlobEnDMX.Enabled = False
        End If
        TorreZo.GlobEnDMX.Value = TempAddr

    End Sub

    Public Sub WriteIDsel()
        send_E2data8(E2IDSEL, TorreZo.IDsel.SelectedIndex)             'write ID Selection to EEPROM
    End Sub

    Public Sub WriteRFpow()
        send_E2data8(E2RFPOW, TorreZo.RFpow.SelectedIndex)             'write RF power to EEPROM
    End Sub

    Public Sub WriteChGroups()
        send_E2data8(E2CHGRPS, TorreZo.ChGroups.SelectedIndex)             'write Channel groups Selection to EEPROM
    End Sub

    ''' <summary>
    ''' Writes the global UnitNum to E2UNITNUM with send_E2data8_legacy, whose packet carries no
    ''' unit number. It does so only after the user confirms with OK.
    ''' </summary>
    Public Sub WriteUnitNum()
        If (MsgBox("You should only have ONE device powered up and active" & vbNewLine & _
                   "when setting a new Unit Num.  Do you want to proceed" & vbNewLine & _
                   "with setting it to Unit Num" & Str(UnitNum) & "?", MsgBoxStyle.OkCancel, "Set Unit Num?" _
                   ) = MsgBoxResult.Ok) Then
            send_E2data8_legacy(E2UNITNUM, UnitNum)
        End If
    End Sub


    ''' <summary>
    ''' The stored value is one less than the control shows, so channel 1 is written as 0, a 16-bit
    ''' value with the low byte first.
    ''' </summary>
    Public Sub WriteDimAdmx()
        send_E2data16(E2DIM0CHAN, TorreZo.dimAdmx.Value - 1)            'write dim A channel to EEPROM
    End Sub

    Public Sub WriteDimAcurve()
        send_E2data8(E2DIM0CURVE, TorreZo.DimAcurve.SelectedIndex)                   'write dim A curve to EEPROM
    End Sub

    Public Sub WriteDimBdmx()
        send_E2data16(E2DIM1CHAN, TorreZo.dimBdmx.Value - 1)            'write dim B channel to EEPROM
    End Sub

    Public Sub WriteDimBcurve()
        send_E2data8(E2DIM1CURVE, TorreZo.DimBcurve.SelectedIndex)                   'write dim B curve to EEPROM
    End Sub

    Public Sub WriteDimCdmx()
        send_E2data16(E2DIM2CHAN, TorreZo.dimCdmx.Value - 1)            'write dim C channel to EEPROM
    End Sub

    Public Sub WriteDimCcurve()
        send_E2data8(E2DIM2CURVE, TorreZo.DimCcurve.SelectedIndex)                   'write dim C curve to EEPROM
    End Sub

    Public Sub WriteDimDdmx()
        send_E2data16(E2DIM3CHAN, TorreZo.dimDdmx.Value - 1)            'write dim D channel to EEPROM
    End Sub

    Public Sub WriteDimDcurve()
        send_E2data8(E2DIM3CURVE, TorreZo.DimDcurve.SelectedIndex)                   'write dim D curve to EEPROM
    End Sub

    ''' <summary>
    ''' Reads the 20 bytes from E2SERNUM one at a time. LimitRange clamps each to printable ASCII 32
    ''' to 126, so a byte of 0 becomes a space and 255 becomes '~', and then the padding is trimmed.
    ''' Any read failure clears the box and stops.
    ''' </summary>
    Public Sub ReadSerNum()
        Dim SerNum As Byte
        Dim i As Byte
        Dim tempstr As String = "                    "    '20 spaces used for Serial #

        TorreZo.SerNum.Text = tempstr
        TorreZo.SerNum.Refresh()

        For i = 0 To 19
            SerNum = get_E2data8(E2SERNUM + i, 255)
            If ComErrors <> COM_NO_ERRORS Then
                TorreZo.SerNum.Text = ""
                TorreZo.SerNum.Refresh()
                Exit Sub
            End If
            SerNum = LimitRange(SerNum, 32, 126)                    'Limits Serial # chars to within  ascii letters
            ' The Mid statement overwrites character i+1 in place, keeping the string 20
            ' characters long.
            Mid(tempstr, i + 1, 1) = Chr(SerNum)                    'replace selected characters in string
            TorreZo.IncProgBar(1)
        Next

        TorreZo.SerNum.Text = tempstr.Trim                              'Display contents in Serial Num box
        TorreZo.SerNum.Refresh()

    End Sub

    ''' <summary>
    ''' Writes exactly 20 positions from E2SERNUM on, one verified write each, stopping at the first
    ''' error.
    ''' </summary>
    Public Sub WriteSerNum()
        Dim i As Integer
        Dim SerNum As Char

        For i = 0 To 19
            SerNum = Mid(TorreZo.SerNum.Text, i + 1, 1)              'take one character from Serial Number
            If SerNum = "" Then SerNum = " "                            'if a character is empty then sub a blank
            send_E2data8(E2SERNUM + i, Asc(SerNum))                     'send char to EEPROM
            If ComErrors <> COM_NO_ERRORS Then Exit Sub
            TorreZo.IncProgBar(2)
        Next

        ' When auto-increment is checked, waits two seconds and bumps the number shown on screen;
        ' the new value is not written to the device here.
        If (TorreZo.chkAutoInc.Checked) Then
            delay_ms(2000)
            Incr_SerialNum()
        End If
    End Sub


    ''' <summary>
    ''' Works on the last six characters of the trimmed text when there are at least six. They are
    ''' parsed with Val, incremented and written back as six digits, wrapping 999999 to 100000;
    ''' 'AB123456' becomes 'AB123457'. Text of five characters or fewer is left alone.
    ''' </summary>
    Public Sub Incr_SerialNum()
        Dim i As Integer
        Dim SerNum As String

        TorreZo.progBar.Value = 0                                    'pre-place progress bar at 0
        TorreZo.SerNum.Text = TorreZo.SerNum.Text.Trim                           'Ensure that the string has no leading or trailing spaces
        If Len(TorreZo.SerNum.Text) > 5 Then
            ' Mid from position Len-5 (1-based) gives the last six characters: for an 8-character
            ' text it starts at position 3.
            SerNum = Mid(TorreZo.SerNum.Text, Len(TorreZo.SerNum.Text) - 5)       'take the last 6 characters
            ' Val reads only leading digits, so non-numeric text gives 0, which becomes 000001.
            i = Val(SerNum)                                             'convert the last 6 digits to numeric type
            i = i + 1                                                   'increment value
            If i > 999999 Then                                          'limit range
                i = 100000
            End If
            SerNum = Format(i, "000000")                                'change value to a 6-digit string
            Mid(TorreZo.SerNum.Text, Len(TorreZo.SerNum.Text) - 5) = SerNum                    'display values on screen
            TorreZo.progBar.Refresh()
            TorreZo.SerNum.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Decrements values above 100000 and wraps 100000 to 999999. Values below 100000 are written
    ''' back unchanged, padded to six digits, so '000042' stays '000042'.
    ''' </summary>
    Public Sub Decr_SerialNum()
        Dim i As Integer
        Dim SerNum As String

        TorreZo.progBar.Value = 0                                    'pre-place progress bar at 0
        TorreZo.SerNum.Text = TorreZo.SerNum.Text.Trim                           'Ensure that the string has no leading or trailing spaces
        If Len(TorreZo.SerNum.Text) > 5 Then
            SerNum = Mid(TorreZo.SerNum.Text, Len(TorreZo.SerNum.Text) - 5)       'take the last 6 characters
            i = Val(SerNum)                                             'convert the last 6 digits to numeric type
            If i > 100000 Then
                i = i - 1                                               'decrement value
            ElseIf i = 100000 Then
                i = 999999
            End If
            SerNum = Format(i, "000000")                                'change value to a 6-digit string
            Mid(TorreZo.SerNum.Text, Len(TorreZo.SerNum.Text) - 5) = SerNum                    'display values on screen
            TorreZo.progBar.Refresh()
            TorreZo.SerNum.Refresh()
        End If
    End Sub


    ''' <summary>
    ''' Same 20-byte read, clamp and trim as ReadSerNum, starting at E2DEVNAME.
    ''' </summary>
    Public Sub ReadDevName()
        Dim DevName As Byte
        Dim i As Byte
        Dim tempstr As String = "                    "    '20 spaces used for Device Name

        TorreZo.DevName.Text = tempstr
        TorreZo.DevName.Refresh()

        For i = 0 To 19
            DevName = get_E2data8(E2DEVNAME + i, 255)
            If ComErrors <> COM_NO_ERRORS Then
                TorreZo.DevName.Text = ""
                TorreZo.DevName.Refresh()
                Exit Sub
            End If
            DevName = LimitRange(DevName, 32, 126)                    'Limits Device Name chars to within  ascii letters
            Mid(tempstr, i + 1, 1) = Chr(DevName)                    'replace selected characters in string
            TorreZo.IncProgBar(1)
        Next

        TorreZo.DevName.Text = tempstr.Trim                              'Display contents in Device Name box
        TorreZo.DevName.Refresh()

    End Sub

    ''' <summary>
    ''' Same 20-position write as WriteSerNum at E2DEVNAME, with one progress step per byte and no
    ''' auto-increment.
    ''' </summary>
    Public Sub WriteDevName()
        Dim i As Integer
        Dim DevName As Char

        For i = 0 To 19
            DevName = Mid(TorreZo.DevName.Text, i + 1, 1)              'take one character from Device Name
            If DevName = "" Then DevName = " "                            'if a character is empty then sub a blank
            send_E2data8(E2DEVNAME + i, Asc(DevName))                     'send char to EEPROM
            If ComErrors <> COM_NO_ERRORS Then Exit Sub
            TorreZo.IncProgBar(1)
        Next
    End Sub

    ''' <summary>
    ''' Returns Chan when the box is checked and 0 otherwise. With no declared return type the
    ''' result is an Object, converted where WriteATSC multiplies it.
    ''' </summary>
    Public Function TestCheckBox(ByVal input As CheckBox, ByVal Chan As Byte)
        If (input.Checked) Then
            Return Chan
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Maps boxes ChEn11 to ChEn26 onto bits 0 to 15, then the &amp;H1FFE mask keeps only bits 1 to
    ''' 12, so only ChEn12 to ChEn23 are stored. For example, ChEn11 and ChEn12 checked give 3,
    ''' masked to 2. E2ATCH is then set to 0.
    ''' </summary>
    Public Sub WriteATSC()
        Dim temp As UInt16 = 0

        temp += TestCheckBox(TorreZo.ChEn11, 1) * (1 << 0)
        temp += TestCheckBox(TorreZo.ChEn12, 1) * (1 << 1)
        temp += TestCheckBox(TorreZo.ChEn13, 1) * (1 << 2)
        temp += TestCheckBox(TorreZo.ChEn14, 1) * (1 << 3)
        temp += TestCheckBox(TorreZo.ChEn15, 1) * (1 << 4)
        temp += TestCheckBox(TorreZo.ChEn16, 1) * (1 << 5)
        temp += TestCheckBox(TorreZo.ChEn17, 1) * (1 << 6)
        temp += TestCheckBox(TorreZo.ChEn18, 1) * (1 << 7)
        temp += TestCheckBox(TorreZo.ChEn19, 1) * (1 << 8)
        temp += TestCheckBox(TorreZo.ChEn20, 1) * (1 << 9)
        temp += TestCheckBox(TorreZo.ChEn21, 1) * (1 << 10)
        temp += TestCheckBox(TorreZo.ChEn22, 1) * (1 << 11)
        temp += TestCheckBox(TorreZo.ChEn23, 1) * (1 << 12)
        temp += TestCheckBox(TorreZo.ChEn24, 1) * (1 << 13)
        temp += TestCheckBox(TorreZo.ChEn25, 1) * (1 << 14)
        temp += TestCheckBox(TorreZo.ChEn26, 1) * (1 << 15)
        temp = temp And &H1FFE

        send_E2data16(E2ATSC, temp)
        send_E2data8(E2ATCH, 0)

    End Sub

    ''' <summary>
    ''' Every packet in this module goes through here, so each send adds PACK_END_DELAY. Exceptions
    ''' from Write pass to the caller's Try.
    ''' </summary>
    Public Sub SendSerialPacket(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
        TorreZo.SerialPort.Write(buffer, offset, count)
        delay_ms(PACK_END_DELAY)
    End Sub

    ''' <summary>
    ''' Nine bytes: 170, 89, 0, PackPeriod as three bytes high first, ChanCount as two bytes high
    ''' first, then the 8-bit inverted sum of bytes 0 to 7. PackPeriod 25000 (0x0061A8) gives 0x00
    ''' 0x61 0xA8, and ChanCount 512 gives 2 and 0. No reply is read.
    ''' </summary>
    Public Sub SendDMXconfigPacket(ByVal PackPeriod As Integer, ByVal ChanCount As UInt16)
        Dim i As Byte
        Dim ChkSum As UInt16

        DataBuffer(0) = 170
        DataBuffer(1) = 89
        DataBuffer(2) = 0
        DataBuffer(3) = Make8(PackPeriod, 2)
        DataBuffer(4) = Make8(PackPeriod, 1)
        DataBuffer(5) = Make8(PackPeriod, 0)
        DataBuffer(6) = Make8(ChanCount, 1)
        DataBuffer(7) = Make8(ChanCount, 0)

        ChkSum = 0
        For i = 0 To 7
            ChkSum = ChkSum + DataBuffer(i)
        Next
        ' And binds tighter than Xor in Visual Basic, so this is (sum And &HFF) Xor &HFF, the same
        ' checksum the other packets use.
        DataBuffer(8) = ChkSum And &HFF Xor &HFF

        Try
            TorreZo.SerialPort.DiscardInBuffer()
            SendSerialPacket(DataBuffer, 0, 9)
        Catch ex As Exception
            ComErrors = COM_ERROR
            TorreZo.not_connected()
            TorreZo.MessageGeneralComPort(ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' 68 bytes: 170, then 80 + Group, the 64 dmxOut values of that group, and the 16-bit inverted
    ''' sum high byte first. Group 2 sends header 82 and dmxOut(128) to dmxOut(191). Group must be 0
    ''' to 7; a higher one indexes past dmxOut before the Try.
    ''' </summary>
    Public Sub SendRC4MS2chanPacket(ByVal Group As Byte)
        Dim ChkSum As UInt16 = 0
        Dim i As Byte

        DataBuffer(0) = 170
        ChkSum = ChkSum + DataBuffer(0)
        DataBuffer(1) = 80 + Group
        ChkSum = ChkSum + DataBuffer(1)

        For i = 0 To 63   'Loads packet with 64 bytes of DMX data
            DataBuffer(2 + i) = dmxOut(Group * 64 + i)
            ChkSum = ChkSum + DataBuffer(2 + i)
        Next

        ' The sum of 66 bytes is at most 16830, so it fits UInt16; masking then inverting gives
        ' 65535 minus the sum, e.g. 5000 becomes 60535.
        ChkSum = ChkSum And &HFFFF Xor &HFFFF                'calculate the checksum
        DataBuffer(66) = Make8(ChkSum, 1)
        DataBuffer(67) = Make8(ChkSum, 0)

        Try
            TorreZo.SerialPort.DiscardInBuffer()         'dont check for FOE condition in transmit
            SendSerialPacket(DataBuffer, 0, 68)
        Catch ex As Exception
            ComErrors = COM_ERROR
            TorreZo.not_connected()
            TorreZo.MessageGeneralComPort(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Eight verified byte writes at E2CHMASK900 to E2CHMASK900 + 7. Read900mask reads the same
    ''' bytes back unclamped, a failed read showing 0.
    ''' </summary>
    Public Sub Write900mask()
        send_E2data8(E2CHMASK900, TorreZo.FHSSmask0.Value)
        send_E2data8(E2CHMASK900 + 1, TorreZo.FHSSmask1.Value)
        send_E2data8(E2CHMASK900 + 2, TorreZo.FHSSmask2.Value)
        send_E2data8(E2CHMASK900 + 3, TorreZo.FHSSmask3.Value)
        send_E2data8(E2CHMASK900 + 4, TorreZo.FHSSmask4.Value)
        send_E2data8(E2CHMASK900 + 5, TorreZo.FHSSmask5.Value)
        send_E2data8(E2CHMASK900 + 6, TorreZo.FHSSmask6.Value)
        send_E2data8(E2CHMASK900 + 7, TorreZo.FHSSmask7.Value)
    End Sub

    Public Sub Read900mask()
        TorreZo.FHSSmask0.Value = get_E2data8(E2CHMASK900, 255)
        TorreZo.FHSSmask1.Value = get_E2data8(E2CHMASK900 + 1, 255)
        TorreZo.FHSSmask2.Value = get_E2data8(E2CHMASK900 + 2, 255)
        TorreZo.FHSSmask3.Value = get_E2data8(E2CHMASK900 + 3, 255)
        TorreZo.FHSSmask4.Value = get_E2data8(E2CHMASK900 + 4, 255)
        TorreZo.FHSSmask5.Value = get_E2data8(E2CHMASK900 + 5, 255)
        TorreZo.FHSSmask6.Value = get_E2data8(E2CHMASK900 + 6, 255)
        TorreZo.FHSSmask7.Value = get_E2data8(E2CHMASK900 + 7, 255)
    End Sub

    ''' <summary>
    ''' Waits the given number of milliseconds; the serial exchanges use it to let the radio answer.
    ''' </summary>
    Public Sub delay_ms(ByVal ms As Integer)
        ' Sleep blocks the calling thread for the whole wait; a negative value other than -1
        ' throws ArgumentOutOfRangeException.
        System.Threading.Thread.Sleep(ms)
    End Sub

    ' Byte number index (0 = lowest) of value
    Public Function Make8(ByVal value As Long, ByVal index As Byte) As Byte
        ' Shifts the wanted byte down and masks it: Make8(&H61A8, 1) = &H61 and Make8(&H61A8, 0) =
        ' &HA8. Index 3 of a value below 2^24 gives 0.
        Return CByte((value >> (8 * index)) And &HFF)
    End Function

    Public Function Make16(ByVal msb As Byte, ByVal lsb As Byte) As UInt16
        ' msb * 256 + lsb: Make16(&H12, &H34) = &H1234 = 4660; the largest result, 65535, still
        ' fits UInt16.
        Return CUShort(msb) * 256US + lsb
    End Function

    Public Function Make32(ByVal byte3 As Byte, ByVal byte2 As Byte, ByVal byte1 As Byte, ByVal byte0 As Byte) As UInt32
        ' Nested form of byte3*2^24 + byte2*2^16 + byte1*2^8 + byte0, computed in UInt32: bytes
        ' 0x12, 0x34, 0x56, 0x78 give 0x12345678.
        Return ((CUInt(byte3) * 256UI + byte2) * 256UI + byte1) * 256UI + byte0
    End Function

    ' Keeps value within min to max
    Public Function LimitRange(ByVal value As Integer, ByVal min As Integer, ByVal max As Integer) As Integer
        ' LimitRange(200, 32, 126) = 126 and LimitRange(0, 32, 126) = 32. It assumes min is not
        ' above max; otherwise it returns min.
        Return Math.Max(min, Math.Min(max, value))
    End Function

End Module
