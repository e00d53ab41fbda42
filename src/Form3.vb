''' <summary>
''' Computes the great-circle angle, distance and courses between points A and B and plots them.
''' Button1 runs Sphaer3, which reads LaengeA, BreiteA, LaengeB and BreiteB in degrees from Module1,
''' fills the labels and stores alpha1 and beta1 back in the module. It then runs Sphaer4, which
''' draws the points and course lines from those shared values. Sphaer4 must follow Sphaer3, because
''' it reads both courses and changes beta1 in place.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Sub Sphaer3()
        Dim winkel As Single

        ' Spherical law of cosines: the cosine of the central angle is sinA·sinB +
        ' cosA·cosB·cos(dLon). Multiplying by a turns degrees into radians, and dividing the Acos
        ' result by a turns it back; A at (0,0) and B at longitude 90 on the equator give 90.
        winkel = Math.Acos(CSng(Math.Sin(BreiteA * a) * Math.Sin(BreiteB * a) + Math.Cos(BreiteA * a) * Math.Cos(BreiteB * a) * Math.Cos((LaengeB - LaengeA) * a))) / a
        ' Entfernung: 111,111 km je Grad
        Dim entfernung As Single
        ' For example, 90 degrees gives about 10000 km.
        entfernung = 111.11111111111111 * winkel
        Label1.Text = "sphär. Winkel =" & winkel & "   " & vbCrLf & "Entfernung km= " & entfernung

        ' zr1 and zr3 are the numerators of the course cosines at A and at B; zr2 and zr4 are the
        ' same value, the sine of the central angle, taken as the root of 1 minus its squared
        ' cosine. For coincident or antipodal points this sine is zero, and no course is defined.
        zr1 = Math.Cos(BreiteA * a) * Math.Sin(BreiteB * a) - Math.Cos((LaengeA - LaengeB) * a) * Math.Cos(BreiteB * a) * Math.Sin(BreiteA * a)
        zr2 = ((1 - ((Math.Cos((LaengeA - LaengeB) * a)) * Math.Cos(BreiteA * a) * Math.Cos(BreiteB * a) + (Math.Sin(BreiteA * a) * Math.Sin(BreiteB * a))) ^ 2) ^ 0.5)
        zr3 = Math.Cos(BreiteB * a) * Math.Sin(BreiteA * a) - Math.Cos((LaengeA - LaengeB) * a) * Math.Cos(BreiteA * a) * Math.Sin(BreiteB * a)
        zr4 = ((1 - ((Math.Cos((LaengeA - LaengeB) * a)) * Math.Cos(BreiteA * a) * Math.Cos(BreiteB * a) + (Math.Sin(BreiteA * a) * Math.Sin(BreiteB * a))) ^ 2) ^ 0.5)
        ' Acos gives 0 to 180 degrees, the courses for B east of A; for B west of A they are
        ' mirrored to 180 to 360 degrees.
        alpha1 = Math.Acos(zr1 / zr2) / a
        ' bei A
        beta1 = Math.Acos(zr3 / zr4) / a
        ' bei B
        If (LaengeB - LaengeA + 360) Mod 360 > 180 Then
            alpha1 = 360 - alpha1
            beta1 = 360 - beta1
        End If

        Label2.Text = "kurs alpha =" & alpha1 & vbCrLf & " kurs beta =" & beta1
        ' The reverse courses are shifted by 180 and wrapped with Mod 360, so alpha1 250 gives 70;
        ' (540 - beta1) Mod 360 is the opposite of 360 - beta1.
        Label3.Text = "rechtweis. Kurs bei A) nach B) = " & alpha1 & vbCrLf & "rechtweis. Kurs bei B) nach B) =" & ((540 - beta1) Mod 360) & vbCrLf & "rechtweis. Kurz bei B) nach A = " & (360 - beta1) & vbCrLf & "rechtweis. Kurs bei A) nach A) =" & ((180 + alpha1) Mod 360)
    End Sub
    ''' <summary>
    ''' Plots on a flat longitude/latitude grid, using the courses left by Sphaer3.
    ''' </summary>
    Private Sub Sphaer4()
        Chart1.Series.Clear()
        Chart1.Series.Add(New DataVisualization.Charting.Series(" Koordinaten bei A"))
        Chart1.Series(0).Points.AddXY(LaengeA, BreiteA)
        Chart1.Series(0).Color = Color.Green
        Chart1.Series(0).BorderWidth = 7
        Chart1.Series(0).ChartType = DataVisualization.Charting.SeriesChartType.Point
        Chart1.Series.Add(New DataVisualization.Charting.Series("Koordinaten bei B"))
        Chart1.Series(1).Points.AddXY(LaengeB, BreiteB)
        Chart1.Series(1).Color = Color.Orange
        Chart1.Series(1).BorderWidth = 7
        Chart1.Series(1).ChartType = DataVisualization.Charting.SeriesChartType.Point

        Chart1.Series.Add(New DataVisualization.Charting.Series("Verbindung A - B "))
        ' Straight segment in the longitude/latitude plane, not the great-circle path.
        Chart1.Series(2).Points.AddXY(LaengeA, BreiteA)
        Chart1.Series(2).Points.AddXY(LaengeB, BreiteB)
        Chart1.Series(2).Color = Color.Red
        Chart1.Series(2).BorderWidth = 4
        Chart1.Series(2).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Chart1.Series.Add(New DataVisualization.Charting.Series("Kursverlauf bei A "))
        Chart1.Series(3).Points.AddXY(LaengeA, BreiteA)
        Chart1.Series(3).Points.AddXY(LaengeA + 80 * Math.Sin(alpha1 * a), BreiteA + 80 * Math.Cos(alpha1 * a))
        Chart1.Series(3).Color = Color.Green
        Chart1.Series(3).BorderWidth = 2
        Chart1.Series(3).ChartType = DataVisualization.Charting.SeriesChartType.Line
        ' Changes the shared beta1 in place, so a second call without Sphaer3 in between flips it
        ' back.
        beta1 = 360 - beta1
        Chart1.Series.Add(New DataVisualization.Charting.Series("Kursverlauf bei B "))
        Chart1.Series(4).Points.AddXY(LaengeB, BreiteB)
        Chart1.Series(4).Points.AddXY(LaengeB + 80 * Math.Sin(beta1 * a), BreiteB + 80 * Math.Cos(beta1 * a))
        Chart1.Series(4).Color = Color.Orange
        Chart1.Series(4).BorderWidth = 2
        Chart1.Series(4).ChartType = DataVisualization.Charting.SeriesChartType.Line
        'Achsenbeschriftung
        Chart1.ChartAreas(0).AxisX.Minimum = -180  'Längengrad neg warden nach links gezeent 
        Chart1.ChartAreas(0).AxisX.Maximum = 180
        Chart1.ChartAreas(0).AxisY.Minimum = -90 'Breitengrad wird nach oben geteilt
        Chart1.ChartAreas(0).AxisY.Maximum = 90

        'Position der Legende
        Chart1.Legends(0).Position = New DataVisualization.Charting.ElementPosition(65, 70, 20, 15)
        Chart1.Legends(0).BackColor = System.Drawing.Color.White
        Chart1.Legends(0).BorderWidth = 1

        'Rand um das "Kreuzliane"-Diagramm
        Chart1.BorderColor = Color.Black
        Chart1.ChartAreas(0).AxisX.Title = "Längengrad von A nach B"
        Chart1.ChartAreas(0).AxisX.TitleAlignment = StringAlignment.Near
        'Schrift der Längen- und Breitenwerte

        Chart1.ChartAreas(0).AxisX.LabelStyle.Font = New Drawing.Font("Arial", 18)

        Chart1.ChartAreas(0).AxisY.Title = "PolarKoordinaten in km" & vbCrLf & "Kurs x 100"
        Chart1.ChartAreas(0).AxisY.TitleAlignment = StringAlignment.Far
        'Schriftart der Y-Achse
        Chart1.ChartAreas(0).AxisY.LabelStyle.Font = New Drawing.Font("Arial", 18)
        Chart1.BackColor = Color.White
        Chart1.ChartAreas(0).BackColor = Color.White
        ' Schrift Seien X
        Chart1.ChartAreas(0).AxisX.LabelStyle.Angle = 30
        ' Labels and grid lines every 30 degrees on both axes.
        Chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 30
        Chart1.ChartAreas(0).AxisX.MajorGrid.Interval = 30
        Chart1.ChartAreas(0).AxisX.MajorGrid.LineColor = Color.Red

        Chart1.ChartAreas(0).AxisY.LabelStyle.Angle = 30
        Chart1.ChartAreas(0).AxisY.LabelStyle.Interval = 30
        Chart1.ChartAreas(0).AxisY.MajorGrid.Interval = 30
        Chart1.ChartAreas(0).AxisY.MajorGrid.LineColor = Color.Red
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Order matters: Sphaer4 uses alpha1 and beta1 set by Sphaer3.
        Sphaer3()
        Sphaer4()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Starts a new instance of the application, so all values held in Module1 begin afresh.
        Application.Restart()
        Me.Close()

    End Sub
End Class
