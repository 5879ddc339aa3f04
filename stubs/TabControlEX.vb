' Stand-in for the outside control library Dotnetrix.Controls (TabControlEX, TabPageEX), which no
' package registry serves. A plain TabControl whose tabs are drawn in the colours that Soyuz sets.
Namespace Dotnetrix.Controls

    Public Class TabControlEX
        Inherits TabControl

        Private mHotIndex As Integer = -1

        Public Sub New()
            DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub

        Public Property TabColor As Color = SystemColors.Control
        Public Property SelectedTabColor As Color = SystemColors.ControlLight
        Public Property HotColor As Color = SystemColors.HotTrack
        Public Property FlatBorderColor As Color = SystemColors.ControlDark
        Public Property SelectedTabFontStyle As FontStyle = FontStyle.Regular

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            Dim r As Rectangle = GetTabRect(e.Index)
            Dim back As Color = TabColor
            Dim style As FontStyle = Font.Style
            If e.Index = SelectedIndex Then
                back = SelectedTabColor
                style = SelectedTabFontStyle
            ElseIf e.Index = mHotIndex Then
                back = HotColor
            End If
            Using b As New SolidBrush(back), f As New Font(Font, style), p As New Pen(FlatBorderColor)
                e.Graphics.FillRectangle(b, r)
                e.Graphics.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, f, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End Using
            MyBase.OnDrawItem(e)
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
