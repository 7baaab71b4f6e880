Imports System.Xml.Linq

Public Class StartTest
    ''' <summary>
    ''' JOBS.md 1: the program started as a user starts it shows the expired demo (its expiry year
    ''' has passed), fades it in and out and ends by itself; BsFu.Init has written the settings.
    ''' </summary>
    <Fact>
    Public Sub Start_zeigt_abgelaufene_Demo_und_endet_selbst()
        Dim Heim = Path.Combine(Path.GetTempPath, "SelvoTra.Start." & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Heim)
        Dim Info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SelvoTra.exe") & """") With {.UseShellExecute = False}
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

    ''' <summary>A value as the child's registry store keeps it on disk (Mono: one values.xml a key).</summary>
    Private Function Wert(Heim As String, Abschnitt As String, Name As String) As String
        Dim Datei = Path.Combine(Heim, ".mono/registry/CurrentUser/software/ask_bus-manager/17", Abschnitt, "values.xml")
        Return XDocument.Load(Datei).Root.Elements("value").First(Function(v) v.Attribute("name").Value = Name).Value
    End Function
End Class
