Imports TorreZo.BRANODOR_send_receive

Public Class DeviceTests
    ' Selecting the Device and IDs tab reads the device
    Private Sub ReadDevice(form As Global.TorreZo.TorreZo)
        Answering(Sub() form.tabs.SelectedTab = form.tabIDs)
    End Sub

    <Fact>
    Public Sub ReadingShowsTheDeviceEvenAfterAnEarlierFailure()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       ' A failure left over from before must not block the read, since PortReady
                       ' clears ComErrors.
                       ComErrors = COM_ERROR
                       ReadDevice(form)
                       Assert.Equal(COM_NO_ERRORS, ComErrors)
                       Assert.Equal("DMX4dim", form.DevType.Text)
                       Assert.Equal("DMX4dim", form.DevType2.Text)
                       Assert.Equal("SN100001", form.SerNum.Text)
                       Assert.Equal("Stage Left", form.DevName.Text)
                       Assert.Equal(CDec(&H3456), form.UpDwnID2.Value)
                       Assert.Equal("Receive", form.TxRx.Text)
                       Assert.Equal(5, form.RFpow.Items.Count)
                       Assert.Equal(2, form.RFpow.SelectedIndex)
                       Assert.Equal(1, form.ChGroups.SelectedIndex)
                       ' This is the stored channel plus one, as ReadDevice shows it.
                       Assert.Equal(4D, form.dimDdmx.Value)
                       Assert.Equal("Linear", form.DimCcurve.Text)
                       Assert.Equal("0", form.ReturnedUnitNum.Text)
                       Assert.Equal(512D, form.GlobEnDMX.Value)
                       Assert.Equal(255D, form.FHSSmask7.Value)
                       ' A successful read turns Unknown into Connected, which also enables Reset
                       ' Device.
                       Assert.Equal("Connected", form.ComStatus.Text)
                       Assert.True(form.butDevRes.Enabled)
                       Assert.Equal(100, form.progBar.Value)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub WritingIDsStoresBothCopiesAndReadsThemBack()
        Dim folder = SavedIDFile(&H1111, &H2222, &H3333)
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       ReadDevice(form)
                       form.UpDwnID1.Value = &HBEEF
                       Answering(Sub() form.butWriteIDs.PerformClick())
                       ' &HBEEF is 48879: the low byte &HEF = 239 goes to address 2, the high byte
                       ' &HBE = 190 goes to address 3, and the low byte goes again to address 8
                       ' for the second copy.
                       device.Expect("write 2 = 239")
                       device.Expect("write 3 = 190")
                       device.Expect("write 8 = 239")
                       Assert.Equal("PASS", form.ID1conf.Text)
                       Assert.Equal("BEEF", form.ID1U.Text)
                       Assert.Equal("PASS", form.ID2conf.Text)
                   End Sub, folder)
        End Using
    End Sub

    <Fact>
    Public Sub SendSettingsChangeTheDevice()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       ReadDevice(form)
                       form.tabs.SelectedTab = form.tabBRANODOR
                       form.DevName.Text = "Truss"
                       form.dimAdmx.Value = 10
                       form.DimBcurve.SelectedIndex = 3
                       form.chkGlebEn.Checked = True
                       Answering(Sub() form.butWriteSettings.PerformClick())
                       ' 84 is the ASCII code of T, the first letter of Truss.
                       device.Expect("write 64 = 84")
                       ' Channel 10 on screen is stored as 9.
                       device.Expect("write 14 = 9")
                       device.Expect("write 20 = 3")
                       device.Expect("write 161 = 3")
                       ReadDevice(form)
                       Assert.Equal("Truss", form.DevName.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ReadsGoToTheSelectedUnitNumber()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       form.tabs.SelectedTab = form.tabBRANODOR
                       form.UnitNumSettings.Value = 3
                       Answering(Sub() form.butSetUnitNum.PerformClick())
                       Assert.Contains(Boxes, Function(b) b.StartsWith("Set Unit Num?"))
                       device.Expect("write 39 = 3")
                       form.UnitNumSettings.Value = 5
                       form.ReadRetries.Value = 2
                       Answering(Sub() form.butReadType.PerformClick())
                       device.Expect("unit 5 not this device")
                       Assert.Equal(COM_ERROR, ComErrors)
                       Assert.Equal("Not Connected", form.ComStatus.Text)
                       form.UnitNumSettings.Value = 3
                       ' Back on unit 3 the read succeeds, and ReturnedUnitNum shows the stored 3.
                       Answering(Sub() form.butReadType.PerformClick())
                       Assert.Equal(COM_NO_ERRORS, ComErrors)
                       Assert.Equal("3", form.ReturnedUnitNum.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AdvancedSettingsFollowTheRFType()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       ReadDevice(form)
                       form.tabs.SelectedTab = form.tabAdv
                       For Each channel In form.rfCntl2400.Controls.OfType(Of CheckBox)()
                           ' Only channels 12, 23 and 26 stay checked, and the expected bytes at
                           ' 84, 85 and 88 are the mask that results from them.
                           channel.Checked = channel Is form.ChEn12 Or channel Is form.ChEn23 Or channel Is form.ChEn26
                       Next
                       Answering(Sub() form.ButWriteSettingsAdv.PerformClick())
                       device.Expect("write 84 = 2")
                       device.Expect("write 85 = 16")
                       device.Expect("write 88 = 0")
                       ' With 900 MHz chosen, the same button writes the 900 MHz mask instead.
                       form.rfType900.Checked = True
                       form.FHSSmask3.Value = 15
                       Answering(Sub() form.ButWriteSettingsAdv.PerformClick())
                       device.Expect("write 109 = 15")
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ResetDeviceSendsTheResetAction()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       ReadDevice(form)
                       Answering(Sub() form.butDevRes.PerformClick())
                       device.Expect("action 128")
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ADeviceThatDoesNotAnswerEndsNotConnected()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       form.ReadRetries.Value = 2
                       ' With nothing answering, no read gets a reply; two retries end in
                       ' COM_ERROR and in the red indicator set by not_connected.
                       device.Stop()
                       ReadDevice(form)
                       Assert.Equal(COM_ERROR, ComErrors)
                       Assert.Equal(Drawing.Color.Red, form.conInd.BackColor)
                   End Sub)
        End Using
    End Sub

    ' Stops the stand-in and answers on its end of the pair instead: each read request gets the
    ' reply made of it, writes get none. Gives the count of requests taken.
    Private Function AnswerInstead(device As StandIn, reply As Func(Of Byte(), Byte())) As Func(Of Integer)
        device.Stop()
        Dim requests = 0
        Dim input As New FileStream(device.Far, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Dim output As New FileStream(device.Far, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim worker As New Thread(Sub()
                                     Try
                                         Do
                                             ' Requests are taken as fixed 6-byte packets, the
                                             ' length of a 5F request; byte 4 is 1 for a write and
                                             ' 0 for a read.
                                             Dim packet = Enumerable.Range(0, 6).Select(Function(i) CByte(input.ReadByte())).ToArray()
                                             ' Interlocked is used because the test thread reads
                                             ' the count while this thread adds to it.
                                             Interlocked.Increment(requests)
                                             ' Only the first five bytes of the reply are sent.
                                             If packet(4) = 0 Then output.Write(reply(packet), 0, 5) : output.Flush()
                                         Loop
                                     Catch ex As IOException
                                     End Try
                                 End Sub) With {.IsBackground = True}
        worker.Start()
        ' The returned function reads the count when it is called, so the test sees the requests
        ' taken up to that point.
        Return Function() requests
    End Function

    <Fact>
    Public Sub AReplyWithABadChecksumIsRetriedThenFails()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       ' Each reply carries the value 4 and a last byte of 0 in place of a
                       ' matching checksum, so every reply is rejected.
                       Dim requests = AnswerInstead(device, Function(request) New Byte() {&HAA, 177, request(2), 4, 0})
                       form.ReadRetries.Value = 3
                       ReadDevice(form)
                       ' Three retries give exactly three requests, and the type field keeps its
                       ' unset text.
                       Assert.Equal(3, requests())
                       Assert.Equal(COM_ERROR, ComErrors)
                       Assert.Equal("Not Connected", form.ComStatus.Text)
                       Assert.Equal("[type not set]", form.DevType.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AnIDThatDoesNotReadBackFails()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       ' A device that keeps no write: every byte reads back as 0
                       AnswerInstead(device, Function(request) New Byte() {&HAA, 177, request(2), 0, CByte(((&HAA + 177 + request(2)) And 255) Xor 255)})
                       form.E2WriteTime.Value = 10
                       form.UpDwnID0.Value = &H1111
                       ' WriteIDs is called directly. The exchanges themselves succeed, so
                       ' ComErrors stays clear, while the read-back mismatch shows FAIL with the 0
                       ' that was read.
                       WriteIDs()
                       Assert.Equal("FAIL", form.ID0conf.Text)
                       Assert.Equal("0", form.ID0F.Text)
                       Assert.Equal(COM_NO_ERRORS, ComErrors)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ATypePickedInDemoModeShowsAndOpensItsBoxes()
        OnForm(Sub(form)
                   ' Demo Mode lets the type be picked by hand instead of read from the device.
                   form.chkDemoMode.Checked = True
                   Assert.True(form.DevType.Enabled)
                   form.TxRx.SelectedIndex = 0
                   ' Picking DMX2dim moves TxRx from 0 to 1 and opens box B but not box C.
                   form.DevType.SelectedIndex = DEVTYPE_DMX2DIM
                   Assert.Equal("DMX2dim", form.DevType2.Text)
                   Assert.True(form.boxDimB.Enabled)
                   Assert.False(form.boxDimC.Enabled)
                   Assert.Equal(1, form.TxRx.SelectedIndex)
                   ' DMX4dim opens box D and locks the mode; DMXIOR3 then closes box A and frees
                   ' the mode again.
                   form.DevType.SelectedIndex = DEVTYPE_DMX4DIM
                   Assert.True(form.boxDimD.Enabled)
                   Assert.False(form.TxRx.Enabled)
                   form.DevType.SelectedIndex = DEVTYPE_DMXIOR3
                   Assert.False(form.boxDimA.Enabled)
                   Assert.True(form.TxRx.Enabled)
               End Sub)
    End Sub
End Class
