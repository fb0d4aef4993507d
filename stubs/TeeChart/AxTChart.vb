' Stand-in for the TeeChart ActiveX chart (AxTeeChart.AxTChart, TeeChart.ISeries).
' The ActiveX chart can't be had here. This file gives the members HPM6_PPU's Frm_Along1 calls, and hands
' the drawing on to ZedGraph (NuGet): each series is a line curve of one ZedGraphControl.
Imports System.ComponentModel
Imports ZedGraph

Namespace TeeChart

    ''' <summary>One series of the chart: a titled line that can be hidden, emptied and filled.</summary>
    Public Interface ISeries
        Property Title As String
        Property Active As Boolean
        Sub Clear()
        ''' <summary>Appends NumPoints points, Y from YArray and X from XArray.</summary>
        Sub AddArray(NumPoints As Integer, YArray As Object, XArray As Object)
    End Interface

    Friend Class ChartSeries
        Implements ISeries

        Private ReadOnly mChart As AxTeeChart.AxTChart
        Private ReadOnly mCurve As LineItem

        Friend Sub New(chart As AxTeeChart.AxTChart, curve As LineItem)
            mChart = chart
            mCurve = curve
        End Sub

        Public Property Title As String Implements ISeries.Title
            Get
                Return mCurve.Label.Text
            End Get
            Set(value As String)
                mCurve.Label.Text = value
                mChart.Redraw()
            End Set
        End Property

        Public Property Active As Boolean Implements ISeries.Active
            Get
                Return mCurve.IsVisible
            End Get
            Set(value As Boolean)
                mCurve.IsVisible = value
                mCurve.Label.IsVisible = value
                mChart.Redraw()
            End Set
        End Property

        Public Sub Clear() Implements ISeries.Clear
            mCurve.Clear()
            mChart.Redraw()
        End Sub

        Public Sub AddArray(NumPoints As Integer, YArray As Object, XArray As Object) Implements ISeries.AddArray
            Dim ys As Array = CType(YArray, Array)
            Dim xs As Array = CType(XArray, Array)
            For i As Integer = 0 To NumPoints - 1
                mCurve.AddPoint(Convert.ToDouble(xs.GetValue(xs.GetLowerBound(0) + i)),
                                Convert.ToDouble(ys.GetValue(ys.GetLowerBound(0) + i)))
            Next
            mChart.Redraw()
        End Sub
    End Class

    ''' <summary>One axis of the chart, whose range SetMinMax fixes.</summary>
    Public Class ChartAxis
        Private ReadOnly mChart As AxTeeChart.AxTChart
        Private ReadOnly mAxis As Axis

        Friend Sub New(chart As AxTeeChart.AxTChart, axis As Axis)
            mChart = chart
            mAxis = axis
        End Sub

        Public Sub SetMinMax(AMin As Double, AMax As Double)
            mAxis.Scale.Min = AMin
            mAxis.Scale.Max = AMax
            mAxis.Scale.MinAuto = False
            mAxis.Scale.MaxAuto = False
            mChart.Redraw()
        End Sub
    End Class

    Public Class ChartAxes
        Public ReadOnly Property Left As ChartAxis
        Public ReadOnly Property Bottom As ChartAxis

        Friend Sub New(chart As AxTeeChart.AxTChart, pane As GraphPane)
            Left = New ChartAxis(chart, pane.YAxis)
            Bottom = New ChartAxis(chart, pane.XAxis)
        End Sub
    End Class

    Public Class ChartLegend
        Private ReadOnly mChart As AxTeeChart.AxTChart
        Private ReadOnly mLegend As Legend

        Friend Sub New(chart As AxTeeChart.AxTChart, legend As Legend)
            mChart = chart
            mLegend = legend
        End Sub

        Public Property Visible As Boolean
            Get
                Return mLegend.IsVisible
            End Get
            Set(value As Boolean)
                mLegend.IsVisible = value
                mChart.Redraw()
            End Set
        End Property
    End Class

End Namespace

Namespace AxTeeChart

    ''' <summary>
    ''' The chart control. The ActiveX took its series from OcxState, the state saved in the form's
    ''' resources; that state can't be read here, so OcxState is only kept, and Series(i) makes the
    ''' series up to i on first use.
    ''' </summary>
    Public Class AxTChart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly Palette As Color() = {Color.Red, Color.Green, Color.Blue, Color.Orange,
                                                       Color.Magenta, Color.Teal, Color.Brown, Color.Gray}
        Private ReadOnly mGraph As ZedGraphControl
        Private ReadOnly mSeries As New List(Of TeeChart.ISeries)
        Private mInit As Boolean

        Public Property OcxState As AxHost.State
        Public ReadOnly Property Axis As TeeChart.ChartAxes
        Public ReadOnly Property Legend As TeeChart.ChartLegend

        Public Sub New()
            mGraph = New ZedGraphControl With {.Dock = DockStyle.Fill, .IsShowContextMenu = False}
            Dim pane As GraphPane = mGraph.GraphPane
            pane.Title.IsVisible = False
            pane.XAxis.Title.IsVisible = False
            pane.YAxis.Title.IsVisible = False
            pane.XAxis.MajorGrid.IsVisible = True
            pane.YAxis.MajorGrid.IsVisible = True
            Axis = New TeeChart.ChartAxes(Me, pane)
            Legend = New TeeChart.ChartLegend(Me, pane.Legend)
            Controls.Add(mGraph)
        End Sub

        Public Function Series(SeriesIndex As Integer) As TeeChart.ISeries
            Do While mSeries.Count <= SeriesIndex
                Dim color As Color = Palette(mSeries.Count Mod Palette.Length)
                Dim curve As LineItem = mGraph.GraphPane.AddCurve("Series" & mSeries.Count, New PointPairList(), color, SymbolType.None)
                mSeries.Add(New TeeChart.ChartSeries(Me, curve))
            Loop
            Return mSeries(SeriesIndex)
        End Function

        ''' <summary>Recomputes the scales and paints again (held back between BeginInit and EndInit).</summary>
        Friend Sub Redraw()
            If mInit Then Exit Sub
            mGraph.AxisChange()
            mGraph.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False
            Redraw()
        End Sub
    End Class

End Namespace
