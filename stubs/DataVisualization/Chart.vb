' Stand-in for the .NET Framework chart control (System.Windows.Forms.DataVisualization), which
' Mono lacks: it keeps what the forms set and paints each series, Line as connected points and
' Point as dots, scaled to the first chart area's axes, with the series' names as the legend.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Property BackImageWrapMode As ChartImageWrapMode
        Public Property BorderColor As Color
        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New ObservableCollection(Of Charting.Series)

        Public Sub New()
            AddHandler Series.CollectionChanged, Sub() Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Unlike the .NET chart, this paints only the first chart area, with no axis labels, grid
        ''' lines or titles, and only Line and Point series; NaN axis limits, which the .NET chart
        ''' fills in from the data, leave the plot empty here.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.Clear(BackColor)
            If Not BorderColor.IsEmpty Then g.DrawRectangle(New Pen(BorderColor), 0, 0, Width - 1, Height - 1)
            If ChartAreas.Count = 0 Then Return
            Dim feld As New RectangleF(Width * 0.06F, Height * 0.04F, Width * 0.9F, Height * 0.9F)
            Dim achseX = ChartAreas(0).AxisX, achseY = ChartAreas(0).AxisY
            If Not ChartAreas(0).BackColor.IsEmpty Then g.FillRectangle(New SolidBrush(ChartAreas(0).BackColor), feld)
            g.DrawRectangle(Pens.Gray, feld.X, feld.Y, feld.Width, feld.Height)
            ' Minimum and Maximum are NaN until the forms set them; then nothing is drawn.
            If achseX.Maximum > achseX.Minimum AndAlso achseY.Maximum > achseY.Minimum Then
                g.SetClip(feld)
                For Each reihe In Series
                    Dim punkte = reihe.Points.Select(Function(p) New PointF(
                        feld.Left + CSng((p.XValue - achseX.Minimum) / (achseX.Maximum - achseX.Minimum)) * feld.Width,
                        feld.Bottom - CSng((p.YValues(0) - achseY.Minimum) / (achseY.Maximum - achseY.Minimum)) * feld.Height)).ToArray()
                    If reihe.ChartType = SeriesChartType.Line AndAlso punkte.Length > 1 Then
                        g.DrawLines(New Pen(reihe.Color, reihe.BorderWidth), punkte)
                    ElseIf reihe.ChartType = SeriesChartType.Point Then
                        Dim d As Single = Math.Max(5, reihe.BorderWidth)
                        Using pinsel As New SolidBrush(reihe.Color)
                            For Each p In punkte
                                g.FillEllipse(pinsel, p.X - d / 2, p.Y - d / 2, d, d)
                            Next
                        End Using
                    End If
                Next
                g.ResetClip()
            End If
            If Legends.Count = 0 Then Return
            Dim lage = Legends(0).Position
            Dim kasten As New RectangleF(Width * lage.X / 100, Height * lage.Y / 100, Width * lage.Width / 100, Height * lage.Height / 100)
            If Not Legends(0).BackColor.IsEmpty Then g.FillRectangle(New SolidBrush(Legends(0).BackColor), kasten)
            If Legends(0).BorderWidth > 0 Then g.DrawRectangle(New Pen(Color.Black, Legends(0).BorderWidth), kasten.X, kasten.Y, kasten.Width, kasten.Height)
            Dim zeile = kasten.Y + 4
            For Each reihe In Series
                g.FillRectangle(New SolidBrush(reihe.Color), kasten.X + 4, zeile + 3, 16, 6)
                g.DrawString(reihe.Name, Font, Brushes.Black, kasten.X + 24, zeile)
                zeile += g.MeasureString(reihe.Name, Font).Height
            Next
        End Sub
    End Class

End Namespace
