Imports QuaneFen.GLOBALS

''' <summary>
''' The collection shares one Instrument across these tests; it is started once and handed to the
''' constructor.
''' </summary>
<Collection("Instrument")>
Public Class ConnectTests

    Private ReadOnly Device As Instrument

    Public Sub New(ByVal Device As Instrument)
        Me.Device = Device
    End Sub

    <Fact>
    Public Sub Port1Slave1ConnectsAndReadsTheFirmwareAge()
        ' SetRegisters returns only after the instrument confirms the setting, so the value is in
        ' place before Connect runs.
        Device.SetRegisters("270=150")
        OnUI(Sub()
                 Init()
                 ' Connect returns the captions of the message boxes it answered, so an empty list
                 ' means none came up.
                 Assert.Empty(Connect(1, 1))
                 Assert.Equal("connected", Forms.frmCONNECT.lblSTATE.Text)
                 Assert.True(Forms.frmCONNECT.btnCONTINUE.Enabled)
                 Assert.True(Forms.frmCONNECT.picTICK.Visible)
                 Assert.Equal(FirmwareAge.NEW_HARDWARE, PELTABEXVariables.FirmwareAge)
             End Sub)
    End Sub

    <Fact>
    Public Sub FirmwareAgeFollowsRegister270()
        ' Each row holds a register 270 value, the expected FirmwareAge and the number of message
        ' boxes; of these rows, only 304 and 106 give unknown firmware and a box.
        For Each Row In {({"204", FirmwareAge.NEW_HARDWARE, 0}), ({"205", FirmwareAge.OLD_HARDWARE, 0}),
                         ({"303", FirmwareAge.OLD_HARDWARE, 0}), ({"304", FirmwareAge.UNKNOWN, 1}), ({"106", FirmwareAge.UNKNOWN, 1})}
            Device.SetRegisters("270=" & Row(0))
            OnUI(Sub()
                     Dim Boxes = Connect(1, 1)
                     Assert.Equal(Row(1), PELTABEXVariables.FirmwareAge)
                     Assert.Equal(Row(2), Boxes.Count)
                     If Row(2) = 1 Then Assert.Equal("Unusual firmware", Boxes(0))
                     ' Continue stays open even for unknown firmware
                     Assert.True(Forms.frmCONNECT.btnCONTINUE.Enabled)
                 End Sub)
        Next
    End Sub

    <Fact>
    Public Sub APortWithNoLineCannotBeOpened()
        OnUI(Sub()
                 ' Port 3 has no line behind it, so opening it fails.
                 Assert.Equal({"Comm port error"}, Connect(3, 1))
                 Assert.Equal("not connected", Forms.frmCONNECT.lblSTATE.Text)
                 Assert.False(Forms.frmCONNECT.btnCONTINUE.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub AnotherSlaveAddressGetsNoAnswer()
        ' Mark counts the instrument's output lines before the connect. The instrument prints a
        ' line only for requests to its own slave, so no line should follow a request to slave 2.
        Dim Mark As Integer = Device.Count()
        OnUI(Sub()
                 Assert.Equal({"Connection problem"}, Connect(1, 2))
                 Assert.Equal("not connected", Forms.frmCONNECT.lblSTATE.Text)
                 Assert.True(Forms.frmCONNECT.btnCONNECT.Enabled)
             End Sub)
        Assert.Empty(Device.LinesSince(Mark))
    End Sub

End Class
