' Draws a round indicator lamp as a WinForms control: a radial gradient disc running from Color2
' at a movable centre to Color1 at the rim, framed by up to two elliptical rings with linear
' gradients. Setters that change geometry or colours call recalc_value, which rebuilds the cached
' paths and brushes from the fields, and then call Refresh, so OnPaint only fills what
' recalc_value built. The resize handler also rebuilds them, sets the scale for the text overlay
' and clips the control to an ellipse. Clicking lets the user pick Color1. When the shared
' MyPassword differs from the Password property, red text is drawn over the lamp.
Option Explicit On
Option Strict On
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D

''' <summary>
''' The attribute takes the toolbox icon from an embedded resource named Led.png next to this type.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(Led), "Led.png")> _
Public Class Led
   Inherits System.Windows.Forms.Control
#Region "Переменные"
   ''' <summary>
   ''' Ratio of the smaller client side to the 30-pixel base size, set on resize; only the overlay
   ''' font size uses it.
   ''' </summary>
   Private scaleFactor As Double = 1

   ''' <summary>
   ''' Design size that scaleFactor is measured against, e.g. a 60x90 control gives 60 / 30 = 2.
   ''' </summary>
   Private baseWidth As Integer = 30
   Private baseHeight As Integer = 30
   ''' <summary>
   ''' Used as the alpha of the rim colour, so 255 gives an opaque Color1 edge and 0 a fully
   ''' transparent one.
   ''' </summary>
   Private brightValue As Byte = 255
   Private color1Value As Color = Color.Blue
   Private color2Value As Color = Color.White

   ''' <summary>
   ''' Chooses which rings recalc_value keeps: All keeps both, Border1 or Border2 keeps only that
   ''' one, None keeps neither.
   ''' </summary>
   Public Enum myEnumBorderStyle
      All = 0
      Border1 = 1
      Border2 = 2
      None = 3
   End Enum
   ''' <summary>
   ''' Chooses where recalc_value places the centre of the LED gradient inside the LED box.
   ''' </summary>
   Public Enum myAlignGradient
      LeftUpper = 0
      LeftLower = 1
      RightLower = 2
      RightUpper = 3
      Left = 4
      Right = 5
      Center = 6
      Bottom = 7
      Top = 8
   End Enum
   ''' <summary>
   ''' Left at its default of All until set, so both rings are drawn at first.
   ''' </summary>
   Private borderStyleValue As myEnumBorderStyle

   Private border1Color1Value As Color = Color.White
   Private border1Color2Value As Color = Color.Gray
   Private border2Color1Value As Color = Color.Gray
   Private border2Color2Value As Color = Color.White

   Private gammaCorrectionValue As Boolean = True
   Private widthBorder1Value As Integer = 2
   Private widthBorder2Value As Integer = 2
   ''' <summary>
   ''' Defaults to LeftUpper, the enum's zero value.
   ''' </summary>
   Private alignGradientValue As myAlignGradient
   ''' <summary>
   ''' Shared by every Led, so a change affects each instance on its next recalc_value; it widens
   ''' the LED box past the inner ring edge by this many pixels.
   ''' </summary>
   Public Shared z As Integer = 1
   '
   Private passwordValue As String
   ''' <summary>
   ''' Base em size of the overlay text before scaleFactor is applied.
   ''' </summary>
   Private watermarkFontSize As Single = 5
   '*****************************
   Private compositingQualityValue As CompositingQuality = CompositingQuality.HighQuality
   Private smoothingModeValue As SmoothingMode = SmoothingMode.HighQuality
   '*****************************
   Private border1Width As Integer
   Private border2Width As Integer
   ''' <summary>
   ''' Cached geometry and brushes: recalc_value replaces them and create_control reads them, so
   ''' they must exist before the first paint.
   ''' </summary>
   Private ledPath As GraphicsPath
   Private ledBrush As PathGradientBrush
   Private border1Path As GraphicsPath
   Private border1Brush As LinearGradientBrush
   Private border2Path As GraphicsPath
   Private border2Brush As LinearGradientBrush

   ''' <summary>
   ''' Shared value compared with each instance's Password; the overlay is skipped only when the two
   ''' are equal.
   ''' </summary>
   Public Shared MyPassword As String = "LICENSE_PASSWORD_PLACEHOLDER"
#End Region
#Region "Конструктор"
   Public Sub New()
      InitializeComponent()
      ' DoubleBuffer, AllPaintingInWmPaint and UserPaint together make OnPaint draw into an
      ' off-screen buffer with no separate background erase, so the lamp does not flicker.
      Me.SetStyle(System.Windows.Forms.ControlStyles.DoubleBuffer, True)
      ' ResizeRedraw invalidates the whole control on resize, so it repaints with the paths
      ' rebuilt by the resize handler.
      Me.SetStyle(System.Windows.Forms.ControlStyles.ResizeRedraw, True)
      Me.SetStyle(System.Windows.Forms.ControlStyles.AllPaintingInWmPaint, True)
      Me.SetStyle(System.Windows.Forms.ControlStyles.UserPaint, True)
      '
      Me.recalc_value()

   End Sub
#End Region
#Region "Публичные свойства"
   ''' <summary>
   ''' Masks the value in the designer's property grid.
   ''' </summary>
   <System.ComponentModel.PasswordPropertyText(True)> _
   Public Property Password() As String
      Get
         Return passwordValue
      End Get
      Set(ByVal value As String)
         passwordValue = value
         ' Only the overlay test reads the password, so a repaint is enough and no brushes are
         ' rebuilt.
         Refresh()
      End Set
   End Property
   Public Property AlignGradient() As myAlignGradient
      Get
         Return alignGradientValue
      End Get
      Set(ByVal value As myAlignGradient)
         alignGradientValue = value
         recalc_value()
         Refresh()
      End Set
   End Property
   Public Property Bright() As Integer
      Get
         Return brightValue
      End Get
      Set(ByVal v As Integer)
         ' The property takes an Integer but stores a Byte, so only 0 to 255 fit.
         brightValue = CByte(v)
         ' The brush is rebuilt from the fields, not edited: Mono's libgdiplus ignores
         ' SurroundColors set on a brush that has already painted.
         recalc_value()
         Refresh()
      End Set
   End Property
   Public Property Color1() As Color
      Get
         Return color1Value
      End Get
      Set(ByVal v As Color)
         color1Value = v
         recalc_value()
         Refresh()
      End Set
   End Property
   Public Property Color2() As Color
      Get
         Return color2Value
      End Get
      Set(ByVal v As Color)
         color2Value = v
         ' Only the centre colour changes, so it is set on the current brush instead of rebuilding
         ' the paths; ledBrush must already exist, which the constructor's recalc_value ensures.
         ledBrush.CenterColor = Color2
         Refresh()
      End Set
   End Property
   <Category("Border"), Description("Border")> _
   Public Property myBorderStyle() As myEnumBorderStyle
      Get
         Return borderStyleValue
      End Get
      Set(ByVal value As myEnumBorderStyle)
         borderStyleValue = value
         recalc_value()
         Refresh()
      End Set
   End Property
   <Category("Border"), Description("Border")> _
   Public Property Border1Color1() As Color
      Get
         Return border1Color1Value
      End Get
      Set(ByVal v As Color)
         border1Color1Value = v
         recalc_value()
         Refresh()
      End Set
   End Property
   <Category("Border"), Description("Border")> _
   Public Property Border1Color2() As Color
      Get
         Return border1Color2Value
      End Get
      Set(ByVal v As Color)
         border1Color2Value = v
         recalc_value()
         Refresh()
      End Set
   End Property
   <Category("Border"), Description("Border")> _
   Public Property Border2Color1() As Color
      Get
         Return border2Color1Value
      End Get
      Set(ByVal v As Color)
         border2Color1Value = v
         recalc_value()
         Refresh()
      End Set
   End Property
   <Category("Border"), Description("Border")> _
   Public Property Border2Color2() As Color
      Get
         Return border2Color2Value
      End Get
      Set(ByVal v As Color)
         border2Color2Value = v
         recalc_value()
         Refresh()
      End Set
   End Property
   <Category("Border"), Description("Border")> _
   Public Property GammaCorrection() As Boolean
      Get
         Return gammaCorrectionValue
      End Get
      Set(ByVal value As Boolean)
         gammaCorrectionValue = value
         recalc_value()
         Refresh()
      End Set
   End Property
   <Category("Border"), Description("Border")> _
   Public Property WidthBorder1() As Integer
      Get
         Return widthBorder1Value
      End Get
      Set(ByVal v As Integer)
         widthBorder1Value = v
         recalc_value()
         Refresh()
      End Set
   End Property
   <Category("Border"), Description("Border")> _
   Public Property WidthBorder2() As Integer
      Get
         Return widthBorder2Value
      End Get
      Set(ByVal v As Integer)
         widthBorder2Value = v
         recalc_value()
         Refresh()
      End Set
   End Property
   ''' <summary>
   ''' The two quality settings are applied to the Graphics on each paint, so they need no
   ''' recalculation, only a repaint.
   ''' </summary>
   <Category("LED quality paint"), Description("Качество отображения")> _
   Public Property CompositingQuality() As CompositingQuality
      Get
         Return compositingQualityValue
      End Get
      Set(ByVal value As CompositingQuality)
         compositingQualityValue = value
         Refresh()
      End Set
   End Property
   <Category("LED quality paint"), Description("Сглаживание")> _
   Public Property SmoothingMode() As SmoothingMode
      Get
         Return smoothingModeValue
      End Get
      Set(ByVal v As SmoothingMode)
         smoothingModeValue = v
         Refresh()
      End Set
   End Property
#End Region
#Region "Переопределенный метод"
   Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      MyBase.OnPaint(e)
      ' All drawing comes from the cached paths, so the base call runs first and the lamp is
      ' painted over whatever it draws.
      create_control(e.Graphics)
   End Sub
#End Region
#Region "События"
   Private Sub click_event(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click
      ' The dialog opens on the current Color1; only OK applies the choice, and it goes through
      ' the property so the brush is rebuilt and repainted.
      Dim c As New ColorDialog
      c.Color = color1Value
      If (c.ShowDialog() = DialogResult.OK) Then
         Me.Color1 = c.Color

      End If
      c.Dispose()
   End Sub

   Private Sub resize_event(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
      ' Rebuilds the paths for the new size before the region is replaced.
      Call Me.recalc_value()
      If (Me.ClientRectangle.Width <= Me.ClientRectangle.Height) Then
         ' The smaller side decides the scale, e.g. 60x90 gives 60 / 30 = 2.0; the division of two
         ' Integers yields a Double in VB.
         scaleFactor = Me.ClientRectangle.Width / baseWidth
      Else
         scaleFactor = Me.ClientRectangle.Height / baseHeight
      End If
      ' Создаем объект GraphicsPath
      Dim mainRegion As GraphicsPath = New GraphicsPath()
      ' И задаем ему свойства - размеры и соответственно форму
      mainRegion.AddEllipse(0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height)
      ' Создаем объект класса Region, через который сообщим объекту
      ' Control необходимую форму
      Me.Region = New Region(mainRegion)
      ' Region keeps its own copy of the shape, so the temporary path can be released here;
      ' painting and mouse clicks are limited to the ellipse.
      mainRegion.Dispose()
   End Sub
#End Region
#Region "Закрытые методы"

   Public Sub recalc_value()
      ' Working widths start from the set values and are then zeroed for rings the style hides;
      ' create_control uses the same working widths to decide which rings to fill.
      border1Width = widthBorder1Value
      border2Width = widthBorder2Value
      Select Case Me.borderStyleValue
         Case myEnumBorderStyle.Border1
            border2Width = 0
         Case myEnumBorderStyle.Border2
            border1Width = 0
         Case myEnumBorderStyle.None
            border1Width = 0
            border2Width = 0
      End Select
      '
      Dim cs As Color()

      ' Example: with style None both widths are 0, so x = y = -1 and ledWidth = 30 + 2 = 32. The
      ' 31x31 ellipse at (-1,-1) then overhangs the client area by one pixel, and the elliptical
      ' region clips it.
      Dim x As Integer = border1Width + border2Width - z
      Dim y As Integer = border1Width + border2Width - z
      Dim ledWidth As Integer
      Dim ledHeight As Integer
      ledWidth = Me.Width - x * 2
      ledHeight = Me.Height - y * 2
      ' The paths and brushes of the last recalculation are released before they are replaced.
      If ledPath IsNot Nothing Then ledPath.Dispose()
      If ledBrush IsNot Nothing Then ledBrush.Dispose()
      ledPath = New System.Drawing.Drawing2D.GraphicsPath
      ' With the default 30x30 size, two 2-pixel borders and z = 1, x = y = 3 and ledWidth =
      ' ledHeight = 24, so the LED ellipse is 23x23 at (3,3). The inner edge of border 2 is 21x21
      ' at (4,4), so the LED runs one pixel under the ring and no gap shows between them.
      ledPath.AddEllipse(New System.Drawing.Rectangle(x, y, ledWidth - 1, ledHeight - 1))
      ledBrush = New System.Drawing.Drawing2D.PathGradientBrush(ledPath)
      Select Case Me.alignGradientValue
         Case myAlignGradient.Bottom
            ' The gradient centre sits at halves or thirds of the LED box. With ledWidth 24 and x 3,
            ' Left gives 8 + 3 = 11, Center gives 12 + 3 = 15, and Right gives 24 - 8 + 3 = 19.
            ledBrush.CenterPoint = New System.Drawing.PointF(CInt(System.Math.Round(ledWidth / 2)) + x, ledHeight - CInt(System.Math.Round(ledHeight / 3)) + y)
         Case myAlignGradient.Center
            ' Math.Round uses round-half-to-even, so an odd size such as 25 gives 25 / 2 = 12.5,
            ' which rounds to 12, not 13.
            ledBrush.CenterPoint = New System.Drawing.PointF(CInt(System.Math.Round(ledWidth / 2)) + x, CInt(System.Math.Round(ledHeight / 2)) + y)
         Case myAlignGradient.Left
            ledBrush.CenterPoint = New System.Drawing.PointF(CInt(System.Math.Round(ledWidth / 3)) + x, CInt(System.Math.Round(ledHeight / 2)) + y)
         Case myAlignGradient.LeftLower
            ' The lower positions sit a third of the height above the bottom: with ledHeight 24
            ' and y 3 this gives 24 - 8 + 3 = 19, while the upper ones give 8 + 3 = 11.
            ledBrush.CenterPoint = New System.Drawing.PointF(CInt(System.Math.Round(ledWidth / 3)) + x, ledHeight - CInt(System.Math.Round(ledHeight / 3)) + y)
         Case myAlignGradient.LeftUpper
            ledBrush.CenterPoint = New System.Drawing.PointF(CInt(System.Math.Round(ledWidth / 3)) + x, CInt(System.Math.Round(ledHeight / 3)) + y)
         Case myAlignGradient.Right
            ledBrush.CenterPoint = New System.Drawing.PointF(ledWidth - CInt(System.Math.Round(ledWidth / 3)) + x, CInt(System.Math.Round(ledHeight / 2)) + y)
         Case myAlignGradient.RightLower
            ledBrush.CenterPoint = New System.Drawing.PointF(ledWidth - CInt(System.Math.Round(ledWidth / 3)) + x, ledHeight - CInt(System.Math.Round(ledHeight / 3)) + y)
         Case myAlignGradient.RightUpper
            ledBrush.CenterPoint = New System.Drawing.PointF(ledWidth - CInt(System.Math.Round(ledWidth / 3)) + x, CInt(System.Math.Round(ledHeight / 3)) + y)
         Case myAlignGradient.Top
            ledBrush.CenterPoint = New System.Drawing.PointF(CInt(System.Math.Round(ledWidth / 2)) + x, CInt(System.Math.Round(ledHeight / 3)) + y)
      End Select
      ledBrush.CenterColor = Me.Color2
      ' A single surround colour applies to every point of the path's edge, so the whole rim
      ' shares one colour whose alpha is the Bright value.
      cs = New Color() {Color.FromArgb(Me.brightValue, Me.color1Value.R, Me.color1Value.G, Me.color1Value.B)}
      ledBrush.SurroundColors = cs
      ''
      ''-----Create Border Sectors-----
      ''Border 1
      If (border1Width > 0) Then
         ' Two ellipses in one path under the default alternate fill mode leave the inner one as a
         ' hole, giving a ring. With 30x30 and width 2, border 1 runs from the 29x29 ellipse at
         ' (0,0) to the 25x25 ellipse at (2,2).
         If border1Path IsNot Nothing Then border1Path.Dispose()
         If border1Brush IsNot Nothing Then border1Brush.Dispose()
         border1Path = New System.Drawing.Drawing2D.GraphicsPath
         border1Path.AddEllipse(0, 0, Me.ClientRectangle.Width - 1, Me.ClientRectangle.Height - 1)
         border1Path.AddEllipse(border1Width, border1Width, Me.ClientRectangle.Width - (border1Width * 2) - 1, Me.ClientRectangle.Height - (border1Width * 2) - 1)
         Dim pt0 As System.Drawing.Point = New System.Drawing.Point(0, 0)
         Dim pt1 As System.Drawing.Point = New System.Drawing.Point(Me.ClientRectangle.Width, Me.ClientRectangle.Height)
         ' The gradient runs diagonally from Border1Color1 at the top-left corner to Border1Color2
         ' at the bottom-right. Border 2 defaults to the reverse pair, so the two rings shade in
         ' opposite directions.
         border1Brush = New System.Drawing.Drawing2D.LinearGradientBrush(pt0, pt1, Me.border1Color1Value, Me.border1Color2Value)
         border1Brush.GammaCorrection = Me.gammaCorrectionValue
      End If
      ''Border 2
      If (border2Width > 0) Then
         If border2Path IsNot Nothing Then border2Path.Dispose()
         If border2Brush IsNot Nothing Then border2Brush.Dispose()
         border2Path = New System.Drawing.Drawing2D.GraphicsPath
         ' Border 2 starts exactly at border 1's inner ellipse, so the rings share an edge; with
         ' 30x30 and both widths 2 it runs from (2,2,25,25) to (4,4,21,21).
         border2Path.AddEllipse(border1Width, border1Width, Me.ClientRectangle.Width - (border1Width * 2) - 1, Me.ClientRectangle.Height - (border1Width * 2) - 1)
         border2Path.AddEllipse((border2Width + border1Width), (border2Width + border1Width), (Me.ClientRectangle.Width - (border1Width * 2) - (border2Width * 2) - 1), (Me.ClientRectangle.Height - (border1Width * 2) - (border2Width * 2) - 1))
         Dim pt0 As System.Drawing.Point = New System.Drawing.Point(border2Width, border2Width)
         ' With 30x30 and width 2 the gradient runs from (2,2) to (28,28).
         Dim pt1 As System.Drawing.Point = New System.Drawing.Point(border2Width + (Me.ClientRectangle.Width - (border2Width * 2)), border2Width + (Me.ClientRectangle.Height - (border2Width * 2)))
         border2Brush = New System.Drawing.Drawing2D.LinearGradientBrush(pt0, pt1, Me.border2Color1Value, Me.border2Color2Value)
         border2Brush.GammaCorrection = Me.gammaCorrectionValue
      End If
  End Sub
   Public Sub create_control(ByVal g As Graphics)
      Call Me.apply_quality(g)
      ' The LED is filled first and the rings after it, so the rings cover the pixel the LED runs
      ' under them.
      g.FillPath(ledBrush, ledPath)
      If (border1Width > 0) Then
         g.FillPath(border1Brush, border1Path)
      End If
      If (border2Width > 0) Then
         g.FillPath(border2Brush, border2Path)
      End If
      If MyPassword <> Me.Password Then
         Dim bbf As System.Drawing.Font
         ' Font size follows the control's scale, e.g. 5 x 2 = 10 points for a 60-pixel-wide
         ' control.
         bbf = New System.Drawing.Font("microsoft sans serif", CType(Me.watermarkFontSize * Me.scaleFactor, Single), System.Drawing.FontStyle.Bold)
         ' Converts the point size to pixels at the screen's vertical DPI, e.g. 10 points at 96
         ' DPI gives 96 x 10 / 72 = 13.33.
         Dim dfdf As Single = CSng((((Me.CreateGraphics.DpiY * bbf.SizeInPoints) / 72)))
         ' The pixel figure becomes the em size of a new font, which the Font constructor reads in
         ' points.
         bbf = New System.Drawing.Font("microsoft sans serif", dfdf, System.Drawing.FontStyle.Bold)
         Dim rr As System.Drawing.RectangleF
         Dim br As Drawing2D.GraphicsPath = New System.Drawing.Drawing2D.GraphicsPath
         br.AddString("ÒåêñòÔàêòèêè", bbf.FontFamily, CInt(bbf.Style), dfdf, New System.Drawing.PointF(0, 0), System.Drawing.StringFormat.GenericDefault)
         ' Bounds of the text laid out at the origin give its size and offset, from which the
         ' drawing position is derived.
         rr = br.GetBounds
         ' The text is placed around the client centre: half its width and four times its X offset
         ' are taken from the horizontal centre, and half its height and twice its Y offset from
         ' the vertical centre.
         g.DrawString("ÒåêñòÔàêòèêè", bbf, System.Drawing.Brushes.Red, (CSng((((Me.ClientRectangle.Width / 2) - (rr.Width / 2) - rr.X - rr.X - rr.X) - rr.X))), CSng((((Me.ClientRectangle.Height / 2) - (rr.Height / 2) - rr.Y) - rr.Y)))
      End If
   End Sub

   Private Sub apply_quality(ByVal g As Graphics)
      ' Applied on every paint because each paint gets a new Graphics object.
      g.CompositingQuality = Me.compositingQualityValue
      g.SmoothingMode = Me.smoothingModeValue
   End Sub
#End Region
End Class
