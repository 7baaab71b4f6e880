Imports System.Xml.Linq

Public Class StartTest
    ''' <summary>
    ''' The program started as a user starts it shows the expired demo (its expiry year
    ''' has passed), fades it in and out and ends by itself; BsFu.Init has written the settings.
    ''' </summary>
    <Fact>
    Public Sub Start_zeigt_abgelaufene_Demo_und_endet_selbst()
        Dim Heim = Path.Combine(Path.GetTempPath, "SelvoTra.Start." & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Heim)
        Dim Info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BusManger16.exe") & """") With {.UseShellExecute = False}
        Info.EnvironmentVariables("HOME") = Heim
        Info.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim Uhr = Stopwatch.StartNew
        Using p = Process.Start(Info)
            Assert.True(p.WaitForExit(120000), "the start window did not close by itself")
            Assert.Equal(0, p.ExitCode)
        End Using
        ' Fading in (100 steps of 0.2 s), 5 s pause, fading out (100 steps of 0.1 s).
        Assert.True(Uhr.Elapsed.TotalSeconds > 30, "the expired demo was not shown")
        Dim Einstellungen = Wert(Heim, "einstellungen", "Layer0")
        Assert.Equal("True", Einstellungen)
        Assert.Equal("4", Wert(Heim, "cad", "InsUnits"))
        Assert.EndsWith("Vorgaben\", Wert(Heim, "pfad", "Vorgaben"))
    End Sub

    ''' <summary>
    ''' Behind the licence, with "check at start" the start copies the template folders into
    ''' the user's Block folder and opens the main window; at a later such start it asks once whether to
    ''' overwrite, and No keeps the user's files.
    ''' </summary>
    <Fact>
    Public Sub Start_kopiert_Vorlagen_einmal_und_fragt_vor_dem_Überschreiben()
        Programm()
        Dim Block As String = Nothing
        Ausführen(Sub() Block = Reg.Lesen("Pfad", "Block"))
        For Each Vorlage In {"- DEMO", "- Registriert"}
            If Directory.Exists(Block & Vorlage) Then Directory.Delete(Block & Vorlage, True)
        Next
        Dim Ziel = Block & "- DEMO\AskPbl_Attribut_.TXT"
        For Durchgang = 1 To 2
            Meldungen.Clear()
            If Durchgang = 2 Then
                ' The user's own file; the test host's arguments give VersionsArt's parameter message
                ' (OK) before the question.
                File.WriteAllText(Ziel, "eigene")
                Antworten.Enqueue(DialogResult.OK)
                Antworten.Enqueue(DialogResult.No)
            End If
            Ausführen(Sub()
                          Reg.Schreiben("Einstellungen", "BeimStartPrüfen", True)
                          Global.SelvoTra.My.MyProject.Forms._start.Show()
                      End Sub)
            Dim Offen = False
            For i = 1 To 150
                Threading.Thread.Sleep(200)
                Ausführen(Sub() Offen = Global.SelvoTra.My.MyProject.Forms.m_BuS IsNot Nothing AndAlso Global.SelvoTra.My.MyProject.Forms.BuS.Visible)
                If Offen Then Exit For
            Next
            Assert.True(Offen, "the main window did not open")
            Ausführen(Sub() Assert.False(CBool(Reg.Lesen("Einstellungen", "BeimStartPrüfen"))))
            Assert.Equal(Durchgang - 1, Meldungen.Where(Function(m) m.StartsWith(Sp.Info(15))).Count)
            HauptfensterSchließen()
        Next
        Assert.Equal("eigene", File.ReadAllText(Ziel))
    End Sub

    ''' <summary>A value as the child's registry store keeps it on disk (Mono: one values.xml a key).</summary>
    Private Function Wert(Heim As String, Abschnitt As String, Name As String) As String
        Dim Datei = Path.Combine(Heim, ".mono/registry/CurrentUser/software/ask_bus-manager/17", Abschnitt, "values.xml")
        Return XDocument.Load(Datei).Root.Elements("value").First(Function(v) v.Attribute("name").Value = Name).Value
    End Function
End Class
