Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' Флажок
''' </summary>
Public Class _CheckBox
   Inherits System.Windows.Forms.Control

   ''' <summary>
   ''' Compared with Password on every paint. A mismatch draws the red mark.
   ''' </summary>
   Public Shared MyPassword As String

#Region "Перечисления"
   ''' <summary>
   ''' Horizontal maps to a horizontal LinearGradientMode; Vertical and Vertical_Center_Color1 both
   ''' map to a vertical one, and fill_gradient tells them apart by swapping the colours and folding
   ''' the blend.
   ''' </summary>
   Public Enum myGradientStyle
      Horizontal
      Vertical
      ''' <summary>
      ''' Вертикальный, Color1 в центре
      ''' </summary>
      Vertical_Center_Color1
   End Enum
   ''' <summary>
   ''' Что подсвечивается при наведении
   ''' </summary>
   Public Enum myLightStyle
      ''' <summary>
      ''' Только фон
      ''' </summary>
      BackgroundLight
      ''' <summary>
      ''' Рамка и фон
      ''' </summary>
      CheckBoxPenLight_and_LightGradient
      ''' <summary>
      ''' Только второй цвет фона
      ''' </summary>
      BackColor2
   End Enum
   ''' <summary>
   ''' create_marker picks the drawing from this value. Only the Vertical style goes through
   ''' fill_gradient, so only it gets Bright as alpha. CheckBox fills its polygon with its own
   ''' gradient brush. Clear uses a plain solid brush and draws no outline.
   ''' </summary>
   Public Enum myMarkerStyle
      ''' <summary>
      ''' Галочка
      ''' </summary>
      CheckBox
      ''' <summary>
      ''' Квадрат с вертикальным градиентом
      ''' </summary>
      Vertical
      ''' <summary>
      ''' Квадрат одного цвета
      ''' </summary>
      Clear
   End Enum
#End Region

#Region "Переменные"
   ''' <summary>
   ''' Becomes the alpha of every colour that fill_gradient paints. 255 is opaque and 0 makes those
   ''' fills fully transparent, while the border, the tick and the Clear marker are unaffected.
   ''' </summary>
   Private mBright As Byte = 255
   Private mBrushGrColor1 As Color = Color.DimGray
   Private mBrushGrColor2 As Color = Color.White
   Private mGradientStyle As myGradientStyle = myGradientStyle.Vertical
   Private mLightGrColor1 As Color = Color.White
   Private mLightGrColor2 As Color = Color.DimGray
   Private mPenColor As Color = Color.Black
   Private mPenLightColor As Color = Color.White
   ''' <summary>
   ''' Sets the border width and also shrinks the background box, whose width is Width - mPenWidth -
   ''' 1. A value of 0 skips the border but still leaves a 1-pixel gap at the right and bottom.
   ''' </summary>
   Private mPenWidth As Integer = 2
   Private mChecked As Boolean
   Private mCompositingQuality As CompositingQuality = CompositingQuality.HighQuality
   Private mGammaCorrection As Boolean = True
   Private mLightStyle As myLightStyle = myLightStyle.BackgroundLight
   ''' <summary>
   ''' A percent of Width gives the x of the tick's bottom vertex, and a percent of Height gives the
   ''' y of its left vertex. Nothing clamps it to 0..100.
   ''' </summary>
   Private mMarkerCenterPoint As Byte = 45
   Private mMarkerColor As Color = Color.Gray
   Private mMarkerColorLight As Color = Color.DarkSalmon
   Private mMarkerGrColor1 As Color = Color.Red
   Private mMarkerGrColor2 As Color = Color.White
   Private mMarkerGrColorLight1 As Color = Color.Salmon
   Private mMarkerGrColorLight2 As Color = Color.White
   ''' <summary>
   ''' A percent of each side, taken off both ends. At 50 or more the marker rectangle has no width
   ''' or height, and create_marker draws nothing.
   ''' </summary>
   Private mMarkerOtstup As Byte = 25
   ''' <summary>
   ''' 0 turns off the outline of the CheckBox and Vertical markers.
   ''' </summary>
   Private mMarkerPenWidth As Integer = 1
   Private mMarkerStyle As myMarkerStyle = myMarkerStyle.CheckBox
   Private mPassword As String
   Private mSmoothingMode As SmoothingMode = SmoothingMode.HighQuality
   ''' <summary>
   ''' True while the pointer is over the control.
   ''' </summary>
   Private mLight As Boolean
   ''' <summary>
   ''' Point size of the bold Arial "?" mark. No property sets it.
   ''' </summary>
   Private markFontSize As Single = 8
#End Region

   Public Sub New()
      ' With UserPaint and AllPaintingInWmPaint, OnPaint alone draws the control, background
      ' included. Double buffering hides the redraw that every hover and every property change
      ' triggers. ResizeRedraw is needed because all geometry is derived from Width and Height.
      Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
      ' 19 x 19 is the size that the worked numbers in the comments below use.
      Me.Size = New Size(19, 19)
      Me.Cursor = Cursors.Hand
   End Sub

#Region "Публичные свойства"
   <Category("CheckBox"), Description("Пароль"), PasswordPropertyText(True)> _
   Public Property Password() As String
      Get
         Return mPassword
      End Get
      Set(ByVal value As String)
         mPassword = value
         ' Refresh invalidates the control and paints it at once, so the "?" mark appears or
         ' disappears immediately. Every property setter in this region follows the same
         ' store-then-Refresh pattern.
         Me.Refresh()
      End Set
   End Property

   ''' <summary>
   ''' The setter only stores the value and repaints. No change event is raised, and the click
   ''' handler toggles the state through this same setter.
   ''' </summary>
   <Category("CheckBox"), Description("Включен")> _
   Public Property Checked() As Boolean
      Get
         Return mChecked
      End Get
      Set(ByVal value As Boolean)
         mChecked = value
         Me.Refresh()
      End Set
   End Property

   ''' <summary>
   ''' Being a Byte, the value is held to 0..255 by its type, which is the valid alpha range that
   ''' fill_gradient needs.
   ''' </summary>
   <Category("CheckBox"), Description("Яркость")> _
   Public Property Bright() As Byte
      Get
         Return mBright
      End Get
      Set(ByVal value As Byte)
         mBright = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox"), Description("Цвет градиента")> _
   Public Property CheckBoxBrushGrColor1() As Color
      Get
         Return mBrushGrColor1
      End Get
      Set(ByVal value As Color)
         mBrushGrColor1 = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox"), Description("Цвет градиента")> _
   Public Property CheckBoxBrushGrColor2() As Color
      Get
         Return mBrushGrColor2
      End Get
      Set(ByVal value As Color)
         mBrushGrColor2 = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox"), Description("Стиль градиента")> _
   Public Property CheckBoxGradientStyle() As myGradientStyle
      Get
         Return mGradientStyle
      End Get
      Set(ByVal value As myGradientStyle)
         mGradientStyle = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox"), Description("Цвет градиента при подсветке")> _
   Public Property CheckBoxLightGrColor1() As Color
      Get
         Return mLightGrColor1
      End Get
      Set(ByVal value As Color)
         mLightGrColor1 = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox"), Description("Цвет градиента при подсветке")> _
   Public Property CheckBoxLightGrColor2() As Color
      Get
         Return mLightGrColor2
      End Get
      Set(ByVal value As Color)
         mLightGrColor2 = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox"), Description("Цвет рамки")> _
   Public Property CheckBoxPenColor() As Color
      Get
         Return mPenColor
      End Get
      Set(ByVal value As Color)
         mPenColor = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox"), Description("Цвет рамки при подсветке")> _
   Public Property CheckBoxPenLightColor() As Color
      Get
         Return mPenLightColor
      End Get
      Set(ByVal value As Color)
         mPenLightColor = value
         Me.Refresh()
      End Set
   End Property

   ''' <summary>
   ''' With the default 2 on a 19-pixel control, the box is 1,1,16,16 and the stroke centred on it
   ''' spans pixels 0 to 18, so it stays inside the control.
   ''' </summary>
   <Category("CheckBox"), Description("Ширина рамки")> _
   Public Property CheckBoxPenWidth() As Integer
      Get
         Return mPenWidth
      End Get
      Set(ByVal value As Integer)
         mPenWidth = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox"), Description("Коррекция гаммы")> _
   Public Property GammaCorrection() As Boolean
      Get
         Return mGammaCorrection
      End Get
      Set(ByVal value As Boolean)
         mGammaCorrection = value
         Me.Refresh()
      End Set
   End Property

   ''' <summary>
   ''' Read only while the pointer is over the control. create_control maps each style to which of
   ''' color1, color2 and the pen colour are swapped for their light versions.
   ''' </summary>
   <Category("CheckBox"), Description("Стиль подсветки")> _
   Public Property LightStyle() As myLightStyle
      Get
         Return mLightStyle
      End Get
      Set(ByVal value As myLightStyle)
         mLightStyle = value
         Me.Refresh()
      End Set
   End Property

   ''' <summary>
   ''' No range check is made, so values above 100 put tick vertices outside the control.
   ''' </summary>
   <Category("Marker"), Description("Центр маркера, в процентах от размера")> _
   Public Property MarkerCenterPoint() As Byte
      Get
         Return mMarkerCenterPoint
      End Get
      Set(ByVal value As Byte)
         mMarkerCenterPoint = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Отступ маркера, в процентах от размера")> _
   Public Property MarkerOtstup() As Byte
      Get
         Return mMarkerOtstup
      End Get
      Set(ByVal value As Byte)
         mMarkerOtstup = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Цвет маркера")> _
   Public Property MarkerColor() As Color
      Get
         Return mMarkerColor
      End Get
      Set(ByVal value As Color)
         mMarkerColor = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Цвет маркера при подсветке")> _
   Public Property MarkerColorLight() As Color
      Get
         Return mMarkerColorLight
      End Get
      Set(ByVal value As Color)
         mMarkerColorLight = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Цвет градиента маркера")> _
   Public Property MarkerGrColor1() As Color
      Get
         Return mMarkerGrColor1
      End Get
      Set(ByVal value As Color)
         mMarkerGrColor1 = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Цвет градиента маркера")> _
   Public Property MarkerGrColor2() As Color
      Get
         Return mMarkerGrColor2
      End Get
      Set(ByVal value As Color)
         mMarkerGrColor2 = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Цвет градиента маркера при подсветке")> _
   Public Property MarkerGrColorLight1() As Color
      Get
         Return mMarkerGrColorLight1
      End Get
      Set(ByVal value As Color)
         mMarkerGrColorLight1 = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Цвет градиента маркера при подсветке")> _
   Public Property MarkerGrColorLight2() As Color
      Get
         Return mMarkerGrColorLight2
      End Get
      Set(ByVal value As Color)
         mMarkerGrColorLight2 = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Ширина линии маркера")> _
   Public Property MarkerPenWidth() As Integer
      Get
         Return mMarkerPenWidth
      End Get
      Set(ByVal value As Integer)
         mMarkerPenWidth = value
         Me.Refresh()
      End Set
   End Property

   <Category("Marker"), Description("Стиль маркера")> _
   Public Property MarkerStyle() As myMarkerStyle
      Get
         Return mMarkerStyle
      End Get
      Set(ByVal value As myMarkerStyle)
         mMarkerStyle = value
         Me.Refresh()
      End Set
   End Property

   ''' <summary>
   ''' This and SmoothingMode are copied onto the Graphics at the start of every create_control
   ''' call.
   ''' </summary>
   <Category("CheckBox quality paint"), Description("Качество отображения")> _
   Public Property CompositingQuality() As CompositingQuality
      Get
         Return mCompositingQuality
      End Get
      Set(ByVal value As CompositingQuality)
         mCompositingQuality = value
         Me.Refresh()
      End Set
   End Property

   <Category("CheckBox quality paint"), Description("Сглаживание")> _
   Public Property SmoothingMode() As SmoothingMode
      Get
         Return mSmoothingMode
      End Get
      Set(ByVal value As SmoothingMode)
         mSmoothingMode = value
         Me.Refresh()
      End Set
   End Property
#End Region

#Region "События"
   Private Sub click_event(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click
      ' Any click anywhere on the control toggles the state. Going through the property makes the
      ' repaint happen.
      Me.Checked = Not mChecked
   End Sub

   Private Sub enter_event(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseEnter
      ' Hover state is read by both create_control and create_marker to choose the light colours.
      mLight = True
      Me.Refresh()
   End Sub

   Private Sub leave_event(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseLeave
      mLight = False
      Me.Refresh()
   End Sub

   Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      ' The base call raises Paint first, so anything drawn by Paint handlers ends up underneath
      ' the checkbox drawing.
      MyBase.OnPaint(e)
      create_control(e.Graphics)
   End Sub
#End Region

#Region "Рисование"
   ''' <summary>
   ''' Public so it can render onto any Graphics, always at the current Width and Height. Layers go
   ''' down in order: background, border, marker and password mark, each drawn over the previous
   ''' one.
   ''' </summary>
   Public Sub create_control(ByVal g As Graphics)
      g.CompositingQuality = mCompositingQuality
      g.SmoothingMode = mSmoothingMode
      ' The light colours replace the normal ones only while the pointer is over the control,
      ' and LightStyle says which of them.
      Dim color1 As Color = mBrushGrColor1
      Dim color2 As Color = mBrushGrColor2
      Dim penColor As Color = mPenColor
      If mLight Then
         ' With BackColor2, color1 keeps its normal value and only the second gradient colour
         ' lights up. With the other two styles both background colours switch.
         If mLightStyle <> myLightStyle.BackColor2 Then color1 = mLightGrColor1
         color2 = mLightGrColor2
         If mLightStyle = myLightStyle.CheckBoxPenLight_and_LightGradient Then penColor = mPenLightColor
      End If
      ' The pen is inset by half its width so the whole stroke stays inside the control.
      Dim half As Single = mPenWidth / 2
      ' Example: Width 19 and pen 2 give half 1, so the box is 1,1,16,16. For Width 3 with pen 2
      ' the width becomes 0 and fill_gradient skips the fill.
      Dim box As New RectangleF(half, half, Me.Width - mPenWidth - 1, Me.Height - mPenWidth - 1)
      fill_gradient(g, box, color1, color2, mGradientStyle)
      ' A pen of width 0 is never created or drawn, so 0 means no border.
      If mPenWidth > 0 Then
         Using p As New Pen(penColor, mPenWidth)
            g.DrawRectangle(p, box.X, box.Y, box.Width, box.Height)
         End Using
      End If
      ' The marker is drawn after the border, so a wide border is overlapped by the marker rather
      ' than covering it.
      If mChecked Then create_marker(g)
      ' Drawn last so the red "?" stays visible on top of the marker too.
      If MyPassword <> mPassword Then
         Using f As New Font("Arial", markFontSize, FontStyle.Bold)
            ' The string is measured with the same font so it can be centred. Example: a 10 x 14
            ' measurement on 19 x 19 draws it at 4.5, 2.5.
            Dim s As SizeF = g.MeasureString("?", f)
            g.DrawString("?", f, Brushes.Red, (Me.Width - s.Width) / 2, (Me.Height - s.Height) / 2)
         End Using
      End If
   End Sub

   ''' <summary>
   ''' MarkerOtstup is the margin and MarkerCenterPoint the low corner of the tick, both in
   ''' percent of the size. For 19 x 19 with 25 and 45 the marker spans 4.75 to 14.25.
   ''' </summary>
   Private Sub create_marker(ByVal g As Graphics)
      ' Margins and centre are taken from each side separately, so on a non-square control the
      ' tick stretches with it. Dividing by 100.0F keeps the fractions.
      Dim o As Single = Me.Width * mMarkerOtstup / 100.0F
      Dim oy As Single = Me.Height * mMarkerOtstup / 100.0F
      Dim cx As Single = Me.Width * mMarkerCenterPoint / 100.0F
      Dim cy As Single = Me.Height * mMarkerCenterPoint / 100.0F
      ' The marker's bounds. The tick's gradient spans this rectangle rather than the path, and
      ' the Vertical and Clear styles fill it directly.
      Dim r As New RectangleF(o, oy, Me.Width - 2 * o, Me.Height - 2 * oy)
      ' Guards both the gradient brush, which cannot take an empty rectangle, and any tick drawn
      ' with no extent.
      If r.Width <= 0 Or r.Height <= 0 Then Exit Sub
      ' While hovering, all three marker colours switch to their light versions together.
      Dim c1 As Color = If(mLight, mMarkerGrColorLight1, mMarkerGrColor1)
      Dim c2 As Color = If(mLight, mMarkerGrColorLight2, mMarkerGrColor2)
      Dim markColor As Color = If(mLight, mMarkerColorLight, mMarkerColor)
      Select Case mMarkerStyle
         Case myMarkerStyle.CheckBox
            Dim tick As New GraphicsPath
            ' Vertices in order are left (o, cy), bottom (cx, H-oy), top-right (W-o, oy) and an
            ' inner notch halfway down from cy. On 19 x 19 with 25 and 45 these are (4.75, 8.55),
            ' (8.55, 14.25), (14.25, 4.75) and (8.55, 11.4).
            tick.AddPolygon(New PointF() {New PointF(o, cy), New PointF(cx, Me.Height - oy), New PointF(Me.Width - o, oy), New PointF(cx, (cy + Me.Height - oy) / 2)})
            Using b As New LinearGradientBrush(r, c1, c2, LinearGradientMode.Vertical), p As New Pen(markColor, mMarkerPenWidth)
               ' This brush is built here rather than in fill_gradient, so Bright's alpha is not
               ' applied to the tick.
               b.GammaCorrection = mGammaCorrection
               g.FillPath(b, tick)
               If mMarkerPenWidth > 0 Then g.DrawPath(p, tick)
            End Using
         Case myMarkerStyle.Vertical
            ' Routed through fill_gradient, so the Vertical marker gets Bright as alpha and the
            ' same empty-rectangle guard.
            fill_gradient(g, r, c1, c2, myGradientStyle.Vertical)
            If mMarkerPenWidth > 0 Then
               Using p As New Pen(markColor, mMarkerPenWidth)
                  g.DrawRectangle(p, r.X, r.Y, r.Width, r.Height)
               End Using
            End If
         Case myMarkerStyle.Clear
            Using b As New SolidBrush(markColor)
               ' The Clear style ignores MarkerPenWidth and the marker gradient colours, and uses
               ' only MarkerColor or MarkerColorLight.
               g.FillRectangle(b, r)
            End Using
      End Select
   End Sub

   ''' <summary>
   ''' Bright becomes the alpha of both colours, as in Led.
   ''' </summary>
   Private Sub fill_gradient(ByVal g As Graphics, ByVal r As RectangleF, ByVal color1 As Color, ByVal color2 As Color, ByVal style As myGradientStyle)
      ' LinearGradientBrush does not accept a rectangle with zero width or height. Small controls
      ' or wide pens can produce one, so such a fill is skipped instead of raising an exception.
      If r.Width <= 0 Or r.Height <= 0 Then Exit Sub
      ' Only R, G and B are kept, so any alpha already in the chosen colour is replaced by Bright.
      color1 = Color.FromArgb(mBright, color1.R, color1.G, color1.B)
      color2 = Color.FromArgb(mBright, color2.R, color2.G, color2.B)
      Dim mode As LinearGradientMode = If(style = myGradientStyle.Horizontal, LinearGradientMode.Horizontal, LinearGradientMode.Vertical)
      ' Vertical_Center_Color1 swaps the colours and folds the blend, so Color1 lies at the middle
      ' and Color2 at both edges.
      If style = myGradientStyle.Vertical_Center_Color1 Then
         Dim c As Color = color1
         color1 = color2
         color2 = c
      End If
      Using b As New LinearGradientBrush(r, color1, color2, mode)
         b.GammaCorrection = mGammaCorrection
         ' The triangular blend puts the brush's end colour at the 0.5 focus and its start colour
         ' at both edges. That is why the swap above is needed to put Color1 in the centre.
         If style = myGradientStyle.Vertical_Center_Color1 Then b.SetBlendTriangularShape(0.5F)
         g.FillRectangle(b, r)
      End Using
   End Sub
#End Region
End Class
