' Tests of testsphär2, run under Mono with a display (xvfb-run -a) and LANG=de_DE.UTF-8.
' Ends with the line "N passed, N failed" and exits non-zero when a test fails.
Module Tests
    Private bestanden, fehlgeschlagen As Integer

    <STAThread>
    Function Main() As Integer
        Console.OutputEncoding = New Text.UTF8Encoding(False)
        Pruefe("Start: das Programm läuft nach einigen Sekunden noch", AddressOf StartDesProgramms)
        Console.WriteLine(bestanden & " passed, " & fehlgeschlagen & " failed")
        Return If(fehlgeschlagen = 0, 0, 1)
    End Function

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

    Private Sub Erwarte(bedingung As Boolean, meldung As String)
        If Not bedingung Then Throw New Exception(meldung)
    End Sub

    ' Startet testsphr2.exe als eigenen Prozess, wie die README es tut.
    Private Sub StartDesProgramms()
        Dim exe = GetType(testsphär2.Form1).Assembly.Location
        Using p = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim beendet = p.WaitForExit(4000)
            If Not beendet Then p.Kill()
            Erwarte(Not beendet, "das Programm endete sofort mit Code " & If(beendet, p.ExitCode, 0))
        End Using
    End Sub
End Module
