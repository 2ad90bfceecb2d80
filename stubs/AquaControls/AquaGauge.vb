' STAND-IN for AquaControls.AquaGauge, a third-party dial-gauge control (not served by any registry):
' a plain UserControl with the properties frmABAN02 and frmEconomizer set, drawing a plain dial: rim,
' the two threshold arcs, the scale, the pointer at Value, DialText and the digital value.
' Glossiness is kept but not drawn.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

''' <summary>
''' Paints the whole gauge in OnPaint from the current properties, scaled to the smaller client
''' side, and draws nothing when that side is under 22 pixels; angleOf maps a scale value onto the
''' 270-degree sweep and clamps values outside MinValue to MaxValue to its ends, so an equal
''' MinValue and MaxValue puts the pointer at the start.
''' </summary>
Public Class AquaGauge
    Inherits UserControl

    ' The scale runs clockwise over 270 degrees, from bottom left to bottom right.
    Const START_ANGLE As Single = 135
    Const SWEEP_ANGLE As Single = 270
    Const SCALE_DIVISIONS As Integer = 10

    Dim gaugeValue As Single
    Dim gaugeDialText As String = ""

    Public Property MinValue As Single
    Public Property MaxValue As Single = 100
    Public Property DigitalValue As Single
    Public Property Glossiness As Single
    Public Property Threshold1Start As Single
    Public Property Threshold1Stop As Single
    Public Property Threshold2Start As Single
    Public Property Threshold2Stop As Single
    Public Property DecimalPlaces As Integer
    Public Property DigitalValueDecimalPlaces As Integer
    Public Property DialAlpha As Integer = 255
    Public Property RimAlpha As Integer = 255
    Public Property DigitalValueBackAlpha As Integer = 255
    Public Property NoOfSubDivisions As Integer = 3
    Public Property ScaleFontSizeDivider As Integer = 25
    Public Property DialTextVOffset As Integer
    Public Property DialColor As Color = Color.Black
    Public Property DialBorderColor As Color = Color.Gray
    Public Property DialTextColor As Color = Color.White
    Public Property DigitalValueColor As Color = Color.White
    Public Property DigitalValueBackColor As Color = Color.Black
    Public Property PointerColor As Color = Color.Red
    Public Property RimColor As Color = Color.Gray
    Public Property ScaleColor As Color = Color.White
    Public Property Threshold1Color As Color = Color.Blue
    Public Property Threshold2Color As Color = Color.Red
    Public Property DialTextFont As Font = New Font("Arial", 12)
    ''' <summary>
    ''' True: the digital display shows Value; False: it shows DigitalValue.
    ''' </summary>
    Public Property ValueToDigital As Boolean

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    ''' <summary>
    ''' Setting the value (or the text, below) redraws the dial; the forms set the range first.
    ''' </summary>
    Public Property Value As Single
        Get
            Return gaugeValue
        End Get
        Set(value As Single)
            gaugeValue = value
            Invalidate()
        End Set
    End Property

    Public Property DialText As String
        Get
            Return gaugeDialText
        End Get
        Set(value As String)
            gaugeDialText = value
            Invalidate()
        End Set
    End Property

    Private Function angleOf(scaleValue As Single) As Single
        If MaxValue = MinValue Then Return START_ANGLE
        Dim fraction As Single = Math.Max(0, Math.Min(1, (scaleValue - MinValue) / (MaxValue - MinValue)))
        Return START_ANGLE + SWEEP_ANGLE * fraction
    End Function

    Private Function pointAt(center As PointF, radius As Single, angle As Single) As PointF
        Dim radians As Double = angle * Math.PI / 180
        Return New PointF(center.X + radius * CSng(Math.Cos(radians)), center.Y + radius * CSng(Math.Sin(radians)))
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Dim size As Single = Math.Min(ClientSize.Width, ClientSize.Height) - 2
        If size < 20 Then Exit Sub
        Dim center As New PointF(ClientSize.Width / 2.0F, ClientSize.Height / 2.0F)
        Dim radius As Single = size / 2
        Dim rimWidth As Single = size / 30

        Using rimBrush As New SolidBrush(Color.FromArgb(RimAlpha, RimColor)),
              dialBrush As New SolidBrush(Color.FromArgb(DialAlpha, DialColor)),
              borderPen As New Pen(DialBorderColor)
            g.FillEllipse(rimBrush, center.X - radius, center.Y - radius, 2 * radius, 2 * radius)
            g.FillEllipse(dialBrush, center.X - radius + rimWidth, center.Y - radius + rimWidth, 2 * (radius - rimWidth), 2 * (radius - rimWidth))
            g.DrawEllipse(borderPen, center.X - radius, center.Y - radius, 2 * radius, 2 * radius)
        End Using

        ' Threshold arcs just inside the rim.
        Dim arcRadius As Single = radius - 3 * rimWidth
        Dim arcBox As New RectangleF(center.X - arcRadius, center.Y - arcRadius, 2 * arcRadius, 2 * arcRadius)
        Using threshold1Pen As New Pen(Threshold1Color, rimWidth), threshold2Pen As New Pen(Threshold2Color, rimWidth)
            If Threshold1Stop > Threshold1Start Then g.DrawArc(threshold1Pen, arcBox, angleOf(Threshold1Start), angleOf(Threshold1Stop) - angleOf(Threshold1Start))
            If Threshold2Stop > Threshold2Start Then g.DrawArc(threshold2Pen, arcBox, angleOf(Threshold2Start), angleOf(Threshold2Stop) - angleOf(Threshold2Start))
        End Using

        ' Scale: a labelled tick at each division, NoOfSubDivisions small ticks between them.
        Using scalePen As New Pen(ScaleColor, 2), subPen As New Pen(ScaleColor, 1), scaleBrush As New SolidBrush(ScaleColor),
              scaleFont As New Font(Font.FontFamily, Math.Max(6.0F, size / Math.Max(1, ScaleFontSizeDivider)), GraphicsUnit.Pixel)
            Dim stepAngle As Single = SWEEP_ANGLE / SCALE_DIVISIONS
            For i As Integer = 0 To SCALE_DIVISIONS
                Dim angle As Single = START_ANGLE + i * stepAngle
                g.DrawLine(scalePen, pointAt(center, arcRadius - rimWidth, angle), pointAt(center, arcRadius - 3 * rimWidth, angle))
                If i < SCALE_DIVISIONS Then
                    For j As Integer = 1 To NoOfSubDivisions
                        Dim subAngle As Single = angle + j * stepAngle / (NoOfSubDivisions + 1)
                        g.DrawLine(subPen, pointAt(center, arcRadius - rimWidth, subAngle), pointAt(center, arcRadius - 2 * rimWidth, subAngle))
                    Next
                End If
                Dim label As String = (MinValue + i * (MaxValue - MinValue) / SCALE_DIVISIONS).ToString("F" & DecimalPlaces)
                Dim labelSize As SizeF = g.MeasureString(label, scaleFont)
                Dim labelCenter As PointF = pointAt(center, arcRadius - 5 * rimWidth, angle)
                g.DrawString(label, scaleFont, scaleBrush, labelCenter.X - labelSize.Width / 2, labelCenter.Y - labelSize.Height / 2)
            Next
        End Using

        ' Dial text below the centre, the digital value further down.
        Using textBrush As New SolidBrush(DialTextColor)
            Dim textSize As SizeF = g.MeasureString(DialText, DialTextFont)
            g.DrawString(DialText, DialTextFont, textBrush, center.X - textSize.Width / 2, center.Y + radius / 5 + DialTextVOffset)
        End Using
        Dim digital As String = If(ValueToDigital, Value, DigitalValue).ToString("F" & DigitalValueDecimalPlaces)
        Using digitalBrush As New SolidBrush(DigitalValueColor), digitalBackBrush As New SolidBrush(Color.FromArgb(DigitalValueBackAlpha, DigitalValueBackColor))
            Dim digitalSize As SizeF = g.MeasureString(digital, Font)
            Dim digitalBox As New RectangleF(center.X - digitalSize.Width / 2, center.Y + radius / 2, digitalSize.Width, digitalSize.Height)
            g.FillRectangle(digitalBackBrush, digitalBox)
            g.DrawString(digital, Font, digitalBrush, digitalBox.Location)
        End Using

        ' Pointer from the centre to the value.
        Using pointerPen As New Pen(PointerColor, rimWidth / 2), hubBrush As New SolidBrush(PointerColor)
            pointerPen.EndCap = LineCap.Triangle
            g.DrawLine(pointerPen, center, pointAt(center, arcRadius - 2 * rimWidth, angleOf(Value)))
            g.FillEllipse(hubBrush, center.X - rimWidth, center.Y - rimWidth, 2 * rimWidth, 2 * rimWidth)
        End Using
    End Sub
End Class
