' Stand-in for the third-party AquaControls.AquaGauge dial control, which no package registry serves.
' Written from what frmGroupCtrl and Form1 set on it: a plain round dial in DialColor on BackColor,
' NoOfDivisions marks from MinValue to MaxValue, a needle at Value and the value as text.
' Glossiness, NoOfSubDivisions, RecommendedValue and ThresholdPercent are only stored.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

''' <summary>
''' Setting any of the six drawn properties stores the new value and invalidates the control, and
''' OnPaint then redraws the whole dial from the fields. AngleOf places both the division marks and
''' the needle: it clamps a value into MinValue..MaxValue and maps that range onto a 270-degree
''' clockwise arc starting at 135 degrees, so when MinValue equals MaxValue the needle points at the
''' start of the arc.
''' </summary>
Public Class AquaGauge
    Inherits Control

    Private Const StartAngle As Single = 135.0F
    Private Const SweepAngle As Single = 270.0F

    Private mValue As Single
    Private mMinValue As Single
    Private mMaxValue As Single = 100.0F
    Private mDialColor As Color = Color.Lavender
    Private mDialText As String = ""
    Private mNoOfDivisions As Integer = 10

    Public Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
    End Sub

    Public Property Value As Single
        Get
            Return mValue
        End Get
        Set(ByVal v As Single)
            mValue = v
            Invalidate()
        End Set
    End Property

    Public Property MinValue As Single
        Get
            Return mMinValue
        End Get
        Set(ByVal v As Single)
            mMinValue = v
            Invalidate()
        End Set
    End Property

    Public Property MaxValue As Single
        Get
            Return mMaxValue
        End Get
        Set(ByVal v As Single)
            mMaxValue = v
            Invalidate()
        End Set
    End Property

    Public Property DialColor As Color
        Get
            Return mDialColor
        End Get
        Set(ByVal v As Color)
            mDialColor = v
            Invalidate()
        End Set
    End Property

    Public Property DialText As String
        Get
            Return mDialText
        End Get
        Set(ByVal v As String)
            mDialText = v
            Invalidate()
        End Set
    End Property

    Public Property NoOfDivisions As Integer
        Get
            Return mNoOfDivisions
        End Get
        Set(ByVal v As Integer)
            mNoOfDivisions = v
            Invalidate()
        End Set
    End Property

    Public Property Glossiness As Single
    Public Property NoOfSubDivisions As Integer
    Public Property RecommendedValue As Single
    Public Property ThresholdPercent As Single

    ''' <summary>
    ''' The angle in degrees, clockwise from the x axis, at which a value lies on the scale.
    ''' </summary>
    Private Function AngleOf(ByVal v As Single) As Double
        Dim span As Single = mMaxValue - mMinValue
        Dim fraction As Single = If(span = 0, 0, (Math.Min(Math.Max(v, mMinValue), mMaxValue) - mMinValue) / span)
        Return (StartAngle + SweepAngle * fraction) * Math.PI / 180
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.Clear(BackColor)
        Dim size As Single = Math.Min(Width, Height) - 4
        If size <= 0 Then Return
        Dim cx As Single = Width / 2.0F, cy As Single = Height / 2.0F, r As Single = size / 2.0F

        Using dial As New SolidBrush(mDialColor)
            g.FillEllipse(dial, cx - r, cy - r, size, size)
        End Using
        g.DrawEllipse(Pens.DimGray, cx - r, cy - r, size, size)

        Using scaleFont As New Font(Font.FontFamily, Math.Max(6.0F, r / 9))
            For i As Integer = 0 To Math.Max(mNoOfDivisions, 1)
                Dim mark As Single = mMinValue + (mMaxValue - mMinValue) * i / Math.Max(mNoOfDivisions, 1)
                Dim a As Double = AngleOf(mark)
                Dim c As Single = CSng(Math.Cos(a)), s As Single = CSng(Math.Sin(a))
                g.DrawLine(Pens.Black, cx + c * r * 0.8F, cy + s * r * 0.8F, cx + c * r * 0.95F, cy + s * r * 0.95F)
                Dim label As String = mark.ToString("0")
                Dim labelSize As SizeF = g.MeasureString(label, scaleFont)
                g.DrawString(label, scaleFont, Brushes.Black, cx + c * r * 0.65F - labelSize.Width / 2, cy + s * r * 0.65F - labelSize.Height / 2)
            Next

            Dim needle As Double = AngleOf(mValue)
            Using needlePen As New Pen(Color.Black, Math.Max(2.0F, r / 40))
                g.DrawLine(needlePen, cx, cy, cx + CSng(Math.Cos(needle)) * r * 0.75F, cy + CSng(Math.Sin(needle)) * r * 0.75F)
            End Using
            g.FillEllipse(Brushes.Black, cx - r / 15, cy - r / 15, r * 2 / 15, r * 2 / 15)

            Dim text As String = mValue.ToString("0.00") & If(mDialText = "", "", " " & mDialText)
            Dim textSize As SizeF = g.MeasureString(text, scaleFont)
            g.DrawString(text, scaleFont, Brushes.Black, cx - textSize.Width / 2, cy + r * 0.45F)
        End Using
    End Sub
End Class
