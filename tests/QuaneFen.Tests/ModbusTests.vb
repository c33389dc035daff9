Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports QuaneFen.ModbusModule

''' <summary>
''' Belonging to the Instrument collection keeps this class's use of the global register table and
''' forms from overlapping the other classes.
''' </summary>
<Collection("Instrument")>
Public Class ModbusTests

    Public Sub New(ByVal Device As Instrument)
    End Sub

    ''' <summary>
    ''' Sends each request through its own line to a slave that answers with Reply.
    ''' </summary>
    Private Function Answered(ByVal Reply() As Byte, ByVal Request As Func(Of SerialPort, Boolean)) As Boolean
        ' Links left by an earlier call are removed, so the wait below sees only new ones. socat
        ' then joins two raw pseudo-terminals, linked as MASTER and SLAVE in the working folder.
        File.Delete("MASTER")
        File.Delete("SLAVE")
        Dim Line As Process = Process.Start(New ProcessStartInfo("socat", "pty,link=MASTER,raw,echo=0 pty,link=SLAVE,raw,echo=0") With {.UseShellExecute = False})
        Try
            ' Up to 50 checks 100 ms apart, five seconds in all, for both links to appear.
            For Tries = 1 To 50
                If File.Exists("MASTER") And File.Exists("SLAVE") Then Exit For
                Thread.Sleep(100)
            Next
            Using Master As New SerialPort("MASTER") With {.Encoding = Text.Encoding.GetEncoding(1252)},
                  Slave As New SerialPort("SLAVE") With {.ReadTimeout = 2000}
                Master.Open()
                Slave.Open()
                ' The slave thread consumes the 8 bytes of a request frame, then sends Reply
                ' whatever the request was. Its 2 second read timeout keeps it from waiting
                ' indefinitely.
                Dim Answer As New Thread(Sub()
                                             For Count = 1 To 8
                                                 Slave.ReadByte()
                                             Next
                                             Slave.Write(Reply, 0, Reply.Length)
                                         End Sub)
                Answer.Start()
                Dim Result As Boolean = Request(Master)
                Answer.Join()
                Return Result
            End Using
        Finally
            ' socat is killed and awaited even when an assertion or a port error escapes.
            Line.Kill()
            Line.WaitForExit()
        End Try
    End Function

    <Fact>
    Public Sub OnlyAWholeReplyFromTheSlaveWithItsCRCIsTaken()
        OnUI(Sub()
                 ' Delay's timer is set up by the first connect
                 MainScreen()
                 Dim Read As Func(Of SerialPort, Boolean) = Function(Port) ReadHOLDINGREGISTERS(1, 304, 1, 2, Port)

                 modBUSRegisters(304) = 0
                 ' The whole reply carries the data bytes 01 02, which is stored as 258 in
                 ' register 304 only because the CRC matches.
                 Assert.True(Answered({&H1, &H3, &H2, &H1, &H2, &H38, &H15}, Read))
                 Assert.Equal(258, modBUSRegisters(304))

                 ' Rejected in turn: a changed last CRC byte, a reply cut off after four bytes, an
                 ' exception reply with function 83, and a reply from address 2.
                 Assert.False(Answered({&H1, &H3, &H2, &H1, &H2, &H38, &H16}, Read))
                 Assert.False(Answered({&H1, &H3, &H2, &H1}, Read))
                 Assert.False(Answered({&H1, &H83, &H2, &HC0, &HF1}, Read))
                 Assert.False(Answered({&H2, &H3, &H2, &H1, &H2, &H7C, &H15}, Read))

                 Dim Write As Func(Of SerialPort, Boolean) = Function(Port) WriteHOLDINGREGISTER(1, 304, 5, 2, Port)
                 ' A write counts only when the echo matches the request, which is register 0130
                 ' (304) and value 5; an echo carrying value 6 fails.
                 Assert.True(Answered({&H1, &H6, &H1, &H30, &H0, &H5, &H48, &H3A}, Write))
                 Assert.False(Answered({&H1, &H6, &H1, &H30, &H0, &H6, &H8, &H3B}, Write))
             End Sub)
    End Sub

    <Fact>
    Public Sub AReadingIsAFloatOverTwoRegistersLowWordFirst()
        ' 256 holds the low word and 257 the high word, so the float's bits are 41A7999A, which is
        ' 20.95 in single precision.
        modBUSRegisters(256) = &H999A
        modBUSRegisters(257) = &H41A7
        Assert.Equal(20.95F, ConvertRegistersToSingle(256))
    End Sub

End Class
