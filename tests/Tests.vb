' Tests of testsphär2, run under Mono with a display (xvfb-run -a) and LANG=de_DE.UTF-8.
' Ends with the line "N passed, N failed" and exits non-zero when a test fails.
Module Tests
    ''' <summary>
    ''' Pruefe counts every test into one of these two, and Main's exit code depends only on
    ''' fehlgeschlagen.
    ''' </summary>
    Private bestanden, fehlgeschlagen As Integer

    <STAThread>
    Function Main() As Integer
        Console.OutputEncoding = New Text.UTF8Encoding(False)
        ' Der Testprozess öffnet seine Verbindung zum X-Server vor allen Tests: endet der letzte Client,
        ' setzt sich Xvfb zurück und weist neue Verbindungen eine Weile ab.
        Dim bildschirm = Windows.Forms.Screen.PrimaryScreen
        ' The order matters: the tests share the program's default forms and values such as LL, so
        ' StartGrafik and BerechnungNachNeper work on the Form2 that StartBerechnung opened.
        Pruefe("Start: das Programm läuft nach einigen Sekunden noch", AddressOf StartDesProgramms)
        Pruefe("Form1 Start Berechnung: Form2 mit Tabelle und Strecke", AddressOf StartBerechnung)
        Pruefe("Form2 Start Grafik: fünf Reihen mit den Punkten der Strecke", AddressOf StartGrafik)
        Pruefe("Form2 Neper: Form3 mit Winkel, Entfernung und Grafik", AddressOf BerechnungNachNeper)
        Pruefe("Streckenformen: westlich, fallend, steigend, auf einem Breitenkreis", AddressOf Streckenformen)
        Pruefe("Form1 Programm schließen: Form1 wird geschlossen", AddressOf ProgrammSchliessen)
        Console.WriteLine(bestanden & " passed, " & fehlgeschlagen & " failed")
        Return If(fehlgeschlagen = 0, 0, 1)
    End Function

    ''' <summary>
    ''' Any exception, including one from Erwarte, counts as a failure, so later tests still run,
    ''' but on whatever state the failed one left behind.
    ''' </summary>
    Private Sub Pruefe(name As String, test As Action)
        Try
            test()
            bestanden += 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            fehlgeschlagen += 1
            Console.WriteLine("FAIL " & name & ": " & ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' The exception carries the message that Pruefe prints after FAIL.
    ''' </summary>
    Private Sub Erwarte(bedingung As Boolean, meldung As String)
        If Not bedingung Then Throw New Exception(meldung)
    End Sub

    ' Startet testsphr2.exe als eigenen Prozess, wie die README es tut.
    Private Sub StartDesProgramms()
        Dim exe = GetType(testsphär2.Form1).Assembly.Location
        Using p = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' The test passes only if the program is still running after 4 seconds; it is then
            ' killed.
            Dim beendet = p.WaitForExit(4000)
            If Not beendet Then p.Kill()
            ' ExitCode is read only when the process ended by itself.
            Erwarte(Not beendet, "das Programm endete sofort mit Code " & If(beendet, p.ExitCode, 0))
        End Using
    End Sub

    ''' <summary>
    ''' The program's default forms: reading one creates it if it is missing or disposed, and
    ''' setting one to Nothing disposes it.
    ''' </summary>
    Private ReadOnly Property Formulare As testsphär2.My.MyProject.MyForms
        Get
            Return testsphär2.My.MyProject.Forms
        End Get
    End Property

    Private Function Zahlen(inhalt As String) As Double()
        ' CDbl parses with the current culture, so with LANG=de_DE a text such as "85,78 und 9531"
        ' gives {85.78, 9531}.
        Return Text.RegularExpressions.Regex.Matches(inhalt, "-?\d+(,\d+)?").Cast(Of Text.RegularExpressions.Match).Select(Function(m) CDbl(m.Value)).ToArray()
    End Function

    ' Die Vorgaben: A = (-46,5 / -23,5), B = (1 / 51,5).
    Private Sub StartBerechnung()
        ' Show comes first because PerformClick raises Click only on a button that can be
        ' selected, which needs a visible form.
        Formulare.Form1.Show()
        Formulare.Form1.Button1.PerformClick()
        Dim f2 = Formulare.Form2
        Erwarte(f2.Visible, "Form2 wird nicht gezeigt")
        Erwarte(f2.ListBox1.Items.Count = 48, "Zeilen: " & f2.ListBox1.Items.Count)
        ' For the default route LL must come out at 9970.28 km, to within 0.05.
        Erwarte(Math.Abs(LL - 9970.28) < 0.05, "LL = " & LL)
        ' The label must contain LL formatted with the same pattern, so the culture affects both
        ' sides alike.
        Erwarte(f2.Label3.Text.Contains(Format(LL, "...,#.#")), "Label3: " & f2.Label3.Text)
    End Sub

    Private Sub StartGrafik()
        Formulare.Form2.Button1.PerformClick()
        Dim reihen = Formulare.Form2.Chart1.Series
        ' The fourth series name spans two lines, hence the CrLf, and Trim removes any padding
        ' around each name.
        Erwarte(String.Join("|", reihen.Select(Function(r) r.Name.Trim())) =
            "PolarKoordinaten -x-|PolarKoordinaten -y-|PolarKoordinaten -z-|Gewählter Breitengrad bei B " & vbCrLf & "angegeben in PolarKoordinaten|Alpha-Kurs x 50",
            "Reihen: " & reihen.Count)
        ' The three coordinate series have 49 points each, the latitude series 4 and the course
        ' series 48.
        Erwarte(String.Join(",", reihen.Select(Function(r) r.Points.Count)) = "49,49,49,4,48", "Punkte")
        ' At A the z coordinate is 6369 × sin(−23.5°) ≈ −2539.6, with x at A's longitude −46.5.
        Erwarte(reihen(2).Points(0).XValue = -46.5 AndAlso Math.Abs(reihen(2).Points(0).YValues(0) - 6369 * Math.Sin(-23.5 * Math.PI / 180)) < 0.5,
            "z bei A: " & reihen(2).Points(0).YValues(0))
    End Sub

    Private Sub BerechnungNachNeper()
        Formulare.Form2.Button3.PerformClick()
        Dim f3 = Formulare.Form3
        Erwarte(f3.Visible, "Form3 wird nicht gezeigt")
        f3.Button1.PerformClick()
        Dim werte = Zahlen(f3.Label1.Text)
        ' The first number in Label1 is the angle (85.78°), the second the distance (9531).
        Erwarte(Math.Abs(werte(0) - 85.78) < 0.01 AndAlso Math.Abs(werte(1) - 9531) < 1, "Label1: " & f3.Label1.Text)
        Erwarte(f3.Chart1.Series.Count = 5 AndAlso f3.Chart1.Series(2).Points.Count = 2, "Reihen: " & f3.Chart1.Series.Count)
        ' B westlich von A: der Kurs bei A liegt zwischen 180° und 360°, die Kurslinie zeigt nach Westen.
        LaengeA = 1 : BreiteA = 51.5 : LaengeB = -46.5 : BreiteB = -23.5
        ' The route is swapped by writing the shared values directly, so Form3 computes again
        ' without going through Form1.
        f3.Button1.PerformClick()
        Dim kurs = Zahlen(f3.Label3.Text)
        ' Every course value must lie in [0, 360), and the course line's second point must lie
        ' left of longitude 1.
        Erwarte(kurs(0) > 180 AndAlso kurs.All(Function(k) k >= 0 AndAlso k < 360) AndAlso f3.Chart1.Series(3).Points(1).XValue < 1, "Label3: " & f3.Label3.Text)
    End Sub

    ' The program restarts between routes (Application.Restart): each route here gets a new Form2,
    ' whose Load writes the labels again; Sphaer1 and Weiter set Module1's values again themselves.
    Private Sub NeueStrecke(laengeA As String, breiteA As String, laengeB As String, breiteB As String)
        ' Disposing the old Form2 makes the next Formulare.Form2 read create a new one.
        Formulare.Form2 = Nothing
        Dim f1 = Formulare.Form1
        f1.Show()
        f1.TextBox1.Text = laengeA
        f1.TextBox2.Text = breiteA
        f1.TextBox3.Text = laengeB
        f1.TextBox4.Text = breiteB
        f1.Button1.PerformClick()
    End Sub

    Private Sub Streckenformen()
        NeueStrecke("10", "50", "-20", "40")
        ' From 10/50 to −20/40 there are 30 rows, and the last longitude must be exactly B's −20.
        Erwarte(Formulare.Form2.ListBox1.Items.Count = 30 AndAlso laenge(30) = -20 AndAlso Formulare.Form2.Label5.Text.Contains("vor Position B"),
            "B westlich von A: " & Formulare.Form2.Label5.Text)
        NeueStrecke("10", "50", "40", "20")
        ' From 10/50 to 40/20 the latitude must end within 2° of 20 and the distance must come out
        ' near 4440 km.
        Erwarte(Math.Abs(breite(30) - 20) < 2 AndAlso Math.Abs(LL - 4440) < 50, "fallende Breite: " & breite(30) & "°, " & LL & " km")
        NeueStrecke("-10", "-50", "20", "-20")
        Erwarte(Math.Abs(breite(30) + 20) < 2, "steigende Breite im Süden: " & breite(30) & "°")
        NeueStrecke("10", "50", "40", "50")
        ' On the 50° latitude circle the course stays due east (90°) at both ends, and 6369 × cos
        ' 50° × 30° in radians ≈ 2143 km.
        Erwarte(breite(30) = 50 AndAlso Alpha(1) = 90 AndAlso Alpha(30) = 90 AndAlso Math.Abs(LL - 2140) < 10, "Breitenkreis 50°: " & Alpha(1) & "°, " & LL & " km")
        NeueStrecke("10", "-30", "40", "-30")
        ' On latitude −30° the same 30° of longitude gives 6369 × cos 30° × 0.5236 ≈ 2888 km.
        Erwarte(Alpha(1) = 90 AndAlso Math.Abs(LL - 2890) < 10, "Breitenkreis -30°: " & Alpha(1) & "°, " & LL & " km")
    End Sub

    Private Sub ProgrammSchliessen()
        Dim f1 = Formulare.Form1
        f1.Show()
        ' Button2 must close Form1, and closing a form opened with Show disposes it, which
        ' IsDisposed then shows.
        f1.Button2.PerformClick()
        Erwarte(f1.IsDisposed, "Form1 ist noch offen")
    End Sub
End Module
