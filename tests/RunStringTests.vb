''' <summary>
''' Steps RunString's private tmrRun by hand and reads the private mPosition, so the scrolling is
''' checked without waiting on real time.
''' </summary>
Public Class RunStringTests

    Private Sub StepOnce(ByVal strip As Soyuz.RunString)
        Send(Member(strip, "tmrRun"), "OnTick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub EachStepMovesTheTextByTheIncrement()
        Dim strip As New Soyuz.RunString()
        strip.Size = New Size(100, 15)
        strip.Text = "Soyuz"
        strip.IncrementPixelPerSec = 3
        strip.Start = True
        StepOnce(strip)
        StepOnce(strip)
        ' Two ticks of 3 pixels each leave the text at -6, and stopping does not reset the
        ' position.
        Assert.Equal(-6, Member(strip, "mPosition"))
        strip.Start = False
        Assert.Equal(-6, Member(strip, "mPosition"))
    End Sub

    <Fact>
    Public Sub AfterAWholePassFutureTextBecomesTheText()
        Dim strip As New Soyuz.RunString()
        strip.Size = New Size(100, 15)
        strip.Text = "one"
        strip.FutureText = "two"
        strip.IncrementPixelPerSec = 5
        strip.Start = True
        Dim steps As Integer = 0
        Do While strip.Text = "one" And steps < 1000
            StepOnce(strip)
            steps += 1
        Loop
        Assert.Equal("two", strip.Text)
        ' After the switch the position is back at 100, the strip's width.
        Assert.Equal(100, Member(strip, "mPosition"))
        Assert.True(steps > 1)
    End Sub
End Class
