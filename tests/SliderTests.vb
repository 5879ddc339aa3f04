Public Class SliderTests
    ' At its designer size of 20 x 150 a new Slider has Value 5 of 0..10, its knob 20 high at
    ' top 65. (Mono's font scaling makes it larger when created.)
    Private Function NewSlider() As Slider
        Dim s As New Slider()
        s.Size = New Size(20, 150)
        Return s
    End Function

    Private Function Knob(ByVal s As Slider) As Control
        Return s.Controls("Regulator")
    End Function

    Private Function Track(ByVal s As Slider) As Control
        Return s.Controls("PictureBox1")
    End Function

    ' Ticks the timer as the message loop would, until it stops or 99 ticks have passed.
    Private Sub TickUntilStopped(ByVal timer As Timer)
        Dim ticks As Integer = 0
        Do While timer.Enabled And ticks < 99
            Send(timer, "OnTick", EventArgs.Empty)
            ticks += 1
        Loop
    End Sub

    <Fact>
    Public Sub DraggingTheKnobSetsValueAndRaisesValueChanged()
        Dim s As Slider = NewSlider()
        Dim changes As Integer = 0
        AddHandler s.ValueChanged, Sub(sender, e) changes += 1
        Send(Knob(s), "OnMouseDown", Mouse(7, 10))
        ' Grabbed at 10 and moved to 32: the knob top goes from 65 to 87, 10 * 77 / 110 = 7.
        Send(Knob(s), "OnMouseMove", Mouse(7, 32))
        Send(Knob(s), "OnMouseUp", Mouse(7, 32))
        Assert.Equal(7, s.Value)
        Assert.Equal(87, Knob(s).Top)
        Assert.Equal(1, changes)
    End Sub

    <Fact>
    Public Sub WheelStepsOnlyWhileThePointerIsOnTheTrack()
        Dim s As Slider = NewSlider()
        Send(Track(s), "OnMouseMove", Mouse(10, 50))
        Send(Track(s), "OnMouseWheel", Mouse(10, 50, -120))
        Assert.Equal(6, s.Value)
        Send(Track(s), "OnMouseWheel", Mouse(10, 50, 120))
        Assert.Equal(5, s.Value)
        Send(Track(s), "OnMouseLeave", EventArgs.Empty)
        Send(Track(s), "OnMouseWheel", Mouse(10, 50, -120))
        Assert.Equal(5, s.Value)
    End Sub

    <Fact>
    Public Sub AddStepClickStepsTowardTheClick()
        Dim s As Slider = NewSlider()
        s.ActionClick = Slider.TypActionClick.AddStep
        Send(Track(s), "OnMouseMove", Mouse(10, 120))
        Send(Track(s), "OnClick", EventArgs.Empty)
        Assert.Equal(6, s.Value)
        Send(Track(s), "OnMouseMove", Mouse(10, 20))
        Send(Track(s), "OnClick", EventArgs.Empty)
        Assert.Equal(5, s.Value)
    End Sub

    <Fact>
    Public Sub ValueIsClampedToTheRange()
        Dim s As Slider = NewSlider()
        s.Value = 50
        Assert.Equal(10, s.Value)
        Assert.Equal(120, Knob(s).Top)
        s.Value = -3
        Assert.Equal(0, s.Value)
        Assert.Equal(10, Knob(s).Top)
    End Sub

    <Fact>
    Public Sub FastClickToPointJumps()
        Dim s As Slider = NewSlider()
        s.AutoMoving = Slider.myAutoMoving.Fast
        Send(Track(s), "OnMouseMove", Mouse(10, 100))
        Send(Track(s), "OnClick", EventArgs.Empty)
        ' The knob is centred on 100: top 90, 10 * 80 / 110 = 7.27, so 7.
        Assert.Equal(7, s.Value)
    End Sub

    <Fact>
    Public Sub SlowClickToPointGlidesToTheSameValue()
        Dim s As Slider = NewSlider()
        Dim timer As Timer = CType(Member(s, "TimerLight"), Timer)
        Send(Track(s), "OnMouseMove", Mouse(10, 100))
        Send(Track(s), "OnClick", EventArgs.Empty)
        Assert.Equal(5, s.Value)
        Assert.True(timer.Enabled)
        Send(timer, "OnTick", EventArgs.Empty)
        Assert.Equal(6, s.Value)
        TickUntilStopped(timer)
        Assert.False(timer.Enabled)
        Assert.Equal(7, s.Value)
        Assert.Equal(90, Knob(s).Top)
        ' One pixel below the knob's middle: the glide still takes a step, then the timer stops.
        s = NewSlider()
        s.Light = False
        timer = CType(Member(s, "TimerLight"), Timer)
        Send(Track(s), "OnMouseMove", Mouse(10, 76))
        Send(Track(s), "OnClick", EventArgs.Empty)
        TickUntilStopped(timer)
        Assert.False(timer.Enabled)
        Assert.Equal(66, Knob(s).Top)
    End Sub
End Class
