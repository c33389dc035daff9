' Lets the user choose a log file name, set optional delayed start and stop times, and start or
' stop logging. The name comes from frmMAIN.GetLogFile or from a save dialog. Either route sets
' CanStartLogging, and PrepareLogWindow then enables the start button. Starting checks the times
' and stores the choices in PELTABEXLogging fields. It either writes the file header at once or
' only records the delayed start time. The same status text is mirrored into
' frmMAIN.txtLOGGING_INFO, and StopLogging clears the flags so a new name is needed before the
' next start.
Imports System.IO

Public Class frmLOGGING

    ''' <summary>
    ''' Enabling also turns the text green; disabling leaves the colour as it was.
    ''' </summary>
    Private Sub StartButton(ByVal Enable As Boolean)
        If Enable Then
            btnSTART.ForeColor = Color.Green
            btnSTART.Enabled = True
        Else
            btnSTART.Enabled = False

        End If
    End Sub

    Private Sub frmLOGGING_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub frmLOGGING_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub

    ''' <summary>
    ''' Callers pass PELTABEXLogging.LoggingStartTriggered. While it is True, only stop is
    ''' available. Otherwise stop is off and start follows CanStartLogging.
    ''' </summary>
    Public Sub PrepareLogWindow(ByVal LoggingOrNot As Boolean)

        If LoggingOrNot = True Then
            btnSTART.Enabled = False
            btnSTOP.Enabled = True
        Else
            If CanStartLogging = True Then
                btnSTART.Enabled = True
            Else
                btnSTART.Enabled = False
            End If
            btnSTOP.Enabled = False

            If PELTABEXLogging.LogFileName = "" Then
            End If
        End If


    End Sub

    ''' <summary>
    ''' Hiding keeps this form instance, so the chosen name and settings are still there when it is
    ''' shown again.
    ''' </summary>
    Private Sub btnCLOSE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLOSE.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' DisableControls turns this button off while logging is triggered, so a new name is only
    ''' produced before a start or after a stop.
    ''' </summary>
    Private Sub btnAUTOGENERATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAUTOGENERATE.Click
        txtLOGFILENAME.Text = ""
        Call Delay(1)
        PELTABEXLogging.LogFileName = frmMAIN.GetLogFile(Nothing)
        txtLOGFILENAME.Text = PELTABEXLogging.LogFileName
        ' Only the first name chosen after a stop changes the buttons. With LoggingStartTriggered
        ' False and CanStartLogging False, start becomes allowed and PrepareLogWindow(False)
        ' enables start and disables stop.
        If PELTABEXLogging.LoggingStartTriggered = False And CanStartLogging = False Then
            CanStartLogging = True
            Call PrepareLogWindow(PELTABEXLogging.LoggingStartTriggered)
        End If
    End Sub


    ''' <summary>
    ''' The tooltip repeats the whole text of the box and is reset on each entry, so it always shows
    ''' the latest name.
    ''' </summary>
    Private Sub txtLOGFILENAME_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLOGFILENAME.MouseEnter
        ToolTip1.ToolTipTitle = "Log filename"
        ToolTip1.SetToolTip(Me.txtLOGFILENAME, Me.txtLOGFILENAME.Text)
    End Sub

    Private Sub txtLOGFILENAME_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtLOGFILENAME.MouseMove

    End Sub

    Private Sub txtLOGFILENAME_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLOGFILENAME.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' This is the same folder that the auto-generate tooltip names.
        saveDIALOG.InitialDirectory = Application.StartupPath & "\Log files\"
        ' A cancel keeps the name already chosen
        If saveDIALOG.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The stored name is replaced before the length test, so a rejected short name still
        ' replaces LogFileName while the box keeps its previous text.
        PELTABEXLogging.LogFileName = saveDIALOG.FileName
        ' A short or empty name does not reach the text box or the button state.
        If Len(PELTABEXLogging.LogFileName) > 5 Then
            txtLOGFILENAME.Text = PELTABEXLogging.LogFileName
            If PELTABEXLogging.LoggingStartTriggered = False And CanStartLogging = False Then
                CanStartLogging = True
                Call PrepareLogWindow(PELTABEXLogging.LoggingStartTriggered)
            End If
        End If
    End Sub

    Private Sub frmLOGGING_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Checked means start at once, so the picker is locked. Unchecked presets it to one minute
    ''' ahead, exactly the limit btnSTART_Click tests against its own click time. A preset of
    ''' 10:01:00 made at 10:00:00 fails a click at 10:00:05, which compares against 10:01:05.
    ''' </summary>
    Private Sub radioSTART_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTART.CheckedChanged
        If radioSTART.Checked = True Then
            dtPICK_START.Enabled = False
        Else
            dtPICK_START.Enabled = True
            dtPICK_START.Value = Date.Now.AddMinutes(1)
        End If
    End Sub

    ''' <summary>
    ''' The same pattern applies to the stop picker, preset one hour ahead.
    ''' </summary>
    Private Sub radioSTOP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTOP.CheckedChanged

        If radioSTOP.Checked = True Then

            dtPICK_STOP.Enabled = False
        Else

            dtPICK_STOP.Enabled = True
            dtPICK_STOP.Value = Date.Now.AddHours(1)

        End If
    End Sub

    Private Function CheckDates(ByVal StartTime As Date, ByVal EndTime As Date) As Boolean
    End Function

    ''' <summary>
    ''' Passing False also re-enables both pickers whatever the radio buttons say, so callers must
    ''' lock them again afterwards if needed.
    ''' </summary>
    Private Sub DisableControls(ByVal Disable As Boolean)

        If Disable = True Then
            Panel1.Enabled = False
            Panel2.Enabled = False
            dtPICK_START.Enabled = False
            dtPICK_STOP.Enabled = False
            Button2.Enabled = False
            btnAUTOGENERATE.Enabled = False
        Else
            Panel1.Enabled = True
            Panel2.Enabled = True
            dtPICK_START.Enabled = True
            dtPICK_STOP.Enabled = True
            Button2.Enabled = True
            btnAUTOGENERATE.Enabled = True
        End If
    End Sub
    Private Sub btnSTART_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTART.Click

        If Len(txtLOGFILENAME.Text) <= 5 Or txtLOGFILENAME.Text = "<none>" Then
            MsgBox("Invalid log filename", MsgBoxStyle.Critical, "Log filename error")
            Exit Sub
        End If

        ' The time checks run only when this whole condition holds; otherwise the settings below
        ' are applied without them. With a delayed stop and a delayed start, both times must be at
        ' least one minute after now and the stop at least one minute after the start. A start at
        ' 10:05 with a stop at 10:05:30 is rejected.
        If Len(PELTABEXLogging.LogFileName) > 5 And PELTABEXLogging.LogFileName <> "<none>" And PELTABEXLogging.LoggingStartTriggered = False And CanStartLogging = True Then
            If radioSTOPDELAY.Checked Then
                If radioSTART.Checked Then
                    If dtPICK_STOP.Value < Date.Now.AddMinutes(1) Then
                        MsgBox("Auto stop time must be at least 1 minute later than now.", MsgBoxStyle.Critical, "Auto stop error")
                        Exit Sub
                    End If
                Else
                    If dtPICK_START.Value < Date.Now.AddMinutes(1) Then
                        MsgBox("Auto start time must be at least 1 minute later than now.", MsgBoxStyle.Critical, "Auto start error")
                        Exit Sub
                    End If
                    If dtPICK_STOP.Value < dtPICK_START.Value.AddMinutes(1) Then
                        MsgBox("Auto stop time must be at least 1 minute later than auto start time.", MsgBoxStyle.Critical, "Auto start/stop error")
                        Exit Sub
                    End If
                End If
            Else
                If radioSTARTDELAY.Checked Then
                    If dtPICK_START.Value < Date.Now.AddMinutes(1) Then
                        MsgBox("Auto start time must be at least 1 minute later than now.", MsgBoxStyle.Critical, "Auto start error")
                        Exit Sub
                    End If
                End If
            End If

        End If


        ' DelayStopTime is only written when a delayed stop is chosen, so it may still hold an
        ' earlier value when DelayedStop is False.
        If radioSTOPDELAY.Checked = True Then
            PELTABEXLogging.DelayStopTime = dtPICK_STOP.Value
            PELTABEXLogging.DelayedStop = True
        Else
            PELTABEXLogging.DelayedStop = False

        End If

        ' A delayed start records the time and shows it, but writes no header and leaves
        ' LoggingStarted unchanged. An immediate start sets LoggingStarted and writes the header
        ' now. The minute is padded but the hour is not, so 9:05 shows as "9:05".
        If radioSTARTDELAY.Checked = True Then
            PELTABEXLogging.DelayStartTime = dtPICK_START.Value
            PELTABEXLogging.DelayedStart = True
            Label6.ForeColor = Color.Olive
            Label6.Text = "LOGGING DUE TO START ON:  " & PELTABEXLogging.DelayStartTime.Date & "  at  " & PELTABEXLogging.DelayStartTime.Hour & ":" & PELTABEXLogging.DelayStartTime.Minute.ToString("00")
            frmMAIN.txtLOGGING_INFO.ForeColor = Color.Olive
            frmMAIN.txtLOGGING_INFO.Text = "LOGGING DUE TO START ON:" & vbNewLine & PELTABEXLogging.DelayStartTime.Date & "  at  " & PELTABEXLogging.DelayStartTime.Hour & ":" & PELTABEXLogging.DelayStartTime.Minute.ToString("00")
        Else
            PELTABEXLogging.DelayedStart = False
            PELTABEXLogging.LoggingStarted = True
            frmMAIN.txtLOGGING_INFO.ForeColor = Color.MediumSeaGreen
            frmMAIN.txtLOGGING_INFO.Text = "LOGGING"
            Label6.ForeColor = Color.MediumSeaGreen
            Label6.Text = "LOGGING"
            Call InitLogFile(PELTABEXLogging.LogFileName)
        End If

        ' This flag is set in both cases. PrepareLogWindow and the two naming handlers test it, so
        ' further starts are blocked until StopLogging clears it.
        PELTABEXLogging.LoggingStartTriggered = True

        btnSTART.Enabled = False
        btnSTOP.Enabled = True
        DisableControls(True)
        ' Focus moves to the viewer button because the start button has just been disabled.
        Button3.Focus()

    End Sub

    ''' <summary>
    ''' The header is a title line, a blank line, then one tab-separated line of ten column names.
    ''' </summary>
    Public Sub InitLogFile(ByVal fileName As String)
        ' AppendText creates a missing file and otherwise appends. Reusing a name adds another
        ' header block partway through the file. End Using closes it, even when a write fails.
        Using MyFile As StreamWriter = System.IO.File.AppendText(fileName)
            MyFile.WriteLine("PELTABEX log file" & vbNewLine & vbNewLine & "Date" & vbTab & "Time" & vbTab & "Oxygen" & vbTab & "Oven temp." & vbTab & "Amb. temp." & vbTab & "MSRS volts" & vbTab & "Pressure" & vbTab & "Flow" & vbTab & "Alarm 1" & vbTab & "Alarm 2")
            MyFile.Flush()
        End Using

    End Sub

    Public Sub StopLogging()
        CanStartLogging = False
        PELTABEXLogging.LoggingStarted = False
        PELTABEXLogging.LoggingStartTriggered = False
        frmMAIN.txtLOGGING_INFO.ForeColor = Color.Firebrick
        frmMAIN.txtLOGGING_INFO.Text = "NOT LOGGING"
        Label6.ForeColor = Color.Firebrick
        Label6.Text = "NOT LOGGING"
        txtLOGFILENAME.Text = "<none>"
        ' Both radio buttons go back to immediate start and stop before DisableControls(False)
        ' re-enables the pickers. The two lines after it then lock the pickers again to match
        ' those radio buttons.
        radioSTART.Checked = True
        radioSTOP.Checked = True
        DisableControls(False)
        dtPICK_START.Enabled = False
        dtPICK_STOP.Enabled = False
        btnSTOP.Enabled = False
        btnSTART.Enabled = False

    End Sub


    Private Sub btnSTOP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSTOP.Click
        Dim result As MsgBoxResult
        ' Only an explicit No cancels; otherwise StopLogging does the whole reset.
        result = MsgBox("Are you sure you want to stop logging?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Logging")
        If result = MsgBoxResult.No Then
            Exit Sub
        End If


        Call StopLogging()
    End Sub

    Private Sub radioSTARTDELAY_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioSTARTDELAY.CheckedChanged
    End Sub

    Private Sub btnAUTOGENERATE_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAUTOGENERATE.MouseEnter
        ToolTip1.ToolTipTitle = "Auto generate filename"
        ' vbCr splits the tooltip text into separate lines.
        ToolTip1.SetToolTip(Me.btnAUTOGENERATE, "Auto generates a log filename based on todays date/time." & vbCr & vbCr & _
                            "Auto generated logfiles are placed in: " & vbCr & Application.StartupPath & "\Log files\")
    End Sub


    Private Sub saveDIALOG_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles saveDIALOG.FileOk

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' This form is hidden before the default frmLOGVIEW instance is shown.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        frmLOGVIEW.Show()
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        ToolTip1.ToolTipTitle = "Choose filename"
        ToolTip1.SetToolTip(Me.Button2, "Manually choose a log filename and path.")
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        ToolTip1.ToolTipTitle = "Logfile viewer"
        ToolTip1.SetToolTip(Me.Button3, "Launch the in-built logfile viewer window.")

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The help file comes from frmMAIN's HelpProvider1 and is opened at a fixed topic id.
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "140")
    End Sub

    Private Sub dtPICK_START_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtPICK_START.ValueChanged

    End Sub
End Class
