Public Class GaugeTests
    ' At its designer size of 150 x 150 a new Gauge has its 90 wide knob at (30, 30) and a range of 0..100 in steps
    ' of 1. With AngleRotateStart 45 the knob turns from 45 (bottom left) to 315 degrees.

    Private Function NewGauge() As Gauge
        Dim g As New Gauge()
        g.Size = New Size(150, 150)
        g.KnobRadius = 45
        g.AngleRotateStart = 45
        Return g
    End Function

    Private Function Knob(ByVal g As Gauge) As Control
        Return g.Controls("Knob")
    End Function

    <Fact>
    Public Sub DraggingTheKnobTurnsItToThePointer()
        Dim g As Gauge = NewGauge()
        ' Left of the centre is 90 degrees: 45 * 100 / 270 = 16.7, shown as 17.
        Send(Knob(g), "OnMouseDown", Mouse(0, 45))
        Assert.Equal(17.0, g.Value)
        ' Straight up is 180 degrees, the middle of the range.
        Send(Knob(g), "OnMouseMove", Mouse(45, 0))
        Send(Knob(g), "OnMouseUp", Mouse(45, 0))
        Assert.Equal(50.0, g.Value)
        Assert.Equal("50", g.Controls("Label").Text)
        ' Right of the centre is 270 degrees.
        Send(Knob(g), "OnMouseDown", Mouse(90, 45))
        Assert.Equal(83.0, g.Value)
        ' The centre pixel has no direction: the knob stays where it was.
        Send(Knob(g), "OnMouseDown", Mouse(45, 45))
        Assert.Equal(83.0, g.Value)
    End Sub

    <Fact>
    Public Sub ReversedScaleRunsFromMaxToMin()
        Dim g As Gauge = NewGauge()
        g.ScaleMin = 20
        g.ScaleReverse = True
        ' Left of the centre maps to 45 * 80 / 270 + 20 = 33, mirrored to 100 + 20 - 33.
        Send(Knob(g), "OnMouseDown", Mouse(0, 45))
        Send(Knob(g), "OnMouseUp", Mouse(0, 45))
        Assert.Equal(87.0, g.Value)
        ' From code the knob goes back to the same side: (100 - 87) * 270 / 80 + 45 = 89.
        g.Value = 87
        Assert.Equal(89, Member(g, "DefAngle"))
        ' At max the knob is at the start; a press into the dead zone at the far end gives min.
        g.Value = 100
        Send(Knob(g), "OnMouseDown", Mouse(55, 90))
        Assert.Equal(20.0, g.Value)
    End Sub

    <Fact>
    Public Sub DragFollowsTheKnobToTheEndsButNotAcrossTheDeadZone()
        ' As in frmLight: the scale starts at 30 degrees before Value is set to 50.
        Dim g As Gauge = NewGauge()
        g.AngleRotateStart = 30
        g.Value = 50
        Send(Knob(g), "OnMouseDown", Mouse(45, 0))
        ' Lower right is 311 degrees: 281 * 100 / 300 = 93.7, shown as 94.
        Send(Knob(g), "OnMouseMove", Mouse(90, 45))
        Send(Knob(g), "OnMouseMove", Mouse(85, 80))
        Assert.Equal(94.0, g.Value)
        ' Into the dead zone right of the bottom: the end of the scale.
        Send(Knob(g), "OnMouseMove", Mouse(55, 90))
        Assert.Equal(100.0, g.Value)
        ' On across the bottom to the left end is refused, the marker stays at the end.
        Send(Knob(g), "OnMouseMove", Mouse(35, 90))
        Send(Knob(g), "OnMouseUp", Mouse(35, 90))
        Assert.Equal(100.0, g.Value)
        Assert.Equal(330, Member(g, "DefAngle"))
        ' From the left of the centre into the dead zone left of the bottom: the start.
        Send(Knob(g), "OnMouseDown", Mouse(0, 45))
        Send(Knob(g), "OnMouseMove", Mouse(35, 90))
        Assert.Equal(0.0, g.Value)
    End Sub

    <Fact>
    Public Sub WheelStepsByStepValueWhileThePointerIsOnTheKnob()
        Dim g As Gauge = NewGauge()
        g.StepValue = 5
        g.Value = 50
        Send(Knob(g), "OnMouseMove", Mouse(45, 45))
        Send(Knob(g), "OnMouseWheel", Mouse(45, 45, 120))
        Assert.Equal(55.0, g.Value)
        Send(Knob(g), "OnMouseWheel", Mouse(45, 45, -120))
        Assert.Equal(50.0, g.Value)
        Send(Knob(g), "OnMouseLeave", EventArgs.Empty)
        Send(Knob(g), "OnMouseWheel", Mouse(45, 45, 120))
        Assert.Equal(50.0, g.Value)
    End Sub

    <Fact>
    Public Sub ValueIsClampedToTheScale()
        Dim g As Gauge = NewGauge()
        g.Value = 150
        Assert.Equal(100.0, g.Value)
        g.Value = -5
        Assert.Equal(0.0, g.Value)
    End Sub

    <Fact>
    Public Sub BrightnessShowsOnTheBackgroundRing()
        Dim g As Gauge = NewGauge()
        g.BkGdStyle = Gauge.myBkGdStyle.Style1
        g.BkGdWidth = 150
        g.BkGdHeight = 150
        g.BkGdBorderWidth = 37
        g.BkGdGrCol1 = Color.Black
        g.BkGdGrCol2 = Color.Gray
        Dim clear As Bitmap = Painted(g)
        g.Bright = 255
        Assert.False(SamePicture(clear, Painted(g)))
    End Sub

    Private Function RedMarkerGauge() As Gauge
        Dim g As Gauge = NewGauge()
        g.MarkerWidth = 10
        g.MarkerHeight = 10
        g.MarkerPosition = 35
        g.MarkerColor1 = Color.Red
        g.MarkerColor2 = Color.Red
        g.GradientColor1 = Color.Black
        g.GradientColor2 = Color.Black
        Return g
    End Function

    <Fact>
    Public Sub KnobMarkerFollowsTheValue()
        Dim g As Gauge = RedMarkerGauge()
        g.Value = 50
        ' At 50 the marker stands above the centre of the knob, at 0 to its lower left.
        Dim top As Bitmap = Painted(Knob(g))
        Assert.Equal(Color.Red.ToArgb(), top.GetPixel(45, 10).ToArgb())
        g.Value = 0
        Dim low As Bitmap = Painted(Knob(g))
        Assert.NotEqual(Color.Red.ToArgb(), low.GetPixel(45, 10).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), low.GetPixel(20, 70).ToArgb())
    End Sub

    <Fact>
    Public Sub MarkerLightsWhileThePointerIsOnTheKnob()
        Dim g As Gauge = RedMarkerGauge()
        g.Value = 50
        g.MarkerLight = True
        g.MarkerLightColor1 = Color.Lime
        g.MarkerLightColor2 = Color.Lime
        Send(Knob(g), "OnMouseMove", Mouse(45, 45))
        Assert.Equal(Color.Lime.ToArgb(), Painted(Knob(g)).GetPixel(45, 10).ToArgb())
        Send(Knob(g), "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.Red.ToArgb(), Painted(Knob(g)).GetPixel(45, 10).ToArgb())
    End Sub
End Class
