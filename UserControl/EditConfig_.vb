''' <summary>
''' One editable parameter row: name, value box, unit, track bar, range and view text.
''' CValue is the raw value; the box shows CValue / CNTScale within CNumMin..CNumMax,
''' the track bar works on the raw value within CTrackMin..CTrackMax.
''' </summary>
Public Class EditConfig_
    Inherits System.Windows.Forms.UserControl

    Public Enum CVType
        CView
        TEXT
        CTextBox
        CValue
        似值
        CText
        CNumText
        CCombo
    End Enum

    Friend WithEvents LblName As New Label
    Friend WithEvents NumValue As New NumericUpDown
    Friend WithEvents LblUnit As New Label
    Friend WithEvents TrkValue As New TrackBar
    Friend WithEvents LblRange As New Label
    Friend WithEvents LblView As New Label

    Dim mValue As Long
    Dim mScale As Long = 1
    Dim mNumMin As Double = 0
    Dim mNumMax As Double = 100
    Dim mTrackMin As Double = 0
    Dim mTrackMax As Double = 100
    Dim mNumPoint As Double = 0
    Dim mNumIncrement As Double = 1
    Dim mNumRightMove As Long
    Dim mRangeRightMove As Long
    Dim mView As String = "CView"
    Dim mViewStyle As CVType = CVType.CView
    ' Set while the row writes its own box and track bar, so their change events are not taken as edits.
    Dim mUpdating As Boolean

    Public Event CValueChange As EventHandler

    Public Sub New()
        Me.SuspendLayout()
        LblName.AutoSize = False
        LblName.TextAlign = ContentAlignment.MiddleLeft
        LblUnit.AutoSize = True
        LblRange.AutoSize = True
        LblView.AutoSize = True
        TrkValue.TickStyle = TickStyle.None
        TrkValue.AutoSize = False
        Me.Controls.AddRange(New Control() {LblName, NumValue, LblUnit, TrkValue, LblRange, LblView})
        Me.Size = New Size(620, 28)
        Me.ResumeLayout(False)
        ApplyLimits()
    End Sub

#Region "Properties"
    Public Property CName() As String
        Get
            Return LblName.Text
        End Get
        Set(ByVal value As String)
            LblName.Text = value
        End Set
    End Property

    ''' <summary>The raw value; set from code, the box or the track bar. Kept within CNumMin..CNumMax times CNTScale.</summary>
    Public Property CValue() As Long
        Get
            Return mValue
        End Get
        Set(ByVal value As Long)
            SetValue(value, True)
        End Set
    End Property

    ''' <summary>Raw value divided by CNTScale gives the shown value.</summary>
    Public Property CNTScale() As Long
        Get
            Return mScale
        End Get
        Set(ByVal value As Long)
            If value = 0 Then value = 1
            mScale = value
            ApplyLimits()
        End Set
    End Property

    Public Property CNumMin() As Double
        Get
            Return mNumMin
        End Get
        Set(ByVal value As Double)
            mNumMin = value
            ApplyLimits()
        End Set
    End Property

    Public Property CNumMax() As Double
        Get
            Return mNumMax
        End Get
        Set(ByVal value As Double)
            mNumMax = value
            ApplyLimits()
        End Set
    End Property

    Public Property CNumIncrement() As Double
        Get
            Return mNumIncrement
        End Get
        Set(ByVal value As Double)
            mNumIncrement = value
            ApplyLimits()
        End Set
    End Property

    ''' <summary>Decimal places of the value box.</summary>
    Public Property CNumPoint() As Double
        Get
            Return mNumPoint
        End Get
        Set(ByVal value As Double)
            mNumPoint = value
            ApplyLimits()
        End Set
    End Property

    Public Property CTrackMin() As Double
        Get
            Return mTrackMin
        End Get
        Set(ByVal value As Double)
            mTrackMin = value
            ApplyLimits()
        End Set
    End Property

    Public Property CTrackMax() As Double
        Get
            Return mTrackMax
        End Get
        Set(ByVal value As Double)
            mTrackMax = value
            ApplyLimits()
        End Set
    End Property

    ''' <summary>Pixels the value box (and what follows it) stands further right.</summary>
    Public Property CNumRightMove() As Long
        Get
            Return mNumRightMove
        End Get
        Set(ByVal value As Long)
            mNumRightMove = value
            LayoutRow()
        End Set
    End Property

    ''' <summary>Pixels the range label stands further right.</summary>
    Public Property CRangeRightMove() As Long
        Get
            Return mRangeRightMove
        End Get
        Set(ByVal value As Long)
            mRangeRightMove = value
            LayoutRow()
        End Set
    End Property

    Public Property CRange() As String
        Get
            Return LblRange.Text
        End Get
        Set(ByVal value As String)
            LblRange.Text = value
            LayoutRow()
        End Set
    End Property

    Public Property CUnit() As String
        Get
            Return LblUnit.Text
        End Get
        Set(ByVal value As String)
            LblUnit.Text = value
            ShowValue()
            LayoutRow()
        End Set
    End Property

    ''' <summary>The view text shown at the end of the row (see ShowValue for CViewStyle).</summary>
    Public Property CView() As String
        Get
            Return mView
        End Get
        Set(ByVal value As String)
            mView = value
            ShowValue()
        End Set
    End Property

    Public Property CViewStyle() As CVType
        Get
            Return mViewStyle
        End Get
        Set(ByVal value As CVType)
            mViewStyle = value
            ShowValue()
        End Set
    End Property
#End Region

    ''' <summary>Stores a raw value within the limits, shows it and raises CValueChange.</summary>
    Protected Sub SetValue(ByVal value As Long, ByVal always As Boolean)
        Dim lo As Long = CLng(Math.Ceiling(mNumMin * mScale - 0.000001))
        Dim hi As Long = CLng(Math.Floor(mNumMax * mScale + 0.000001))
        If lo <= hi Then value = Math.Max(lo, Math.Min(hi, value))
        Dim changed As Boolean = (value <> mValue)
        mValue = value
        ShowValue()
        If changed Or always Then RaiseEvent CValueChange(Me, EventArgs.Empty)
    End Sub

    ''' <summary>Puts scale, limits, decimals and increment on the box and the track bar.</summary>
    Private Sub ApplyLimits()
        mUpdating = True
        Dim lo As Decimal = CDec(mNumMin), hi As Decimal = CDec(mNumMax)
        If hi < lo Then hi = lo
        NumValue.Minimum = Decimal.MinValue
        NumValue.Maximum = Decimal.MaxValue
        NumValue.DecimalPlaces = Math.Max(0, Math.Min(10, CInt(mNumPoint)))
        NumValue.Increment = CDec(mNumIncrement)
        NumValue.Minimum = lo
        NumValue.Maximum = hi
        Dim tlo As Integer = CInt(mTrackMin), thi As Integer = CInt(mTrackMax)
        If thi < tlo Then thi = tlo
        TrkValue.Minimum = Integer.MinValue
        TrkValue.Maximum = thi
        TrkValue.Minimum = tlo
        TrkValue.SmallChange = Math.Max(1, CInt(mNumIncrement * mScale))
        TrkValue.LargeChange = Math.Max(1, (thi - tlo) \ 10)
        mUpdating = False
        ShowValue()
    End Sub

    ''' <summary>Shows the raw value in the box (divided by the scale), on the track bar and in the view label.</summary>
    Protected Overridable Sub ShowValue()
        mUpdating = True
        Dim shown As Decimal = CDec(ShownValue())
        NumValue.Value = Math.Max(NumValue.Minimum, Math.Min(NumValue.Maximum, shown))
        TrkValue.Value = CInt(Math.Max(TrkValue.Minimum, Math.Min(TrkValue.Maximum, mValue)))
        mUpdating = False
        ' "CView" is the text the row is made with: no view text set yet. Text set by the form's
        ' handlers shows in every style; until then the value styles show the value itself.
        If mView <> "CView" Then
            LblView.Text = mView
        ElseIf mViewStyle = CVType.CValue Then
            LblView.Text = FormatShown() & LblUnit.Text
        ElseIf mViewStyle = CVType.似值 Then
            LblView.Text = "≈" & FormatShown() & LblUnit.Text
        Else
            LblView.Text = ""
        End If
    End Sub

    Protected Function ShownValue() As Double
        Return mValue / mScale
    End Function

    Protected Function FormatShown() As String
        Return ShownValue().ToString("F" & NumValue.DecimalPlaces)
    End Function

    Private Sub NumValue_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumValue.ValueChanged
        If mUpdating Then Return
        SetValue(CLng(Math.Round(NumValue.Value * mScale)), False)
    End Sub

    Private Sub TrkValue_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrkValue.ValueChanged
        If mUpdating Then Return
        SetValue(TrkValue.Value, False)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        LayoutRow()
    End Sub

    ''' <summary>Places the row left to right: name, box, unit, track bar, range, view text (and what a derived row adds at the right end).</summary>
    Protected Overridable Sub LayoutRow()
        If LblName Is Nothing Then Return
        Dim h As Integer = Me.ClientSize.Height
        Dim nameW As Integer = Math.Max(60, Me.ClientSize.Width \ 5)
        LblName.SetBounds(0, 0, nameW, h)
        Dim x As Integer = nameW + CInt(mNumRightMove)
        NumValue.SetBounds(x, Math.Max(0, (h - NumValue.Height) \ 2), 72, NumValue.Height)
        x += 74
        LblUnit.Location = New Point(x, Math.Max(0, (h - LblUnit.Height) \ 2))
        x += Math.Max(24, LblUnit.Width + 2)
        Dim trackW As Integer = Math.Max(40, (Me.ClientSize.Width - RightReserve() - x) \ 2)
        TrkValue.SetBounds(x, 0, trackW, Math.Max(h, 20))
        x += trackW + 4 + CInt(mRangeRightMove)
        LblRange.Location = New Point(x, Math.Max(0, (h - LblRange.Height) \ 2))
        x += LblRange.Width + 8
        LblView.Location = New Point(x, Math.Max(0, (h - LblView.Height) \ 2))
    End Sub

    ''' <summary>Width a derived row keeps free at the right end.</summary>
    Protected Overridable Function RightReserve() As Integer
        Return 0
    End Function
End Class
