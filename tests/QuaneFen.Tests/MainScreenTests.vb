Imports QuaneFen.GLOBALS

''' <summary>
''' Joining the Instrument collection shares the simulated instrument and keeps this class from
''' running alongside the others that use the same forms and globals.
''' </summary>
<Collection("Instrument")>
Public Class MainScreenTests

    Private ReadOnly Device As Instrument

    Public Sub New(ByVal Device As Instrument)
        Me.Device = Device
    End Sub

    ''' <summary>
    ''' Register=value pairs for the six readings, two registers per float, in the same order as the
    ''' labels that Shown returns.
    ''' </summary>
    Private ReadOnly Readings() As String = {"256=20.95", "258=750.0", "260=23.5", "262=1.07", "264=1013.2", "266=0.8"}

    ''' <summary>
    ''' Returns the label texts in the order of Readings, so that a whole screen can be compared as
    ''' one array.
    ''' </summary>
    Private Function Shown() As String()
        With Forms.frmMAIN
            Return {.lblOXYGEN.Text, .lblOVENTEMP.Text, .lblAMBTEMP.Text, .lblMSRS.Text, .lblPRESSURE.Text, .lblFLOWRATE.Text}
        End With
    End Function

    <Fact>
    Public Sub TheInstrumentsReadingsAndAlarmsAreShown()
        ' Registers are set from the test thread before OnUI drives the screen. Flags 12 raise
        ' both alarms, where the 4 used elsewhere raises alarm 1 alone.
        Device.SetRegisters(Readings)
        Device.SetRegisters("268=12")
        OnUI(Sub()
                 MainScreen()
                 Poll()
                 ' Shown precision differs by channel. 1.07 shows as 1.1, while oxygen keeps two
                 ' decimals (18.5 becomes 18.50 below), and the global Oxygen_percent holds the
                 ' same text.
                 Assert.Equal({"20.95", "750.0", "23.5", "1.1", "1013.2", "0.8"}, Shown())
                 Assert.Equal("20.95", PELTABEXVariables.Oxygen_percent)
                 Assert.True(Forms.frmMAIN.picLEDON.Visible)
                 Assert.Equal("Alarm 1 active, Alarm 2 active", Forms.frmMAIN.lblINFO.Text)
             End Sub)

        ' Clearing the flags to 0 turns the LED off and empties Information on the next poll.
        Device.SetRegisters("256=18.5", "268=0")
        OnUI(Sub()
                 Poll()
                 Assert.Equal("18.50", Forms.frmMAIN.lblOXYGEN.Text)
                 Assert.False(Forms.frmMAIN.picLEDON.Visible)
                 Assert.True(Forms.frmMAIN.picLEDOFF.Visible)
                 Assert.Equal("", PELTABEXVariables.Information)
             End Sub)
    End Sub

    <Fact>
    Public Sub AStoppedInstrumentBlanksTheScreenUntilItAnswersAgain()
        Device.SetRegisters(Readings)
        Device.SetRegisters("268=4")
        OnUI(Sub()
                 MainScreen()
                 Poll()
             End Sub)
        ' With the instrument stopped, the poll fails. Every reading and the info label show -.-,
        ' and the alarm flag is cleared rather than kept at its last value.
        Device.Stop()
        Try
            OnUI(Sub()
                     Poll()
                     Assert.True(CommsError)
                     Assert.All(Shown(), Sub(Text) Assert.Equal("-.-", Text))
                     Assert.Equal("-.-", Forms.frmMAIN.lblINFO.Text)
                     Assert.False(Forms.frmMAIN.picLEDON.Visible)
                     Assert.False(PELTABEXVariables.Alarm1Condition)
                 End Sub)
        Finally
            ' Restarting in Finally keeps the shared instrument answering for later tests, even
            ' when an assertion above fails.
            Device.Start()
        End Try
        ' The readings are set again after the restart, and the next poll must clear CommsError
        ' and show them.
        Device.SetRegisters(Readings)
        OnUI(Sub()
                 Poll()
                 Assert.False(CommsError)
                 Assert.Equal("20.95", Forms.frmMAIN.lblOXYGEN.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub AClickThatReadsDuringThePollIsNoCommsError()
        Device.SetRegisters(Readings)
        OnUI(Sub()
                 MainScreen()
                 Poll()
                 ' The 300 ms timer fires while the Poll below is running, so the reads made by
                 ' the Info button overlap the poll's own. The timer stops itself, so the click
                 ' happens once.
                 Using Click As New Windows.Forms.Timer With {.Interval = 300}
                     AddHandler Click.Tick, Sub()
                                                Click.Stop()
                                                Forms.frmMAIN.btnINFO.PerformClick()
                                            End Sub
                     Click.Start()
                     Poll()
                 End Using
                 ' The information window opened, and the overlapping read caused neither a comms
                 ' error nor a changed reading.
                 Assert.True(Forms.frmMISC.Visible)
                 Assert.False(CommsError)
                 Assert.Equal("20.95", Forms.frmMAIN.lblOXYGEN.Text)
                 Forms.frmMISC.btnCLOSE.PerformClick()
             End Sub)
    End Sub

    <Fact>
    Public Sub TheChartGetsAPointPerChannelEveryChartInterval()
        Device.SetRegisters(Readings)
        OnUI(Sub()
                 MainScreen()
                 Dim Chart = Forms.frmMAIN.Chart
                 ' Clearing the chart and zeroing the counter makes point counts start from
                 ' nothing, whatever earlier tests did. With ChartInterval at 2, a point is added
                 ' on every second poll.
                 Chart.ClearData()
                 ChartingCounter = 0
                 ChartInterval = 2

                 Poll()
                 ' After one poll no curve has a point. After the second, each of the six curves
                 ' has one, matching its register value to three decimals.
                 Assert.Equal(0, Chart.GraphPane.CurveList(0).Points.Count)
                 Poll()
                 Assert.All(Chart.GraphPane.CurveList, Sub(Curve) Assert.Equal(1, Curve.Points.Count))
                 Assert.Equal(6, Chart.GraphPane.CurveList.Count)
                 Assert.Equal(20.95, Chart.GraphPane.CurveList(0).Points(0).Y, 3)
                 Assert.Equal(750.0, Chart.GraphPane.CurveList(1).Points(0).Y, 3)
                 Assert.Equal(0.8, Chart.GraphPane.CurveList(5).Points(0).Y, 3)
                 Poll()
                 Poll()
                 ' Four polls in all give two points per curve.
                 Assert.Equal(2, Chart.GraphPane.CurveList(5).Points.Count)
             End Sub)
    End Sub

    <Fact>
    Public Sub ChartOptionsActOnTheChart()
        Device.SetRegisters(Readings)
        OnUI(Sub()
                 MainScreen()
                 Forms.frmMAIN.btnCHARTOPTIONS.PerformClick()
                 Dim Chart = Forms.frmMAIN.Chart
                 With Forms.frmCHARTOPTIONS
                     ' Each check box shows or hides its curve at once; oxygen is curve 0 and oven
                     ' temperature is curve 1.
                     Assert.True(Chart.GraphPane.CurveList(0).IsVisible)
                     .chkOVENTEMP.Checked = True
                     Assert.True(Chart.GraphPane.CurveList(1).IsVisible)
                     .chkOXYGEN.Checked = False
                     Assert.False(Chart.GraphPane.CurveList(0).IsVisible)
                     .chkOXYGEN.Checked = True

                     ' Index 1 turns auto scale off so the typed limits apply. The unparsable 4x
                     ' leaves the maximum at 40, which is checked after a repaint.
                     .comboSCALETO.SelectedIndex = 1
                     Assert.False(Chart.AutoScaleEnabled)
                     .txtYMIN.Text = "10"
                     .txtYMAX.Text = "40"
                     .txtYMAX.Text = "4x"
                     Chart.RepaintAll()
                     Assert.Equal(10, Chart.YAxisMin)
                     Assert.Equal(40, Chart.YAxisMax)
                     .comboSCALETO.SelectedIndex = 0
                     Assert.True(Chart.AutoScaleEnabled)

                     ' Index 3 sets ChartInterval to 60 and the label to 1 MINUTE. Index 0 is put
                     ' back so that the polls below still add points.
                     .comboUPDATERATE.SelectedIndex = 3
                     Assert.Equal(60, ChartInterval)
                     Assert.Equal("1 MINUTE", Forms.frmMAIN.lblUPDATERATE.Text)
                     .comboUPDATERATE.SelectedIndex = 0

                     .chkRESTOREXY.Checked = False
                     Assert.False(Chart.RestoreXYAxisOnPlotMode)
                     .chkRESTOREXY.Checked = True

                     ' Two polls put points on the chart. Reset chart, once confirmed with Yes,
                     ' empties every curve but keeps all six, and two more polls then add exactly
                     ' one point.
                     Poll()
                     Poll()
                     Assert.NotEqual(0, Chart.GraphPane.CurveList(0).Points.Count)
                     Assert.Equal({"Reset chart"}, Answering("Yes", Sub() .btnRESETCHART.PerformClick()))
                     Assert.All(Chart.GraphPane.CurveList, Sub(Curve) Assert.Equal(0, Curve.Points.Count))
                     Assert.Equal(6, Chart.GraphPane.CurveList.Count)
                     Poll()
                     Poll()
                     Assert.Equal(1, Chart.GraphPane.CurveList(0).Points.Count)

                     .btnCLOSE.PerformClick()
                     Assert.False(.Visible)
                 End With
             End Sub)
    End Sub

    <Fact>
    Public Sub QuitAsksFirst()
        OnUI(Sub()
                 MainScreen()
                 ' Answering No to the Quit prompt must leave the main window and its chart
                 ' undisposed.
                 Assert.Equal({"Quit"}, Answering("No", Sub() Forms.frmMAIN.btnQUIT.PerformClick()))
                 Assert.False(Forms.frmMAIN.Chart.IsDisposed)
             End Sub)
    End Sub

End Class
