' Draws a group box with rounded corners and a border in a settable colour. The inside is filled
' with the box's own back colour, and the area outside the corners with the parent's back colour.
' The caption sits at the top left, over a gap cut in the top border.
Imports System.Drawing.Drawing2D

Public Class BCGroupBox

    Private cBorder As Color = Color.Black

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property BorderColor() As Color
        Get
            Return cBorder
        End Get
        Set(ByVal value As Color)
            cBorder = value
            ' Invalidate so the new colour shows on the next paint.
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim pen As New Pen(cBorder, 1)
        Dim path As New GraphicsPath

        ' Each corner is a quarter arc of a 16-pixel square, and the path joins consecutive arcs
        ' with straight edges; the top edge runs at y=9 so the caption text can straddle it.
        path.AddArc(New Rectangle(0, 9, 16, 16), 180, 90)
        path.AddArc(New Rectangle(Me.Width - 17, 9, 16, 16), 270, 90)
        path.AddArc(New Rectangle(Me.Width - 17, Me.Height - 18, 16, 16), 0, 90)
        path.AddArc(New Rectangle(0, Me.Height - 18, 16, 16), 90, 90)
        path.AddLine(0, 17, 0, Me.Height - 17)

        Using fill As New SolidBrush(Me.BackColor)
            e.Graphics.FillPath(fill, path)
        End Using
        e.Graphics.DrawPath(pen, path)

        Dim SF As SizeF = e.Graphics.MeasureString(Me.Text, Me.Font)
        Using clear As New SolidBrush(Color.Transparent)
            e.Graphics.FillRectangle(clear, 16, 2, SF.Width, SF.Height + 4)
        End Using
        Using gap As New Pen(Me.BackColor), text As New SolidBrush(Me.ForeColor)
            ' A back-colour line over the top border hides it behind the caption; for text 40
            ' pixels wide it covers x=16 to 56.
            e.Graphics.DrawLine(gap, 16, 9, 16 + SF.Width, 9)
            e.Graphics.DrawString(Me.Text, Me.Font, text, 18, 3)
        End Using
        path.Dispose()
        pen.Dispose()
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        ' Painting the clip area with the parent's colour makes the pixels outside the rounded
        ' corners match the parent, so Parent must be set when painting.
        Using fill As New SolidBrush(Me.Parent.BackColor)
            pevent.Graphics.FillRectangle(fill, pevent.ClipRectangle)
        End Using
    End Sub


End Class
