' Stand-in for the outside control library KA.Audio (VuMeter, MeterScale), which no package
' registry serves. It draws the LED bar with the members that Soyuz sets; the analog meter, dial,
' needle, peak and text properties are only stored.
Namespace KA.Audio

    Public Enum MeterScale
        Log10
        Linear
    End Enum

    Public Class VuMeter
        Inherits Control

        Private mLevel As Integer
        Private mLevelMax As Integer = 255
        Private mMeterScale As MeterScale = MeterScale.Log10
        Private mLedSize As New Size(6, 14)
        Private mLedSpace As Integer = 3
        Private mVerticalBar As Boolean
        Private mCounts() As Integer = {6, 4, 2}
        Private mColorsOn() As Color = {Color.LimeGreen, Color.Yellow, Color.Red}
        Private mColorsOff() As Color = {Color.DarkGreen, Color.Olive, Color.Maroon}

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property AnalogMeter As Boolean
        Public Property DialBackground As Color
        Public Property DialTextNegative As Color
        Public Property DialTextPositive As Color
        Public Property DialTextZero As Color
        Public Property NeedleColor As Color
        Public Property PeakNeedleColor As Color
        Public Property PeakHold As Boolean
        Public Property Peakms As Integer
        Public Property ShowDialOnly As Boolean
        Public Property ShowLedPeak As Boolean
        Public Property ShowTextInDial As Boolean
        Public Property TextInDial As String()
        Public Property UseLedLight As Boolean
        Public Property VuText As String

        Public Property Level() As Integer
            Get
                Return mLevel
            End Get
            Set(ByVal value As Integer)
                mLevel = Math.Max(0, Math.Min(value, mLevelMax))
                Invalidate()
            End Set
        End Property

        Public Property LevelMax() As Integer
            Get
                Return mLevelMax
            End Get
            Set(ByVal value As Integer)
                mLevelMax = value
                Invalidate()
            End Set
        End Property

        Public Property MeterScale() As MeterScale
            Get
                Return mMeterScale
            End Get
            Set(ByVal value As MeterScale)
                mMeterScale = value
                Invalidate()
            End Set
        End Property

        Public Property LedSize() As Size
            Get
                Return mLedSize
            End Get
            Set(ByVal value As Size)
                mLedSize = value
                Invalidate()
            End Set
        End Property

        Public Property LedSpace() As Integer
            Get
                Return mLedSpace
            End Get
            Set(ByVal value As Integer)
                mLedSpace = value
                Invalidate()
            End Set
        End Property

        Public Property VerticalBar() As Boolean
            Get
                Return mVerticalBar
            End Get
            Set(ByVal value As Boolean)
                mVerticalBar = value
                Invalidate()
            End Set
        End Property

        Public Property Led1Count() As Integer
            Get
                Return mCounts(0)
            End Get
            Set(ByVal value As Integer)
                mCounts(0) = value
                Invalidate()
            End Set
        End Property

        Public Property Led2Count() As Integer
            Get
                Return mCounts(1)
            End Get
            Set(ByVal value As Integer)
                mCounts(1) = value
                Invalidate()
            End Set
        End Property

        Public Property Led3Count() As Integer
            Get
                Return mCounts(2)
            End Get
            Set(ByVal value As Integer)
                mCounts(2) = value
                Invalidate()
            End Set
        End Property

        Public Property Led1ColorOn() As Color
            Get
                Return mColorsOn(0)
            End Get
            Set(ByVal value As Color)
                mColorsOn(0) = value
                Invalidate()
            End Set
        End Property

        Public Property Led2ColorOn() As Color
            Get
                Return mColorsOn(1)
            End Get
            Set(ByVal value As Color)
                mColorsOn(1) = value
                Invalidate()
            End Set
        End Property

        Public Property Led3ColorOn() As Color
            Get
                Return mColorsOn(2)
            End Get
            Set(ByVal value As Color)
                mColorsOn(2) = value
                Invalidate()
            End Set
        End Property

        Public Property Led1ColorOff() As Color
            Get
                Return mColorsOff(0)
            End Get
            Set(ByVal value As Color)
                mColorsOff(0) = value
                Invalidate()
            End Set
        End Property

        Public Property Led2ColorOff() As Color
            Get
                Return mColorsOff(1)
            End Get
            Set(ByVal value As Color)
                mColorsOff(1) = value
                Invalidate()
            End Set
        End Property

        Public Property Led3ColorOff() As Color
            Get
                Return mColorsOff(2)
            End Get
            Set(ByVal value As Color)
                mColorsOff(2) = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' How many LEDs of all groups are lit for the current Level.
        ''' </summary>
        Private Function LitCount(ByVal total As Integer) As Integer
            If mLevelMax <= 0 OrElse mLevel <= 0 Then Return 0
            Dim part As Double
            If mMeterScale = MeterScale.Log10 Then
                part = Math.Log10(1 + mLevel) / Math.Log10(1 + mLevelMax)
            Else
                part = mLevel / mLevelMax
            End If
            Return CInt(Math.Round(part * total))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim total As Integer = mCounts(0) + mCounts(1) + mCounts(2)
            Dim lit As Integer = LitCount(total)
            Dim index As Integer = 0
            For group As Integer = 0 To 2
                For i As Integer = 1 To mCounts(group)
                    Dim r As Rectangle
                    If mVerticalBar Then
                        r = New Rectangle((Width - mLedSize.Width) \ 2, Height - (index + 1) * (mLedSize.Height + mLedSpace), mLedSize.Width, mLedSize.Height)
                    Else
                        r = New Rectangle(index * (mLedSize.Width + mLedSpace), (Height - mLedSize.Height) \ 2, mLedSize.Width, mLedSize.Height)
                    End If
                    Using b As New SolidBrush(If(index < lit, mColorsOn(group), mColorsOff(group)))
                        e.Graphics.FillRectangle(b, r)
                    End Using
                    index += 1
                Next
            Next
        End Sub
    End Class

End Namespace
