Imports System.Drawing.Drawing2D

''' <summary>
''' Бегущая строка: Text moves from right to left while Start is True.
''' </summary>
Public Class RunString
    Inherits Control

    ''' <summary>
    ''' Linear paints the text with a vertical gradient spanning the whole control, BrushColor1 at
    ''' the top and BrushColor2 at the bottom. Solid uses BrushColor1 only.
    ''' </summary>
    Public Enum vidBrush
        Solid
        Linear
    End Enum

    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so the tick handler can change Text and
    ''' invalidate without marshalling.
    ''' </summary>
    Private WithEvents tmrRun As New Timer
    Private mBrushtype As vidBrush = vidBrush.Linear
    Private mBrushColor1 As Color = Color.White
    Private mBrushColor2 As Color = Color.Silver
    ''' <summary>
    ''' The default 0 draws no fade at all.
    ''' </summary>
    Private mWidthgradient As Integer
    Private mSpeed As Integer = 60
    Private mIncrementPixelPerSec As Integer = 1
    ''' <summary>
    ''' Y coordinate passed straight to DrawString. It does not scroll.
    ''' </summary>
    Private mTopY As Integer
    Private mFutureText As String
    ''' <summary>
    ''' Left edge of the text. A pass starts at Width and ends when the text has gone out on the
    ''' left.
    ''' </summary>
    Private mPosition As Integer

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        ' With the default Speed of 60, integer division gives a 16 ms interval. The timer stays
        ' off until Start is set.
        tmrRun.Interval = 1000 \ mSpeed
    End Sub

    Public Property Brushtype() As vidBrush
        Get
            Return mBrushtype
        End Get
        Set(ByVal value As vidBrush)
            mBrushtype = value
            Invalidate()
        End Set
    End Property

    Public Property BrushColor1() As Color
        Get
            Return mBrushColor1
        End Get
        Set(ByVal value As Color)
            mBrushColor1 = value
            Invalidate()
        End Set
    End Property

    Public Property BrushColor2() As Color
        Get
            Return mBrushColor2
        End Get
        Set(ByVal value As Color)
            mBrushColor2 = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Width in pixels over which the text fades into the background at both ends.
    ''' </summary>
    Public Property Widthgradient() As Integer
        Get
            Return mWidthgradient
        End Get
        Set(ByVal value As Integer)
            mWidthgradient = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Steps a second.
    ''' </summary>
    Public Property Speed() As Integer
        Get
            Return mSpeed
        End Get
        Set(ByVal value As Integer)
            mSpeed = value
            ' Clamped at both ends. Speed 0 or less gives 1000 ms, and Speed above 1000 would
            ' divide to 0, so it gives 1 ms. Example: 60 gives 16 ms, about 62 steps a second. No
            ' repaint is needed here.
            tmrRun.Interval = Math.Max(1, 1000 \ Math.Max(1, value))
        End Set
    End Property

    ''' <summary>
    ''' Pixels the text moves at each step.
    ''' </summary>
    Public Property IncrementPixelPerSec() As Integer
        Get
            Return mIncrementPixelPerSec
        End Get
        Set(ByVal value As Integer)
            mIncrementPixelPerSec = value
        End Set
    End Property

    Public Property TopY() As Integer
        Get
            Return mTopY
        End Get
        Set(ByVal value As Integer)
            mTopY = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Text of the next pass, taken when the current text has gone out on the left.
    ''' </summary>
    Public Property FutureText() As String
        Get
            Return mFutureText
        End Get
        Set(ByVal value As String)
            mFutureText = value
        End Set
    End Property

    ''' <summary>
    ''' Directly enables or disables the timer. Stopping keeps mPosition, so starting again resumes
    ''' from the same spot.
    ''' </summary>
    Public Property Start() As Boolean
        Get
            Return tmrRun.Enabled
        End Get
        Set(ByVal value As Boolean)
            tmrRun.Enabled = value
        End Set
    End Property

    Private Sub tmrRun_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrRun.Tick
        ' mPosition begins at 0, so the very first pass starts with the text at the left edge.
        ' Only later passes restart at Width.
        mPosition -= mIncrementPixelPerSec
        ' The text is measured afresh each tick, so it wraps as soon as its right edge passes x =
        ' 0. Example: a 50-pixel text with a step of 1 wraps when mPosition reaches -51.
        If mPosition + TextRenderer.MeasureText(Text, Font).Width < 0 Then
            ' FutureText is not cleared after use. An empty or unset value leaves the current text
            ' to repeat.
            If Not String.IsNullOrEmpty(mFutureText) Then Text = mFutureText
            mPosition = Width
        End If
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' Max(1, ...) keeps the gradient brush rectangle non-empty when the control has zero width
        ' or height.
        Dim r As New Rectangle(0, 0, Math.Max(1, Width), Math.Max(1, Height))
        Dim b As Brush
        If mBrushtype = vidBrush.Linear Then
            b = New LinearGradientBrush(r, mBrushColor1, mBrushColor2, LinearGradientMode.Vertical)
        Else
            b = New SolidBrush(mBrushColor1)
        End If
        e.Graphics.DrawString(Text, Font, b, mPosition, mTopY)
        ' Disposed by hand because the brush type is chosen at run time. It must stay alive until
        ' DrawString has used it.
        b.Dispose()
        If mWidthgradient > 0 Then
            ' Capped at half the width, so the left and right fades never overlap. Example:
            ' Widthgradient 80 on a 100-pixel control gives 50.
            Dim w As Integer = Math.Min(mWidthgradient, Width \ 2)
            ' The fades run from opaque BackColor at the edge to transparent, and are drawn after
            ' the text so they cover it. The brush rectangles are one pixel wider than the filled
            ' strips, so every filled pixel lies inside the gradient span.
            Using fadeLeft As New LinearGradientBrush(New Rectangle(0, 0, w + 1, Height), BackColor, Color.FromArgb(0, BackColor), LinearGradientMode.Horizontal), _
                  fadeRight As New LinearGradientBrush(New Rectangle(Width - w - 1, 0, w + 1, Height), Color.FromArgb(0, BackColor), BackColor, LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(fadeLeft, 0, 0, w, Height)
                e.Graphics.FillRectangle(fadeRight, Width - w, 0, w, Height)
            End Using
        End If
    End Sub
End Class
