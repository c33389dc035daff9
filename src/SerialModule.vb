Option Strict On
Option Compare Binary
Option Explicit On

Imports System.IO.Ports

Module SerialModule

    Private DoneInit As Boolean = False

    ''' <summary>
    ''' These values are codes, not counts; the Select in Connect maps them. Any other value leaves
    ''' StopBits as it was.
    ''' </summary>
    Enum modbusStopBits
        bits_1 = 1
        bits_1_point_5 = 2
        bits_2 = 3
    End Enum
    Enum modBUSDataBits
        bits_7 = 7
        ''' <summary>
        ''' This is 8 by implicit numbering, and the value is assigned straight to DataBits.
        ''' </summary>
        bits_8
    End Enum
    Enum modBUSParity
        NONE = 0
        EVEN = 1
        ODD = 2
    End Enum
    ''' <summary>
    ''' Each value is the rate itself and is assigned straight to BaudRate.
    ''' </summary>
    Enum modBUSBaud
        baud_1200 = 1200
        baud_2400 = 2400
        baud_4800 = 4800
        baud_9600 = 9600
        baud_14400 = 14400
        baud_19200 = 19200
        baud_38400 = 38400
        baud_57600 = 57600
        baud_115200 = 115200
    End Enum
    ''' <summary>
    ''' Function attempts to connect to comm port, returns comm port if successful 
    ''' or error message if failed to connect
    ''' </summary>
    Public Function Connect(ByVal CommNumber As Byte, _
                        ByVal Baud As modBUSBaud, _
                        ByVal DataBits As modBUSDataBits, _
                        ByVal Parity As modBUSParity, _
                        ByVal StopBits As modbusStopBits, _
                        Optional ByVal ThePort As System.IO.Ports.SerialPort = Nothing) As String

        If ThePort Is Nothing Then ThePort = CommPort

        'If the comm port has not succesfully connected before then connect the objects that handle
        'any incoming data on the serial port
        If Not DoneInit Then
            ' The flag is set before Initialise runs, so Initialise is never retried, even if it
            ' throws.
            DoneInit = True
            Initialise()

        End If

        'Set the comm port parity
        Select Case Parity
            ' Any other value leaves the port's parity unchanged.
            Case modBUSParity.NONE
                ThePort.Parity = IO.Ports.Parity.None
            Case modBUSParity.EVEN
                ThePort.Parity = IO.Ports.Parity.Even
            Case modBUSParity.ODD
                ThePort.Parity = IO.Ports.Parity.Odd
        End Select

        'Set the comm port baud rate
        ThePort.BaudRate = Baud

        'Set the number of stop bits
        Select Case StopBits
            Case modbusStopBits.bits_1
                ThePort.StopBits = IO.Ports.StopBits.One
            Case modbusStopBits.bits_1_point_5
                ThePort.StopBits = IO.Ports.StopBits.OnePointFive
            Case modbusStopBits.bits_2
                ThePort.StopBits = IO.Ports.StopBits.Two
        End Select

        'Set the number of data bits
        ThePort.DataBits = DataBits

        'If the comm port is already connected then disconnect
        If ThePort.IsOpen Then Connect = DisConnect(ThePort)

        'Then make a string that we will use to connect to the port
        Dim ConnectionString As String = "COM" & CStr(CommNumber)


        ' The port name and Open are inside Try, so a bad port number or a busy port returns the
        ' exception message instead of throwing.
        Try

            'set the name of the comm port to be used
            ThePort.PortName = ConnectionString

            'Set the Recieve buffer sizes
            'The serial port automatically serialises the incomming data to create a string
            'The buffer size has to be bigger than the size of the data returned. If it is set too
            'low then the port serilisation will try to create an event every time just one byte comes
            'along and it will put too much overhead onto the recieval subroutine. 
            'Set the size to suit the data to be read.
            'In this case 2000 bytes which is adequate.
            'If you read a lot of small data events the change the size to something smaller
            ThePort.ReadBufferSize = 2000
            ' DataReceived is raised only once this many bytes are waiting, so a shorter reply
            ' raises no event and has to be read with ReadSerialBuffer. Mono has no DataReceived
            ' event and throws NotImplementedException here, which must not fail the connect.
            Try
                ThePort.ReceivedBytesThreshold = 2000
            Catch ex As NotImplementedException
            End Try

            'Then connect to the port
            ThePort.Open()

            'Discard the contents of the comm buffers
            ThePort.DiscardInBuffer()
            ThePort.DiscardOutBuffer()

            'Set the DTR and RTs flags high
            ThePort.DtrEnable = True
            ThePort.RtsEnable = True

            'Return the name of the port to connect to
            Connect = ConnectionString

        Catch ex As Exception

            'The port must not have connected because of some error. 
            'Make the return string contain the exception and return it
            Connect = ex.Message

        End Try

    End Function
    ''' <summary>
    ''' Disconnect from the comm port, if successful then return comm port name,
    ''' if failed then return exception message
    ''' </summary>
    Public Function DisConnect(Optional ByVal ThePort As System.IO.Ports.SerialPort = Nothing) As String

        If ThePort Is Nothing Then ThePort = CommPort

        Try

            'If the port is not connected then say so in the return string and exit
            If Not ThePort.IsOpen Then

                ' The caller gets a message, not a port name, so it cannot tell this case from
                ' success by the string's form alone.
                DisConnect = "Port already closed"
                Exit Function

            End If

            'If the port is connected then clear any incomming/outgoing data from the buffers
            ThePort.DiscardInBuffer()
            ThePort.DiscardOutBuffer()

            'Close the port
            ThePort.Close()

            'Then tell the main form that all is OK
            DisConnect = ThePort.PortName

        Catch ex As Exception

            'If there was an exception then disconnect failed and we must have been using a bad port name
            'Tell the main screen that an exeption has occured
            DisConnect = ex.Message

        End Try

    End Function
    ''' <summary>
    ''' Direct read of serial buffer
    ''' </summary>
    Public Function ReadSerialBuffer(Optional ByVal ThePort As System.IO.Ports.SerialPort = Nothing) As String

        ' ReadExisting returns an empty string when nothing is waiting.
        If ThePort Is Nothing Then ThePort = CommPort

        'Return the contents of the serial buffer
        ReadSerialBuffer = ThePort.ReadExisting()

    End Function
    ''' <summary>
    ''' Send a character string to the serial port
    ''' </summary>
    Public Sub WriteToPort(ByVal TheString As String, Optional ByVal ThePort As System.IO.Ports.SerialPort = Nothing)

        If ThePort Is Nothing Then ThePort = CommPort

        'Clear any old data from the in and out buffers
        ThePort.DiscardInBuffer()
        ' Any reply not yet read is thrown away before each send.
        ThePort.DiscardOutBuffer()

        'Write the string to the serial port
        ThePort.Write(TheString)

    End Sub
End Module
