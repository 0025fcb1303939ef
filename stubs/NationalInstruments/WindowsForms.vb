' A stand-in for the National Instruments Measurement Studio UI controls: this file holds the
' namespace NationalInstruments.UI.WindowsForms (Gauge, Meter, Switch, WaveformGraph), written from
' this program's callers in frmMainUI, with only the members they use.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace NationalInstruments.UI.WindowsForms

  ' What the controls share: drawn without flicker, drawn again on resize, initialised by the designer.
  Public Class ControlBase
    Inherits Control
    Implements ISupportInitialize
    Public Sub New()
      DoubleBuffered = True : ResizeRedraw = True
    End Sub
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

  ' A round dial: the scale runs along ScaleArc from Range.Minimum to Range.Maximum, with the
  ' range fills along its edge and a pointer at Value.
  Public Class Gauge
    Inherits ControlBase
    Public CaptionVisible As Boolean = True
    Public ScaleLogBase As Double = 10
    Public ScaleArc As New Arc(225, -270)
    Public SpindleColor As Color = Color.DimGray
    Public ReadOnly MajorDivisions As New Divisions With {.TickLength = 8, .LineWidth = 2}
    Public ReadOnly MinorDivisions As New Divisions With {.TickLength = 4}
    Public ReadOnly RangeFills As New Parts(Of ScaleRangeFill)(Me)
    Private _range As New Range(0, 10)
    Private _value As Double
    Private _dialColor As Color = Color.White
    Private _pointerColor As Color = Color.Black

    Public Property Range() As Range
      Get
        Return _range
      End Get
      Set(ByVal value As Range)
        _range = value : Invalidate()
      End Set
    End Property

    Public Property Value() As Double
      Get
        Return _value
      End Get
      Set(ByVal value As Double)
        _value = value : Invalidate()
      End Set
    End Property

    Public Property DialColor() As Color
      Get
        Return _dialColor
      End Get
      Set(ByVal value As Color)
        _dialColor = value : Invalidate()
      End Set
    End Property

    Public Property PointerColor() As Color
      Get
        Return _pointerColor
      End Get
      Set(ByVal value As Color)
        _pointerColor = value : Invalidate()
      End Set
    End Property

    ' The angle of v on the scale; values beyond the range sit at its ends.
    Private Function ValueAngle(ByVal v As Double) As Double
      Dim span = Range.Maximum - Range.Minimum
      Dim f = If(span > 0, (Math.Min(Math.Max(v, Range.Minimum), Range.Maximum) - Range.Minimum) / span, 0)
      Return ScaleArc.StartAngle + ScaleArc.SweepAngle * f
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      Dim g = e.Graphics
      g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
      ' Fit the dial into the control: the whole circle when the arc is more than half of it,
      ' else the arc, its centre and a little below.
      Dim full = Math.Abs(ScaleArc.SweepAngle) > 180
      Dim x0 = If(full, -1.0, 0.0), x1 = -x0, y0 = x0, y1 = If(full, 1.0, 0.1)
      For i = 0 To 36
        Dim a = (ScaleArc.StartAngle + ScaleArc.SweepAngle * i / 36) * Math.PI / 180
        x0 = Math.Min(x0, Math.Cos(a)) : x1 = Math.Max(x1, Math.Cos(a))
        y0 = Math.Min(y0, -Math.Sin(a)) : y1 = Math.Max(y1, -Math.Sin(a))
      Next
      Dim r As Single = Math.Min((Width - 8) / (x1 - x0), (Height - 8) / (y1 - y0))
      Dim cx As Single = Width / 2 - r * (x0 + x1) / 2, cy As Single = Height / 2 - r * (y0 + y1) / 2
      Dim circle = Function(radius As Single) New RectangleF(cx - radius, cy - radius, 2 * radius, 2 * radius)
      Dim at = Function(v As Double, radius As Single) New PointF(cx + radius * Math.Cos(ValueAngle(v) * Math.PI / 180), cy - radius * Math.Sin(ValueAngle(v) * Math.PI / 180))
      Dim ink = If(DialColor.GetBrightness() < 0.5, Color.White, Color.Black)

      Using b As New SolidBrush(DialColor)
        Dim dial = circle(r)
        If full Then
          g.FillEllipse(b, dial)
        Else
          g.FillPie(b, dial.X, dial.Y, dial.Width, dial.Height, -ScaleArc.StartAngle, -ScaleArc.SweepAngle)
        End If
      End Using
      For Each f In RangeFills
        Using p As New Pen(f.Style.Color, f.Width)
          Dim a = ValueAngle(f.Range.Minimum)
          g.DrawArc(p, circle(r - f.Width / 2), -a, -(ValueAngle(f.Range.Maximum) - a))
        End Using
      Next
      If Range.Maximum > Range.Minimum Then
        Dim stp = MajorStep(Range, r * Math.Abs(ScaleArc.SweepAngle) * Math.PI / 180 / (3 * Font.Height)), top = Range.Maximum + stp / 1000
        Using minor As New Pen(ink, MinorDivisions.LineWidth), major As New Pen(ink, MajorDivisions.LineWidth), b As New SolidBrush(ink)
          For v = Math.Ceiling(Range.Minimum * 5 / stp) * stp / 5 To top Step stp / 5
            g.DrawLine(minor, at(v, r), at(v, r - MinorDivisions.TickLength))
          Next
          For v = Math.Ceiling(Range.Minimum / stp) * stp To top Step stp
            g.DrawLine(major, at(v, r), at(v, r - MajorDivisions.TickLength))
            Dim text = MajorDivisions.LabelFormat.Format(v)
            Dim size = g.MeasureString(text, Font)
            Dim p = at(v, r - MajorDivisions.TickLength - 2 - Math.Max(size.Width, size.Height) / 2)
            g.DrawString(text, Font, b, p.X - size.Width / 2, p.Y - size.Height / 2)
          Next
        End Using
      End If
      Using p As New Pen(PointerColor, Math.Max(2, r / 30))
        g.DrawLine(p, at(Value, 0), at(Value, r - MajorDivisions.TickLength / 2))
      End Using
      Using b As New SolidBrush(SpindleColor)
        g.FillEllipse(b, circle(Math.Max(3, r / 12)))
      End Using
    End Sub
  End Class

  ' A meter is a gauge whose scale runs over the top half of its dial.
  Public Class Meter
    Inherits Gauge
    Public Sub New()
      ScaleArc = New Arc(180, -180)
    End Sub
  End Class

  ' A slide in a slot: knob up and green when on, down and grey when off.
  Public Class Switch
    Inherits ControlBase
    Public InteractionMode As BooleanInteractionMode
    Public SwitchStyle As SwitchStyle
    Private _value As Boolean

    Public Property Value() As Boolean
      Get
        Return _value
      End Get
      Set(ByVal value As Boolean)
        _value = value : Invalidate()
      End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      e.Graphics.FillRectangle(Brushes.DimGray, Width \ 4, 2, Width \ 2, Height - 4)
      e.Graphics.FillRectangle(If(Value, Brushes.Lime, Brushes.Silver), 2, If(Value, 2, Height \ 2), Width - 4, Height \ 2 - 2)
    End Sub
  End Class

  ' Draws each plot's kept points against its axes' ranges; a strip-chart x axis moves on so
  ' that the newest point stays in view.
  Public Class WaveformGraph
    Inherits ControlBase
    Public InteractionMode As GraphInteractionModes
    Public UseColorGenerator As Boolean
    Public ReadOnly Plots As New Parts(Of WaveformPlot)(Me)
    Public ReadOnly XAxes As New Parts(Of XAxis)(Me)
    Public ReadOnly YAxes As New Parts(Of YAxis)(Me)

    Private Function Shown(ByVal ax As XAxis) As Range
      Dim newest = 0.0
      For Each p In Plots
        If p.XAxis Is ax Then newest = Math.Max(newest, p.Appended - 1)
      Next
      Dim shift = If(ax.Mode = AxisMode.StripChart, Math.Max(0, newest - ax.Range.Maximum), 0)
      Return New Range(ax.Range.Minimum + shift, ax.Range.Maximum + shift)
    End Function

    ' An auto-scaled y axis spans the points its plots keep.
    Private Function Shown(ByVal ax As YAxis) As Range
      Dim ys = Plots.Where(Function(p) p.YAxis Is ax).SelectMany(Function(p) p.History).ToList()
      If ax.Mode <> AxisMode.AutoScaleLoose OrElse ys.Count = 0 Then Return ax.Range
      Return New Range(Math.Floor(ys.Min()), Math.Max(Math.Ceiling(ys.Max()), Math.Floor(ys.Min()) + 1))
    End Function

    ' Appends column j of row i to plot i, for every column.
    Public Sub PlotYAppendMultiple(ByVal data(,) As Double)
      For j = 0 To data.GetUpperBound(1)
        For i = 0 To Math.Min(data.GetUpperBound(0), Plots.Count - 1)
          Plots(i).PlotYAppend(data(i, j))
        Next
      Next
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      Dim g = e.Graphics, h = Font.Height
      Dim area As New Rectangle(h * 4, h, Width - h * 5, Height - h * 4)
      g.FillRectangle(Brushes.Black, area)
      Using ink As New SolidBrush(ForeColor), pen As New Pen(ForeColor)
        For Each ax In XAxes
          Dim r = Shown(ax)
          If r.Maximum > r.Minimum Then
            Dim stp = MajorStep(r, area.Width \ (6 * h))
            For v = Math.Ceiling(r.Minimum / stp) * stp To r.Maximum + stp / 1000 Step stp
              Dim x As Single = area.Left + area.Width * (v - r.Minimum) / (r.Maximum - r.Minimum)
              Dim text = ax.MajorDivisions.LabelFormat.Format(v)
              g.DrawLine(pen, x, area.Bottom, x, area.Bottom + 4)
              g.DrawString(text, Font, ink, x - g.MeasureString(text, Font).Width / 2, area.Bottom + 4)
            Next
          End If
          g.DrawString(ax.Caption, Font, ink, area.Left + (area.Width - g.MeasureString(ax.Caption, Font).Width) / 2, area.Bottom + h + 6)
        Next
        For Each ax In YAxes
          Dim r = Shown(ax)
          If r.Maximum > r.Minimum Then
            Dim stp = MajorStep(r, area.Height \ (2 * h))
            For v = Math.Ceiling(r.Minimum / stp) * stp To r.Maximum + stp / 1000 Step stp
              Dim y As Single = area.Bottom - area.Height * (v - r.Minimum) / (r.Maximum - r.Minimum)
              Dim text = ax.MajorDivisions.LabelFormat.Format(v)
              Dim size = g.MeasureString(text, Font)
              g.DrawLine(pen, area.Left - 4, y, area.Left, y)
              g.DrawString(text, Font, ink, area.Left - 4 - size.Width, y - size.Height / 2)
            Next
          End If
          Dim state = g.Save()
          g.TranslateTransform(0, area.Top + area.Height / 2)
          g.RotateTransform(-90)
          g.DrawString(ax.Caption, Font, ink, -g.MeasureString(ax.Caption, Font).Width / 2, 0)
          g.Restore(state)
        Next
      End Using
      g.SetClip(area)
      For Each p In Plots
        Dim rx = Shown(p.XAxis), ry = Shown(p.YAxis)
        If p.History.Count > 1 AndAlso rx.Maximum > rx.Minimum AndAlso ry.Maximum > ry.Minimum Then
          Dim first = p.Appended - p.History.Count
          Dim points = p.History.Select(Function(y, i) New PointF(area.Left + area.Width * (first + i - rx.Minimum) / (rx.Maximum - rx.Minimum), area.Bottom - area.Height * (y - ry.Minimum) / (ry.Maximum - ry.Minimum))).ToArray()
          Using pen As New Pen(p.LineColor, 2)
            g.DrawLines(pen, points)
          End Using
        End If
      Next
    End Sub
  End Class

End Namespace
