''' <summary>
''' A picture box that draws a horizontal bar filled in proportion to a percentage, with the value
''' printed as text near the left edge. Setting either the value or the bar colour calls Refresh, so
''' the control is redrawn straight away through OnPaint.
''' </summary>
Public Class PercentageBar
    Inherits PictureBox

    Private PercentageVal As Double = 0.0
    Public Property PercentageValProperty() As Double
        Get
            Return PercentageVal
        End Get
        Set(value As Double)
            PercentageVal = value
            Me.Refresh()
        End Set
    End Property

    Dim BarColor As Drawing.Color
    Public Property BarColorProperty() As Drawing.Color
        Get
            Return BarColor
        End Get
        Set(value As Drawing.Color)
            BarColor = value
            Me.Refresh()
        End Set
    End Property

    Sub New()
        Me.Font = New Font("Tahoma", 8, FontStyle.Bold, GraphicsUnit.Point)
        Me.BarColor = Color.LightPink
    End Sub

    Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(pe)

        ' Rounds to two places with halves away from zero, then formats, e.g. 7.125 becomes
        ' "7.13%".
        Dim label As String = Format(Math.Round(PercentageVal, 2, MidpointRounding.AwayFromZero), "##0.00") & "%"

        Dim g As Graphics = pe.Graphics
        ' Only the type is reused: every field is overwritten, so drawing always covers the whole
        ' control whatever area was invalidated.
        Dim rect As Rectangle = pe.ClipRectangle
        rect.Width = Me.Width
        rect.Height = Me.Height
        rect.X = 0
        rect.Y = 0

        Dim sz As SizeF = g.MeasureString(label, Me.Font)
        Dim drawRect As New RectangleF(CSng(rect.X + 1), CSng(rect.Y + 1), CSng(rect.Width - 2), CSng(rect.Height - 2))

        g.FillRectangle(Brushes.White, drawRect)
        ' Fill width scales with the value, e.g. a 202-pixel-wide control at 50% gives 202 * 50 /
        ' 100 - 2 = 99.
        drawRect.Width = CSng((rect.Width) * PercentageVal / 100 - 2)

        Using b As New SolidBrush(Me.BarColor)
            g.FillRectangle(b, drawRect)
        End Using
        ' The border uses the full inner width rather than the fill width, so it outlines the
        ' whole bar.
        g.DrawRectangle(Pens.Black, drawRect.X, drawRect.Y, CSng(rect.Width - 2), drawRect.Height)

        ' Text sits 4 pixels from the left and is centred vertically using the measured string
        ' height.
        Dim txtPoint As New PointF(4, (CSng(rect.Height) - sz.Height) / 2)  'Calculate left margin / top margin
        Using b As New SolidBrush(Color.Black)
            g.DrawString(label, Me.Font, b, CSng(rect.X) + txtPoint.X, CSng(rect.Y) + txtPoint.Y)
        End Using

    End Sub

End Class
