Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports Controlli

''' <summary>clsModbus against a peer the test plays on its own pseudo-terminal pair, and clsINI.</summary>
Public Class ModbusIniTests

    <Fact>
    Public Sub ModbusTakesOnlyAValidAnswer()
        Dim dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(dir)
        ' socat links two pseudo-terminals. clsSeriale opens "master", and the test plays the
        ' Modbus peer on "peer".
        Dim link As Process = Process.Start("socat", $"pty,raw,echo=0,link={dir}/master pty,raw,echo=0,link={dir}/peer")
        Dim s As New clsSeriale()
        Try
            ' Waits at most 50 × 50 ms = 2.5 s for socat to create both links.
            For i As Integer = 1 To 50
                If File.Exists(dir & "/peer") AndAlso File.Exists(dir & "/master") Then Exit For
                Thread.Sleep(50)
            Next
            Using peer As New FileStream(dir & "/peer", FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
                s.Serial_Open(dir & "/master", 9600, Parity.None, 8, StopBits.One, 100, Handshake.None)
                ' The 300 Timeout bounds how long the no-answer case below takes.
                Dim m As New clsModbus() With {.Address = 1, .nRetry = 1, .Timeout = 300}
                m.Modbus_setSerial(s)
                Dim request(7) As Byte
                ' A thread reads the full 8-byte request and then writes the given answer, or
                ' nothing, while Read_Holding_Registers(0, 1) runs on the calling thread. Join
                ' makes sure request is filled before it is checked.
                Dim ask = Function(answer As Byte()) As Integer()
                              Dim t As New Thread(Sub()
                                                      Dim n As Integer = 0
                                                      While n < 8
                                                          n += peer.Read(request, n, 8 - n)
                                                      End While
                                                      If answer IsNot Nothing Then peer.Write(answer, 0, answer.Length) : peer.Flush()
                                                  End Sub)
                              t.Start()
                              Dim values() As Integer = m.Read_Holding_Registers(0, 1)
                              t.Join()
                              Return values
                          End Function
                ' Address 1, function 3, 2 data bytes 12 34, then the CRC. The single register
                ' returned is &H1234.
                Assert.Equal({&H1234}, ask({1, 3, 2, &H12, &H34, &HB5, &H33}))
                ' The request is address 1, function 3, first register 0, count 1, then its CRC
                ' low byte first.
                Assert.Equal({1, 3, 0, 0, 0, 1, &H84, &HA}, request)
                ' The same answer with one CRC byte changed must give no values.
                Assert.Empty(ask({1, 3, 2, &H12, &H34, &HB5, &H34}))
                ' A Modbus exception answer, function 3 with bit &H80 set and code 2, gives no
                ' values.
                Assert.Empty(ask({1, &H83, 2, &HC0, &HF1}))
                ' An answer from address 2 gives no values.
                Assert.Empty(ask({2, 3, 2, &H12, &H34, &HF1, &H33}))
                ' No answer at all gives no values once the timeout passes.
                Assert.Empty(ask(Nothing))
            End Using
        Finally
            s.Serial_Close()
            link.Kill()
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub IniGivesTheDefaultForAMissingFileSectionOrKeyAndMatchesAnyCase()
        ' Neither the Guid folder nor "sub" exists yet, so the first read falls back to the
        ' default and the first write must create both folders.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString(), "sub", "a.ini")
        Assert.Equal("d", EasyZ8TC.INI_LEGGI(file, "GENERAL", "LANGUAGE", "d"))
        EasyZ8TC.INI_SCRIVI(file, "GENERAL", "LANGUAGE", "en")
        EasyZ8TC.INI_SCRIVI(file, "HELP-fr", "3", "page three")
        ' "general" finds "[GENERAL]" and "Language" finds "LANGUAGE", so this replaces the line
        ' with "Language=fr" rather than adding one.
        EasyZ8TC.INI_SCRIVI(file, "general", "Language", "fr")
        Assert.Equal("fr", EasyZ8TC.INI_LEGGI(file, "General", "LANGUAGE", "d"))
        Assert.Equal("page three", EasyZ8TC.INI_LEGGI(file, "HELP-FR", "3", "d"))
        Assert.Equal("d", EasyZ8TC.INI_LEGGI(file, "OTHER", "LANGUAGE", "d"))
        Assert.Equal("d", EasyZ8TC.INI_LEGGI(file, "GENERAL", "UPDATE", "d"))
        ' The four lines are "[GENERAL]", "Language=fr", "[HELP-fr]" and "3=page three". There is
        ' no duplicate section or key.
        Assert.Equal(4, IO.File.ReadAllLines(file).Length)
    End Sub

End Class
