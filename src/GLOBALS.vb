' Holds the program's shared state and screen helpers. Main fills the PELTABEXVariables and
' PELTABEXLogging structures with defaults through Init before showing frmCONNECT, and the other
' routines here read and write those module-level structures directly. On a communication failure,
' ShowCommsError puts placeholder text on frmMAIN, marks the grey text boxes on frmMISC and clears
' both alarm flags. AppendToLogFile turns the current readings held in those structures into one
' tab-separated line of the log file, and ExitApp asks for confirmation before ending the process.
Option Explicit On
Module GLOBALS

    Public Const SIMULATE = 0

    Public Enum FirmwareAge
        NEW_HARDWARE = 1
        OLD_HARDWARE = 2
        UNKNOWN = 3
    End Enum

    Public FirstLoad As Boolean = True

    Public ChartingCounter As Integer = 0
    Public ChartInterval As Integer = 2

    Public CanStartLogging As Boolean = False

    Public Sub Main()
        ' Init runs before the first form is created, so form code that reads the structures while
        ' loading sees the defaults rather than Nothing strings.
        Init()
        Application.Run(frmCONNECT)
    End Sub

    ''' <summary>
    ''' Walks the control tree depth first: containers are searched recursively, but a text box is
    ''' never searched for children, and it is changed only when its background is LightGray, so
    ''' boxes with any other colour keep their last value.
    ''' </summary>
    Private Sub ClearTextBoxValues(ByVal Page As Control)

        Dim CurrCnt As Control

        ' Enumerate the controls on this page
        For Each CurrCnt In Page.Controls
            ' Is this a textbox?
            If TypeOf CurrCnt Is System.Windows.Forms.TextBox Then
                ' Show the error text if background is grey - this indicates it is not being used
                If CurrCnt.BackColor = System.Drawing.Color.LightGray Then
                    CurrCnt.Text = "comms error!"

                End If

                ' Does this control have a sub control
            ElseIf CurrCnt.Controls.Count > 0 Then
                ' Get the value for this
                ClearTextBoxValues(CurrCnt)
            End If
        Next

    End Sub

    Public Sub ShowCommsError()

        ' Both screens are blanked, then both alarm flags are cleared, so the next line written by
        ' AppendToLogFile records no alarm while comms are down.
        BlankMainScreenValues()

        BlankMiscScreenValues()

        PELTABEXVariables.Alarm2Condition = False
        PELTABEXVariables.Alarm1Condition = False

    End Sub

    Public Sub BlankMiscScreenValues()
        ClearTextBoxValues(frmMISC)

    End Sub

    Public Sub BlankMainScreenValues()

        Dim Dash As String = "-.-"  'text to be moved to each label

        With frmMAIN
            .lblOXYGEN.Text = Dash
            .lblOVENTEMP.Text = Dash
            .lblAMBTEMP.Text = Dash
            .lblMSRS.Text = Dash
            .lblPRESSURE.Text = Dash
            .lblFLOWRATE.Text = Dash
            .lblINFO.Text = Dash

            ' Switch the alarm indicator off
            .picLEDON.Visible = False
            ' Both pictures are set, so exactly one LED image is visible whatever the previous
            ' state was.
            .picLEDOFF.Visible = True
        End With

    End Sub

    Public Sub CentreForm(ByVal WhichForm As Form)

    End Sub

   
    ''' <summary>
    ''' Writes one line of eleven tab-separated columns: date, time, oxygen percent, oven
    ''' temperature, ambient temperature, MSRS voltage, pressure, flow rate, alarm 1, alarm 2 and
    ''' information. The alarm flags are written as True or False. LogDate and LogTime are not set
    ''' here, so the caller must fill them in before each call.
    ''' </summary>
    Public Sub AppendToLogFile()
        Dim LogLine As String

        ' AppendText creates the file when it does not exist and otherwise writes after its
        ' current end.
        Try
            ' Open the file; it is closed at End Using, even when a write fails
            Using LogFile As System.IO.StreamWriter = System.IO.File.AppendText(PELTABEXLogging.LogFileName)
                ' Append a line
                LogLine = PELTABEXLogging.LogDate & vbTab & PELTABEXLogging.LogTime & vbTab & _
                    PELTABEXVariables.Oxygen_percent & vbTab & PELTABEXVariables.OvenTemp & vbTab & _
                    PELTABEXVariables.AmbientTemp & vbTab & PELTABEXVariables.MSRSVoltage & vbTab & _
                    PELTABEXVariables.Pressure & vbTab & _
                    PELTABEXVariables.FlowRate & vbTab & _
                    PELTABEXVariables.Alarm1Condition & vbTab & PELTABEXVariables.Alarm2Condition & vbTab & _
                    PELTABEXVariables.Information

                LogFile.WriteLine(LogLine)

                LogFile.Flush()
            End Using
        Catch ex As Exception
            ' Any exception from opening or writing the file, such as an unset or unreachable
            ' path, ends here: the line is lost and the caller is not told.
            MsgBox("Error occured when attempting to append to log file", MsgBoxStyle.Critical, "Log error")
        End Try

    End Sub

    ''' <summary>
    ''' Readings are held as strings, so the zeros are text, with two decimals for oxygen percent
    ''' and one for the others. Fields not listed keep their current values, which on the first call
    ''' are the structure defaults (Nothing, False or 0).
    ''' </summary>
    Public Sub Init()
        PELTABEXVariables.Alarm1Condition = False
        PELTABEXVariables.Alarm2Condition = False
        PELTABEXVariables.FlowRate = "0.0"
        PELTABEXVariables.Information = ""
        PELTABEXVariables.MSRSVoltage = "0.0"
        PELTABEXVariables.OvenTemp = "0.0"
        PELTABEXVariables.Oxygen_percent = "0.00"
        PELTABEXVariables.Oxygen_ppm = "0.0"
        PELTABEXVariables.Pressure = "0.0"
        PELTABEXVariables.SlaveAddr = 1

        ' Logging related
        PELTABEXLogging.DelayedStart = False
        PELTABEXLogging.DelayedStop = False
        PELTABEXLogging.LoggingCounter = 0
        PELTABEXLogging.LoggingInterval = 2
        PELTABEXLogging.LoggingStartTriggered = False
        PELTABEXLogging.LogFileName = ""
        PELTABEXLogging.LoggingStarted = False


    End Sub

    ''' <summary>
    ''' UseWaitCursor applies to the form and its child controls. Refresh and DoEvents let the
    ''' cursor change paint before the caller starts blocking work on the UI thread. Pair each call
    ''' with NormalCursor on the same form.
    ''' </summary>
    Public Sub HourGlass(ByVal WhichForm As Form)
        WhichForm.UseWaitCursor = True
        WhichForm.Refresh()
        Application.DoEvents()

    End Sub
    Public Sub NormalCursor(ByVal WhichForm As Form)
        WhichForm.UseWaitCursor = False
        WhichForm.Refresh()
        Application.DoEvents()

    End Sub

    Public Sub ExitApp()
        ' Tidy up connected stuff

        Dim Result As MsgBoxResult
        ' Under On Error Resume Next, a failing step such as disposing the chart does not stop the
        ' steps after it, so the process still ends.
        On Error Resume Next

        Result = MsgBox("Are you sure you want to quit?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Quit")
        If Result = MsgBoxResult.Yes Then
            frmMAIN.Chart.Dispose()

            ' Application.Exit asks the message loops to close the forms, and End then stops the
            ' process at once.
            Application.Exit()

            frmCONNECT = Nothing
            frmMAIN = Nothing
            End
        End If
    End Sub

    Public CommsError As Boolean = False
    Public PELTABEXVariables As InstVars
    Public PELTABEXLogging As Logging
    Public Enum OxyUnit
        Percent = 1
        Ppm = 2
    End Enum
    ''' <summary>
    ''' Lin is 0 and Log is 1, so an OutputType field that was never set reads as Lin.
    ''' </summary>
    Public Enum OutputType
        Log = 1
        Lin = 0
    End Enum
    Public Enum AlarmType
        Low = 0
        High = 1
    End Enum
    Public Enum RegisterMap
        OXYGEN = &H100
        OVENTEMP = &H102
        AMBIENTTEMP = &H104
        SENSORVOLTAGE = &H106
        ATMOSPRESSURE = &H108
        FLOW = &H10A
        OVENSETTEMP = &H130
        ANOP1LOLIM = &H118
        ANOP1HILIM = &H11A
        ANOP2LOLIM = &H11C
        ANOP2HILIM = &H11E
        AL1THRESHOLD = &H120
        AL2THRESHOLD = &H122
        STATUS = &H10D
        FIRMVERSION = &H10E

    End Enum
    ''' <summary>
    ''' A value type, so copying PELTABEXVariables into a local and changing the copy leaves the global
    ''' unchanged.
    ''' </summary>
    Public Structure InstVars
        Public Oxygen_percent As String
        Public Oxygen_ppm As String
        Public OvenTemp As String
        Public AmbientTemp As String
        Public MSRSVoltage As String
        Public Pressure As String
        Public FlowRate As String
        Public Alarm1Condition As Boolean
        Public Alarm2Condition As Boolean
        Public Information As String
        Public SlaveAddr As Byte
        Public OxygenUnit As OxyUnit
        Public AdjustGas As String
        Public ControlGas As String
        Public AdjustDuration As String
        Public ControlDuration As String
        Public PurgeDuration As String
        Public StartAdjustment As String
        Public Output1LowLimit As String
        Public Output1HighLimit As String
        Public Output2LowLimit As String
        Public Output2HighLimit As String
        Public Output1Type As OutputType
        Public Output2Type As OutputType
        Public Alarm1Threshold As String
        Public Alarm2Threshold As String
        Public Alarm1Type As AlarmType
        Public Alarm2Type As AlarmType
        Public OvenSetpoint As String
        Public Firmware As String
        Public CalError As String
        Public Language As String
        Public AlarmsActiveDuringManualCal As String
        Public DisableAnalogOutputsDuringManualCal As String
        Public AlarmsActiveDuringAutoCal As String
        Public DisableAnalogOutputsDuringAutoCal As String
        Public AutoCalActive As String
        Public ExtPressureControl As String
        Public ExtCalibrationPassword As String
        Public PumpState As String
        Public Second4_20mA As String
        Public AutoCal As String
        Public ExtPressureMeasurement As String
        Public FlowAlarm_Alarm4 As String
        Public PumpPresent As String
        Public RS232 As Boolean
        Public RS485 As Boolean
        Public Cleaning As String
        Public PressureSensor As String
        Public Alarm1Unit As String
        Public Alarm2Unit As String
        Public FirmwareAge As FirmwareAge
    End Structure

    ''' <summary>
    ''' Also a value type; update PELTABEXLogging directly rather than through a copy.
    ''' </summary>
    Structure Logging
        Public DelayedStart As Boolean
        Public DelayedStop As Boolean
        Public DelayStartTime As DateTime
        Public DelayStopTime As DateTime
        Public LoggingStartTriggered As Boolean
        Public LoggingCounter As Integer
        Public LoggingInterval As Integer
        Public LogFileName As String
        Public LoggingStarted As Boolean
        Public LogTime As String
        Public LogDate As String
    End Structure

    Public Drag As Boolean
    Public Mousex As Integer
    Public Mousey As Integer

End Module
