Imports QuaneFen.GLOBALS

''' <summary>
''' Sharing the Instrument collection runs this class serially with the others and gives it the same
''' simulated instrument.
''' </summary>
<Collection("Instrument")>
Public Class SetupTests

    Private ReadOnly Device As Instrument

    Public Sub New(ByVal Device As Instrument)
        ' Every test here starts from these registers; the expected screen texts below all derive
        ' from them.
        Me.Device = Device
        ' Output 1 Log, alarm 1 High; output 2 Lin, alarm 2 Low
        Device.SetRegisters("304=700.0", "280=4.0", "282=25.5", "284=1.0", "286=100.0", "288=5.5", "290=30.0", "268=80")
    End Sub

    ''' <summary>
    ''' The setup screen as the main screen's Setup button opens it.
    ''' </summary>
    Private Function SetupScreen() As frmSETUP
        ' The screen is opened through the Setup button, as a user would, and must be visible
        ' before any test edits it.
        MainScreen()
        Forms.frmMAIN.btnSETUP.PerformClick()
        Assert.True(Forms.frmSETUP.Visible)
        Return Forms.frmSETUP
    End Function

    <Fact>
    Public Sub SetupShowsTheInstrumentsValuesUnchanged()
        OnUI(Sub()
                 With SetupScreen()
                     ' Values show without trailing zeros (700.0 as 700, 4.0 as 4) and flags as
                     ' Log, Lin, High and Low. Each input starts equal to the current value.
                     Assert.Equal({"700", "Log", "4", "25.5", "Lin", "1", "100", "High", "5.5", "Low", "30"},
                                  {.txtCURRENTSP.Text, .txtOP1TYPE.Text, .txtOP1LOW.Text, .txtOP1HIGH.Text, .txtOP2TYPE.Text,
                                   .txtOP2LOW.Text, .txtOP2HIGH.Text, .txtAL1TYPE.Text, .txtAL1THRESHOLD.Text, .txtAL2TYPE.Text, .txtAL2THRESHOLD.Text})
                     Assert.Equal({"700", "4", "25.5", "1", "100", "5.5", "30"},
                                  {.txtSETPOINT.Text, .txtOP1LOWLIMIT.Text, .txtOP1HIGHLIMIT.Text, .txtOP2LOWLIMIT.Text,
                                   .txtOP2HIGHLIMIT.Text, .txtAL1THRESHOLD_INPUT.Text, .txtAL2THRESHOLD_INPUT.Text})
                     Assert.Equal({"Log", "Lin", "High", "Low"}, {.comboOP1TYPE.Text, .comboOP2TYPE.Text, .comboAL1TYPE.Text, .comboAL2TYPE.Text})
                     ' No control may start red, since red marks an edit that has not yet been
                     ' written.
                     Assert.DoesNotContain(.Controls.Cast(Of Control)(), Function(Input) Input.ForeColor = Color.Red)
                 End With
             End Sub)
    End Sub

    <Fact>
    Public Sub ApplyWritesTheChangedFieldsAndOnlyThose()
        Dim Mark As Integer
        OnUI(Sub()
                 With SetupScreen()
                     ' Three fields change: a limit, output 1's type and alarm 2's type. Each
                     ' changed field turns red and enables Apply.
                     .txtOP1HIGHLIMIT.Text = "30.5"
                     .comboOP1TYPE.SelectedIndex = OutputType.Lin
                     .comboAL2TYPE.SelectedIndex = AlarmType.High
                     Assert.Equal(Color.Red, .txtOP1HIGHLIMIT.ForeColor)
                     Assert.True(.btnAPPLY.Enabled)
                     ' Device.Count marks the instrument's log, so only the lines written by Apply
                     ' are compared afterwards.
                     Mark = Device.Count()
                     ' Apply must raise no dialog. The written fields return to black, and the
                     ' current-value boxes take the new values.
                     Assert.Empty(Answering("OK", Sub() .btnAPPLY.PerformClick()))
                     Assert.Equal({Color.Black, Color.Black, Color.Black}, {.txtOP1HIGHLIMIT.ForeColor, .comboOP1TYPE.ForeColor, .comboAL2TYPE.ForeColor})
                     Assert.Equal({"30.5", "Lin", "High"}, {.txtOP1HIGH.Text, .txtOP1TYPE.Text, .txtAL2TYPE.Text})
                 End With
             End Sub)
        ' Flags 80 less bit 4 (output 1 Log) is 64, plus bit 7 (alarm 2 High) 192, the other bits kept.
        ' 30.5 is 41F40000: the low word 0 at 282, the high word 16884 at 283
        Assert.Equal({"Write 64 to register 268", "Write 192 to register 268", "Write 0 to register 282", "Write 16884 to register 283"},
                     Device.LinesSince(Mark).Where(Function(Line) Line.StartsWith("Write")))
    End Sub

    <Fact>
    Public Sub ABadValueOrAFailedWriteShowsItsErrorAndStaysRed()
        OnUI(Sub()
                 With SetupScreen()
                     ' These edits are made while the instrument still answers; Apply is pressed
                     ' only after it has been stopped.
                     .txtSETPOINT.Text = "abc"
                     .txtAL2THRESHOLD_INPUT.Text = "20.0"
                 End With
             End Sub)
        Device.Stop()
        Try
            OnUI(Sub()
                     With Forms.frmSETUP
                         ' The bad setpoint gives Value error, and writing the threshold to the
                         ' stopped instrument gives Write error. Both fields stay red and
                         ' CommsError is set.
                         Assert.Equal({"Value error", "Write error"}, Answering("OK", Sub() .btnAPPLY.PerformClick()))
                         Assert.Equal({Color.Red, Color.Red}, {.txtSETPOINT.ForeColor, .txtAL2THRESHOLD_INPUT.ForeColor})
                         Assert.True(CommsError)
                     End With
                 End Sub)
        Finally
            ' The instrument is restarted in Finally so that it answers for later tests.
            Device.Start()
        End Try
    End Sub

    <Fact>
    Public Sub InformationShowsEveryValueAndStatusRow()
        ' Status rows of frmMISC from bit 0 to bit 14, then bit 15 communications
        Dim Rows() As String = {"txtCALERR", "txtLANGUAGE", "txtALACTDURINGMANCAL", "txtDISANOPDURMANCAL", "txtALACTDURAUTCAL",
                                "txtDISANOPDURAUTOCAL", "txtAUTCALACTIVE", "txtEXTPRESSURECONT", "txtEXTCALPASSW", "txtPUMPSTATE",
                                "txt2ND4_20mA", "txtAUTOCAL", "txtEXTPRESSMEASUREMENT", "txtFLOWALARM", "txtPUMPPRESENT"}
        ' The two alternating patterns set each of bits 0 to 15 in one pass and clear it in the
        ' other, so every row is checked both ways.
        For Each Pattern In {&H5555, &HAAAA}
            ' Cleaning and pressure sensor fitted take bits 0 and 1 of the word before
            Device.SetRegisters("269=" & Pattern, "268=" & (80 Or (Pattern And 3)), "270=150")
            OnUI(Sub()
                     MainScreen()
                     Forms.frmMAIN.btnINFO.PerformClick()
                     With Forms.frmMISC
                         Assert.True(.Visible)
                         For BitNo = 0 To 14
                             Dim IsSet As Boolean = ((Pattern >> BitNo) And 1) = 1
                             ' Bit 9 reads On or Off; every other status bit reads Yes or No.
                             Dim Expected As String = If(BitNo = 9, If(IsSet, "On", "Off"), If(IsSet, "Yes", "No"))
                             ' The row name is added on both sides so that a failing assertion
                             ' names the row.
                             Assert.Equal(Rows(BitNo) & " " & Expected, Rows(BitNo) & " " & .Controls.Find(Rows(BitNo), True)(0).Text)
                         Next
                         ' Bit 15, set only in AAAA, selects RS485.
                         Assert.Equal(If(Pattern = &HAAAA, "RS485", "RS232"), .txtCOMMS.Text)
                         ' 5555 And 3 is 1, making 268 equal 81 and setting bit 0, so cleaning is
                         ' On. AAAA And 3 is 2, making 82 and setting bit 1, so the pressure
                         ' sensor shows Yes.
                         Assert.Equal(If(Pattern = &H5555, {"On", "No"}, {"Off", "Yes"}), {.txtCLEANING.Text, .txtPRESSURESENSORFITTED.Text})
                         ' The 150 in register 270 shows as the firmware, and the configuration
                         ' values match those on the setup screen.
                         Assert.Equal({"150", "700", "Log", "4", "25.5", "Lin", "1", "100", "High", "5.5", "Low", "30"},
                                      {.txtFIRMWARE.Text, .txtCURRENTSP.Text, .txtOP1TYPE.Text, .txtOP1LOW.Text, .txtOP1HIGH.Text, .txtOP2TYPE.Text,
                                       .txtOP2LOW.Text, .txtOP2HIGH.Text, .txtAL1TYPE.Text, .txtAL1THRESHOLD.Text, .txtAL2TYPE.Text, .txtAL2THRESHOLD.Text})
                         .btnCLOSE.PerformClick()
                     End With
                 End Sub)
        Next
    End Sub

End Class
