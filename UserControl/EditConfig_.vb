''' <summary>
''' One register editor row: caption, number box, unit, range text and an optional view text or
''' track bar. CValue is the raw register value; the number box shows CValue / CNTScale, so
''' CNumMin/CNumMax are in shown units and CTrackMin/CTrackMax in raw units.
''' </summary>
Public Class EditConfig_
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Editor style. CTrackBar adds a track bar over the raw range; the others all edit with the
    ''' number box.
    ''' </summary>
    Public Enum CVType
        CView
        TeeChart
        NumInput
        CTrackBar
        CTimer
        CNumUpDown
    End Enum

    ''' <summary>Raised whenever CValue changes, by the user or by code.</summary>
    Public Event CValueChange As EventHandler

    Private Const NumLeft As Integer = 180
    Private Const RangeLeft As Integer = 330
    Private Const ViewLeft As Integer = 460

    Private WithEvents LblName As New Label
    Private WithEvents NumValue As New NumericUpDown
    Private WithEvents LblUnit As New Label
    Private WithEvents LblRange As New Label
    Private WithEvents LblView As New Label
    Private WithEvents TrkValue As New TrackBar

    Private _CValue As Long = 0
    Private _CNTScale As Long = 1
    Private _CNumRightMove As Long = 0
    Private _CRangeRightMove As Long = 0
    Private _CView As String = "CView"
    Private _CViewStyle As CVType = CVType.CView
    ' Set while the children are updated from code, so their change events are ignored.
    Private _Busy As Boolean = False

    Public Sub New()
        Me.Size = New Size(658, 29)
        LblName.AutoSize = True
        LblName.Location = New Point(3, 7)
        NumValue.Size = New Size(90, 21)
        NumValue.Maximum = 65535
        NumValue.Minimum = 0
        LblUnit.AutoSize = True
        LblRange.AutoSize = True
        LblView.AutoSize = True
        LblView.Location = New Point(ViewLeft, 7)
        LblView.Visible = False
        TrkValue.AutoSize = False
        TrkValue.TickStyle = TickStyle.None
        TrkValue.Location = New Point(ViewLeft, 2)
        TrkValue.Size = New Size(190, 25)
        TrkValue.Visible = False
        Me.Controls.AddRange(New Control() {LblName, NumValue, LblUnit, LblRange, LblView, TrkValue})
        DoLayout()
        ShowValue()
    End Sub

    ''' <summary>Caption text.</summary>
    Public Property CName() As String
        Get
            Return LblName.Text
        End Get
        Set(ByVal value As String)
            LblName.Text = value
        End Set
    End Property

    ''' <summary>Raw register value; the number box shows CValue / CNTScale.</summary>
    Public Property CValue() As Long
        Get
            Return _CValue
        End Get
        Set(ByVal value As Long)
            Dim changed As Boolean = (value <> _CValue)
            _CValue = value
            ShowValue()
            If changed Then RaiseEvent CValueChange(Me, EventArgs.Empty)
        End Set
    End Property

    ''' <summary>Raw units per shown unit (10 means one decimal place). 0 or less counts as 1.</summary>
    Public Property CNTScale() As Long
        Get
            Return _CNTScale
        End Get
        Set(ByVal value As Long)
            _CNTScale = value
            ShowValue()
        End Set
    End Property

    Public Property CNumMin() As Double
        Get
            Return CDbl(NumValue.Minimum)
        End Get
        Set(ByVal value As Double)
            _Busy = True
            NumValue.Minimum = CDec(value)
            _Busy = False
            ShowValue()
        End Set
    End Property

    Public Property CNumMax() As Double
        Get
            Return CDbl(NumValue.Maximum)
        End Get
        Set(ByVal value As Double)
            _Busy = True
            NumValue.Maximum = CDec(value)
            _Busy = False
            ShowValue()
        End Set
    End Property

    Public Property CNumIncrement() As Double
        Get
            Return CDbl(NumValue.Increment)
        End Get
        Set(ByVal value As Double)
            NumValue.Increment = CDec(value)
        End Set
    End Property

    ''' <summary>Decimal places of the number box.</summary>
    Public Property CNumPoint() As Double
        Get
            Return NumValue.DecimalPlaces
        End Get
        Set(ByVal value As Double)
            NumValue.DecimalPlaces = Math.Max(0, CInt(value))
            ShowValue()
        End Set
    End Property

    ''' <summary>X offset of the number box (and the unit after it).</summary>
    Public Property CNumRightMove() As Long
        Get
            Return _CNumRightMove
        End Get
        Set(ByVal value As Long)
            _CNumRightMove = value
            DoLayout()
        End Set
    End Property

    ''' <summary>X offset of the range label.</summary>
    Public Property CRangeRightMove() As Long
        Get
            Return _CRangeRightMove
        End Get
        Set(ByVal value As Long)
            _CRangeRightMove = value
            DoLayout()
        End Set
    End Property

    ''' <summary>Track bar lower limit, in raw units.</summary>
    Public Property CTrackMin() As Double
        Get
            Return TrkValue.Minimum
        End Get
        Set(ByVal value As Double)
            _Busy = True
            TrkValue.Minimum = CInt(value)
            _Busy = False
            ShowValue()
        End Set
    End Property

    ''' <summary>Track bar upper limit, in raw units.</summary>
    Public Property CTrackMax() As Double
        Get
            Return TrkValue.Maximum
        End Get
        Set(ByVal value As Double)
            _Busy = True
            TrkValue.Maximum = CInt(value)
            _Busy = False
            ShowValue()
        End Set
    End Property

    Public Property CRange() As String
        Get
            Return LblRange.Text
        End Get
        Set(ByVal value As String)
            LblRange.Text = value
        End Set
    End Property

    Public Property CUnit() As String
        Get
            Return LblUnit.Text
        End Get
        Set(ByVal value As String)
            LblUnit.Text = value
            DoLayout()
        End Set
    End Property

    ''' <summary>
    ''' Extra view text shown right of the range. The designer default "CView" is a placeholder
    ''' and stays hidden, as does an empty text.
    ''' </summary>
    Public Property CView() As String
        Get
            Return _CView
        End Get
        Set(ByVal value As String)
            _CView = value
            LblView.Text = value
            ShowStyle()
        End Set
    End Property

    Public Property CViewStyle() As CVType
        Get
            Return _CViewStyle
        End Get
        Set(ByVal value As CVType)
            _CViewStyle = value
            ShowStyle()
        End Set
    End Property

    Private Function RawScale() As Long
        If _CNTScale <= 0 Then Return 1
        Return _CNTScale
    End Function

    Private Sub DoLayout()
        NumValue.Location = New Point(NumLeft + CInt(_CNumRightMove), 3)
        LblUnit.Location = New Point(NumValue.Right + 4, 7)
        LblRange.Location = New Point(RangeLeft + CInt(_CRangeRightMove), 7)
    End Sub

    Private Sub ShowStyle()
        TrkValue.Visible = (_CViewStyle = CVType.CTrackBar)
        LblView.Visible = Not TrkValue.Visible AndAlso _CView <> "" AndAlso _CView <> "CView"
    End Sub

    ''' <summary>Puts CValue into the number box and track bar, clamped to their limits.</summary>
    Private Sub ShowValue()
        _Busy = True
        Dim v As Decimal = Math.Round(CDec(_CValue) / RawScale(), NumValue.DecimalPlaces)
        NumValue.Value = Math.Min(NumValue.Maximum, Math.Max(NumValue.Minimum, v))
        TrkValue.Value = CInt(Math.Min(TrkValue.Maximum, Math.Max(TrkValue.Minimum, _CValue)))
        _Busy = False
    End Sub

    Private Sub NumValue_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumValue.ValueChanged
        If _Busy Then Return
        CValue = CLng(NumValue.Value * RawScale())
    End Sub

    Private Sub TrkValue_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrkValue.ValueChanged
        If _Busy Then Return
        CValue = TrkValue.Value
    End Sub
End Class
