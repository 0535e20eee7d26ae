' Stand-in for the third-party CodeVendor.Controls library (GlassButton, Grouper), which no
' package registry serves. It keeps only the members that the converter's forms use and draws
' what those members describe with plain WinForms painting.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace CodeVendor.Controls

    ''' <summary>A Button painted as a rounded glass button: fill, shine, glow, borders, image and text.</summary>
    Public Class GlassButton
        Inherits Button

        Private hovered As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property GlowColor As Color = Color.FromArgb(141, 189, 255)
        Public Property InnerBorderColor As Color = Color.Black
        Public Property OuterBorderColor As Color = Color.White
        Public Property ShineColor As Color = Color.White
        ''' <summary>When True the glow is also shown while the button has the focus.</summary>
        Public Property FadeOnFocus As Boolean

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovered = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovered = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim outer As New Rectangle(0, 0, Width - 1, Height - 1)
            Using path As GraphicsPath = RoundedRectangle(outer, 6)
                If BackColor.A > 0 Then
                    Using b As New SolidBrush(If(Enabled, BackColor, Color.FromArgb(BackColor.A, Color.Gray)))
                        g.FillPath(b, path)
                    End Using
                End If
                If BackgroundImage IsNot Nothing Then
                    g.SetClip(path)
                    g.DrawImage(BackgroundImage, outer)
                    g.ResetClip()
                End If
                ' The glow appears at full strength as soon as the mouse enters and vanishes at
                ' once when it leaves. The library's GlassButton instead fades the glow in and out
                ' over several frames.
                If hovered OrElse (FadeOnFocus AndAlso Focused) Then
                    Using b As New SolidBrush(Color.FromArgb(110, GlowColor))
                        g.FillPath(b, path)
                    End Using
                End If
                If ShineColor.A > 0 Then
                    Using shine As GraphicsPath = RoundedRectangle(New Rectangle(1, 1, Width - 3, Height \ 2), 5)
                        Using b As New SolidBrush(Color.FromArgb(70, ShineColor))
                            g.FillPath(b, shine)
                        End Using
                    End Using
                End If
                If InnerBorderColor.A > 0 Then
                    Using inner As GraphicsPath = RoundedRectangle(Rectangle.Inflate(outer, -1, -1), 5)
                        Using p As New Pen(InnerBorderColor)
                            g.DrawPath(p, inner)
                        End Using
                    End Using
                End If
                If OuterBorderColor.A > 0 Then
                    Using p As New Pen(OuterBorderColor)
                        g.DrawPath(p, path)
                    End Using
                End If
            End Using
            Dim textArea As Rectangle = Rectangle.Inflate(ClientRectangle, -3, -2)
            If Image IsNot Nothing Then
                Dim imageLeft As Integer = If(String.IsNullOrEmpty(Text), (Width - Image.Width) \ 2, 4)
                g.DrawImage(Image, imageLeft, (Height - Image.Height) \ 2, Image.Width, Image.Height)
                If imageLeft = 4 Then textArea = New Rectangle(Image.Width + 6, 0, Math.Max(1, Width - Image.Width - 8), Height)
            End If
            TextRenderer.DrawText(g, Text, Font, textArea, If(Enabled, ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

        Friend Shared Function RoundedRectangle(r As Rectangle, radius As Integer) As GraphicsPath
            Dim path As New GraphicsPath()
            Dim d As Integer = Math.Max(1, Math.Min(radius * 2, Math.Min(r.Width, r.Height)))
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            Return path
        End Function
    End Class

    ''' <summary>A container drawn as a rounded group box with a filled title tab, border, fill and shadow.</summary>
    Public Class Grouper
        Inherits Panel

        Public Enum GroupBoxGradientMode
            None = 4
            Vertical = 1
        End Enum

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Private title As String = ""
        Public Property GroupTitle As String
            Get
                Return title
            End Get
            Set(value As String)
                title = value
                Invalidate()
            End Set
        End Property
        Public Property CustomGroupBoxColor As Color = Color.White
        Public Property BorderColor As Color = Color.Black
        Public Property BackgroundColor As Color = Color.White
        Public Property BackgroundGradientColor As Color = Color.White
        Public Property BackgroundGradientMode As GroupBoxGradientMode = GroupBoxGradientMode.None
        Public Property BorderThickness As Single = 1
        Public Property RoundCorners As Integer = 10
        Public Property ShadowColor As Color = Color.DarkGray
        Public Property ShadowControl As Boolean
        Public Property ShadowThickness As Integer = 3
        Public Property GroupImage As Image
        ''' <summary>When True the title tab is filled with CustomGroupBoxColor.</summary>
        Public Property PaintGroupBox As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim titleSize As Size = TextRenderer.MeasureText(If(title, ""), Font)
            Dim imageWidth As Integer = If(GroupImage Is Nothing, 0, 18)
            Dim top As Integer = titleSize.Height \ 2 + 2
            Dim shadow As Integer = If(ShadowControl, ShadowThickness, 0)
            Dim box As New Rectangle(0, top, Width - 1 - shadow, Height - 1 - top - shadow)
            If box.Width < 2 OrElse box.Height < 2 Then Return
            If shadow > 0 Then
                Using p As GraphicsPath = GlassButton.RoundedRectangle(New Rectangle(box.X + shadow, box.Y + shadow, box.Width, box.Height), RoundCorners)
                    Using b As New SolidBrush(ShadowColor)
                        g.FillPath(b, p)
                    End Using
                End Using
            End If
            Using p As GraphicsPath = GlassButton.RoundedRectangle(box, RoundCorners)
                If BackgroundGradientMode = GroupBoxGradientMode.None Then
                    If BackgroundColor.A > 0 Then
                        Using b As New SolidBrush(BackgroundColor)
                            g.FillPath(b, p)
                        End Using
                    End If
                Else
                    Using b As New LinearGradientBrush(box, BackgroundColor, BackgroundGradientColor, CType(BackgroundGradientMode, LinearGradientMode))
                        g.FillPath(b, p)
                    End Using
                End If
                Using pen As New Pen(BorderColor, BorderThickness)
                    g.DrawPath(pen, p)
                End Using
            End Using
            Dim tab As New Rectangle(10, 0, titleSize.Width + imageWidth + 10, titleSize.Height + 4)
            Using p As GraphicsPath = GlassButton.RoundedRectangle(tab, 4)
                If PaintGroupBox Then
                    Using b As New SolidBrush(CustomGroupBoxColor)
                        g.FillPath(b, p)
                    End Using
                End If
                Using pen As New Pen(BorderColor, BorderThickness)
                    g.DrawPath(pen, p)
                End Using
            End Using
            If GroupImage IsNot Nothing Then g.DrawImage(GroupImage, tab.X + 4, tab.Y + 2, 16, 16)
            TextRenderer.DrawText(g, title, Font, New Point(tab.X + 5 + imageWidth, tab.Y + 2), ForeColor)
        End Sub
    End Class

End Namespace
