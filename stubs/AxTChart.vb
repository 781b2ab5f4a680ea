' Stand-in for the TeeChart ActiveX chart that Frm_curve draws and edits a sensor curve on:
' AxTeeChart.AxTChart, its three mouse-event classes, and TeeChart.ISeries. A plain Control (not an
' AxHost, whose handle Mono may not create): one series drawn as points joined by lines on a bottom
' and a left axis, with the header text, the annotation of tool 1 (the unit), screen-to-value
' mapping so a point can be dragged, and a zoom rectangle while Zoom.Enable is set. Only the members
' Frm_curve uses.

Namespace TeeChart

  Public Interface ISeries
    Sub Clear()
    Function AddXY(ByVal AX As Double, ByVal AY As Double, ByVal AXLabel As String, ByVal Value As Integer) As Integer
    Property Cursor As Integer
    Function Clicked(ByVal X As Integer, ByVal Y As Integer) As Integer
    Function XScreenToValue(ByVal ScreenCoord As Integer) As Double
    Function YScreenToValue(ByVal ScreenCoord As Integer) As Double
    Property PointValue(ByVal Index As Integer) As Double
    ReadOnly Property ValueLists As ValueLists
    Property ValueFormat As String
  End Interface

  ' Items(0) holds the X values of a series, Items(1) its Y values.
  Public Class ValueLists
    Friend ReadOnly Lists() As ValueList = {New ValueList, New ValueList}

    Public ReadOnly Property Items(ByVal Index As Integer) As ValueList
      Get
        Return Lists(Index)
      End Get
    End Property
  End Class

  Public Class ValueList
    Friend ReadOnly Values As New List(Of Double)

    ' A slot past the last point reads as 0, as an unfilled slot of the chart's storage would.
    Public Property Value(ByVal Index As Integer) As Double
      Get
        If Index < 0 OrElse Index >= Values.Count Then Return 0
        Return Values(Index)
      End Get
      Set(ByVal v As Double)
        Values(Index) = v
      End Set
    End Property
  End Class

End Namespace

Namespace AxTeeChart

  Public Class ITChartEvents_OnMouseDownEvent
    Public x, y As Integer
    Public Sub New(ByVal x As Integer, ByVal y As Integer)
      Me.x = x
      Me.y = y
    End Sub
  End Class

  Public Class ITChartEvents_OnMouseMoveEvent
    Public x, y As Integer
    Public Sub New(ByVal x As Integer, ByVal y As Integer)
      Me.x = x
      Me.y = y
    End Sub
  End Class

  Public Class ITChartEvents_OnMouseUpEvent
    Public x, y As Integer
    Public Sub New(ByVal x As Integer, ByVal y As Integer)
      Me.x = x
      Me.y = y
    End Sub
  End Class

  Public Class Axis
    ''' <summary>
    ''' Both axes start at 0 to 100 in this stub and change only through SetMinMax, unlike TeeChart,
    ''' whose axes scale themselves to the series data by default.
    ''' </summary>
    Public Minimum As Double = 0
    Public Maximum As Double = 100

    Public Sub SetMinMax(ByVal AMin As Double, ByVal AMax As Double)
      Minimum = AMin
      Maximum = AMax
    End Sub
  End Class

  Public Class Axes
    Public ReadOnly Bottom As New Axis
    Public ReadOnly Left As New Axis
  End Class

  Public Class Header
    Friend ReadOnly Lines As New List(Of String)

    Public Property Text(ByVal Index As Integer) As String
      Get
        Return If(Index < Lines.Count, Lines(Index), "")
      End Get
      Set(ByVal value As String)
        Do While Lines.Count <= Index
          Lines.Add("")
        Loop
        Lines(Index) = value
      End Set
    End Property
  End Class

  Public Class Zoom
    Public Enable As Boolean
  End Class

  Public Class Annotation
    Public Text As String = ""
  End Class

  Public Class Tool
    Public ReadOnly AsAnnotation As New Annotation
  End Class

  Public Class Tools
    ''' <summary>
    ''' This stub holds exactly two tools, so an index above 1 throws, whereas the TeeChart tool
    ''' list holds whatever tools were added to the chart.
    ''' </summary>
    Private ReadOnly List() As Tool = {New Tool, New Tool}

    Public ReadOnly Property Items(ByVal Index As Integer) As Tool
      Get
        Return List(Index)
      End Get
    End Property
  End Class

  Friend Class Series
    Implements TeeChart.ISeries

    Private ReadOnly Chart As AxTChart
    Private ReadOnly Lists As New TeeChart.ValueLists
    Friend ReadOnly Colors As New List(Of Color)

    ''' <summary>
    ''' Any nonzero Cursor value shows the hand cursor over a point in this stub (see
    ''' Chart_MouseMove); which cursor the number names is ignored.
    ''' </summary>
    Public Property Cursor As Integer Implements TeeChart.ISeries.Cursor
    Public Property ValueFormat As String = "#,##0.###" Implements TeeChart.ISeries.ValueFormat

    Public Sub New(ByVal Chart As AxTChart)
      Me.Chart = Chart
    End Sub

    Public ReadOnly Property ValueLists As TeeChart.ValueLists Implements TeeChart.ISeries.ValueLists
      Get
        Return Lists
      End Get
    End Property

    Public Property PointValue(ByVal Index As Integer) As Double Implements TeeChart.ISeries.PointValue
      Get
        Return Lists.Items(1).Value(Index)
      End Get
      Set(ByVal value As Double)
        Lists.Items(1).Value(Index) = value
      End Set
    End Property

    Friend ReadOnly Property Count As Integer
      Get
        Return Lists.Lists(0).Values.Count
      End Get
    End Property

    Public Sub Clear() Implements TeeChart.ISeries.Clear
      Lists.Lists(0).Values.Clear()
      Lists.Lists(1).Values.Clear()
      Colors.Clear()
    End Sub

    ' The label is not drawn; Value is an OLE colour (255 = red).
    Public Function AddXY(ByVal AX As Double, ByVal AY As Double, ByVal AXLabel As String, ByVal Value As Integer) As Integer Implements TeeChart.ISeries.AddXY
      Lists.Lists(0).Values.Add(AX)
      Lists.Lists(1).Values.Add(AY)
      Colors.Add(ColorTranslator.FromOle(Value))
      Return Count - 1
    End Function

    ' Index of the point drawn under (X, Y), or -1.
    Public Function Clicked(ByVal X As Integer, ByVal Y As Integer) As Integer Implements TeeChart.ISeries.Clicked
      For i As Integer = 0 To Count - 1
        If Math.Abs(Chart.XPixel(Lists.Items(0).Value(i)) - X) <= AxTChart.PointSize + 1 AndAlso
           Math.Abs(Chart.YPixel(PointValue(i)) - Y) <= AxTChart.PointSize + 1 Then Return i
      Next
      Return -1
    End Function

    Public Function XScreenToValue(ByVal ScreenCoord As Integer) As Double Implements TeeChart.ISeries.XScreenToValue
      Return Chart.XValue(ScreenCoord)
    End Function

    Public Function YScreenToValue(ByVal ScreenCoord As Integer) As Double Implements TeeChart.ISeries.YScreenToValue
      Return Chart.YValue(ScreenCoord)
    End Function
  End Class

  Public Class AxTChart
    Inherits Control
    Implements System.ComponentModel.ISupportInitialize

    Friend Const PointSize As Integer = 4

    Public Shadows Event OnMouseDown(ByVal sender As Object, ByVal e As ITChartEvents_OnMouseDownEvent)
    Public Shadows Event OnMouseMove(ByVal sender As Object, ByVal e As ITChartEvents_OnMouseMoveEvent)
    Public Shadows Event OnMouseUp(ByVal sender As Object, ByVal e As ITChartEvents_OnMouseUpEvent)

    Public ReadOnly Axis As New Axes
    Public ReadOnly Header As New Header
    Public ReadOnly Zoom As New Zoom
    Public ReadOnly Tools As New Tools
    Public ClipPoints As Boolean
    ' The ActiveX control's saved settings, as the designer assigns them; not used.
    Public OcxState As Object

    Private ReadOnly SeriesList() As Series
    Private Zooming As Boolean
    Private ZoomStart, ZoomEnd As Point
    Private Unzoomed() As Double

    Public Sub New()
      SeriesList = {New Series(Me)}
      BackColor = Color.White
      DoubleBuffered = True
      ResizeRedraw = True
    End Sub

    ''' <summary>
    ''' Only one series is ever built here, so any index other than 0 throws, whereas TeeChart
    ''' returns each series that was added.
    ''' </summary>
    Public Function Series(ByVal SeriesIndex As Integer) As TeeChart.ISeries
      Return SeriesList(SeriesIndex)
    End Function

    Public Sub Repaint()
      Invalidate()
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub

    Private Function PlotArea() As Rectangle
      ' The plot margins are fixed (60, 40, 20 and 30 pixels) in this stub, whatever the width of
      ' the axis labels or title, unlike TeeChart, which sizes its margins around them.
      Return Rectangle.FromLTRB(60, 40, Math.Max(61, Width - 20), Math.Max(41, Height - 30))
    End Function

    Friend Function XPixel(ByVal v As Double) As Double
      Dim r As Rectangle = PlotArea()
      Return r.Left + (v - Axis.Bottom.Minimum) * r.Width / (Axis.Bottom.Maximum - Axis.Bottom.Minimum)
    End Function

    Friend Function YPixel(ByVal v As Double) As Double
      Dim r As Rectangle = PlotArea()
      Return r.Bottom - (v - Axis.Left.Minimum) * r.Height / (Axis.Left.Maximum - Axis.Left.Minimum)
    End Function

    Friend Function XValue(ByVal px As Integer) As Double
      Dim r As Rectangle = PlotArea()
      Return Axis.Bottom.Minimum + (px - r.Left) * (Axis.Bottom.Maximum - Axis.Bottom.Minimum) / r.Width
    End Function

    Friend Function YValue(ByVal py As Integer) As Double
      Dim r As Rectangle = PlotArea()
      Return Axis.Left.Minimum + (r.Bottom - py) * (Axis.Left.Maximum - Axis.Left.Minimum) / r.Height
    End Function

    Private Sub Chart_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
      RaiseEvent OnMouseDown(Me, New ITChartEvents_OnMouseDownEvent(e.X, e.Y))
      Zooming = Zoom.Enable AndAlso e.Button = MouseButtons.Left
      ZoomStart = e.Location
      ZoomEnd = e.Location
    End Sub

    Private Sub Chart_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
      RaiseEvent OnMouseMove(Me, New ITChartEvents_OnMouseMoveEvent(e.X, e.Y))
      Dim s As Series = SeriesList(0)
      Cursor = If(s.Cursor <> 0 AndAlso s.Clicked(e.X, e.Y) >= 0, Cursors.Hand, Cursors.Default)
      If Zooming Then
        ZoomEnd = e.Location
        Invalidate()
      End If
    End Sub

    ' A rectangle dragged down to the right zooms into it; one dragged to the left undoes the zoom.
    Private Sub Chart_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
      If Zooming Then
        Zooming = False
        If ZoomEnd.X > ZoomStart.X + 3 AndAlso ZoomEnd.Y > ZoomStart.Y + 3 Then
          If Unzoomed Is Nothing Then Unzoomed = {Axis.Bottom.Minimum, Axis.Bottom.Maximum, Axis.Left.Minimum, Axis.Left.Maximum}
          Axis.Bottom.SetMinMax(XValue(ZoomStart.X), XValue(ZoomEnd.X))
          Axis.Left.SetMinMax(YValue(ZoomEnd.Y), YValue(ZoomStart.Y))
        ElseIf ZoomEnd.X < ZoomStart.X - 3 AndAlso Unzoomed IsNot Nothing Then
          Axis.Bottom.SetMinMax(Unzoomed(0), Unzoomed(1))
          Axis.Left.SetMinMax(Unzoomed(2), Unzoomed(3))
          Unzoomed = Nothing
        End If
        Invalidate()
      End If
      RaiseEvent OnMouseUp(Me, New ITChartEvents_OnMouseUpEvent(e.X, e.Y))
    End Sub

    ' Axis label step: 1, 2 or 5 times a power of ten, about every 40 pixels.
    Private Shared Function TickStep(ByVal range As Double, ByVal pixels As Integer) As Double
      Dim raw As Double = range / Math.Max(1, pixels \ 40)
      Dim p As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
      For Each m As Double In {1, 2, 5}
        If raw <= m * p Then Return m * p
      Next
      Return 10 * p
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      MyBase.OnPaint(e)
      Dim g As Graphics = e.Graphics
      Dim r As Rectangle = PlotArea()
      Dim s As Series = SeriesList(0)
      If Axis.Bottom.Maximum <= Axis.Bottom.Minimum OrElse Axis.Left.Maximum <= Axis.Left.Minimum Then Return

      Dim title As String = String.Join(vbLf, Header.Lines)
      Dim titleSize As SizeF = g.MeasureString(title, Font)
      g.DrawString(title, Font, Brushes.Navy, (Width - titleSize.Width) / 2, (r.Top - titleSize.Height) / 2)

      g.DrawRectangle(Pens.Gray, r)
      Dim stp As Double = TickStep(Axis.Bottom.Maximum - Axis.Bottom.Minimum, r.Width)
      For k As Double = Math.Ceiling(Axis.Bottom.Minimum / stp) To Math.Floor(Axis.Bottom.Maximum / stp)
        Dim v As Double = k * stp
        Dim px As Single = CSng(XPixel(v))
        g.DrawLine(Pens.Gainsboro, px, r.Top, px, r.Bottom)
        g.DrawLine(Pens.Black, px, r.Bottom, px, r.Bottom + 4)
        Dim lab As String = Format(v, "0.##")
        g.DrawString(lab, Font, Brushes.Black, px - g.MeasureString(lab, Font).Width / 2, r.Bottom + 5)
      Next
      stp = TickStep(Axis.Left.Maximum - Axis.Left.Minimum, r.Height)
      For k As Double = Math.Ceiling(Axis.Left.Minimum / stp) To Math.Floor(Axis.Left.Maximum / stp)
        Dim v As Double = k * stp
        Dim py As Single = CSng(YPixel(v))
        g.DrawLine(Pens.Gainsboro, r.Left, py, r.Right, py)
        g.DrawLine(Pens.Black, r.Left - 4, py, r.Left, py)
        Dim lab As String = Format(v, "0.##")
        Dim size As SizeF = g.MeasureString(lab, Font)
        g.DrawString(lab, Font, Brushes.Black, r.Left - 5 - size.Width, py - size.Height / 2)
      Next
      g.DrawLine(Pens.Black, r.Left, r.Top, r.Left, r.Bottom)
      g.DrawLine(Pens.Black, r.Left, r.Bottom, r.Right, r.Bottom)

      If ClipPoints Then g.SetClip(r)
      For i As Integer = 0 To s.Count - 1
        Dim x As Single = CSng(XPixel(s.ValueLists.Items(0).Value(i)))
        Dim y As Single = CSng(YPixel(s.PointValue(i)))
        Using pen As New Pen(s.Colors(i), 2)
          If i > 0 Then g.DrawLine(pen, CSng(XPixel(s.ValueLists.Items(0).Value(i - 1))), CSng(YPixel(s.PointValue(i - 1))), x, y)
        End Using
        Using brush As New SolidBrush(s.Colors(i))
          g.FillRectangle(brush, x - PointSize, y - PointSize, 2 * PointSize, 2 * PointSize)
        End Using
        g.DrawString(Format(s.PointValue(i), s.ValueFormat), Font, Brushes.Black, x + PointSize, y - PointSize - Font.Height)
      Next
      g.ResetClip()

      For i As Integer = 0 To 1
        Dim note As String = Tools.Items(i).AsAnnotation.Text
        If note <> "" Then
          Dim size As SizeF = g.MeasureString(note, Font)
          Dim box As New RectangleF(4, 4 + i * (size.Height + 8), size.Width + 6, size.Height + 4)
          g.FillRectangle(Brushes.LightYellow, box)
          g.DrawRectangle(Pens.Gray, box.X, box.Y, box.Width, box.Height)
          g.DrawString(note, Font, Brushes.Black, box.X + 3, box.Y + 2)
        End If
      Next

      If Zooming Then
        Using pen As New Pen(Color.DimGray) With {.DashStyle = Drawing2D.DashStyle.Dash}
          g.DrawRectangle(pen, Math.Min(ZoomStart.X, ZoomEnd.X), Math.Min(ZoomStart.Y, ZoomEnd.Y), Math.Abs(ZoomEnd.X - ZoomStart.X), Math.Abs(ZoomEnd.Y - ZoomStart.Y))
        End Using
      End If
    End Sub

  End Class

End Namespace
