''' <summary>
''' Configures an RF module on the TorreZo form's serial port by sending it AT-style text commands.
''' XBconfig is the entry point. It enters command mode with "+++", sends a block of settings for
''' the 2.4GHz or 900MHz option checked on the form, then writes and reloads them while
''' ProgressPopup shows progress. Every command goes through xbMessage, which writes it, waits a
''' fixed time and echoes the reply bytes to the debug labels. The module-level xbType holds the
''' last role configured so a repeated request returns early, and ClearxbType resets it so the next
''' XBconfig call sends the full sequence.
''' </summary>
Module BRANODOR_xb_support
    Public Const xbUNKNOWN As Byte = 0
    Public Const xbTX As Byte = 1
    Public Const xbRX As Byte = 2
    ''' <summary>
    ''' XBconfig compares this with the requested type at its start, and its 2.4GHz and 900MHz
    ''' branches set it.
    ''' </summary>
    Dim xbType As Byte

    ' timeout values for configuration commands
    Const XB_COMMAND_PROCESS_TIME As Byte = 5
    ''' <summary>
    ''' Both values are passed to delay_ms. The first is the wait before one command's reply is
    ''' read, and the second is spent between ATWR and ATFR.
    ''' </summary>
    Const XB_SAVE_PROCESS_TIME As Byte = 80

    ' TX/RX Controller Module specific commands
    Public Sub xbMessage(ByVal ATstring As String)

        Dim i, rcvLength As UInt16
        Dim rcvString(512) As Byte

        Try
            ' Clearing stale input first means the bytes counted after the delay belong to this
            ' command's reply.
            TorreZo.SerialPort.DiscardInBuffer()
            TorreZo.SerialPort.Write(ATstring)
            TorreZo.DebugSend.Text = ATstring  '0714

            TorreZo.DebugRec.Text = ""  '0714
            TorreZo.DebugSend.Refresh()    '0714

            ' This is a fixed wait, not a read up to a terminator. Reply bytes that arrive later
            ' are dropped by the next call's DiscardInBuffer.
            delay_ms(XB_COMMAND_PROCESS_TIME)
            rcvLength = CUShort(TorreZo.SerialPort.BytesToRead)
            If rcvLength > 0 Then
                TorreZo.SerialPort.Read(rcvString, 0, rcvLength)   ' dump the serial port buffer
                For i = 0 To rcvLength - 1
                    ' Each byte is appended as its decimal value with the leading space from Str,
                    ' so bytes 1 and 2 display as " 1 2".
                    TorreZo.DebugRec.Text = TorreZo.DebugRec.Text + Str(rcvString(i))  '0714 debugging
                Next
                TorreZo.DebugRec.Refresh()   ' 0714
                TorreZo.SerialPort.DiscardInBuffer()
            End If

        Catch ex As Exception
            ' The exception is caught here and not rethrown, so XBconfig goes on sending its
            ' remaining commands after a port failure.
            ComErrors = 1
            TorreZo.not_connected()
            TorreZo.MessageGeneralComPort(ex.Message)
        End Try
    End Sub

    ' prevent from sending device specific configurations
    ' resets the XB device type
    Public Sub ClearxbType()
        xbType = xbUNKNOWN
    End Sub

    ' TX/RX Controller Module specific configuration
    ' within the XB's object module.
    ' The module's firmware will always be configured as a "transmitter."
    ' Set the control communication channel into RX mode to talk to the XB module.
    Public Sub XBconfig(ByVal type As Byte, ByVal sysID As UInt16, ByVal RFpow As Byte)
        Dim rfType As String = ""
        Dim FHSSmask As String = ""

        ' In demo mode nothing is sent and xbType is left unchanged.
        If TorreZo.chkDemoMode.Checked Then
            TorreZo.DevType.Enabled = True
            Exit Sub
        End If

        ' exit if the XB is already configured as requested
        If xbType = type Then Exit Sub

        ' make sure the user can't confuse the module configuration
        ' by changing the obj/tgt type while the module configuration time elapses
        TorreZo.DevType.Enabled = False

        If Not TorreZo.SerialPort.IsOpen Then
            TorreZo.MessageYouMustSelectComPort()
            TorreZo.tabs.SelectedIndex = 0
            Exit Sub
        End If

        TorreZo.Opacity = 0.12   '0702
        TorreZo.Refresh() '0702

        ProgressPopup.Hide() '0702
        ProgressPopup.Refresh() '0702
        ProgressPopup.Show() '0627

        If TorreZo.rfType2400.Checked Then rfType = "2.4GHz " '0703
        If TorreZo.rfType900.Checked Then rfType = "900MHz " '0703

        ' A zero sysID changes only the popup text, and the same commands are still sent with ID
        ' 0. For sysID 4660, Hex gives "ID 1234".
        If sysID <> &H0 Then
            If type = xbTX Then
                ProgressPopup.Label.Text = "Configuring " + rfType + "RF for Transmit on ID " + Hex(sysID) '0702
            Else
                ProgressPopup.Label.Text = "Configuring " + rfType + "RF for Receive on ID " + Hex(sysID) '0702

            End If
        Else
            ProgressPopup.Label.Text = "Disabling Active RF Module..."
        End If

        ProgressPopup.Bar.Value = 0
        ProgressPopup.Refresh() '0702

        ' The power level is clamped to at most 4, so a request of 7 sends "ATPL  4", where Str
        ' adds the extra space.
        If RFpow > 4 Then RFpow = 4
        If RFpow < 0 Then RFpow = 0

        ' Wait for the serial port to open
        ProgressPopup.Bar.Value = 10
        ProgressPopup.Refresh()

        delay_ms(1200)

        ' send the start configuration string
        ' to set the XB modules into config mode
        ProgressPopup.Bar.Value = 20
        ProgressPopup.Refresh()
        ' "+++" is the only command sent without a trailing carriage return.
        xbMessage("+++")
        delay_ms(1300)

        ' send the 2.4GHz defaults
        ProgressPopup.Bar.Value = 30
        ProgressPopup.Refresh()
        TorreZo.SerialPort.DiscardInBuffer()
        delay_ms(110)

        ' Only this branch looks at type. It picks receiver or transmitter settings and records
        ' xbType to match.
        If TorreZo.rfType2400.Checked Then
            xbMessage("ATRE" + vbCr) '0714
            xbMessage("ATBD 7" + vbCr) '0714
            xbMessage("ATPL " + Str(RFpow) + vbCr) '0714
            xbMessage("ATID " + Hex(sysID) + vbCr) '0714
            xbMessage("ATMM 1" + vbCr) '0714
            xbMessage("ATRO 1" + vbCr) '0905
            xbMessage("ATRP 7" + vbCr) '-4dB, 0906
            xbMessage("ATDH 0" + vbCr)

            ProgressPopup.Bar.Value = 50 '0702
            ProgressPopup.Refresh() '0702

            If type = xbRX Then
                xbMessage("ATDL 1" + vbCr) '0714
                xbMessage("ATMY 0" + vbCr) '0714
                xbMessage("ATCE 0" + vbCr) '0714
                xbMessage("ATA1 6" + vbCr) '0714
                xbMessage("ATA2 0" + vbCr) '0714 shows RSSI, 0x6 low off 20120507
                xbMessage("ATNI RC4M_S2_RX" + vbCr) '0714
                xbType = xbRX

            Else

                xbMessage("ATDL FFFF" + vbCr) '0714
                xbMessage("ATMY 1" + vbCr) '0714
                xbMessage("ATCE 1" + vbCr)
                If TorreZo.autoCh.Checked Then
                    xbMessage("ATA1 0" + vbCr)
                    xbMessage("ATA2 6" + vbCr)
                Else
                    'select channel A
                    xbMessage("ATCH " + Hex(TorreZo.updwnRFchan.Value) + vbCr)   '0713

                    xbMessage("ATA1 0" + vbCr) '0714
                    xbMessage("ATA2 4" + vbCr) '0714
                End If

                xbMessage("ATNI RC4M_S2_TX" + vbCr) '0714
                xbType = xbTX
            End If
        End If

        ' send the 900MHz defaults
        If TorreZo.rfType900.Checked Then
            xbMessage("ATRE" + vbCr) '0714
            xbMessage("ATBD 7" + vbCr)

            xbMessage("ATPL " + Str(RFpow) + vbCr)

            ' Both values come from sysID. For &H1234 this sends "ATHP 4" (the low three bits) and
            ' "ATID 1234" (the low fifteen bits).
            xbMessage("ATHP " + Hex(sysID And &H7) + vbCr)
            xbMessage("ATID " + Hex(sysID And &H7FFF) + vbCr)

            xbMessage("ATRO 1" + vbCr) '0905

            xbMessage("ATRP 6" + vbCr) '-2dB, 0905

            xbMessage("ATMT 0" + vbCr) '0926, removing the retries
            xbMessage("ATRR 0" + vbCr) '0926, removing the retries

            xbMessage("ATTO 40" + vbCr)
            If sysID = &H999 Then
                xbMessage("ATCM FFFFFFFFFFF7FFFF" + vbCr)
            Else

                ' The mask bytes run from mask7 down to mask0, each padded to two hex digits, so
                ' values 255 then 10 give "FF0A".
                FHSSmask = "ATCM " + Hex(TorreZo.iniFHSSmask7.Value).PadLeft(2, "0"c) + Hex(TorreZo.iniFHSSmask6.Value).PadLeft(2, "0"c) _
                                  + Hex(TorreZo.iniFHSSmask5.Value).PadLeft(2, "0"c) + Hex(TorreZo.iniFHSSmask4.Value).PadLeft(2, "0"c) _
                                  + Hex(TorreZo.iniFHSSmask3.Value).PadLeft(2, "0"c) + Hex(TorreZo.iniFHSSmask2.Value).PadLeft(2, "0"c) _
                                  + Hex(TorreZo.iniFHSSmask1.Value).PadLeft(2, "0"c) + Hex(TorreZo.iniFHSSmask0.Value).PadLeft(2, "0"c) _
                                  + vbCr
                xbMessage(FHSSmask)
            End If
            delay_ms(80)
            ' The 900MHz branch records xbTX whatever type was requested.
            xbType = xbTX
        End If

        ' write the configuration
        ProgressPopup.Bar.Value = 75
        ProgressPopup.Refresh()
        ' ATWR and ATFR are sent even when neither band is checked. In that case xbType is not
        ' updated, so the next call runs the whole sequence again.
        xbMessage("ATWR" + vbCr)

        ' reload and close config mode
        ProgressPopup.Bar.Value = 85
        ProgressPopup.Refresh()
        delay_ms(XB_SAVE_PROCESS_TIME)
        xbMessage("ATFR" + vbCr)
        delay_ms(110)
        TorreZo.SerialPort.DiscardInBuffer()
        delay_ms(100)

        ProgressPopup.Bar.Value = 100
        ProgressPopup.Refresh()
        ProgressPopup.Label.Text = ""
        ProgressPopup.Bar.Value = 0
        ProgressPopup.Hide()
        ProgressPopup.Close()
        ' This restores the opacity that was lowered to 0.12 at the start.
        TorreZo.Opacity = 1.0

        ' Only the control panel for the checked band is left visible.
        TorreZo.rfCntl2400.Visible = False
        TorreZo.rfCntl900.Visible = False
        If TorreZo.rfType2400.Checked Then TorreZo.rfCntl2400.Visible = True
        If TorreZo.rfType900.Checked Then TorreZo.rfCntl900.Visible = True

    End Sub

End Module
