' Stand-in for the outside CircularProgress control, which no package registry serves.
' Own code, written from what frmOptions uses: a ring of segments drawn in the colours set,
' the transition segment moving one step round the ring on each tick of a timer.
Imports System.Drawing.Drawing2D

''' <summary>
''' Draws twelve round-capped spokes in a ring; a 100 ms timer, running from construction, moves the
''' transition spoke one place per tick, wrapping with Mod 12. That spoke gets the transition
''' colour, earlier spokes Gainsboro when the behind flag is off, the rest the active colour; each
''' setter repaints.
''' </summary>
Public Class SpinningProgress
    Inherits Control

    Private Const SegmentCount As Integer = 12
    Private WithEvents SpinTimer As New Timer With {.Interval = 100, .Enabled = True}
    Private _activeSegmentColour As Color = Color.Blue
    Private _transistionSegmentColour As Color = Color.LightBlue
    Private _behindTransistionSegmentIsActive As Boolean = True
    Private _transistionSegment As Integer

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
    End Sub

    Public Property ActiveSegmentColour As Color
        Get
            Return _activeSegmentColour
        End Get
        Set(ByVal value As Color)
            _activeSegmentColour = value
            Invalidate()
        End Set
    End Property

    Public Property TransistionSegmentColour As Color
        Get
            Return _transistionSegmentColour
        End Get
        Set(ByVal value As Color)
            _transistionSegmentColour = value
            Invalidate()
        End Set
    End Property

    ''' <summary>Whether the segments the transition has passed keep the active colour.</summary>
    Public Property BehindTransistionSegmentIsActive As Boolean
        Get
            Return _behindTransistionSegmentIsActive
        End Get
        Set(ByVal value As Boolean)
            _behindTransistionSegmentIsActive = value
            Invalidate()
        End Set
    End Property

    Public Property TransistionSegment As Integer
        Get
            Return _transistionSegment
        End Get
        Set(ByVal value As Integer)
            _transistionSegment = value Mod SegmentCount
            Invalidate()
        End Set
    End Property

    Private Sub SpinTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles SpinTimer.Tick
        TransistionSegment += 1
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        Dim outer As Single = Math.Min(Width, Height) / 2.0F - 2
        For segment As Integer = 0 To SegmentCount - 1
            Dim angle As Double = segment * 2 * Math.PI / SegmentCount
            Dim x As Single = CSng(Math.Cos(angle)), y As Single = CSng(Math.Sin(angle))
            Using pen As New Pen(SegmentColour(segment), Math.Max(outer / 4, 1))
                pen.StartCap = LineCap.Round
                pen.EndCap = LineCap.Round
                e.Graphics.DrawLine(pen, Width / 2.0F + x * outer / 2, Height / 2.0F + y * outer / 2, Width / 2.0F + x * outer, Height / 2.0F + y * outer)
            End Using
        Next
    End Sub

    Private Function SegmentColour(ByVal segment As Integer) As Color
        If segment = _transistionSegment Then Return _transistionSegmentColour
        If segment < _transistionSegment AndAlso Not _behindTransistionSegmentIsActive Then Return Color.Gainsboro
        Return _activeSegmentColour
    End Function

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then SpinTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
