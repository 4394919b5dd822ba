' Stand-in for the outside CustomTabControl that frmMain's designer uses: a TabControl that
' draws each tab's text and, when ShowTabCloser is set, a closer that closes its tab.
Namespace System.Windows.Forms

    Public Enum TabStyle
        None
        [Default]
        VisualStudio
        Rounded
        Angled
        Chrome
        IE8
        VS2010
    End Enum

    ''' <summary>The drawing settings the designer sets; the stand-in reads ShowTabCloser and the text colours.</summary>
    Public Class TabStyleProvider
        Public Property BorderColor As Color
        Public Property BorderColorHot As Color
        Public Property BorderColorSelected As Color
        Public Property CloserColor As Color = Color.DarkGray
        Public Property CloserColorActive As Color
        Public Property FocusTrack As Boolean
        Public Property HotTrack As Boolean
        Public Property ImageAlign As ContentAlignment
        Public Property Opacity As Single = 1.0!
        Public Property Overlap As Integer
        Public Property Padding As Point
        Public Property Radius As Integer
        Public Property ShowTabCloser As Boolean
        Public Property TextColor As Color = SystemColors.ControlText
        Public Property TextColorDisabled As Color
        Public Property TextColorSelected As Color = SystemColors.ControlText
    End Class

    Public Class CustomTabControl
        Inherits TabControl

        Public Property DisplayStyle As TabStyle = TabStyle.Default
        Public ReadOnly Property DisplayStyleProvider As New TabStyleProvider

        ''' <summary>The closer's square at the right end of a tab.</summary>
        Public Function GetTabCloserRect(ByVal index As Integer) As Rectangle
            Dim r As Rectangle = GetTabRect(index)
            Return New Rectangle(r.Right - r.Height, r.Top + 2, r.Height - 4, r.Height - 4)
        End Function

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            Dim r As Rectangle = GetTabRect(e.Index)
            Dim color As Color = If(e.Index = SelectedIndex, DisplayStyleProvider.TextColorSelected, DisplayStyleProvider.TextColor)
            r.X += 18
            r.Width -= If(DisplayStyleProvider.ShowTabCloser, 18 + r.Height, 18)
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, r, color, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            If DisplayStyleProvider.ShowTabCloser Then
                Dim c As Rectangle = GetTabCloserRect(e.Index)
                Using p As New Pen(DisplayStyleProvider.CloserColor, 2)
                    e.Graphics.DrawLine(p, c.Left + 3, c.Top + 3, c.Right - 3, c.Bottom - 3)
                    e.Graphics.DrawLine(p, c.Right - 3, c.Top + 3, c.Left + 3, c.Bottom - 3)
                End Using
            End If
        End Sub

        ' A click on a tab's closer closes that tab and its browser, as the program's Close Tab does;
        ' the last tab stays. A click on the strip's scroll arrows, or where a tab scrolled out of view
        ' was, closes nothing.
        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If Not DisplayStyleProvider.ShowTabCloser OrElse TabCount <= 1 Then Return
            If Strip("ShowSlider", False) AndAlso (Strip("LeftScrollButtonArea", Rectangle.Empty).Contains(e.Location) OrElse Strip("RightScrollButtonArea", Rectangle.Empty).Contains(e.Location)) Then Return
            For i As Integer = Strip("SliderPos", 0) To TabCount - 1
                If GetTabCloserRect(i).Contains(e.Location) Then
                    TabPages(i).Dispose()
                    Return
                End If
            Next
        End Sub

        ' Mono's tab strip scrolls with arrows of its own and keeps their place in members it hides
        Private Function Strip(Of T)(ByVal name As String, ByVal otherwise As T) As T
            Dim member As Reflection.PropertyInfo = GetType(TabControl).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Return If(member Is Nothing, otherwise, CType(member.GetValue(Me, Nothing), T))
        End Function

    End Class

End Namespace
