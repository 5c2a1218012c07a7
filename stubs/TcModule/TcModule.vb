' Stand-in, not the product: an 8-channel thermocouple input module (model code 24) as a
' Modbus RTU slave on a serial port path, for running EasyZ8TC where no module is at hand.
' Usage: mono TcModule.exe PORT [--address N] [--release N] [--model N] [--reg R=V]... [--value CH=V]...
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO

Module TcModule

    ' Holding registers 0 to 65: 0 model code (high byte) and release (low byte), 1 status bits,
    ' 10 to 25 the channel values as floats, 27 to 30 cold junctions in tenths of a degree,
    ' 40 the store command, 51 to 57 configuration words, 58 to 65 fault values.
    Private regs(65) As Integer
    ' The eight channel values; registers 10 to 25 are read and written through them, high word
    ' first unless bit &H8000 of register 57 asks for the words swapped.
    Private values(7) As Single
    Private address As Integer = 1

    Sub Main(ByVal args() As String)
        Dim model As Integer = 24, release As Integer = 1
        For i As Integer = 1 To args.Length - 2 Step 2
            Dim v As String = args(i + 1)
            Select Case args(i)
                Case "--address" : address = Number(v)
                Case "--release" : release = Number(v)
                Case "--model" : model = Number(v)
                Case "--reg" : regs(Number(v.Split("="c)(0))) = Number(v.Split("="c)(1))
                Case "--value" : values(Number(v.Split("="c)(0)) - 1) = Single.Parse(v.Split("="c)(1), CultureInfo.InvariantCulture)
                Case Else : Throw New ArgumentException("unknown option " & args(i))
            End Select
        Next
        regs(0) = model * 256 + release
        If regs(51) = 0 Then regs(51) = address * 256

        Using line As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim buf As New List(Of Byte)
            Dim b(255) As Byte
            Do
                Dim n As Integer = line.Read(b, 0, b.Length)
                If n <= 0 Then Threading.Thread.Sleep(10) : Continue Do
                For i As Integer = 0 To n - 1
                    buf.Add(b(i))
                Next
                ' Requests of functions 3 and 6 are 8 bytes; a frame with a bad CRC is skipped
                ' byte by byte until one fits.
                Do While buf.Count >= 8
                    Dim frame() As Byte = buf.GetRange(0, 8).ToArray()
                    If Crc16(frame, 6) <> frame(6) + frame(7) * 256 Then
                        buf.RemoveAt(0)
                        Continue Do
                    End If
                    buf.RemoveRange(0, 8)
                    If frame(0) = address Then
                        Dim reply() As Byte = Answer(frame)
                        line.Write(reply, 0, reply.Length)
                        line.Flush()
                    End If
                Loop
            Loop
        End Using
    End Sub

    Private Function Number(ByVal s As String) As Integer
        If s.StartsWith("0x") Then Return Convert.ToInt32(s.Substring(2), 16)
        Return Integer.Parse(s)
    End Function

    Private Function Answer(ByVal frame() As Byte) As Byte()
        Dim fn As Byte = frame(1)
        Dim first As Integer = frame(2) * 256 + frame(3)
        Dim word As Integer = frame(4) * 256 + frame(5)
        Dim reply As New List(Of Byte)({CByte(address), fn})
        If fn = 3 AndAlso word >= 1 AndAlso first + word - 1 <= 65 Then
            reply.Add(CByte(2 * word))
            For r As Integer = first To first + word - 1
                Dim v As Integer = Register(r)
                reply.Add(CByte(v >> 8))
                reply.Add(CByte(v And &HFF))
            Next
        ElseIf fn = 6 AndAlso first <= 65 Then
            SetRegister(first, word)
            reply.AddRange(New Byte() {frame(2), frame(3), frame(4), frame(5)})
            ' The store command: the configuration written takes effect, the new address too.
            If first = 40 AndAlso word = &HCCCC Then address = regs(51) >> 8
        Else
            reply(1) = CByte(fn Or &H80)
            reply.Add(If(fn = 3 OrElse fn = 6, CByte(2), CByte(1)))
        End If
        Dim crc As Integer = Crc16(reply.ToArray(), reply.Count)
        reply.Add(CByte(crc And &HFF))
        reply.Add(CByte(crc >> 8))
        Return reply.ToArray()
    End Function

    Private Function Swapped() As Boolean
        Return (regs(57) And &H8000) <> 0
    End Function

    Private Function Register(ByVal r As Integer) As Integer
        If r < 10 OrElse r > 25 Then Return regs(r)
        Dim bytes() As Byte = BitConverter.GetBytes(values((r - 10) \ 2))
        Dim highWord As Boolean = ((r - 10) Mod 2 = 0) Xor Swapped()
        If highWord Then Return bytes(3) * 256 + bytes(2)
        Return bytes(1) * 256 + bytes(0)
    End Function

    Private Sub SetRegister(ByVal r As Integer, ByVal v As Integer)
        If r < 10 OrElse r > 25 Then
            regs(r) = v
            Return
        End If
        Dim bytes() As Byte = BitConverter.GetBytes(values((r - 10) \ 2))
        Dim highWord As Boolean = ((r - 10) Mod 2 = 0) Xor Swapped()
        Dim at As Integer = If(highWord, 2, 0)
        bytes(at + 1) = CByte(v >> 8)
        bytes(at) = CByte(v And &HFF)
        values((r - 10) \ 2) = BitConverter.ToSingle(bytes, 0)
    End Sub

    Private Function Crc16(ByVal data() As Byte, ByVal length As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To length - 1
            crc = crc Xor data(i)
            For k As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc >>= 1
            Next
        Next
        Return crc
    End Function

End Module
