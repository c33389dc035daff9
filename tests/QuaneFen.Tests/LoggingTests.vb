Imports System.IO
Imports QuaneFen.GLOBALS

''' <summary>
''' The Instrument collection gives every class in it one shared simulated instrument, and xUnit
''' never runs those classes in parallel, which matters here because they all drive the same default
''' forms and global logging state.
''' </summary>
<Collection("Instrument")>
Public Class LoggingTests

    Private ReadOnly Device As Instrument

    Public Sub New(ByVal Device As Instrument)
        Me.Device = Device
        ' Each float reading takes two registers, hence the even addresses from 256 to 266.
        ' Register 268 holds flags, and the value 4 is what makes the logged line end with only
        ' "Alarm 1 active". The 1.07 at 262 is logged as "1.1", with one decimal.
        Device.SetRegisters("256=20.95", "258=750.0", "260=23.5", "262=1.07", "264=1013.2", "266=0.8", "268=4")
    End Sub

    ''' <summary>
    ''' The logging window opened from the main screen with an auto generated file name.
    ''' </summary>
    Private Function LoggingWindow() As frmLOGGING
        ' The main screen is shown and polled once so that readings are already loaded when the
        ' logging window opens.
        MainScreen()
        Poll()
        Forms.frmMAIN.btnLOGGING.PerformClick()
        With Forms.frmLOGGING
            ClickOn(Forms.frmLOGGING, "btnAUTOGENERATE")
            ' The generated name must lie in the program folder's Log files folder and begin with
            ' LOG_, then the year, month and day, then an underscore. Only with such a name is
            ' btnSTART enabled.
            Assert.StartsWith(Application.StartupPath & "\Log files\LOG_" & Date.Now.ToString("yyyyMMdd_"), .txtLOGFILENAME.Text)
            Assert.True(.btnSTART.Enabled)
            ' The tests' host is not the program's folder, so the file goes where a user may choose
            Directory.CreateDirectory("Log files")
            ' Only the file part of the generated name is kept. The shared LogFileName and the
            ' text box are given the same full path, so the start checks that read the box and the
            ' assertions that read the file agree.
            PELTABEXLogging.LogFileName = Path.GetFullPath(Path.Combine("Log files", Path.GetFileName(.txtLOGFILENAME.Text)))
            .txtLOGFILENAME.Text = PELTABEXLogging.LogFileName
            ' Each test starts from an immediate start and a manual stop. The start and stop
            ' choices sit in separate groups, so checking radioSTART later leaves a chosen delayed
            ' stop selected.
            .radioSTART.Checked = True
            .radioSTOP.Checked = True
        End With
        Return Forms.frmLOGGING
    End Function

    ''' <summary>
    ''' Clicks a button the form keeps to itself.
    ''' </summary>
    Private Sub ClickOn(ByVal Owner As Form, ByVal Name As String)
        ' Find searches nested containers too. The first match is cast to Button, so a name that
        ' is not found fails with an index error and a control that is not a button fails the
        ' cast.
        CType(Owner.Controls.Find(Name, True)(0), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartNowWritesTheHeaderThenALineOfReadingsEveryTwoSeconds()
        OnUI(Sub()
                 Dim Logging As frmLOGGING = LoggingWindow()
                 Dim FileName As String = PELTABEXLogging.LogFileName
                 ' A cancelled file chooser keeps the name
                 Assert.Equal({"Choose a log filename"}, Answering("Cancel", Sub() ClickOn(Logging, "Button2")))

                 ' Starting at once writes three lines before any poll: the title, a second line
                 ' and the column headings checked below.
                 Logging.btnSTART.PerformClick()
                 Assert.Equal("LOGGING", Forms.frmMAIN.txtLOGGING_INFO.Text)
                 Assert.Equal(3, File.ReadAllLines(FileName).Length)
                 ' Four polls take the file from 3 lines to 5, so a line of readings is written on
                 ' every second poll.
                 For Count = 1 To 4
                     Poll()
                 Next
                 Dim Lines() As String = File.ReadAllLines(FileName)
                 Assert.Equal("PELTABEX log file", Lines(0))
                 Assert.StartsWith("Date" & vbTab & "Time" & vbTab & "Oxygen", Lines(2))
                 Assert.Equal(5, Lines.Length)
                 ' Split on tabs, the first two fields are the date and the time. The rest follow
                 ' the registers, with 1.07 rounded to 1.1 and flags 4 giving alarm 1 alone.
                 Dim Fields() As String = Lines(4).Split(CChar(vbTab))
                 Assert.Equal({"20.95", "750.0", "23.5", "1.1", "1013.2", "0.8", "True", "False", "Alarm 1 active"}, Fields.Skip(2))
                 Assert.Equal(Date.Now.ToShortDateString(), Fields(0))

                 ' Stopping asks for confirmation in a dialog titled Logging. After Yes, two more
                 ' polls must leave the five lines untouched.
                 Assert.Equal({"Logging"}, Answering("Yes", Sub() Logging.btnSTOP.PerformClick()))
                 Assert.Equal("NOT LOGGING", Forms.frmMAIN.txtLOGGING_INFO.Text)
                 Poll()
                 Poll()
                 Assert.Equal(5, File.ReadAllLines(FileName).Length)
             End Sub)
    End Sub

    <Fact>
    Public Sub ADelayedStartAndADelayedStopHappenWhenDue()
        OnUI(Sub()
                 Dim Logging As frmLOGGING = LoggingWindow()
                 Dim FileName As String = PELTABEXLogging.LogFileName
                 ' A start two minutes ahead and a stop four minutes ahead keep each time at least
                 ' a minute from now and from the other, the gap that StartRefuses shows is
                 ' required.
                 Logging.radioSTARTDELAY.Checked = True
                 Logging.dtPICK_START.Value = Date.Now.AddMinutes(2)
                 Logging.radioSTOPDELAY.Checked = True
                 Logging.dtPICK_STOP.Value = Date.Now.AddMinutes(4)
                 Logging.btnSTART.PerformClick()
                 Assert.StartsWith("LOGGING DUE TO START ON:", Forms.frmMAIN.txtLOGGING_INFO.Text)

                 ' While the start time is still ahead, a poll must not create the file.
                 Poll()
                 Assert.False(File.Exists(FileName))

                 ' The start time comes
                 PELTABEXLogging.DelayStartTime = Date.Now
                 ' Moving DelayStartTime to now makes the start due on this poll, without waiting
                 ' two minutes; the header is written at that moment.
                 Poll()
                 Assert.Equal("LOGGING", Forms.frmMAIN.txtLOGGING_INFO.Text)
                 Assert.Equal("LOGGING", Logging.Label6.Text)
                 Assert.Equal("PELTABEX log file", File.ReadAllLines(FileName)(0))
                 Poll()
                 Poll()
                 ' Only "more than the three header lines" is required here, not an exact count.
                 Assert.True(File.ReadAllLines(FileName).Length > 3)

                 ' The stop time comes
                 PELTABEXLogging.DelayStopTime = Date.Now
                 ' As with the start, DelayStopTime is pulled to now. After this poll
                 ' LoggingStarted is cleared, and the line count must stay frozen through two more
                 ' polls.
                 Poll()
                 Assert.Equal("NOT LOGGING", Forms.frmMAIN.txtLOGGING_INFO.Text)
                 Assert.False(PELTABEXLogging.LoggingStarted)
                 Dim Written As Integer = File.ReadAllLines(FileName).Length
                 Poll()
                 Poll()
                 Assert.Equal(Written, File.ReadAllLines(FileName).Length)
             End Sub)
    End Sub

    <Fact>
    Public Sub StartRefusesABadFileNameOrTimesUnderAMinuteApart()
        OnUI(Sub()
                 Dim Logging As frmLOGGING = LoggingWindow()
                 Dim FileName As String = PELTABEXLogging.LogFileName
                 ' Start presses btnSTART and answers OK to whatever dialogs come up; each refusal
                 ' below is expected to give exactly one title.
                 Dim Start = Function() Answering("OK", Sub() Logging.btnSTART.PerformClick())

                 Logging.txtLOGFILENAME.Text = "<none>"
                 Assert.Equal({"Log filename error"}, Start())
                 Logging.txtLOGFILENAME.Text = FileName

                 Logging.radioSTARTDELAY.Checked = True
                 ' A delayed start 30 seconds ahead is less than a minute away and is refused.
                 Logging.dtPICK_START.Value = Date.Now.AddSeconds(30)
                 Assert.Equal({"Auto start error"}, Start())

                 Logging.dtPICK_START.Value = Date.Now.AddMinutes(2)
                 Logging.radioSTOPDELAY.Checked = True
                 ' A start two minutes ahead is now valid, but the stop at 2.5 minutes is only 30
                 ' seconds after it.
                 Logging.dtPICK_STOP.Value = Date.Now.AddMinutes(2.5)
                 Assert.Equal({"Auto start/stop error"}, Start())

                 Logging.radioSTART.Checked = True
                 ' With an immediate start, the delayed stop is still selected, and at 30 seconds
                 ' ahead it is refused.
                 Logging.dtPICK_STOP.Value = Date.Now.AddSeconds(30)
                 Assert.Equal({"Auto stop error"}, Start())

                 ' None of the four refusals may have triggered logging, so the poll that follows
                 ' writes no file.
                 Assert.False(PELTABEXLogging.LoggingStartTriggered)
                 Poll()
                 Assert.False(File.Exists(FileName))
             End Sub)
    End Sub

    <Fact>
    Public Sub GetChildControlsFindsNestedControlsOfTheTypeOnly()
        OnUI(Sub()
                 With Forms.frmLOGGING
                     ' Order as well as content must match. Radio buttons inside group boxes are
                     ' found through the nesting, and only group boxes are returned when that type
                     ' is asked for.
                     Assert.Equal(New Control() {.radioSTOPDELAY, .radioSTOP, .radioSTARTDELAY, .radioSTART}, GetChildControls(Forms.frmLOGGING, GetType(RadioButton)))
                     Assert.Equal(New Control() {.GroupBox1, .GroupBox3, .GroupBox2}, GetChildControls(Forms.frmLOGGING, GetType(GroupBox)))
                 End With
             End Sub)
    End Sub

    <Fact>
    Public Sub TheViewerShowsTheLogFile()
        OnUI(Sub()
                 Dim Logging As frmLOGGING = LoggingWindow()
                 Logging.btnSTART.PerformClick()
                 Poll()
                 Poll()
                 ' StopLogging is called directly, so no confirmation dialog appears.
                 Logging.StopLogging()

                 ' Button3 opens the viewer, whose text box must hold the log file line for line.
                 ClickOn(Logging, "Button3")
                 Assert.True(Forms.frmLOGVIEW.Visible)
                 Assert.Equal(File.ReadAllLines(PELTABEXLogging.LogFileName), Forms.frmLOGVIEW.txtLOG.Lines)
                 Assert.Equal("PELTABEX log file", Forms.frmLOGVIEW.txtLOG.Lines(0))
                 Forms.frmLOGVIEW.btnCLOSE.PerformClick()
                 Assert.False(Forms.frmLOGVIEW.Visible)
             End Sub)
    End Sub

End Class
