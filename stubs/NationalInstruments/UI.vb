' A stand-in for the National Instruments Measurement Studio UI controls: this file holds the
' namespace NationalInstruments.UI (ranges, arcs, range fills, plots and axes), written from this
' program's callers in frmMainUI, with only the members they use.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace NationalInstruments.UI

  Public Class Range
    Public ReadOnly Minimum, Maximum As Double
    Public Sub New(ByVal minimum As Double, ByVal maximum As Double)
      Me.Minimum = minimum : Me.Maximum = maximum
    End Sub
  End Class

  ' Angles in degrees, anticlockwise from 3 o'clock; a negative sweep runs clockwise.
  Public Class Arc
    Public ReadOnly StartAngle, SweepAngle As Single
    Public Sub New(ByVal startAngle As Single, ByVal sweepAngle As Single)
      Me.StartAngle = startAngle : Me.SweepAngle = sweepAngle
    End Sub
  End Class

  Public Enum FillStyle
    Solid
    VerticalGradient
  End Enum

  Public Enum FormatStringMode
    Numeric
  End Enum

  Public Enum AxisMode
    Fixed = 0
    AutoScaleLoose = 1
    StripChart = 4
  End Enum

  Public Enum ScaleInteractionMode
    None = 0
  End Enum

  Public Enum BooleanInteractionMode
    Indicator = 2
  End Enum

  Public Enum ColorPrecedence
    UserDefinedColor = 1
  End Enum

  <Flags()> Public Enum GraphInteractionModes
    ZoomX = 1
    ZoomY = 2
  End Enum

  Public Enum SwitchStyle
    VerticalSlide
  End Enum

  Public Class FormatString
    Private ReadOnly Text As String
    Public Sub New(ByVal mode As FormatStringMode, ByVal format As String)
      Text = format
    End Sub
    Friend Function Format(ByVal v As Double) As String
      Return v.ToString(Text)
    End Function
  End Class

  ' The format for editing an axis range by hand; this stand-in does no such editing.
  Public Class NumericFormatMode
    Public Shared Function CreateGenericMode(ByVal format As String) As NumericFormatMode
      Return New NumericFormatMode
    End Function
  End Class

  ' A range fill is drawn in its colour, whatever its fill style.
  Public Class ScaleRangeFillStyle
    Friend Color As Color
    Public Shared Function CreateSolidStyle(ByVal color As Color) As ScaleRangeFillStyle
      Return New ScaleRangeFillStyle With {.Color = color}
    End Function
    Public Shared Function CreateStyleFromFillStyle(ByVal style As FillStyle, ByVal color As Color) As ScaleRangeFillStyle
      Return CreateSolidStyle(color)
    End Function
  End Class

  Public Class Divisions
    Public LineWidth As Single = 1
    Public TickLength As Single = 5
    Public LabelFormat As New FormatString(FormatStringMode.Numeric, "G5")
  End Class

  ' A part of a control (range fill, plot, axis) that has the control drawn again when it changes.
  Public Class ControlPart
    Inherits Component
    Friend Owner As Control
    Friend Sub Changed()
      If Owner IsNot Nothing Then Owner.Invalidate()
    End Sub
  End Class

  Public Class Parts(Of T As ControlPart)
    Inherits Collection(Of T)
    Private ReadOnly Owner As Control
    Friend Sub New(ByVal owner As Control)
      Me.Owner = owner
    End Sub
    Public Sub AddRange(ByVal items As T())
      For Each part In items : Add(part) : Next
    End Sub
    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal part As T)
      part.Owner = Owner
      MyBase.InsertItem(index, part)
      Owner.Invalidate()
    End Sub
    Protected Overrides Sub SetItem(ByVal index As Integer, ByVal part As T)
      part.Owner = Owner
      MyBase.SetItem(index, part)
      Owner.Invalidate()
    End Sub
  End Class

  Public Class ScaleRangeFill
    Inherits ControlPart
    Public Range As Range
    Public Style As ScaleRangeFillStyle
    Public Width As Single = 5
    Public Sub New()
    End Sub
    Public Sub New(ByVal range As Range, ByVal style As ScaleRangeFillStyle)
      Me.Range = range : Me.Style = style
    End Sub
  End Class

  Public Class Axis
    Inherits ControlPart
    Public Caption As String = ""
    Public Mode As AxisMode
    Public InteractionMode As ScaleInteractionMode
    Public EditRangeNumericFormatMode As NumericFormatMode
    Public ReadOnly MajorDivisions As New Divisions
    Private _range As New Range(0, 10)
    Public Property Range() As Range
      Get
        Return _range
      End Get
      Set(ByVal value As Range)
        _range = value : Changed()
      End Set
    End Property
  End Class

  Public Class XAxis
    Inherits Axis
  End Class

  Public Class YAxis
    Inherits Axis
  End Class

  Public Class WaveformPlot
    Inherits ControlPart
    Public HistoryCapacity As Integer = 1000
    Public LineColor As Color = Color.White
    Public LineColorPrecedence As ColorPrecedence
    Public Tag As Object
    Public XAxis As XAxis
    Public YAxis As YAxis
    ' The points kept, oldest first, and how many were ever appended: point i of History is at
    ' x = Appended - History.Count + i (one x unit a point).
    Friend ReadOnly History As New List(Of Double)
    Friend Appended As Long

    Public Sub PlotYAppend(ByVal y As Double)
      History.Add(y) : Appended += 1
      If History.Count > HistoryCapacity Then History.RemoveAt(0)
      Changed()
    End Sub

    Public Function GetYData() As Double()
      Return History.ToArray()
    End Function
  End Class

  Friend Module Scales
    ' The step between major divisions of r: 1, 2 or 5 times a power of ten, giving at most most steps.
    Friend Function MajorStep(ByVal r As Range, ByVal most As Integer) As Double
      Dim span = r.Maximum - r.Minimum
      Dim stp = 10 ^ Math.Floor(Math.Log10(span / Math.Max(1, most)))
      For Each k In {1, 2, 5}
        If span / (stp * k) <= most Then Return stp * k
      Next
      Return stp * 10
    End Function
  End Module

End Namespace
