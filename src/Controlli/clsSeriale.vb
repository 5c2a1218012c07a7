Imports System.IO.Ports

Namespace Global.Controlli

    ''' <summary>
    ''' Serial port of the Modbus line: lists the ports and opens one with the settings the wizard
    ''' chose. clsModbus talks through the port it holds.
    ''' </summary>
    Public Class clsSeriale

        Friend Port As SerialPort

        Public Function Get_Serial() As String()
            Return SerialPort.GetPortNames()
        End Function

        ''' <summary>
        ''' The timeout, in milliseconds, is the port's read and write timeout.
        ''' </summary>
        Public Sub Serial_Open(ByVal com As String, ByVal baud As Integer, ByVal par As Parity, ByVal dataBits As Integer, ByVal stopB As StopBits, ByVal timeoutMs As Integer, ByVal hs As Handshake)
            Serial_Close()
            Port = New SerialPort(com, baud, par, dataBits, stopB)
            Port.Handshake = hs
            Port.ReadTimeout = timeoutMs
            Port.WriteTimeout = timeoutMs
            Port.Open()
        End Sub

        Public Function Serial_isOpen() As Boolean
            Return Port IsNot Nothing AndAlso Port.IsOpen
        End Function

        Public Sub Serial_Close()
            If Port IsNot Nothing Then
                If Port.IsOpen Then Port.Close()
                Port.Dispose()
                Port = Nothing
            End If
        End Sub

    End Class

End Namespace
