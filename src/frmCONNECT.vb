Imports QuaneFen.GLOBALS
Imports QuaneFen.SerialModule
Imports QuaneFen.ModbusModule
Imports QuaneFen.GlobalModule

Public Class frmCONNECT

    Private Sub frmCONNECT_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub
    Private Sub frmCONNECT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Init the connect console
        InitConnectConsole()

        ' Help file loading
        frmMAIN.HelpProvider1.HelpNamespace = My.Application.Info.DirectoryPath & "\PELTABEX Application Help.chm"

        ' Set the log file saving location
        Try
            ' A failure here is ignored and the form loads anyway.
            IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Log files")
        Catch ex As Exception

        End Try

    End Sub
    Private Sub InitConnectConsole()

        ' Sets the connect state properly
        ConnectOrNot(False)

        ' Fill the comm port combobox
        For sCount = 1 To 255
            ' Items are Integers from 1 to 255, so the CByte conversions of the selection in the
            ' click handler can't overflow.
            comboCOMMNUM.Items.Add(sCount)
        Next

        ' Fill the slave addr combobox
        For sCount = 1 To 255
            comboSLAVEADDR.Items.Add(sCount)
        Next

        ' Auto-select the default slave addr & comm port number
        comboCOMMNUM.SelectedIndex = 0
        ' Index 0 selects 1 for both the port and the slave address.
        comboSLAVEADDR.SelectedIndex = 0

        ' Place test in the connect msg console
        AddToMsg("clr")
        AddToMsg("WELCOME!", 2)
        AddToMsg("Follow the steps below to make a connection:", 2)
        AddToMsg("1/ Choose the slave address (normally 1) & comm", 1)
        AddToMsg("port number from the dropdown lists below.", 2)
        AddToMsg("2/ Click the 'Connect...' button.", 2)
        AddToMsg("The software will immediately report a successful", 1)
        AddToMsg("connection or not.", 2)
        AddToMsg("On a successful connection, the 'Continue' button", 1)
        AddToMsg("will enable which, when clicked will take you to", 1)
        AddToMsg("the main screen.", 0)
    End Sub
    Private Sub AddToMsg(ByVal Msg As String, Optional ByVal NumCrs As Integer = 0)

        ' Adds a string to the main calibration message text box

        ' Allows the clear text topic to be placed in the text box
        If Msg = "clr" Then
            ' The literal text "clr" is a clear command, so it can never be shown as a message.
            txtMSG.Text = ""

        Else ' Add or append to the message box

            ' Add string to text box
            txtMSG.Text = txtMSG.Text & Msg

            ' Add carriage returns
            If NumCrs > 0 Then
                ' A zero or negative NumCrs adds no line breaks.
                For sCount = 1 To NumCrs
                    txtMSG.Text = txtMSG.Text & vbCrLf
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Continue is the only way to the main screen, so it is enabled only in the connected state.
    ''' </summary>
    Private Sub ConnectOrNot(ByVal State As Boolean)

        ' True = connected; False = not connected

        If State = True Then
            picTICK.Visible = True
            picCROSS.Visible = False
            lblSTATE.Text = "connected"
            btnCONTINUE.Enabled = True
        Else
            picTICK.Visible = False
            picCROSS.Visible = True
            lblSTATE.Text = "not connected"
            btnCONTINUE.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The connect button is re-enabled only at the end, after every branch has shown its result.
    ''' </summary>
    Private Sub btnCONNECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONNECT.Click

        Dim ConnectState As Boolean
        Dim CommPortResult As String = ""
        Dim CommNumber As Integer
        Dim slvAddr As Integer
        Dim sTester As Integer


        ' Disable the 'Connect' button while operating code. Re-enable elsewhere..
        btnCONNECT.Enabled = False

        lblSTATE.Focus()

        ' Obtain the comm port number
        CommNumber = comboCOMMNUM.SelectedItem

        ' Change the cursor
        HourGlass(Me)

        ' Sets the connect state properly
        ConnectOrNot(False)


        ' Open serial comms line on com# with  9600 - 8 - none - 1 no rtscts
        CommPortResult = SerialModule.Connect(CByte(CommNumber), modBUSBaud.baud_9600, modBUSDataBits.bits_8, modBUSParity.NONE, modbusStopBits.bits_1, Nothing)


        ' Act only if the serial port is opened correctly
        If (CommPortResult = "COM" & CommNumber) Then
            ' Obtain the slave address too
            PELTABEXVariables.SlaveAddr = CByte(comboSLAVEADDR.SelectedItem)

            ' Loop to send sample commands up to 6 times until they work or not
            For sTester = 0 To 5

                ' Attempt to read the large block of hold registers
                '==================================================
                '===***  SAMPLE COMMAND - READ HOLD REGISTER  ***===
                '==================================================
                '=== variable = ReadHOLDINGREGISTERS(obtained from combo box,starting at reg number 256, read 15 regs into [modbusregisters] from 8,)
                '=== if any failures then return False
                '==================================================
                ConnectState = ReadHOLDINGREGISTERS(PELTABEXVariables.SlaveAddr, RegisterMap.OXYGEN, 15, 8, Nothing)


                ' Act on whether the connection is successful or not
                If ConnectState = True Then      ' Connection successful
                    ' Up to 6 attempts in total. Success leaves at once with ConnectState True,
                    ' which the check below relies on.
                    Exit For
                Else
                    ' The delay also runs after the sixth failure, so a dead link waits six delays
                    ' before the error box shows.
                    Delay(2)
                End If

            Next

            ' Act on whether the connection is successful or not
            If ConnectState = True Then

                ' This must stay before the firmware check so the UNKNOWN path still reaches the
                ' main screen.
                ConnectOrNot(True)


                ' Set the firmware age variable
                If (modBUSRegisters(RegisterMap.FIRMVERSION) >= 205 And modBUSRegisters(RegisterMap.FIRMVERSION) < 304) Then
                    ' FIRMVERSION (270) is the last of the 15 registers requested. Lower
                    ' numbers mean newer hardware here: 205 to 303 is old, 107 to 204 is new, and
                    ' anything else (0, under 107, 304 and up) falls to UNKNOWN.
                    PELTABEXVariables.FirmwareAge = FirmwareAge.OLD_HARDWARE
                ElseIf (modBUSRegisters(RegisterMap.FIRMVERSION) >= 107 And modBUSRegisters(RegisterMap.FIRMVERSION) < 205) Then
                    PELTABEXVariables.FirmwareAge = FirmwareAge.NEW_HARDWARE
                Else
                    PELTABEXVariables.FirmwareAge = FirmwareAge.UNKNOWN
                    ' The connected state is already set, so Continue stays enabled even for
                    ' unknown firmware; this box only warns.
                    MsgBox("An unusual firmware version of " & modBUSRegisters(RegisterMap.FIRMVERSION) & " has been detected." & vbCr & "Please contact technical support for help." & vbCr & vbCr & "The software will attempt to continue but errors may occur.", MsgBoxStyle.Exclamation, "Unusual firmware")
                End If

            Else
                ' Change back the cursor
                NormalCursor(Me)

                MsgBox("A connection could not be established." & vbCr & vbCr & "Try another comm port number and/or slave address.", _
                       MsgBoxStyle.Critical, "Connection problem")


            End If

        Else
            '=== ERROR

            ' Change back the cursor
            NormalCursor(Me)

            MsgBox("Comm port " & CommNumber & " could not be opened." & vbCr & vbCr & "Try another comm port number.", _
                       MsgBoxStyle.Critical, "Comm port error")

        End If

        ' Change back the cursor
        NormalCursor(Me)

        ' Re-enable the 'Connect' button at the end of code
        btnCONNECT.Enabled = True

    End Sub
    Private Sub lblSTATE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSTATE.Click

    End Sub
    Private Sub btnCONTINUE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCONTINUE.Click

        ' Hide the connect console
        Me.Hide()

        ' Init the main screen
        frmMAIN.InitMainScreen()

        ' Show the main screen
        frmMAIN.Show()

    End Sub
    Private Sub btnQUIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQUIT.Click

        ' Exit the software
        ExitApp()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Load the help
        Help.ShowHelp(Me, frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "125")
    End Sub
    Private Sub btnQUIT_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnQUIT.MouseEnter

    End Sub
End Class
