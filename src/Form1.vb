' Builds a track between two points on a sphere of radius R, one degree of longitude per step,
' with a fixed latitude change per step. Button1 runs Sphaer1, which reads both points and calls
' SuedNord or Nordsued. Those routines search for a latitude step that brings the track to point
' B's height, then call Weiter. Weiter rebuilds the track and fills Form2's list. All routines
' share form-level variables such as i, PhiD and the coordinate arrays.
Imports System.Math

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Sphaer1()
        LaengeA = TextBox1.Text
        BreiteA = TextBox2.Text
        LaengeB = TextBox3.Text
        BreiteB = TextBox4.Text

        '           "   Berechnung des rechtwinkeligen Raumkoordinatensystems - "
        'Berechnung des Mittelpunktes der Erde als Zentrum des kartesischen Hauptkoordinatensystems
        'Kugelflächengleichung: x^2 + y^2 + z^2= r^2
        'a=Pi /180  Winkelmaßveränderung von Grad in Alpha
        xA = R * System.Math.Cos(LaengeA * a) * System.Math.Cos(BreiteA * a)
        yA = R * System.Math.Sin(LaengeA * a) * System.Math.Cos(BreiteA * a)
        zA = R * System.Math.Sin(BreiteA * a)
        xB = R * System.Math.Cos(LaengeB * a) * System.Math.Cos(BreiteB * a)
        yB = R * System.Math.Sin(LaengeB * a) * System.Math.Cos(BreiteB * a)
        zB = R * System.Math.Sin(BreiteB * a)

        '        "                  Gleichlageninterpolation "
        LambdaDiff = LaengeB - LaengeA
        PhiDiff = BreiteB - BreiteA
        k = Abs(LambdaDiff)
        ' Each step moves one degree east or west; PhiD0 is a twentieth of the mean latitude
        ' change per step. Example: A 10°/40°, B 15°/50° gives k = 5, LambdaD0 = 1, PhiD0 = 0.1.
        LambdaD0 = LambdaDiff / k
        PhiD0 = PhiDiff / k / 20
        LambdaD = LambdaD0
        PhiD = PhiD0

        '     "       zunehmender Breitengrad von A an  "
        i = 0
        zzA = zA
        ' z grows with latitude, so this comparison picks the search direction.
        If zB > zA Then
            SuedNord()
        Else
            Nordsued()
        End If
    End Sub

    ''' <summary>
    ''' After each row of k steps, PhiD grows by PhiD0 and the row starts again at step 1. In the
    ''' example, the row's end moves 0.5° north per row until a point's z passes zB.
    ''' </summary>
    Private Sub SuedNord()
        Do Until zzA > zB

            zz(i) = R * System.Math.Sin((BreiteA + i * PhiD) * a)
            RR = R * System.Math.Cos((BreiteA + i * PhiD) * a)
            xx(i) = RR * System.Math.Cos((LaengeA + i * LambdaD) * a)
            yy(i) = RR * System.Math.Sin((LaengeA + i * LambdaD) * a)
            xxA = xx(i)
            yyA = yy(i)
            zzA = zz(i)
            If i = Abs(LambdaDiff) Then
                i = 0
                PhiD = PhiD + PhiD0
            End If
            i = i + 1
        Loop
        Weiter()
    End Sub

    ''' <summary>
    ''' Same search as SuedNord, but here PhiD0 is negative, and the search stops once a point's z
    ''' is at or below zB.
    ''' </summary>
    Private Sub Nordsued()
        Do Until zzA <= zB

            zz(i) = R * System.Math.Sin((BreiteA + i * PhiD) * a)
            RR = R * System.Math.Cos((BreiteA + i * PhiD) * a)
            xx(i) = RR * System.Math.Cos((LaengeA + i * LambdaD) * a)
            yy(i) = RR * System.Math.Sin((LaengeA + i * LambdaD) * a)
            xxA = xx(i)
            yyA = yy(i)
            zzA = zz(i)
            If i = Abs(LambdaDiff) Then
                i = 0
                PhiD = PhiD + PhiD0
            End If
            i = i + 1
        Loop
        Weiter()
    End Sub

    ''' <summary>
    ''' Uses the PhiD the search ended with.
    ''' </summary>
    Private Sub Weiter()
        For i = 0 To Abs(LambdaDiff)
            laenge(i) = LaengeA + i * LambdaD
            breite(i) = BreiteA + i * PhiD
            zz(i) = R * System.Math.Sin((BreiteA + i * PhiD) * a)
            RR = R * System.Math.Cos((BreiteA + i * PhiD) * a)
            xx(i) = RR * System.Math.Cos((LaengeA + i * LambdaD) * a)
            yy(i) = RR * System.Math.Sin((LaengeA + i * LambdaD) * a)
        Next i
        LL = 0
        For i = 1 To Abs(LambdaDiff)
            zr1 = xx(i) - xx(i - 1)
            zr2 = yy(i) - yy(i - 1)
            zr3 = zz(i) - zz(i - 1)
            ' zr4 is the segment's length in the xy plane and zr5 its chord length. Alpha is the
            ' segment's angle from the polar axis in degrees, and LL adds up the chord lengths.
            zr4 = (zr1 ^ 2 + zr2 ^ 2) ^ 0.5
            zr5 = (zr3 ^ 2 + zr4 ^ 2) ^ 0.5
            zr6 = zr3 / zr5
            Alpha(i) = 90 - Asin(zr6) / a
            LL = LL + zr5
        Next
        Form2.ListBox1.Items.Clear()
        ' Point 0, which is A itself, is not listed.
        For i = 1 To Abs(LambdaDiff)
            Form2.ListBox1.Items.Add(i & "                       " & Format(Alpha(i), "   ,###.# °") & "                       " & Format(laenge(i), "   ###.#°") & "                    " & Format(breite(i), "   ,###.#°"))
        Next
    End Sub

    ''' <summary>
    ''' The calculation runs first, so Form2 opens with its list already filled.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Sphaer1()
        With Form2
            .Show()
        End With
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
