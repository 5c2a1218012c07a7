Imports System.Diagnostics

Namespace Global.Controlli

    ''' <summary>
    ''' Modbus RTU master on a clsSeriale port: read holding registers (function 3) and write a
    ''' single register (function 6). A request is tried up to nRetry times, each waiting Timeout
    ''' milliseconds for the answer. Silence, an exception answer, a bad CRC or another address
    ''' give an empty array.
    ''' </summary>
    Public Class clsModbus

        Public Address As Integer
        Public nRetry As Integer = 1
        Public Timeout As Integer = 1000

        Private mSerial As clsSeriale

        Public Sub Modbus_setSerial(ByVal s As clsSeriale)
            mSerial = s
        End Sub

        ''' <summary>
        ''' Returns count register values, 0 to 65535, from register start on.
        ''' </summary>
        Public Function Read_Holding_Registers(ByVal start As Integer, ByVal count As Integer) As Integer()
            Dim answer() As Byte = Request(3, start, count, 5 + 2 * count)
            If answer.Length = 0 OrElse answer(2) <> 2 * count Then Return New Integer() {}
            Dim values(count - 1) As Integer
            For i As Integer = 0 To count - 1
                values(i) = answer(3 + 2 * i) * 256 + answer(4 + 2 * i)
            Next
            Return values
        End Function

        ''' <summary>
        ''' Returns the answer's bytes, the echo of the request.
        ''' </summary>
        Public Function Write_Single_Register(ByVal register As Integer, ByVal value As Integer) As Byte()
            Return Request(6, register, value, 8)
        End Function

        Private Function Request(ByVal fn As Byte, ByVal register As Integer, ByVal value As Integer, ByVal answerLength As Integer) As Byte()
            Dim frame() As Byte = AddCrc(New Byte() {CByte(Address), fn, CByte((register >> 8) And &HFF), CByte(register And &HFF), CByte((value >> 8) And &HFF), CByte(value And &HFF)})
            For attempt As Integer = 1 To Math.Max(nRetry, 1)
                Try
                    mSerial.Port.DiscardInBuffer()
                    mSerial.Port.Write(frame, 0, frame.Length)
                    Dim answer() As Byte = ReadAnswer(answerLength)
                    If answer.Length = answerLength AndAlso answer(0) = Address AndAlso answer(1) = fn AndAlso CrcOk(answer) Then Return answer
                Catch ex As TimeoutException
                End Try
            Next
            Return New Byte() {}
        End Function

        ''' <summary>
        ''' Reads until answerLength bytes came or Timeout ran out; an exception answer is 5 bytes.
        ''' </summary>
        Private Function ReadAnswer(ByVal answerLength As Integer) As Byte()
            Dim buf(answerLength - 1) As Byte, n As Integer = 0
            Dim clock As Stopwatch = Stopwatch.StartNew()
            Do While n < answerLength
                Dim left As Integer = Timeout - CInt(clock.ElapsedMilliseconds)
                If left <= 0 Then Exit Do
                mSerial.Port.ReadTimeout = left
                n += mSerial.Port.Read(buf, n, answerLength - n)
                If n >= 2 AndAlso (buf(1) And &H80) <> 0 Then answerLength = Math.Min(answerLength, 5)
            Loop
            ReDim Preserve buf(n - 1)
            Return buf
        End Function

        Friend Shared Function Crc16(ByVal data() As Byte, ByVal length As Integer) As Integer
            Dim crc As Integer = &HFFFF
            For i As Integer = 0 To length - 1
                crc = crc Xor data(i)
                For b As Integer = 1 To 8
                    If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc >>= 1
                Next
            Next
            Return crc
        End Function

        Private Shared Function AddCrc(ByVal data() As Byte) As Byte()
            Dim crc As Integer = Crc16(data, data.Length)
            Dim frame(data.Length + 1) As Byte
            data.CopyTo(frame, 0)
            frame(data.Length) = CByte(crc And &HFF)
            frame(data.Length + 1) = CByte(crc >> 8)
            Return frame
        End Function

        Private Shared Function CrcOk(ByVal frame() As Byte) As Boolean
            Dim crc As Integer = Crc16(frame, frame.Length - 2)
            Return frame(frame.Length - 2) = (crc And &HFF) AndAlso frame(frame.Length - 1) = (crc >> 8)
        End Function

    End Class

End Namespace
