' Supplies the serial port shared across the program and two helpers. Initialise sets up the port
' and the 100 ms timer that Delay counts down on, and it must run before Delay is used.
' GetChildControls collects every descendant of a control.
Imports System.IO.Ports

Module GlobalModule

    Private Pause As Byte
    Private WithEvents DelayTimer As New Timer

    Public WithEvents CommPort As New SerialPort

    Public Sub Initialise()

        DelayTimer.Interval = 100

        DelayTimer.Enabled = False
        AddHandler DelayTimer.Tick, AddressOf DelayTimer_tick

        ' Code page 1252 is single-byte, so each character sent or received maps to one byte.
        CommPort.Encoding = System.Text.Encoding.GetEncoding(1252)
        CommPort.RtsEnable = True
        CommPort.DtrEnable = True

    End Sub

    Private Sub DelayTimer_tick(sender As Object, e As System.EventArgs)

        If Pause > 0 Then

            Pause = Pause - 1

        End If

    End Sub

    ''' <summary>
    ''' Waits DelayVal ticks of 100 ms, so 5 gives about 0.5 s. It pumps messages on every 21st loop
    ''' so the Tick event can fire, and a value of 0 returns at once.
    ''' </summary>
    Public Sub Delay(ByVal DelayVal As Byte)

        Dim Count As Integer = 0

        Pause = DelayVal

        DelayTimer.Enabled = True

        Do

            Count = Count + 1
            If Count > 20 Then
                Application.DoEvents()
                Count = 0
            End If
        Loop Until Pause = 0

        DelayTimer.Enabled = False

    End Sub

    Public Function GetChildControls(ByVal ctrl As Control, Optional ByVal ctrlType As Type = Nothing) As Control()
        Dim lControls As New ArrayList()

        For Each subCtrl As Control In ctrl.Controls
            If (ctrlType Is Nothing OrElse ctrlType.IsAssignableFrom(subCtrl.GetType)) Then

                lControls.Add(subCtrl)

            End If
            ' Every control's children are searched with the same filter
            lControls.AddRange(GetChildControls(subCtrl, ctrlType))
        Next

        Return lControls.ToArray(GetType(Control))
    End Function

End Module
