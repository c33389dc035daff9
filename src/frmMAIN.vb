Imports QuaneFen.GLOBALS
Imports QuaneFen.ModbusModule

''' <summary>
''' The main screen. Each poll tick reads the live register block and turns it into readings and
''' status flags in PELTABEXVariables. It charts them every ChartInterval good reads and drives
''' timed logging. The Setup and Info buttons do a fuller read through ReadSetup and copy the values
''' onto frmSETUP or frmMISC.
''' </summary>
Public Class frmMAIN

    ''' <summary>
    ''' Called once by the connect console's Continue: chart, logging state, update rate, poll.
    ''' </summary>
    Public Sub InitMainScreen()

        InitChart()

        txtLOGGING_INFO.ForeColor = Color.Firebrick
        txtLOGGING_INFO.Text = "NOT LOGGING"
        ' CountInterval counts ChartInterval in good polls, not in clock time, while the label
        ' calls it seconds.
        lblUPDATERATE.Text = CStr(ChartInterval) & " SECONDS"

        ' The timer starts last because each tick adds points to channels 0 to 5 by index, and
        ' that index would be out of range on a chart without them.
        tmrPOLL.Start()

    End Sub

    ''' <summary>
    ''' Channels 0 to 5 are oxygen, oven, ambient, MSRS volts, pressure and flow, the order
    ''' frmCHARTOPTIONS uses. After a reset the channels stay as they are and only start empty.
    ''' </summary>
    Public Sub InitChart()

        ' AddChannel appends, so adding the channels again after a reset would make channels 6 to
        ' 11 and leave 0 to 5 as the old ones. FirstLoad keeps the set at six.
        If FirstLoad Then
            Chart.AddChannel("Oxygen (%)", Color.Blue)
            Chart.AddChannel("Oven temp.", Color.Red)
            Chart.AddChannel("Amb. temp.", Color.DarkOrange)
            Chart.AddChannel("MSRS volts", Color.Green)
            Chart.AddChannel("Pressure", Color.Purple)
            Chart.AddChannel("Flow", Color.Teal)

            ' Only oxygen shows at first, as frmCHARTOPTIONS' check boxes say
            For sCount = 1 To 5
                ' Channels are numbered in the order they were added, so 1 to 5 are oven, ambient,
                ' MSRS volts, pressure and flow.
                Chart.SetChannelVisible(sCount, False)
            Next
        End If

        ' Restarting the count means the first point after a reset comes on the ChartInterval-th
        ' good read. With ChartInterval 5, reads 1 to 4 add nothing and read 5 adds a point.
        ChartingCounter = 0

    End Sub

    ''' <summary>
    ''' A new log file name in the Log files folder, from the current date and time.
    ''' </summary>
    Public Function GetLogFile(ByVal Folder As String) As String

        ' Folder is joined to the name as it stands, so a caller's folder must end with a
        ' backslash. The name changes only once a second, so two calls within the same second give
        ' the same file.
        If Folder Is Nothing Then Folder = Application.StartupPath & "\Log files\"

        Return Folder & "LOG_" & Date.Now.ToString("yyyyMMdd_HHmmss") & ".txt"

    End Function

    ''' <summary>
    ''' Each tick that gets past the busy check asks for 15 registers from RegisterMap.OXYGEN and
    ''' waits 8 ticks of 100 ms for the reply, so the screen is held for about 0.8 s.
    ''' </summary>
    Private Sub tmrPOLL_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrPOLL.Tick

        ' A request of another screen is waiting for its reply on the port
        If ModbusBusy Then Exit Sub
        ' Transact adds one to ModbusRequests for each request. If a click on another screen sends
        ' its own request during this poll's wait, the count rises by more than one, and that
        ' request may have taken the reply meant for this one.
        Dim Requests As Integer = ModbusRequests

        ' This returns False for no reply, a reply from another slave, a wrong byte count or a bad
        ' CRC. modBUSRegisters changes only on True, so ShowReadings works on values that passed
        ' these checks.
        If ReadHOLDINGREGISTERS(PELTABEXVariables.SlaveAddr, RegisterMap.OXYGEN, 15, 8, Nothing) Then
            ' A good read clears a comms error left by an earlier failed poll or ReadSetup.
            CommsError = False
            ShowReadings()

            ' The chart counter moves only on good reads, so a failed poll puts off the next point
            ' instead of plotting old values.
            If CountInterval(ChartingCounter, ChartInterval) Then
                ' AddPoint repaints by itself only when no update is open, so the six points below
                ' cause one repaint at EndUpdate instead of six.
                Chart.BeginUpdate()
                With PELTABEXVariables
                    ' The values are the strings ShowReadings rounded, so the chart holds oxygen
                    ' to two decimals and the other channels to one.
                    Chart.AddPoint(0, CDbl(.Oxygen_percent))
                    Chart.AddPoint(1, CDbl(.OvenTemp))
                    Chart.AddPoint(2, CDbl(.AmbientTemp))
                    Chart.AddPoint(3, CDbl(.MSRSVoltage))
                    Chart.AddPoint(4, CDbl(.Pressure))
                    Chart.AddPoint(5, CDbl(.FlowRate))
                End With
                Chart.EndUpdate()
            End If
        ElseIf ModbusRequests = Requests + 1 Then
            ' Only when no click of another screen sent its own request during the wait
            CommsError = True
            ShowCommsError()
        End If

        ' Logging runs on every tick that got past the busy check, whether the read worked or not,
        ' so delayed start and stop times are still checked while the line is down.
        RunLogging()

    End Sub

    ''' <summary>
    ''' Counts one poll; True, and the count starts again, on every Interval-th call.
    ''' </summary>
    Private Function CountInterval(ByRef Counter As Integer, ByVal Interval As Integer) As Boolean

        ' Counter is ByRef, so the count lives in the caller's field, ChartingCounter or
        ' LoggingCounter. With Interval 3 the calls return False, False, True and the count is
        ' back at 0. An Interval of 1 or less makes every call return True.
        Counter = Counter + 1
        If Counter < Interval Then Return False

        Counter = 0
        Return True

    End Function

    ''' <summary>
    ''' Each reading is a float over two registers, formatted as text into PELTABEXVariables, and
    ''' the labels, chart and logging then use that text. For example, an oxygen value of 20.946
    ''' becomes "20.95".
    ''' </summary>
    Private Sub ShowReadings()

        With PELTABEXVariables
            .Oxygen_percent = ConvertRegistersToSingle(RegisterMap.OXYGEN).ToString("0.00")
            .OvenTemp = ConvertRegistersToSingle(RegisterMap.OVENTEMP).ToString("0.0")
            .AmbientTemp = ConvertRegistersToSingle(RegisterMap.AMBIENTTEMP).ToString("0.0")
            .MSRSVoltage = ConvertRegistersToSingle(RegisterMap.SENSORVOLTAGE).ToString("0.0")
            .Pressure = ConvertRegistersToSingle(RegisterMap.ATMOSPRESSURE).ToString("0.0")
            .FlowRate = ConvertRegistersToSingle(RegisterMap.FLOW).ToString("0.0")

            ' DecodeStatus runs before Information is built because the alarm flags tested next
            ' come from it.
            DecodeStatus()

            .Information = ""
            If .Alarm1Condition Then .Information = "Alarm 1 active"
            ' Both alarms give "Alarm 1 active, Alarm 2 active", and alarm 2 alone gives "Alarm 2
            ' active" with no leading comma.
            If .Alarm2Condition Then .Information = If(.Information = "", "", .Information & ", ") & "Alarm 2 active"

            lblOXYGEN.Text = .Oxygen_percent
            lblOVENTEMP.Text = .OvenTemp
            lblAMBTEMP.Text = .AmbientTemp
            lblMSRS.Text = .MSRSVoltage
            lblPRESSURE.Text = .Pressure
            lblFLOWRATE.Text = .FlowRate
            lblINFO.Text = .Information

            ' Exactly one of the two LED pictures shows at a time.
            picLEDON.Visible = .Alarm1Condition Or .Alarm2Condition
            picLEDOFF.Visible = Not picLEDON.Visible
        End With

    End Sub

    ''' <summary>
    ''' The status words, the project's own layout:
    ''' &amp;H10C bit 0 cleaning, bit 1 pressure sensor fitted, bit 2 alarm 1 active, bit 3 alarm 2
    ''' active, bit 4 output 1 Log (clear Lin), bit 5 output 2 Log, bit 6 alarm 1 High (clear Low),
    ''' bit 7 alarm 2 High.
    ''' STATUS (&amp;H10D) bits 0 to 15 in the order of frmMISC's PARAMETER (STATUS) rows, from
    ''' calibration error (bit 0) to communications (bit 15: set RS485, clear RS232).
    ''' </summary>
    Private Sub DecodeStatus()

        ' Both words are taken from modBUSRegisters as the last successful read that covered them
        ' left them.
        Dim Flags As Integer = modBUSRegisters(&H10C)
        Dim Status As Integer = modBUSRegisters(RegisterMap.STATUS)

        With PELTABEXVariables
            .Cleaning = BitWord(Flags, 0, "On", "Off")
            .PressureSensor = BitWord(Flags, 1)
            .Alarm1Condition = BitSet(Flags, 2)
            .Alarm2Condition = BitSet(Flags, 3)
            ' btnSETUP uses the enum value chosen here as a combo index, and ShowSetupValues uses
            ' its name as text.
            .Output1Type = If(BitSet(Flags, 4), OutputType.Log, OutputType.Lin)
            .Output2Type = If(BitSet(Flags, 5), OutputType.Log, OutputType.Lin)
            .Alarm1Type = If(BitSet(Flags, 6), AlarmType.High, AlarmType.Low)
            .Alarm2Type = If(BitSet(Flags, 7), AlarmType.High, AlarmType.Low)

            .CalError = BitWord(Status, 0)
            .Language = BitWord(Status, 1)
            .AlarmsActiveDuringManualCal = BitWord(Status, 2)
            .DisableAnalogOutputsDuringManualCal = BitWord(Status, 3)
            .AlarmsActiveDuringAutoCal = BitWord(Status, 4)
            .DisableAnalogOutputsDuringAutoCal = BitWord(Status, 5)
            .AutoCalActive = BitWord(Status, 6)
            .ExtPressureControl = BitWord(Status, 7)
            .ExtCalibrationPassword = BitWord(Status, 8)
            .PumpState = BitWord(Status, 9, "On", "Off")
            .Second4_20mA = BitWord(Status, 10)
            .AutoCal = BitWord(Status, 11)
            .ExtPressureMeasurement = BitWord(Status, 12)
            .FlowAlarm_Alarm4 = BitWord(Status, 13)
            .PumpPresent = BitWord(Status, 14)
            ' RS232 is only the complement of bit 15, so exactly one of the two is True.
            .RS485 = BitSet(Status, 15)
            .RS232 = Not .RS485
        End With

    End Sub

    Private Function BitSet(ByVal Word As Integer, ByVal BitNo As Integer) As Boolean
        ' Word &H0C with BitNo 2 gives (12 >> 2) And 1 = 1, so True; with BitNo 4 it gives 0, so
        ' False.
        Return ((Word >> BitNo) And 1) = 1
    End Function

    Private Function BitWord(ByVal Word As Integer, ByVal BitNo As Integer, Optional ByVal SetWord As String = "Yes", _
                             Optional ByVal ClearWord As String = "No") As String
        ' The cleaning and pump flags pass "On" and "Off"; every other flag shows "Yes" or "No".
        Return If(BitSet(Word, BitNo), SetWord, ClearWord)
    End Function

    ''' <summary>
    ''' Reads the status block and the setup registers into PELTABEXVariables. A failed read goes
    ''' through ShowCommsError, as the poll's does.
    ''' </summary>
    Public Function ReadSetup() As Boolean

        ' AndAlso skips the second read when the first fails. The first read is the poll's block,
        ' and the second is 26 setup registers from RegisterMap.ANOP1LOLIM; each adds one to
        ' ModbusRequests.
        If ReadHOLDINGREGISTERS(PELTABEXVariables.SlaveAddr, RegisterMap.OXYGEN, 15, 8, Nothing) AndAlso _
           ReadHOLDINGREGISTERS(PELTABEXVariables.SlaveAddr, RegisterMap.ANOP1LOLIM, 26, 8, Nothing) Then
            With PELTABEXVariables
                ' CStr gives the float's full text without the rounding ShowReadings applies; a
                ' setpoint of 1.5 shows as "1.5".
                .OvenSetpoint = CStr(ConvertRegistersToSingle(RegisterMap.OVENSETTEMP))
                .Output1LowLimit = CStr(ConvertRegistersToSingle(RegisterMap.ANOP1LOLIM))
                .Output1HighLimit = CStr(ConvertRegistersToSingle(RegisterMap.ANOP1HILIM))
                .Output2LowLimit = CStr(ConvertRegistersToSingle(RegisterMap.ANOP2LOLIM))
                .Output2HighLimit = CStr(ConvertRegistersToSingle(RegisterMap.ANOP2HILIM))
                .Alarm1Threshold = CStr(ConvertRegistersToSingle(RegisterMap.AL1THRESHOLD))
                .Alarm2Threshold = CStr(ConvertRegistersToSingle(RegisterMap.AL2THRESHOLD))
                ' Firmware is one register shown as a whole number, not a float pair.
                .Firmware = CStr(modBUSRegisters(RegisterMap.FIRMVERSION))
            End With
            ' The status words are decoded again here so frmMISC shows this read's flags, not
            ' those of the last poll.
            DecodeStatus()
            Return True
        End If

        ' A failed read is reported the same way as a failed poll, so callers only need to test
        ' the result.
        CommsError = True
        ShowCommsError()
        Return False

    End Function

    ''' <summary>
    ''' frmSETUP and frmMISC name their current-value boxes alike.
    ''' </summary>
    Public Sub ShowSetupValues(ByVal WhichForm As Form)

        ' Controls.Find with True also searches nested containers. The (0) index throws when a
        ' form has no box of a given name, so both forms need all eleven names.
        With PELTABEXVariables
            ' The type entries use the enum names, such as "Log" or "High".
            Dim Values As New Dictionary(Of String, String) From {
                {"txtCURRENTSP", .OvenSetpoint}, {"txtOP1TYPE", .Output1Type.ToString()},
                {"txtOP1LOW", .Output1LowLimit}, {"txtOP1HIGH", .Output1HighLimit},
                {"txtOP2TYPE", .Output2Type.ToString()}, {"txtOP2LOW", .Output2LowLimit},
                {"txtOP2HIGH", .Output2HighLimit}, {"txtAL1TYPE", .Alarm1Type.ToString()},
                {"txtAL1THRESHOLD", .Alarm1Threshold}, {"txtAL2TYPE", .Alarm2Type.ToString()},
                {"txtAL2THRESHOLD", .Alarm2Threshold}}

            For Each Value In Values
                WhichForm.Controls.Find(Value.Key, True)(0).Text = Value.Value
            Next
        End With

    End Sub

    ''' <summary>
    ''' Three steps run in order each tick: a delayed start, then a log line every LoggingInterval
    ''' ticks once logging has started, then a delayed stop.
    ''' </summary>
    Private Sub RunLogging()

        With PELTABEXLogging
            ' Setting LoggingStarted makes this start fire only once, and nothing is logged before
            ' the clock reaches DelayStartTime.
            If .LoggingStartTriggered And .DelayedStart And Not .LoggingStarted And Date.Now >= .DelayStartTime Then
                frmLOGGING.InitLogFile(.LogFileName)
                .LoggingStarted = True
                txtLOGGING_INFO.ForeColor = Color.MediumSeaGreen
                txtLOGGING_INFO.Text = "LOGGING"
                ' The logging window's state label is set to match the main screen's.
                frmLOGGING.Label6.ForeColor = Color.MediumSeaGreen
                frmLOGGING.Label6.Text = "LOGGING"
            End If

            ' AndAlso keeps LoggingCounter still until logging has started. LogDate and LogTime
            ' are set from this tick just before AppendToLogFile.
            If .LoggingStarted AndAlso CountInterval(.LoggingCounter, .LoggingInterval) Then
                .LogDate = Date.Now.ToShortDateString()
                .LogTime = Date.Now.ToLongTimeString()
                AppendToLogFile()
            End If

            ' The stop test does not look at LoggingStarted; it depends only on the trigger, the
            ' delayed-stop flag and the clock.
            If .LoggingStartTriggered And .DelayedStop And Date.Now >= .DelayStopTime Then
                frmLOGGING.StopLogging()
            End If
        End With

    End Sub

    Private Sub btnCHARTOPTIONS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCHARTOPTIONS.Click
        frmCHARTOPTIONS.Show()
    End Sub

    Private Sub btnLOGGING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLOGGING.Click
        ' The window is told whether logging is already triggered before it is shown.
        frmLOGGING.PrepareLogWindow(PELTABEXLogging.LoggingStartTriggered)
        frmLOGGING.Show()
    End Sub

    Private Sub btnSETUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSETUP.Click

        ' ReadSetup has already reported a failure, so the setup screen just does not open.
        If Not ReadSetup() Then Exit Sub

        ' Shown first, so its Load has filled the combo boxes
        frmSETUP.Show()
        ShowSetupValues(frmSETUP)

        With frmSETUP
            ' DontMakeTextRed is True only while the boxes are filled from the instrument's
            ' values, and it is cleared at the end.
            .DontMakeTextRed = True
            .txtSETPOINT.Text = PELTABEXVariables.OvenSetpoint
            .txtOP1LOWLIMIT.Text = PELTABEXVariables.Output1LowLimit
            .txtOP1HIGHLIMIT.Text = PELTABEXVariables.Output1HighLimit
            .txtOP2LOWLIMIT.Text = PELTABEXVariables.Output2LowLimit
            .txtOP2HIGHLIMIT.Text = PELTABEXVariables.Output2HighLimit
            .txtAL1THRESHOLD_INPUT.Text = PELTABEXVariables.Alarm1Threshold
            .txtAL2THRESHOLD_INPUT.Text = PELTABEXVariables.Alarm2Threshold
            ' The enum's numeric value becomes the combo index, so each combo's items must be in
            ' the enum's order.
            .comboOP1TYPE.SelectedIndex = PELTABEXVariables.Output1Type
            .comboOP2TYPE.SelectedIndex = PELTABEXVariables.Output2Type
            .comboAL1TYPE.SelectedIndex = PELTABEXVariables.Alarm1Type
            .comboAL2TYPE.SelectedIndex = PELTABEXVariables.Alarm2Type

            ' What the instrument holds is unchanged, so nothing stays red
            For Each Input As Control In .Controls
                ' Controls holds only the form's top-level controls, so inputs inside containers
                ' keep their colour.
                If Input.ForeColor = Color.Red Then Input.ForeColor = Color.Black
            Next
            .DontMakeTextRed = False
        End With

    End Sub

    Private Sub btnINFO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnINFO.Click

        If Not ReadSetup() Then Exit Sub

        ' frmMISC has no combo boxes to fill here, so it is shown only after its boxes are set.
        ShowSetupValues(frmMISC)

        With PELTABEXVariables
            frmMISC.txtFIRMWARE.Text = .Firmware
            frmMISC.txtCALERR.Text = .CalError
            frmMISC.txtLANGUAGE.Text = .Language
            frmMISC.txtALACTDURINGMANCAL.Text = .AlarmsActiveDuringManualCal
            frmMISC.txtDISANOPDURMANCAL.Text = .DisableAnalogOutputsDuringManualCal
            frmMISC.txtALACTDURAUTCAL.Text = .AlarmsActiveDuringAutoCal
            frmMISC.txtDISANOPDURAUTOCAL.Text = .DisableAnalogOutputsDuringAutoCal
            frmMISC.txtAUTCALACTIVE.Text = .AutoCalActive
            frmMISC.txtEXTPRESSURECONT.Text = .ExtPressureControl
            frmMISC.txtEXTCALPASSW.Text = .ExtCalibrationPassword
            frmMISC.txtPUMPSTATE.Text = .PumpState
            frmMISC.txt2ND4_20mA.Text = .Second4_20mA
            frmMISC.txtAUTOCAL.Text = .AutoCal
            frmMISC.txtEXTPRESSMEASUREMENT.Text = .ExtPressureMeasurement
            frmMISC.txtFLOWALARM.Text = .FlowAlarm_Alarm4
            frmMISC.txtPUMPPRESENT.Text = .PumpPresent
            ' Bit 15 of STATUS decides which text shows.
            frmMISC.txtCOMMS.Text = If(.RS485, "RS485", "RS232")
            frmMISC.txtCLEANING.Text = .Cleaning
            frmMISC.txtPRESSURESENSORFITTED.Text = .PressureSensor
        End With

        frmMISC.Show()

    End Sub

    Private Sub btnHELP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHELP.Click
        ' The help file is the one set on HelpProvider1.
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    Private Sub btnQUIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQUIT.Click
        ExitApp()
    End Sub

End Class
