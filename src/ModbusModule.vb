Imports System.IO.Ports
Imports QuaneFen.SerialModule
Imports QuaneFen.GlobalModule

''' <summary>
''' Modbus RTU master over the port of SerialModule. Frames go out and come back as strings in
''' the port's code page 1252, one character a byte.
''' </summary>
Module ModbusModule

    ''' <summary>
    ''' The last values read, indexed by register address.
    ''' </summary>
    Public modBUSRegisters(65535) As Integer

    ''' <summary>
    ''' True while a request waits for its reply, so the main screen's poll does not send another
    ''' from inside the wait.
    ''' </summary>
    Public ModbusBusy As Boolean = False

    ''' <summary>
    ''' Counts the requests sent, so the poll can tell when a screen's request came in during its
    ''' wait and took its reply.
    ''' </summary>
    Public ModbusRequests As Integer = 0

    ''' <summary>
    ''' Function 3. Stores the values in modBUSRegisters and returns True only for a whole reply
    ''' from this slave with the right byte count and CRC.
    ''' </summary>
    Public Function ReadHOLDINGREGISTERS(ByVal SlaveAddr As Byte, ByVal StartReg As Integer, ByVal NumRegs As Integer, _
                                         ByVal Wait As Byte, ByVal ThePort As SerialPort) As Boolean

        Dim Reply() As Byte = Transact(New Byte() {SlaveAddr, 3, StartReg \ 256, StartReg Mod 256, NumRegs \ 256, NumRegs Mod 256}, Wait, ThePort)

        If Reply Is Nothing OrElse Reply.Length <> 5 + NumRegs * 2 OrElse Reply(0) <> SlaveAddr OrElse Reply(1) <> 3 _
            OrElse Reply(2) <> NumRegs * 2 OrElse Not CheckCRC(Reply) Then
            Return False
        End If

        For sCount = 0 To NumRegs - 1
            modBUSRegisters(StartReg + sCount) = Reply(3 + sCount * 2) * 256 + Reply(4 + sCount * 2)
        Next

        Return True

    End Function

    ''' <summary>
    ''' Function 6. The slave answers by echoing the request, so anything else is a failure.
    ''' </summary>
    Public Function WriteHOLDINGREGISTER(ByVal SlaveAddr As Byte, ByVal Addr As Integer, ByVal Value As Integer, _
                                         ByVal Wait As Byte, ByVal ThePort As SerialPort) As Boolean

        Dim Request() As Byte = {SlaveAddr, 6, Addr \ 256, Addr Mod 256, Value \ 256, Value Mod 256}
        Dim Reply() As Byte = Transact(Request, Wait, ThePort)

        If Reply Is Nothing OrElse Reply.Length <> 8 Then Return False
        For sCount = 0 To 5
            If Reply(sCount) <> Request(sCount) Then Return False
        Next

        Return CheckCRC(Reply)

    End Function

    ''' <summary>
    ''' Readings are 32-bit floats over two registers, low word first: the mirror of
    ''' frmSETUP.ConvertSingleToInts.
    ''' </summary>
    Public Function ConvertRegistersToSingle(ByVal Addr As Integer) As Single

        Dim mBytes() As Byte = {modBUSRegisters(Addr) Mod 256, modBUSRegisters(Addr) \ 256, _
                                modBUSRegisters(Addr + 1) Mod 256, modBUSRegisters(Addr + 1) \ 256}

        Return BitConverter.ToSingle(mBytes, 0)

    End Function

    ''' <summary>
    ''' CRC-16 of the Modbus standard (polynomial A001, start FFFF), sent low byte first.
    ''' </summary>
    Private Function CRC16(ByVal Frame() As Byte, ByVal Length As Integer) As Integer

        Dim CRC As Integer = &HFFFF

        For sCount = 0 To Length - 1
            CRC = CRC Xor Frame(sCount)
            For sBit = 1 To 8
                If (CRC And 1) = 1 Then
                    CRC = (CRC >> 1) Xor &HA001
                Else
                    CRC = CRC >> 1
                End If
            Next
        Next

        Return CRC

    End Function

    Private Function CheckCRC(ByVal Frame() As Byte) As Boolean
        Dim CRC As Integer = CRC16(Frame, Frame.Length - 2)
        Return Frame(Frame.Length - 2) = (CRC And &HFF) And Frame(Frame.Length - 1) = (CRC >> 8)
    End Function

    ''' <summary>
    ''' Adds the CRC, sends the request, waits Wait ticks of 100 ms and returns what came back, or
    ''' Nothing when the port fails.
    ''' </summary>
    Private Function Transact(ByVal Request() As Byte, ByVal Wait As Byte, ByVal ThePort As SerialPort) As Byte()

        If ThePort Is Nothing Then ThePort = CommPort

        Dim CRC As Integer = CRC16(Request, Request.Length)
        Dim Frame() As Byte = Request.Concat(New Byte() {CRC And &HFF, CRC >> 8}).ToArray()

        ModbusBusy = True
        ModbusRequests = ModbusRequests + 1
        Try
            WriteToPort(ThePort.Encoding.GetString(Frame), ThePort)
            Delay(Wait)
            ' Under Mono ReadExisting waits for a byte when none has come, so no reply is asked for
            If ThePort.BytesToRead = 0 Then Return New Byte() {}
            Return ThePort.Encoding.GetBytes(ReadSerialBuffer(ThePort))
        Catch ex As Exception
            Return Nothing
        Finally
            ModbusBusy = False
        End Try

    End Function

End Module
