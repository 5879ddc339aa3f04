' Stand-in for the outside control library Dotnetrix.Controls (TabControlEX, TabPageEX), which no
' package registry serves. A plain TabControl whose tabs are drawn in the colours that Soyuz sets.
Namespace Dotnetrix.Controls

    Public Class TabControlEX
        Inherits TabControl

        Private mHotIndex As Integer = -1

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property TabColor As Color = SystemColors.Control
        Public Property SelectedTabColor As Color = SystemColors.ControlLight
        Public Property HotColor As Color = SystemColors.HotTrack
        Public Property FlatBorderColor As Color = SystemColors.ControlDark
        Public Property SelectedTabFontStyle As FontStyle = FontStyle.Regular

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Using p As New Pen(FlatBorderColor)
                For i As Integer = 0 To TabCount - 1
                    Dim r As Rectangle = GetTabRect(i)
                    Dim back As Color = TabColor
                    Dim style As FontStyle = Font.Style
                    If i = SelectedIndex Then
                        back = SelectedTabColor
                        style = SelectedTabFontStyle
                    ElseIf i = mHotIndex Then
                        back = HotColor
                    End If
                    Using b As New SolidBrush(back), f As New Font(Font, style)
                        e.Graphics.FillRectangle(b, r)
                        e.Graphics.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                        TextRenderer.DrawText(e.Graphics, TabPages(i).Text, f, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                    End Using
                Next
                Dim page As Rectangle = DisplayRectangle
                page.Inflate(1, 1)
                e.Graphics.DrawRectangle(p, page.X, page.Y, page.Width - 1, page.Height - 1)
            End Using
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim hot As Integer = -1
            For i As Integer = 0 To TabCount - 1
                If GetTabRect(i).Contains(e.Location) Then hot = i
            Next
            If hot <> mHotIndex Then
                mHotIndex = hot
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            mHotIndex = -1
            Invalidate()
        End Sub
    End Class

    Public Class TabPageEX
        Inherits TabPage
    End Class

End Namespace
