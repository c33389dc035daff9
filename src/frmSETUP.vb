''' <summary>
''' Lets the user edit instrument setup values and writes only the ones that changed. Any edit turns
''' its control red and enables Apply, unless DontMakeTextRed is set while values are being loaded.
''' Apply walks the red controls and writes each one: numbers go out as two 16-bit words, and types
''' go out as one bit of a shared flags register. A control turns black once its write succeeds; bad
''' input or a failed write leaves it red and shows a message. Apply then asks frmMAIN to reread the
''' setup and refill this form's boxes.
''' </summary>
Public Class frmSETUP

    ''' <summary>
    ''' While True, ToRed ignores changes, so values that code puts into the controls are not taken
    ''' as edits; it starts True and Load clears it once the lists are filled.
    ''' </summary>
    Public DontMakeTextRed As Boolean = True

    Private Sub ToRed(ByVal mControl As System.Windows.Forms.Control)

        'If in the middle of loading (or writing values to the) text boxes on this form...
        If DontMakeTextRed Then
            Exit Sub
        End If

        ' Red is the pending-change mark: the Apply code writes only red controls and turns each
        ' one black once its write succeeds.
        mControl.ForeColor = Color.Red
        btnAPPLY.Enabled = True

    End Sub

    Private Sub txtSETPOINT_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSETPOINT.TextChanged
        ToRed(txtSETPOINT)
    End Sub

    Private Sub btnCLOSE_Click(sender As System.Object, e As System.EventArgs) Handles btnCLOSE.Click
        ' The form is hidden rather than closed, so its values and any red, unwritten fields are
        ' still there the next time it is shown.
        Me.Hide()
    End Sub

    Private Sub frmSETUP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        DontMakeTextRed = True

        ' Item order matters: index 0 (Lin, Low) and index 1 (Log, High) are the bit values that
        ' ApplyType writes.
        comboOP1TYPE.Items.Add("Lin")
        comboOP1TYPE.Items.Add("Log")
        comboOP2TYPE.Items.Add("Lin")
        comboOP2TYPE.Items.Add("Log")

        comboAL1TYPE.Items.Add("Low")
        comboAL1TYPE.Items.Add("High")
        comboAL2TYPE.Items.Add("Low")
        comboAL2TYPE.Items.Add("High")

        DontMakeTextRed = False

    End Sub

    Private Sub comboOP1TYPE_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboOP1TYPE.SelectedIndexChanged
        ToRed(comboOP1TYPE)
        btnAPPLY.Focus()
    End Sub

    Private Sub txtOP1LOWLIMIT_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtOP1LOWLIMIT.TextChanged
        ToRed(txtOP1LOWLIMIT)
    End Sub

    Private Sub txtOP1HIGHLIMIT_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtOP1HIGHLIMIT.TextChanged
        ToRed(txtOP1HIGHLIMIT)
    End Sub

    Private Sub comboOP2TYPE_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboOP2TYPE.SelectedIndexChanged
        ToRed(comboOP2TYPE)
        btnAPPLY.Focus()
    End Sub

    Private Sub txtOP2LOWLIMIT_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtOP2LOWLIMIT.TextChanged
        ToRed(txtOP2LOWLIMIT)
    End Sub

    Private Sub txtOP2HIGHLIMIT_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtOP2HIGHLIMIT.TextChanged
        ToRed(txtOP2HIGHLIMIT)
    End Sub

    Private Sub comboAL1TYPE_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboAL1TYPE.SelectedIndexChanged
        ToRed(comboAL1TYPE)
        btnAPPLY.Focus()
    End Sub

    Private Sub txtAL1THRESHOLD_INPUT_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAL1THRESHOLD_INPUT.TextChanged
        ToRed(txtAL1THRESHOLD_INPUT)
    End Sub

    Private Sub comboAL2TYPE_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles comboAL2TYPE.SelectedIndexChanged
        ToRed(comboAL2TYPE)
        btnAPPLY.Focus()
    End Sub

    Private Sub txtAL2THRESHOLD_INPUT_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAL2THRESHOLD_INPUT.TextChanged
        ToRed(txtAL2THRESHOLD_INPUT)
    End Sub

    Private Sub btnAPPLY_Click(sender As System.Object, e As System.EventArgs) Handles btnAPPLY.Click

        Dim mBoolean As Boolean

        ' Each field is handled on its own, so a bad or failed field shows its message and stays
        ' red while the rest are still tried.
        If txtSETPOINT.ForeColor = Color.Red AndAlso ValidValue(txtSETPOINT) Then
            ' The value goes out as two 16-bit words, low word at OVENSETTEMP (304) and high word
            ' at 305.
            Dim mInts() As Integer = ConvertSingleToInts(CSng(txtSETPOINT.Text))
            mBoolean = Write32BitVal(RegisterMap.OVENSETTEMP, mInts)
            If mBoolean = False Then
                WriteError()
            Else
                txtSETPOINT.ForeColor = Color.Black
            End If
        End If

        ' Bits 4 to 7 of one flags register hold the four type choices, each merged into the
        ' cached copy, so the writes must run one after another.
        ApplyType(comboOP1TYPE, 4)
        ApplyType(comboOP2TYPE, 5)
        ApplyType(comboAL1TYPE, 6)
        ApplyType(comboAL2TYPE, 7)

        ApplyValue(txtOP1LOWLIMIT, RegisterMap.ANOP1LOLIM)
        ApplyValue(txtOP1HIGHLIMIT, RegisterMap.ANOP1HILIM)
        ApplyValue(txtOP2LOWLIMIT, RegisterMap.ANOP2LOLIM)
        ApplyValue(txtOP2HIGHLIMIT, RegisterMap.ANOP2HILIM)
        ApplyValue(txtAL1THRESHOLD_INPUT, RegisterMap.AL1THRESHOLD)
        ApplyValue(txtAL2THRESHOLD_INPUT, RegisterMap.AL2THRESHOLD)

        ' The current-value boxes show what the instrument now holds
        If frmMAIN.ReadSetup() Then frmMAIN.ShowSetupValues(Me)

    End Sub

    ''' <summary>
    ''' Writes a red (changed) field to its register pair, as the setpoint is written.
    ''' </summary>
    Private Sub ApplyValue(ByVal Box As TextBox, ByVal Addr As Integer)

        If Box.ForeColor = Color.Red AndAlso ValidValue(Box) Then
            If Write32BitVal(Addr, ConvertSingleToInts(CSng(Box.Text))) Then
                Box.ForeColor = Color.Black
            Else
                WriteError()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes a red (changed) type box to its bit of the flags register &amp;H10C, the other bits
    ''' as last read. The box's index is its OutputType or AlarmType value: 0 clears the bit, 1
    ''' sets it.
    ''' </summary>
    Private Sub ApplyType(ByVal Box As ComboBox, ByVal BitNo As Integer)

        If Box.ForeColor = Color.Red Then
            ' Example: with cached flags 48 (bits 4 and 5 set), bit 4 and index 0, 48 And Not 16
            ' gives 32 and Or 0 leaves 32, so only bit 4 changes.
            Dim Flags As Integer = (modBUSRegisters(&H10C) And Not (1 << BitNo)) Or (Box.SelectedIndex << BitNo)
            If WriteHOLDINGREGISTER(PELTABEXVariables.SlaveAddr, &H10C, Flags, 2, Nothing) Then
                ' Kept, so a second changed box keeps this one's bit
                modBUSRegisters(&H10C) = Flags
                Box.ForeColor = Color.Black
            Else
                WriteError()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reports a box whose text is not a number; the box stays red and is not written.
    ''' </summary>
    Private Function ValidValue(ByVal Box As TextBox) As Boolean
        ' Callers run CSng on the text next, so non-numeric text is reported here instead of
        ' making that conversion throw.
        If IsNumeric(Box.Text) Then Return True
        MsgBox("""" & Box.Text & """ is not a valid value.", MsgBoxStyle.Critical, "Value error")
        Return False
    End Function

    Private Sub WriteError()
        MsgBox("An error occured when attempting to write the value to the instrument." & Chr(13) & _
               "Please try again." & Chr(13) & Chr(13) & _
               "If multiple re-tries do not yield success then it is likely there is a" & Chr(13) & _
               "communications hardware problem.", MsgBoxStyle.Critical, "Write error")
    End Sub

    Private Function Write32BitVal(ByVal Addr As Integer, ByVal Ints() As Integer) As Boolean

        Dim mCtr As Integer
        Dim mBoolean As Boolean

        'First half of 32-bit val
        mCtr = 0
        ' Each half gets up to four tries: mCtr counts failures from 0, Delay(2) runs after each
        ' failure, and the loop ends when the count passes 3.
        Do
            mBoolean = WriteHOLDINGREGISTER(PELTABEXVariables.SlaveAddr, Addr, Ints(0), 2, Nothing)
            If mBoolean = True Then
                Exit Do
            Else
                Delay(2)
            End If
            mCtr = mCtr + 1
        Loop Until mCtr > 3

        'Second half of 32-bit val
        If mBoolean = True Then
            mCtr = 0
            Do
                mBoolean = WriteHOLDINGREGISTER(PELTABEXVariables.SlaveAddr, Addr + 1, Ints(1), 2, Nothing)
                If mBoolean = True Then
                    Exit Do
                Else
                    Delay(2)
                End If
                mCtr = mCtr + 1
            Loop Until mCtr > 3
        Else
            Return False
        End If

        ' The result is the outcome of the last attempt on the high word.
        If mBoolean = True Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Function ConvertSingleToInts(ByVal SngValue As Single) As Integer()

        Dim mBytes() As Byte
        Dim mInts(1) As Integer

        ' GetBytes gives the single's IEEE 754 bytes in machine order, least significant first on
        ' little-endian machines, and each pair becomes a word from 0 to 65535.
        mBytes = BitConverter.GetBytes(SngValue)
        ' Example: 1.0 is 3F800000 hex, so the bytes are 00 00 80 3F and the words are 0 and 128 +
        ' 63 * 256 = 16256.
        mInts(0) = mBytes(0) + mBytes(1) * 256
        mInts(1) = mBytes(2) + mBytes(3) * 256

        Return mInts

    End Function

End Class
