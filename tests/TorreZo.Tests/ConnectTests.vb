''' <summary>
''' Checks opening a port and setting up the radio against the StandIn device. Picking a port from
''' the list opens it, shows an unknown connection and sends the AT setup lines. The ID buttons and
''' the RF type send that setup again with the new values. A port that fails to open is reported and
''' marked Not Connected, and setting up with no open port asks for one. Each body runs on the form
''' through OnForm, anything that raises a message box goes through Answering, and the boxes shown
''' are checked in Boxes as title, colon, text.
''' </summary>
Public Class ConnectTests
    <Fact>
    Public Sub ClickingThePortOpensItAndConfiguresTheRadio()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       Assert.True(form.SerialPort.IsOpen)
                       Assert.Equal(StandIn.Port, form.lblCOM.Text)
                       Assert.Equal("Connection Unknown", form.ComStatus.Text)
                       ' Reset Device stays disabled because an open port alone does not show that
                       ' the dongle answers.
                       Assert.False(form.butDevRes.Enabled)
                       device.Expect("+++")
                       device.Expect("ATID 999")
                       device.Expect("ATWR")
                       device.Expect("ATFR")
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AnIDButtonOrTheRFTypeConfiguresTheRadioAgain()
        Using device As New StandIn
            OnForm(Sub(form)
                       Connect(form)
                       form.UpDwnID0.Value = &H1234
                       Answering(Sub() form.butID0.PerformClick())
                       Assert.Equal("1234", form.lblID.Text)
                       device.Expect("ATID 1234")
                       ' 900MHz: the low three bits pick the hopping channel, the masks go out field 7 first
                       form.iniFHSSmask7.Value = 7
                       Answering(Sub() form.rfType900.PerformClick())
                       Assert.True(form.iniRF900.Visible)
                       device.Expect("ATHP 4")
                       device.Expect("ATCM 07FF")
                       Answering(Sub() form.butID999.PerformClick())
                       device.Expect("ATCM FFFFFFFFFFF7FFFF")
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub APortThatCannotBeOpenedIsReported()
        OnForm(Sub(form)
                   form.listCOM.Items.Add("/dev/ttyUSB_TorreZoMissing")
                   ' Setting SelectedItem raises SelectedIndexChanged, which tries to open the
                   ' port that does not exist.
                   Answering(Sub() form.listCOM.SelectedItem = "/dev/ttyUSB_TorreZoMissing")
                   Assert.Contains(Boxes, Function(b) b.StartsWith("COM Port: COM port error"))
                   Assert.Equal("Not Connected", form.ComStatus.Text)
                   Assert.False(form.SerialPort.IsOpen)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConfiguringWithoutAPortAsksForOne()
        OnForm(Sub(form)
                   Answering(Sub() form.butID1.PerformClick())
                   Assert.Contains(Boxes, Function(b) b.StartsWith("COM Port: You must select"))
               End Sub)
    End Sub
End Class
