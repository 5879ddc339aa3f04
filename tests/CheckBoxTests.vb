''' <summary>
''' Drives _CheckBox through its protected On... methods and compares Painted bitmaps. Two clicks
''' toggle Checked and the mark, and they return the first picture exactly. Hovering paints pixel
''' (1, 9) in CheckBoxPenLightColor, and leaving restores the plain picture.
''' </summary>
Public Class CheckBoxTests

    <Fact>
    Public Sub ClickTogglesCheckedAndTheMarker()
        Dim box As New _CheckBox()
        Dim unchecked As Bitmap = Painted(box)
        Send(box, "OnClick", EventArgs.Empty)
        Assert.True(box.Checked)
        Assert.False(SamePicture(unchecked, Painted(box)))
        Send(box, "OnClick", EventArgs.Empty)
        Assert.False(box.Checked)
        Assert.True(SamePicture(unchecked, Painted(box)))
    End Sub

    <Fact>
    Public Sub HoverLightsAsLightStyleSays()
        Dim box As New _CheckBox()
        box.LightStyle = _CheckBox.myLightStyle.CheckBoxPenLight_and_LightGradient
        box.CheckBoxPenColor = Color.Black
        box.CheckBoxPenLightColor = Color.Lime
        Dim plain As Bitmap = Painted(box)
        Send(box, "OnMouseEnter", EventArgs.Empty)
        Dim lit As Bitmap = Painted(box)
        Assert.Equal(Color.Lime.ToArgb(), lit.GetPixel(1, 9).ToArgb())
        ' BackgroundLight keeps the normal pen.
        box.LightStyle = _CheckBox.myLightStyle.BackgroundLight
        ' The pointer has not left here, so this checks that BackgroundLight alone, while hovered,
        ' leaves the pixel in CheckBoxPenColor.
        Assert.Equal(Color.Black.ToArgb(), Painted(box).GetPixel(1, 9).ToArgb())
        Send(box, "OnMouseLeave", EventArgs.Empty)
        Assert.True(SamePicture(plain, Painted(box)))
    End Sub
End Class
