''' <summary>
''' Stand-in for the hardware: the TorreZo USB radio dongle and the RC4Magic lighting device that it
''' reaches over the air. It runs on the far end of a pseudo-terminal pair whose other end the
''' program opens as its COM port. It answers "OK" + CR to "+++" and to each AT command, keeps an
''' EEPROM of 256 bytes for the 5F/5D read and write packets (a read is answered, a write is not),
''' takes the 5E/5C actions, the 59 DMX config packet and the 50..57 channel packets without reply,
''' and prints one line for each packet it takes.
''' Use: DeviceStub.exe PORT EEPROM-DATA-FILE
''' </summary>
Module DeviceStub
    Const E2UNITNUM As Byte = 39
    ReadOnly Eeprom(255) As Byte
    ' Reading and writing take a stream each, so that no read byte is written back
    Dim PortIn, PortOut As FileStream

    Sub Main(args As String())
        LoadEeprom(args(1))
        PortIn = New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        PortOut = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Log("ready on " & args(0))
        Try
            Serve()
        Catch ex As IOException
            Log("port closed")
        End Try
    End Sub

    Sub Serve()
        Dim text As New StringBuilder
        Do
            Dim value As Byte = ReadByte()
            If value = &HAA Then
                TakePacket()
                text.Clear()
            ElseIf value = 13 Then
                If text.ToString().StartsWith("AT") Then
                    Log(text.ToString())
                    Reply(Encoding.ASCII.GetBytes("OK" & vbCr))
                End If
                text.Clear()
            Else
                text.Append(ChrW(value))
                If text.ToString().EndsWith("+++") Then
                    Log("+++")
                    Reply(Encoding.ASCII.GetBytes("OK" & vbCr))
                    text.Clear()
                End If
            End If
        Loop
    End Sub

    ' One line a location: the address, then byte values, or a text in quotes laid byte by byte
    Sub LoadEeprom(fileName As String)
        For Each line As String In File.ReadAllLines(fileName)
            line = line.Split("#"c)(0).Trim()
            If line = "" Then Continue For
            Dim address As Integer = CInt(line.Split(" "c)(0))
            Dim data As String = line.Substring(line.IndexOf(" "c) + 1).Trim()
            Dim bytes() As Byte
            If data.StartsWith("""") Then
                bytes = Encoding.ASCII.GetBytes(data.Trim(""""c))
            Else
                bytes = data.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(v) CByte(v)).ToArray()
            End If
            bytes.CopyTo(Eeprom, address)
        Next
    End Sub

    Sub TakePacket()
        Dim command As Byte = ReadByte()
        Dim length As Integer
        Select Case command
            Case &H5E : length = 5
            Case &H5F, &H5C : length = 6
            Case &H5D : length = 7
            Case &H59 : length = 9
            Case &H50 To &H57 : length = 68
            Case Else
                Log("unknown command " & Hex(command))
                Exit Sub
        End Select
        Dim packet(length - 1) As Byte
        packet(0) = &HAA
        packet(1) = command
        For i = 2 To length - 1
            packet(i) = ReadByte()
        Next
        If Not ChecksumGood(packet) Then
            Log("bad checksum: " & String.Join(" ", packet.Select(Function(b) Hex(b))))
            Exit Sub
        End If

        Select Case command
            Case &H5F
                Access(packet(2), packet(3), packet(4) = 1, New Byte() {&HAA, 177, packet(2)})
            Case &H5D
                If packet(2) = Eeprom(E2UNITNUM) Then
                    Access(packet(3), packet(4), packet(5) = 1, New Byte() {&HAA, 178, packet(2), packet(3)})
                Else
                    Log("unit " & packet(2) & " not this device")
                End If
            Case &H5E
                If packet(2) = 0 Then Log("action " & packet(3)) Else Log("LEDs " & packet(2))
            Case &H5C
                If packet(2) = Eeprom(E2UNITNUM) Then Log("action " & packet(4)) Else Log("unit " & packet(2) & " not this device")
            Case &H59
                Log("DMX config period " & (packet(3) * 65536 + packet(4) * 256 + packet(5)) &
                    " channels " & (packet(6) * 256 + packet(7)))
            Case Else
                Dim group As Integer = command - &H50
                Dim levels = Enumerable.Range(0, 64).Where(Function(i) packet(2 + i) <> 0).
                    Select(Function(i) "ch " & (group * 64 + i + 1) & "=" & packet(2 + i))
                Log("DMX group " & group & ": " & If(levels.Any(), String.Join(" ", levels), "all zero"))
        End Select
    End Sub

    ' A write stores the value; a read is answered with the header, the value and its checksum
    Sub Access(address As Byte, value As Byte, write As Boolean, header() As Byte)
        If write Then
            Eeprom(address) = value
            Log("write " & address & " = " & value)
        Else
            Dim answer(header.Length + 1) As Byte
            header.CopyTo(answer, 0)
            answer(header.Length) = Eeprom(address)
            answer(header.Length + 1) = Checksum8(answer, header.Length + 1)
            Log("read " & address & " = " & Eeprom(address))
            Reply(answer)
        End If
    End Sub

    ' The channel packets end in a 16-bit inverted sum, high byte first; the others in an 8-bit one
    Function ChecksumGood(packet() As Byte) As Boolean
        Dim last As Integer = packet.Length - 1
        If packet.Length = 68 Then
            Dim sum As Integer = packet.Take(66).Sum(Function(b) CInt(b))
            Return (packet(66) * 256 + packet(67)) = ((sum And &HFFFF) Xor &HFFFF)
        End If
        Return packet(last) = Checksum8(packet, last)
    End Function

    Function Checksum8(data() As Byte, count As Integer) As Byte
        Return CByte((data.Take(count).Sum(Function(b) CInt(b)) And &HFF) Xor &HFF)
    End Function

    Function ReadByte() As Byte
        Dim one(0) As Byte
        Do While PortIn.Read(one, 0, 1) = 0
            Threading.Thread.Sleep(10)
        Loop
        Return one(0)
    End Function

    Sub Reply(data() As Byte)
        PortOut.Write(data, 0, data.Length)
        PortOut.Flush()
    End Sub

    Sub Log(line As String)
        Console.WriteLine(line)
        Console.Out.Flush()
    End Sub
End Module
