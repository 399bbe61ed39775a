' Resets DMX output state and device-info controls on the form, and enables or disables its
' setting panels for a chosen device type. ClearDMXoutUniverse zeroes the 512-slot output buffer
' and the eight group flags. It then sets a flag again for each 64-channel block that holds a
' channel picked on one of the sixteen dmxch controls. EnableBoxes first sets a fixed baseline of
' enabled and disabled controls, then switches on the panels for the given type and firmware
' level. ClearDisplay blanks the readouts and resets DeviceFirmwareVersion, which EnableBoxes
' reads later. Both UI methods end with DoEvents so the changes paint before control returns.
Imports System.IO.Ports
Partial Public Class TorreZo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds dmxOut and dmxGroupEn from scratch. Group n covers channels 64*n+1 through 64*n+64,
    ''' so only the blocks that contain a selected channel end up enabled.
    ''' </summary>
    Sub ClearDMXoutUniverse()
        Dim a As UShort
        ' UShort index over 0 to 511 covers all 512 slots of the universe buffer.
        For a = 0 To 511 Step 1 'put everything to zero
            dmxOut(a) = 0
        Next
        ' All eight flags are cleared before the recount, so a group stays enabled only if a
        ' current dmxch selection still falls inside it.
        For a = 0 To 7 Step 1 'disable online groups
            dmxGroupEn(a) = False
        Next
        ' Example: dmxch1 = 200 matches 193 To 256 and enables group 3. A value outside 1 to 512,
        ' such as 0, matches no case and enables nothing.
        Select Case dmxch1.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select

        ' Each following block applies the same mapping to the next control. Two controls in the
        ' same block set the same flag, so the flags mark which blocks are in use, not how many
        ' channels are.
        Select Case dmxch2.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select

        Select Case dmxch3.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch4.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch5.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch6.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch7.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch8.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch9.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch10.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch11.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch12.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch13.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch14.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        Select Case dmxch15.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
        ' The sixteenth and last selector, after which dmxGroupEn holds the union of all sixteen
        ' selections.
        Select Case dmxch16.Value
            Case 1 To 64
                dmxGroupEn(0) = True
            Case 65 To 128
                dmxGroupEn(1) = True
            Case 129 To 192
                dmxGroupEn(2) = True
            Case 193 To 256
                dmxGroupEn(3) = True
            Case 257 To 320
                dmxGroupEn(4) = True
            Case 321 To 384
                dmxGroupEn(5) = True
            Case 385 To 448
                dmxGroupEn(6) = True
            Case 448 To 512
                dmxGroupEn(7) = True
        End Select
    End Sub
    ''' <summary>
    ''' The type argument is compared against the DEVTYPE constants, and only the matching branches
    ''' change controls. A type that matches none keeps just the baseline set below.
    ''' </summary>
    Sub EnableBoxes(type As Single, txrxmode As Byte)
        '******* DEVICE MODES *******
        '1 - Master Remote
        '2 - repeater
        '3 - 5A single channel dimmer
        '4 - 4 channel dimmer
        '5 - 26ch DMX
        '6 - 512ch DMX
        '7 - trinity
        '8 - DMX hub
        '9 - SPI hub
        '10 - 5A single DMX Hub
        '11 - RGB Controller

        boxOneTouch.Enabled = false
        ' Baseline applied on every call: dimmer boxes and TxRx off, RFpow and IDsel on. The
        ' branches below only switch controls on, so this baseline decides what stays off for any
        ' type. HSLblueScale, HSLwhiteScale, DimCSource and DimDSource are not part of the
        ' baseline. They keep whatever a previous call set unless one of the two dimmer branches
        ' changes them.
        boxDimA.Enabled = false
        boxDimB.Enabled = false
        boxDimC.Enabled = false
        boxDimD.Enabled = false
        TxRx.Enabled = false
        RFpow.Enabled = true
        ChGroups.Enabled = false
        IDsel.Enabled = true

        ' The two-channel dimmer locks TxRx to receive and exposes only boxes A and B. It disables
        ' the blue/white scales and the C/D sources, and relabels the red and green scales as warm
        ' and cool.
        If type = DEVTYPE_DMX2DIM Then
            TxRx.SelectedIndex = MODE_RX
            txrxmode = MODE_RX
            IDsel.Enabled = true
            boxOneTouch.Enabled = true
            boxDimA.Enabled = true
            boxDimB.Enabled = true

            HSLblueScale.Enabled = false
            HSLwhiteScale.Enabled = false
            DimCSource.Enabled = false
            DimDSource.Enabled = false

            lblHSLred.Text = "Scale Warm"
            lblHSLgreen.Text = "Scale Cool"


        End If
        ' The four-channel dimmer and servo types enable all four dimmer boxes. They restore the
        ' red/green labels and re-enable the scales and sources the two-channel branch turns off,
        ' which matters when switching from that type in the same session.
        If type = DEVTYPE_DMX4DIM Or type = DEVTYPE_DMX4SERVO Then
            TxRx.SelectedIndex = MODE_RX
            txrxmode = MODE_RX
            IDsel.Enabled = true
            boxOneTouch.Enabled = true
            boxDimA.Enabled = true
            boxDimB.Enabled = true
            boxDimC.Enabled = true
            boxDimD.Enabled = true

            lblHSLred.Text = "Scale Red"
            lblHSLgreen.Text = "Scale Green"

            HSLblueScale.Enabled = true
            HSLwhiteScale.Enabled = true
            DimCSource.Enabled = true
            DimDSource.Enabled = true
        End If
        ' This is the only branch that enables TxRx and leaves its selection alone, so the user
        ' can pick the mode. Every other matched type forces MODE_RX into the combo box.
        If type = DEVTYPE_DMXIOR3 Then
            TxRx.Enabled = true
            RFpow.Enabled = true
            ChGroups.Enabled = true
            IDsel.Enabled = true

        End If
        ' These types get receive mode and unit ID only, with no dimmer boxes, apart from the
        ' firmware check further down for the pixel type.
        If type = DEVTYPE_DMXI2C Or type = DEVTYPE_DMXPIX Then
            TxRx.SelectedIndex = MODE_RX
            txrxmode = MODE_RX
            IDsel.Enabled = true
        End If
        ' This type and the two flicker types below each enable only the one-touch box and dimmer
        ' A.
        If type = DEVTYPE_DMXFB Then
            TxRx.SelectedIndex = MODE_RX
            txrxmode = MODE_RX
            IDsel.Enabled = true
            boxOneTouch.Enabled = true
            boxDimA.Enabled = true
        End If
        If type = DEVTYPE_DMX2FLKR Then
            TxRx.SelectedIndex = MODE_RX
            txrxmode = MODE_RX
            IDsel.Enabled = true
            boxOneTouch.Enabled = true
            boxDimA.Enabled = true
        End If
        If type = DEVTYPE_DMX4FLKR Then
            TxRx.SelectedIndex = MODE_RX
            txrxmode = MODE_RX
            IDsel.Enabled = true
            boxOneTouch.Enabled = true
            boxDimA.Enabled = true
        End If

        ' Example: after ClearDisplay, DeviceFirmwareVersion is 255255, which is above 4070, so a
        ' pixel device gets the one-touch box until a real version is stored. With a stored
        ' version of 4070, it does not.
        If type = DEVTYPE_DMXPIX And DeviceFirmwareVersion > 4070 Then
            boxOneTouch.Enabled = true
        End If
        If DeviceFirmwareVersion >= 4000 Then
        End If

        ' Lets the form repaint the new enabled states and labels before the caller continues on
        ' the UI thread.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Blanks the device readouts field by field. Refresh follows each one so every change paints
    ''' at once, even if the caller keeps the UI thread busy afterwards.
    ''' </summary>
    Sub ClearDisplay()
        ' With the reseller box checked, the selected device type and its second field are kept,
        ' and only the readouts below are cleared.
        If chkReseller.Checked = False Then
            DevType.SelectedIndex = 0
            DevType.Refresh()
            DevType2.Text = ""
            DevType2.Refresh()
        End If
        fwVer.Text = ""
        fwVer.Refresh()

        lblFWnote.Text = ""
        lblFWnote.Refresh()
        ' This value is above both firmware thresholds tested in EnableBoxes, so those checks pass
        ' until a device reply replaces it.
        DeviceFirmwareVersion = 255255

        ' Foreground colors are reset together with the text, so no earlier coloring carries over
        ' to the next device's values.
        ID0conf.ForeColor = Color.Black
        ID1conf.ForeColor = Color.Black
        ID2conf.ForeColor = Color.Black
        ID0conf.Text = "        "
        ID0conf.Refresh()
        ID1conf.Text = "        "
        ID1conf.Refresh()
        ID2conf.Text = "        "
        ID2conf.Refresh()

        ID0F.Text = " "
        ID0F.Refresh()
        ID1F.Text = " "
        ID1F.Refresh()
        ID2F.Text = " "
        ID2F.Refresh()
        ID0U.Text = " "
        ID0U.Refresh()
        ID1U.Text = " "
        ID1U.Refresh()
        ID2U.Text = " "
        ID2U.Refresh()

        ReturnedUnitNum.Text = ""
        ReturnedUnitNum.Refresh()
        DevName.Text = ""
        DevName.Refresh()
        ' TxRx, IDsel and RFpow are only repainted here. Their selections and enabled states are
        ' left as EnableBoxes set them.
        TxRx.Refresh()
        IDsel.Refresh()
        RFpow.Refresh()
        ' Battery readout gets the default control background back, and its text is cleared.
        BattV.BackColor = SystemColors.Control
        BattV.Text = " "
        BattV.Refresh()
        'temp
        DegreesF.Text = " "
        DegreesF.Refresh()
        LoadAmps.Text = " "
        LoadAmps.Refresh()

        ' Processes pending window messages so the cleared display shows before the next operation
        ' starts.
        System.Windows.Forms.Application.DoEvents()

    End Sub

End Class
