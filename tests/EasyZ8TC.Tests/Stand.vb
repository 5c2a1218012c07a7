Imports System.IO.Ports
Imports Controlli

''' <summary>
''' Talks to the module stand-in on /dev/ttyUSB0 through the program's own Modbus classes, to
''' preset what the module holds and to see what the program wrote.
''' </summary>
Friend Module Stand

    Public Const Port As String = "/dev/ttyUSB0"

    Private Function Session(Of T)(ByVal addr As Integer, ByVal action As Func(Of clsModbus, T)) As T
        Dim s As New clsSeriale()
        s.Serial_Open(Port, 9600, Parity.None, 8, StopBits.One, 300, Handshake.None)
        Try
            Dim m As New clsModbus() With {.Address = addr, .nRetry = 1, .Timeout = 300}
            m.Modbus_setSerial(s)
            Return action(m)
        Finally
            s.Serial_Close()
        End Try
    End Function

    Public Function ReadRegs(ByVal addr As Integer, ByVal start As Integer, ByVal count As Integer) As Integer()
        Return Session(addr, Function(m) m.Read_Holding_Registers(start, count))
    End Function

    Public Sub WriteRegs(ByVal addr As Integer, ByVal ParamArray regValue() As Integer)
        Session(addr, Function(m)
                          For i As Integer = 0 To regValue.Length - 1 Step 2
                              Assert.NotEmpty(m.Write_Single_Register(regValue(i), regValue(i + 1)))
                          Next
                          Return True
                      End Function)
    End Sub

    ''' <summary>Gives the module another address, as storing a configuration does.</summary>
    Public Sub Readdress(ByVal addr As Integer, ByVal newAddr As Integer)
        WriteRegs(addr, 51, newAddr * 256, 40, &HCCCC)
    End Sub

    ''' <summary>Back to model 24 release 1 at address 1 with nothing set, wherever a test left it.</summary>
    Public Sub Reset()
        For Each a As Integer In New Integer() {2, 5, 9}
            If ReadRegs(a, 0, 1).Length = 1 Then Readdress(a, 1)
        Next
        For r As Integer = 51 To 65
            WriteRegs(1, r, If(r = 51, 256, 0))
        Next
        WriteRegs(1, 0, 24 * 256 + 1, 1, 0)
    End Sub

End Module
