' Stand-in for the chart control of System.Windows.Forms.DataVisualization, used where the framework's
' assembly is only a shell (Mono). It holds just the members that Grafico_Diametro calls, and draws
' each series as a line over its axes, with the axis titles and their lowest and highest values.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
    End Enum

    Public Class Axis
        Public Property Title As String = ""
    End Class

    Public Class ChartArea
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits ObjectModel.Collection(Of DataPoint)

        Public Function AddXY(ByVal xValue As Double, ByVal yValue As Double) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property ChartType As SeriesChartType
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Series As New List(Of Charting.Series)

        Public Sub New()
            BackColor = Color.White
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim Marco As New Rectangle(80, 20, Width - 110, Height - 70)
            e.Graphics.DrawRectangle(Pens.Black, Marco)
            If ChartAreas.Count > 0 Then
                e.Graphics.DrawString(ChartAreas(0).AxisX.Title, Font, Brushes.Black, Marco.Left + Marco.Width \ 2 - 60, Marco.Bottom + 25)
                e.Graphics.DrawString(ChartAreas(0).AxisY.Title, Font, Brushes.Black, 5, 2)
            End If
            ' Every series is drawn as a plain line whatever its ChartType holds, and each axis is
            ' labelled only with its lowest and highest values. The library draws each series by
            ' its ChartType and labels its axes at intervals.
            For Each Serie As Charting.Series In Series
                Dim X() As Double = Serie.Points.Select(Function(p) p.XValue).ToArray()
                Dim Y() As Double = Serie.Points.Select(Function(p) p.YValues(0)).ToArray()
                If X.Length < 2 Then Continue For
                Dim xMin As Double = X.Min, xMax As Double = X.Max, yMin As Double = Y.Min, yMax As Double = Y.Max
                Dim Puntos(X.Length - 1) As PointF
                For i As Integer = 0 To X.Length - 1
                    Puntos(i) = New PointF(Marco.Left + Escala(X(i), xMin, xMax) * Marco.Width, Marco.Bottom - Escala(Y(i), yMin, yMax) * Marco.Height)
                Next
                e.Graphics.DrawLines(Pens.Blue, Puntos)
                e.Graphics.DrawString(xMin.ToString("G4"), Font, Brushes.Black, Marco.Left, Marco.Bottom + 5)
                e.Graphics.DrawString(xMax.ToString("G4"), Font, Brushes.Black, Marco.Right - 40, Marco.Bottom + 5)
                e.Graphics.DrawString(yMin.ToString("G4"), Font, Brushes.Black, 5, Marco.Bottom - 12)
                e.Graphics.DrawString(yMax.ToString("G4"), Font, Brushes.Black, 5, Marco.Top)
            Next
        End Sub

        ' Where a value falls between the lowest and the highest, from 0 to 1.
        Private Shared Function Escala(ByVal Valor As Double, ByVal Minimo As Double, ByVal Maximo As Double) As Single
            If Maximo = Minimo Then Return 0.5F
            Return (Valor - Minimo) / (Maximo - Minimo)
        End Function
    End Class

End Namespace
