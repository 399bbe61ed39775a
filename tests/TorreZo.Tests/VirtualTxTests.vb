Imports TorreZo.BRANODOR_send_receive

Public Class VirtualTxTests
    <Fact>
    Public Sub FadersReachTheDeviceOnTheirChannels()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       Answering(Sub() form.tabs.SelectedTab = form.tabTX)
                       device.Expect("DMX config period 17039 channels 512")
                       ' Channels fall into groups of 64 numbered from 0: channel 200 gives (200 -
                       ' 1) \ 64 = 3, and channel 1 gives group 0.
                       form.dmxch2.Value = 200
                       form.slide1.Value = 100
                       form.slide2.Value = 50
                       Assert.Equal(100D, form.lev1.Value)
                       Pump(300)
                       device.Expect("DMX group 0: ch 1=100")
                       device.Expect("DMX group 3: ch 200=50")
                       form.butResetChans.PerformClick()
                       Assert.Equal(0, form.slide2.Value)
                       Pump(300)
                       device.Expect("DMX group 3: all zero")
                       ' Once the TX tab is left, no further frames arrive during the next 300 ms,
                       ' so the line count stays the same.
                       form.tabs.SelectedTab = form.tabCOM
                       Dim frames = device.Lines.Count
                       Pump(300)
                       Assert.Equal(frames, device.Lines.Count)
                       Assert.DoesNotContain(device.Lines, Function(l) l.StartsWith("bad checksum"))
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ALevelBoxMovesItsFaderAndADoubleClickTogglesIt()
        OnForm(Sub(form)
                   Answering(Sub() form.tabs.SelectedTab = form.tabTX)
                   form.dmxch3.Value = 30
                   form.lev3.Value = 77
                   Assert.Equal(77, form.slide3.Value)
                   ' dmxOut is zero-based, so channel 30 is stored at index 29.
                   Assert.Equal(77, dmxOut(29))
                   ' The double-click is raised on the level box's inner control, through the
                   ' protected OnDoubleClick method.
                   Dim doubleClick = Sub() GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.lev3.Controls(1), {EventArgs.Empty})
                   doubleClick()
                   ' The first double-click drops the level from 77 to 0, and the second one
                   ' raises it to full, 255.
                   Assert.Equal(0, dmxOut(29))
                   doubleClick()
                   Assert.Equal(255, form.slide3.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFrameRateSetsTheConfigPeriod()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       form.rbut20fps.Checked = True
                       Answering(Sub() form.tabs.SelectedTab = form.tabTX)
                       ' The period in the config line follows the chosen frame rate. The default
                       ' start sent 17039, 20 fps sends 37491 and 30 fps sends 24500.
                       device.Expect("DMX config period 37491 channels 512")
                       form.tabs.SelectedTab = form.tabCOM
                       form.rbut30fps.Checked = True
                       Answering(Sub() form.tabs.SelectedTab = form.tabTX)
                       device.Expect("DMX config period 24500 channels 512")
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub EachChannelEnablesItsGroupOf64()
        OnForm(Sub(form)
                   For Each fader In Enumerable.Range(1, 16)
                       ' Every fader is first put on channel 64, so only group 0 is enabled before
                       ' three of them are moved.
                       CType(form.Controls.Find("dmxch" & fader, True)(0), NumericUpDown).Value = 64
                   Next
                   form.dmxch2.Value = 65
                   form.dmxch3.Value = 449
                   form.dmxch4.Value = 512
                   ' Channel 65 enables group 1, and channels 449 and 512 both fall in group 7,
                   ' since (449 - 1) \ 64 = 7. Groups 2 to 6 stay off.
                   Assert.Equal({True, True, False, False, False, False, False, True}, dmxGroupEn.Take(8))
               End Sub)
    End Sub
End Class
