' STAND-IN for frmMAIN.Chart's strip-chart control, which is outside code that can't be had here.
' This control offers the members the program calls and hands the drawing on to ZedGraph.
Imports ZedGraph

Public Class StripChart
    Inherits ZedGraphControl

    Private UpdateDepth As Integer = 0
    Private mAutoScale As Boolean = True
    Private mMaxAdjust As Boolean = True
    Private mMinAdjust As Boolean = True
    Private mYMin As Double
    Private mYMax As Double

    ''' <summary>
    ''' When True, each new point brings a zoomed or panned view back to the whole plot.
    ''' </summary>
    Public Property RestoreXYAxisOnPlotMode As Boolean = True

    Public Sub New()
        With GraphPane
            .Title.IsVisible = False
            .XAxis.Title.IsVisible = False
            .YAxis.Title.IsVisible = False
            .XAxis.Type = AxisType.Date
            .XAxis.Scale.Format = "HH:mm:ss"
            .XAxis.MajorGrid.IsVisible = True
            .YAxis.MajorGrid.IsVisible = True
        End With
    End Sub

    ''' <summary>
    ''' Adds a channel; channels are numbered from 0 in the order they are added.
    ''' </summary>
    Public Sub AddChannel(ByVal Name As String, ByVal Colour As Color)
        GraphPane.AddCurve(Name, New PointPairList(), Colour, SymbolType.None)
    End Sub

    ''' <summary>
    ''' Adds a point at the current time to a channel.
    ''' </summary>
    Public Sub AddPoint(ByVal Channel As Integer, ByVal Value As Double)
        GraphPane.CurveList(Channel).AddPoint(New XDate(DateTime.Now), Value)
        If UpdateDepth = 0 Then RepaintAll()
    End Sub

    Public Sub SetChannelVisible(ByVal Channel As Integer, ByVal Visible As Boolean)
        GraphPane.CurveList(Channel).IsVisible = Visible
        GraphPane.CurveList(Channel).Label.IsVisible = Visible
        RepaintAll()
    End Sub

    Public Property AutoScaleEnabled As Boolean
        Get
            Return mAutoScale
        End Get
        Set(ByVal value As Boolean)
            ' Manual scaling starts from the range on show.
            If Not value Then SetYAxisMinMax(YAxisMin, YAxisMax)
            mAutoScale = value
            RestoreAxes()
        End Set
    End Property

    Public Property AutoScaleMaxAdjustEnabled As Boolean
        Get
            Return mMaxAdjust
        End Get
        Set(ByVal value As Boolean)
            mMaxAdjust = value
            RestoreAxes()
        End Set
    End Property

    Public Property AutoScaleMinAdjustEnabled As Boolean
        Get
            Return mMinAdjust
        End Get
        Set(ByVal value As Boolean)
            mMinAdjust = value
            RestoreAxes()
        End Set
    End Property

    Public ReadOnly Property YAxisMax As Double
        Get
            Return GraphPane.YAxis.Scale.Max
        End Get
    End Property

    Public ReadOnly Property YAxisMin As Double
        Get
            Return GraphPane.YAxis.Scale.Min
        End Get
    End Property

    ''' <summary>
    ''' Fixes the Y axis; it holds while autoscaling is off.
    ''' </summary>
    Public Sub SetYAxisMinMax(ByVal Min As Double, ByVal Max As Double)
        mYMin = Min
        mYMax = Max
        RestoreAxes()
    End Sub

    Public Sub RepaintAll()
        If RestoreXYAxisOnPlotMode Then RestoreAxes()
        AxisChange()
        Invalidate()
    End Sub

    Public Sub BeginUpdate()
        UpdateDepth = UpdateDepth + 1
    End Sub

    Public Sub EndUpdate()
        UpdateDepth = Math.Max(0, UpdateDepth - 1)
        If UpdateDepth = 0 Then RepaintAll()
    End Sub

    Public Sub ClearData()
        For Each Curve As CurveItem In GraphPane.CurveList
            Curve.Clear()
        Next
        RepaintAll()
    End Sub

    ''' <summary>
    ''' Undoes a mouse zoom or pan: X follows the data again, Y follows the scaling mode.
    ''' </summary>
    Private Sub RestoreAxes()
        GraphPane.XAxis.Scale.MinAuto = True
        GraphPane.XAxis.Scale.MaxAuto = True
        With GraphPane.YAxis.Scale
            If mAutoScale Then
                .MinAuto = mMinAdjust
                .MaxAuto = mMaxAdjust
            Else
                .MinAuto = False
                .MaxAuto = False
                .Min = mYMin
                .Max = mYMax
            End If
        End With
    End Sub

End Class
