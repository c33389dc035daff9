Public Class frmCHARTOPTIONS

    Private Sub frmCHARTOPTIONS_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Do nothing
    End Sub

    Private Sub frmCHARTOPTIONS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitChartOptions()
    End Sub

    ''' <summary>
    ''' Items.Add appends, so each call adds another copy of every entry. Call this only once per
    ''' form instance.
    ''' </summary>
    Public Sub InitChartOptions()
        'comboSCALETO handler (autoscale or manual)
        comboSCALETO.Items.Add("Autoscale all data")
        comboSCALETO.Items.Add("Manual scaling")
        ' Setting SelectedIndex raises comboSCALETO_SelectedIndexChanged, so loading this form
        ' switches the main chart to autoscale.
        comboSCALETO.SelectedIndex = 0

        'comboUPDATERATE handler
        comboUPDATERATE.Items.Add("2 secs")
        comboUPDATERATE.Items.Add("10 secs")
        comboUPDATERATE.Items.Add("30 secs")
        comboUPDATERATE.Items.Add("1 min")
        comboUPDATERATE.SelectedIndex = 0

        'Hide/show series
        With Me
            ' CheckedChanged fires only when the value changes. These values match the designer
            ' defaults, so on first load no visibility is pushed to the chart.
            .chkOXYGEN.Checked = True
            .chkOVENTEMP.Checked = False
            .chkAMBTEMP.Checked = False
            .chkMSRS.Checked = False
            .chkPRESSURE.Checked = False
            .chkFLOW.Checked = False
            .chkRESTOREXY.Checked = True
        End With
    End Sub


    Private Sub chkOXYGEN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOXYGEN.CheckedChanged
        'Show/Hide the oxygen percent
        If chkOXYGEN.Checked = True Then
            ' Channel numbers 0 to 5 must match the order of the series on the main chart.
            My.Forms.frmMAIN.Chart.SetChannelVisible(0, True)
        Else
            My.Forms.frmMAIN.Chart.SetChannelVisible(0, False)
        End If
    End Sub

    Private Sub chkOVENTEMP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOVENTEMP.CheckedChanged
        'Show/Hide the oven temp
        If chkOVENTEMP.Checked = True Then
            My.Forms.frmMAIN.Chart.SetChannelVisible(1, True)
        Else
            My.Forms.frmMAIN.Chart.SetChannelVisible(1, False)
        End If
    End Sub

    Private Sub chkAMBTEMP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAMBTEMP.CheckedChanged
        'Show/Hide the amb temp
        If chkAMBTEMP.Checked = True Then
            My.Forms.frmMAIN.Chart.SetChannelVisible(2, True)
        Else
            My.Forms.frmMAIN.Chart.SetChannelVisible(2, False)
        End If
    End Sub

    Private Sub chkMSRS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMSRS.CheckedChanged
        'show/hide the msrs trend
        If chkMSRS.Checked = True Then
            My.Forms.frmMAIN.Chart.SetChannelVisible(3, True)
        Else
            My.Forms.frmMAIN.Chart.SetChannelVisible(3, False)
        End If
    End Sub

    Private Sub chkPRESSURE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPRESSURE.CheckedChanged
        'Show/hide the pressure
        If chkPRESSURE.Checked = True Then
            My.Forms.frmMAIN.Chart.SetChannelVisible(4, True)
        Else
            My.Forms.frmMAIN.Chart.SetChannelVisible(4, False)
        End If
    End Sub

    Private Sub chkFLOW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFLOW.CheckedChanged
        'Show/hide the flow
        If chkFLOW.Checked = True Then
            My.Forms.frmMAIN.Chart.SetChannelVisible(5, True)
        Else
            My.Forms.frmMAIN.Chart.SetChannelVisible(5, False)
        End If
    End Sub
    Private Sub comboSCALETO_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles comboSCALETO.SelectedIndexChanged
        'Autoscale lowest or highest values or scale to user defined values
        My.Forms.frmMAIN.Chart.BeginUpdate()
        ' Index 0 and 1 follow the order in which InitChartOptions adds the items. With no
        ' selection (-1) nothing changes.
        If comboSCALETO.SelectedIndex = 0 Then 'Auto
            panelSCALEY.Visible = False
            ' we are in automatic scaling mode. The Y axis will scale based on the lowest and highest data values.
            My.Forms.frmMAIN.Chart.AutoScaleEnabled = True
            ' when auto-scaling, we can either be scaling out only, only scaling in, or both
            My.Forms.frmMAIN.Chart.AutoScaleMaxAdjustEnabled = True
            My.Forms.frmMAIN.Chart.AutoScaleMinAdjustEnabled = True

        ElseIf comboSCALETO.SelectedIndex = 1 Then  'Manual
            ' here, we are turning off autoscaling so that we can specify exactly where on our measure values the Y axis
            ' should start and stop.  So we will be setting the YAxisMin and YAxisMax values
            My.Forms.frmMAIN.Chart.AutoScaleEnabled = False
            ' Setting the text raises txtYMAX_TextChanged while txtYMIN still holds its old text,
            ' so the chart briefly gets the new max with the old min. The next line's event then
            ' applies both final values. CInt rounds to whole numbers, half to even, so an axis
            ' max of 12.5 shows as 12.
            txtYMAX.Text = CInt(My.Forms.frmMAIN.Chart.YAxisMax)
            txtYMIN.Text = CInt(My.Forms.frmMAIN.Chart.YAxisMin)
            panelSCALEY.Visible = True
        End If
        My.Forms.frmMAIN.Chart.EndUpdate()
    End Sub

    Private Sub txtYMAX_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtYMAX.TextChanged
        ' CDbl parses with the current culture's decimal separator.
        Try
            ' change the YAxis values to be within the range the user has specified.
            My.Forms.frmMAIN.Chart.SetYAxisMinMax(CDbl(Me.txtYMIN.Text), CDbl(Me.txtYMAX.Text))

            ' ask the chart to redraw itself
            My.Forms.frmMAIN.Chart.RepaintAll()
        Catch ex As Exception
            ' don't worry about bad entries by the user (letters, empty text, etc.). 
            ' such entries are ignored, so we will do nothing to the chart
        End Try
    End Sub

    Private Sub txtYMIN_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtYMIN.TextChanged
        Try
            ' change the YAxis values to be within the range the user has specified.
            My.Forms.frmMAIN.Chart.SetYAxisMinMax(CDbl(Me.txtYMIN.Text), CDbl(Me.txtYMAX.Text))

            ' ask the chart to redraw itself
            My.Forms.frmMAIN.Chart.RepaintAll()
        Catch ex As Exception
            ' don't worry about bad entries by the user (letters, empty text, etc.). 
            ' such entries are ignored, so we will do nothing to the chart
        End Try
    End Sub

    Private Sub btnCLOSE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCLOSE.Click
        ' Hiding keeps this instance, so Load and InitChartOptions do not run again and the chosen
        ' options stay in place when the dialog is reopened.
        Me.Hide()
    End Sub
    Private Sub chkRESTOREXY_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkRESTOREXY.CheckedChanged

        If chkRESTOREXY.Checked = True Then
            My.Forms.frmMAIN.Chart.RestoreXYAxisOnPlotMode = True
        Else
            My.Forms.frmMAIN.Chart.RestoreXYAxisOnPlotMode = False
        End If
    End Sub


    Private Sub comboUPDATERATE_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles comboUPDATERATE.SelectedIndexChanged
        ' Indexes follow the order of the items added in InitChartOptions. With index -1,
        ' ChartInterval keeps its previous value.
        Select Case comboUPDATERATE.SelectedIndex
            Case 0
                GLOBALS.ChartInterval = 2
            Case 1
                GLOBALS.ChartInterval = 10
            Case 2
                GLOBALS.ChartInterval = 30
            Case 3
                GLOBALS.ChartInterval = 60
        End Select

        ' A value of 10 gives "10 SECONDS", while 60 is shown as "1 MINUTE" instead of "60
        ' SECONDS".
        If GLOBALS.ChartInterval <> 60 Then
            My.Forms.frmMAIN.lblUPDATERATE.Text = CStr(GLOBALS.ChartInterval) & " SECONDS"
        Else
            My.Forms.frmMAIN.lblUPDATERATE.Text = "1 MINUTE"
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Help.ShowHelp(Me, My.Forms.frmMAIN.HelpProvider1.HelpNamespace, HelpNavigator.TopicId, "135")
    End Sub


    Private Sub btnRESETCHART_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRESETCHART.Click
        'Confirm the user wants to reset the chart
        Dim msg As MsgBoxResult
        msg = MsgBox("Resetting the chart will clear it of ALL data." & vbCr & vbCr & "Click yes to reset the chart or no to cancel.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Reset chart")
        ' Any answer other than Yes leaves the chart and its data untouched.
        If msg = MsgBoxResult.Yes Then
            'Reset the chart
            GLOBALS.FirstLoad = False
            My.Forms.frmMAIN.Chart.ClearData()
            My.Forms.frmMAIN.InitChart()
        Else
            Exit Sub
        End If
    End Sub

End Class
