''' <summary>
''' Each test starts the form through OnForm, in a new folder unless one is passed, and checks how
''' it treats the ID hash file it finds there. No file, or one that does not decode, brings up the
''' first-time message box. Closing the form writes the three IDs to that file, and a later start or
''' the load button reads them back.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' Harness records each box as its title, a colon and its text, so this prefix is matched
    ''' against the title of the message box.
    ''' </summary>
    Private Const FirstTime As String = "IMPORTANT: RC4Magic Series 2 and Series 3 Private System IDs"

    <Fact>
    Public Sub StartShowsTitlePortsAndFirstTimeMessage()
        Using device As New StandIn
            OnForm(Sub(form)
                       Assert.StartsWith("TorreZo ", form.Text)
                       Assert.Contains(Boxes, Function(b) b.StartsWith(FirstTime))
                       Assert.Contains(StandIn.Port, form.listCOM.Items.Cast(Of String))
                       Assert.Equal("999", form.lblID.Text)
                       ' Exactly one of the two radio-type init controls is shown, whichever it
                       ' is.
                       Assert.True(form.iniRF2400.Visible Xor form.iniRF900.Visible)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub CloseStoresTheIDsAndTheNextStartReadsThemBack()
        ' Both forms run in this one folder, so the second start finds the hash file written when
        ' the first form closed.
        Dim folder = NewFolder()
        OnForm(Sub(form)
                   form.UpDwnID0.Value = &H1234
                   form.UpDwnID1.Value = &HABCD
                   form.UpDwnID2.Value = &HFFFF
                   ' Closing runs under Answering so that any box shown while closing is answered
                   ' instead of blocking the UI thread.
                   Answering(Sub() form.Close())
               End Sub, folder)
        OnForm(Sub(form)
                   Assert.DoesNotContain(Boxes, Function(b) b.StartsWith(FirstTime))
                   ' NumericUpDown.Value is Decimal, so the expected IDs are converted with CDec;
                   ' &HABCD is the Integer 43981 here.
                   Assert.Equal(CDec(&H1234), form.UpDwnID0.Value)
                   Assert.Equal(CDec(&HABCD), form.UpDwnID1.Value)
                   Assert.Equal(CDec(&HFFFF), form.UpDwnID2.Value)
               End Sub, folder)
    End Sub

    <Fact>
    Public Sub LoadIDFileReadsTheIDsOfASavedFile()
        Dim saved = SavedIDFile(&H1234, &H2345, &H3456)
        OnForm(Sub(form)
                   ' This form starts in a new folder of its own, so there are no IDs yet, and
                   ' writing stays disabled until a file is loaded.
                   Assert.False(form.butWriteIDs.Enabled)
                   Answering(Sub() form.butLoadIDfile.PerformClick(), Path.Combine(saved, "rc4m.idh"))
                   Assert.Equal(CDec(&H1234), form.UpDwnID0.Value)
                   Assert.Equal(CDec(&H3456), form.UpDwnID2.Value)
                   Assert.True(form.butWriteIDs.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub AHashFileThatDoesNotDecodeShowsTheFirstTimeMessage()
        Dim folder = NewFolder()
        ' A file of 120 identical bytes does not decode, so the start behaves as if there were no
        ' file and the IDs stay at 0.
        File.WriteAllBytes(Path.Combine(folder, "rc4m.idh"), Enumerable.Repeat(CByte(7), 120).ToArray())
        OnForm(Sub(form)
                   Assert.Contains(Boxes, Function(b) b.StartsWith(FirstTime))
                   Assert.Equal(0D, form.UpDwnID0.Value)
               End Sub, folder)
    End Sub
End Class
