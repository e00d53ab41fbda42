' Shows the results of a route from position A to position B and plots them. On load, the labels
' show the two positions, the distance LL and the course Alpha at the start and just before B.
' These shared values, along with LambdaDiff and the arrays xx, yy, zz and Alpha, are read as they
' stand, so they must be computed before the form opens. Button1 builds five chart series from
' those arrays, one point per whole degree of longitude counted from A. Button2 restarts the
' application and Button3 opens Form3.
Option Explicit On
Imports System.Windows.Forms.DataVisualization.Charting


Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Label2.Text = "Strecke von:" & vbCrLf _
            & "Position A:     Länge = " & LaengeA & "°, " _
            & "   Breite = " & BreiteA & "° " & vbCrLf _
            & "Position B:    Länge = " & LaengeB & "°,  " _
            & " Breite = " & BreiteB & "°"
        Label3.Text = "Strecke in km:    " & Format(LL, "...,#.#")


        Label4.Text = "rechtweisender Kurs bei:  "


        ' Alpha(1) is the course at the first step, and Alpha at index |LambdaDiff| is the course
        ' at the last step, just before B.
        Label5.Text = "vom Position A nach B :    " _
            & Format(Alpha(1), "...,#.#  °") _
            & vbCrLf & " von A nach B vor Position B =    " _
            & Format(Alpha(Math.Abs(LambdaDiff)), "...,#.#  ° ")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing first keeps repeated clicks from stacking series, and makes indices 0 to 4
        ' below refer to the series added in this click.
        Chart1.Series.Clear()

        Chart1.Series.Add(New DataVisualization.Charting.Series(" PolarKoordinaten -x-"))
        ' Index i counts degrees from A, and the x value adds LaengeA; for example, LaengeA = 10
        ' and LambdaDiff = -40 give i from 0 to 40 and x from 10 to 50.
        For i = 0 To Math.Abs(LambdaDiff)
            Chart1.Series(0).Points.AddXY(i + LaengeA, xx(i))
        Next i
        Chart1.Series(0).Color = Color.Green
        Chart1.Series(0).BorderWidth = 1
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Line

        Chart1.Series.Add(New DataVisualization.Charting.Series("PolarKoordinaten -y-"))
        For i = 0 To Math.Abs(LambdaDiff)
            Chart1.Series(1).Points.AddXY(i + LaengeA, yy(i))
        Next i
        Chart1.Series(1).Color = Color.Blue
        Chart1.Series(1).BorderWidth = 1
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Line

        Chart1.Series.Add(New DataVisualization.Charting.Series("PolarKoordinaten -z-"))
        For i = 0 To Math.Abs(LambdaDiff)
            Chart1.Series(2).Points.AddXY(i + LaengeA, zz(i))
        Next i
        Chart1.Series(2).Color = Color.Red
        Chart1.Series(2).BorderWidth = 3
        Chart1.Series(2).ChartType = DataVisualization.Charting.SeriesChartType.Line

        Chart1.Series.Add(New DataVisualization.Charting.Series("Gewählter Breitengrad bei B " & vbCrLf & "angegeben in PolarKoordinaten"))
        ' These four points trace a vertical line at A's longitude, a top edge at 9000 and a
        ' vertical line at B's longitude, spanning the full Y range set below.
        Chart1.Series(3).Points.AddXY(LaengeA, -7000)
        Chart1.Series(3).Points.AddXY(LaengeA, 9000)
        Chart1.Series(3).Points.AddXY(LaengeB, 9000)
        Chart1.Series(3).Points.AddXY(LaengeB, -7000)
        Chart1.Series(3).Color = Color.Black
        Chart1.Series(3).BorderWidth = 1
        Chart1.Series(3).ChartType = DataVisualization.Charting.SeriesChartType.Line

        Chart1.Series.Add(New DataVisualization.Charting.Series("Alpha-Kurs x 50 "))
        ' Starts at 1 to match the Alpha indices used in the labels; the course is scaled by 50,
        ' so a 90° course plots at 4500, inside the Y range.
        For i = 1 To Math.Abs(LambdaDiff)
            Chart1.Series(4).Points.AddXY(i + LaengeA, 50 * Alpha(i))
        Next i
        Chart1.Series(4).Color = Color.DarkOrange
        Chart1.Series(4).BorderWidth = 3
        Chart1.Series(4).ChartType = DataVisualization.Charting.SeriesChartType.Line


        'Chart Eigenschaften einstellen
        Chart1.ChartAreas(0).AxisX.Minimum = -180
        ' The X axis is fixed to the whole longitude range, so the route's span is shown in its
        ' place around the globe rather than zoomed to the data.
        Chart1.ChartAreas(0).AxisX.Maximum = 180
        Chart1.ChartAreas(0).AxisY.Minimum = -7000
        Chart1.ChartAreas(0).AxisY.Maximum = 9000
        Chart1.Legends(0).Position = New DataVisualization.Charting.ElementPosition(65, 60, 20, 20)
        Chart1.Legends(0).BackColor = Color.White
        Chart1.Legends(0).BorderWidth = 1
        Chart1.BorderColor = Color.Black

        Chart1.ChartAreas(0).AxisX.Title = "Längengrad von A nach B"
        Chart1.ChartAreas(0).AxisX.TitleAlignment = StringAlignment.Near
        Chart1.ChartAreas(0).AxisX.LabelStyle.Font = New Font("Arial", 12)
        Chart1.ChartAreas(0).AxisY.Title = "PolarKoordinaten in km" & vbCrLf & "Kurs x 100"
        Chart1.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Far
        Chart1.ChartAreas(0).AxisY.LabelStyle.Font = New Font("Arial", 12)
        Chart1.BackColor = Color.White
        Chart1.ChartAreas(0).BackColor = Color.White

        Chart1.ChartAreas(0).AxisX.LabelStyle.Angle = 30
        Chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 30

        Chart1.ChartAreas(0).AxisX.MajorGrid.Interval = 30
        Chart1.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.Red

        Chart1.ChartAreas(0).AxisY.LabelStyle.Angle = 15
        Chart1.ChartAreas(0).AxisY.LabelStyle.Interval = 1000
        Chart1.ChartAreas(0).AxisY.MajorGrid.Interval = 1000
        Chart1.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.Red
        Chart1.ChartAreas(0).AxisY.MinorGrid.Interval = Math.PI / 4
        Chart1.ChartAreas(0).AxisY.MinorGrid.Enabled = True
        Chart1.ChartAreas(0).AxisY.MinorGrid.LineDashStyle = DataVisualization.Charting.ChartDashStyle.Dot

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Restart shuts the program down and starts it anew, so every entered position and
        ' computed array is discarded.
        Application.Restart()
        Me.Close()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Show is modeless, so Form2 stays usable while Form3 is open.
        Form3.Show()
    End Sub

End Class
