' STAND-IN: the oxygen analyser itself, a device that can't be had here. A Modbus RTU slave on a
' serial line that answers functions 3 and 6 from registers held in memory.
'
' Usage: mono Instrument.exe PORT [--slave N] [ADDRESS=VALUE ...]
' Lines typed on standard input set registers the same way. ADDRESS is decimal or &H hex; a
' value with a decimal point is a float over ADDRESS and ADDRESS+1, low word first, and a whole
' number sets one register.
Imports System.IO.Ports
Imports System.Threading

Module Instrument

    Private ReadOnly Registers(65535) As Integer
    Private Slave As Byte = 1

    Sub Main(ByVal Args() As String)

        Dim Port As New SerialPort(Args(0), 9600, Parity.None, 8, StopBits.One)
        For Index = 1 To Args.Length - 1
            If Args(Index) = "--slave" Then
                Slave = CByte(Args(Index + 1))
                Index += 1
            Else
                SetRegister(Args(Index))
            End If
        Next

        Dim Typing As New Thread(AddressOf ReadInput) With {.IsBackground = True}
        Typing.Start()

        ' A frame ends with a pause on the line
        Port.ReadTimeout = 50
        Port.Open()
        Port.DiscardInBuffer()
        Console.WriteLine("Instrument stand-in on " & Args(0) & ", slave " & Slave)

        Dim Frame As New List(Of Byte)
        Do
            Try
                Frame.Add(CByte(Port.ReadByte()))
            Catch ex As TimeoutException
                If Frame.Count > 0 Then
                    Dim Reply() As Byte = Answer(Frame.ToArray())
                    If Reply IsNot Nothing Then Port.Write(Reply, 0, Reply.Length)
                    Frame.Clear()
                End If
            End Try
        Loop

    End Sub

    Private Sub ReadInput()
        Do
            Dim Line As String = Console.ReadLine()
            If Line Is Nothing Then Exit Sub
            If Line.Trim() <> "" Then SetRegister(Line.Trim())
        Loop
    End Sub

    ''' <summary>
    ''' ADDRESS=VALUE; a value with a decimal point is a float over two registers.
    ''' </summary>
    Private Sub SetRegister(ByVal Setting As String)
        Try
            Dim Parts() As String = Setting.Split("="c)
            Dim Address As Integer = If(Parts(0).StartsWith("&H", StringComparison.OrdinalIgnoreCase),
                                        Convert.ToInt32(Parts(0).Substring(2), 16), Integer.Parse(Parts(0)))
            SyncLock Registers
                If Parts(1).Contains(".") Then
                    Dim Bytes() As Byte = BitConverter.GetBytes(Single.Parse(Parts(1), Globalization.CultureInfo.InvariantCulture))
                    Registers(Address) = Bytes(0) + Bytes(1) * 256
                    Registers(Address + 1) = Bytes(2) + Bytes(3) * 256
                Else
                    Registers(Address) = Integer.Parse(Parts(1)) And &HFFFF
                End If
            End SyncLock
            Console.WriteLine("Set " & Setting)
        Catch ex As Exception
            Console.WriteLine("Not understood: " & Setting & " (ADDRESS=VALUE)")
        End Try
    End Sub

    ''' <summary>
    ''' The reply to a request, or Nothing for another slave, a bad CRC or a function not served.
    ''' </summary>
    Private Function Answer(ByVal Request() As Byte) As Byte()

        If Request.Length <> 8 OrElse Request(0) <> Slave OrElse CRC16(Request, 6) <> Request(6) + Request(7) * 256 Then
            Return Nothing
        End If

        Dim Address As Integer = Request(2) * 256 + Request(3)
        Dim Value As Integer = Request(4) * 256 + Request(5)
        Dim Reply As New List(Of Byte)

        SyncLock Registers
            Select Case Request(1)
                Case 3
                    Console.WriteLine("Read " & Value & " registers from " & Address)
                    Reply.AddRange({Slave, 3, CByte(Value * 2)})
                    For Index = Address To Address + Value - 1
                        Reply.AddRange({CByte(Registers(Index) \ 256), CByte(Registers(Index) Mod 256)})
                    Next
                Case 6
                    Console.WriteLine("Write " & Value & " to register " & Address)
                    Registers(Address) = Value
                    Reply.AddRange(Request.Take(6))
                Case Else
                    Return Nothing
            End Select
        End SyncLock

        Dim CRC As Integer = CRC16(Reply.ToArray(), Reply.Count)
        Reply.AddRange({CByte(CRC And &HFF), CByte(CRC >> 8)})
        Return Reply.ToArray()

    End Function

    Private Function CRC16(ByVal Frame() As Byte, ByVal Length As Integer) As Integer
        Dim CRC As Integer = &HFFFF
        For Index = 0 To Length - 1
            CRC = CRC Xor Frame(Index)
            For BitNo = 1 To 8
                CRC = If((CRC And 1) = 1, (CRC >> 1) Xor &HA001, CRC >> 1)
            Next
        Next
        Return CRC
    End Function

End Module
