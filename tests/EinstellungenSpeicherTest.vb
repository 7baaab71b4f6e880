Imports Microsoft.Win32

Public Class EinstellungenSpeicherTest
    ''' <summary>
    ''' Issue 3 (JOBS.md 1): the settings BsFu.Init writes read back as the code uses them, and a
    ''' default never replaces a value that is already stored.
    ''' </summary>
    <Fact>
    Public Sub Init_schreibt_Vorgaben_und_behält_gespeicherte_Werte()
        Registry.CurrentUser.DeleteSubKeyTree("Software\ASK_BuS-Manager\17", False)
        Registry.CurrentUser.DeleteSubKeyTree("SOFTWARE\ASK_ELDABEX\REG", False)
        Reg.Schreiben("BuS", "LG", 25)
        BsFu.Init()

        Assert.True(CBool(Reg.Lesen("Einstellungen", "Layer0")))
        Assert.False(CBool(Reg.Lesen("Einstellungen", "AttinVor")))
        Assert.Equal(4, Reg.Lesen("CAD", "InsUnits"))
        Assert.Equal(-16777216, Color.FromArgb(CInt(Reg.Lesen("Einstellungen", "HFB"))).ToArgb)
        Assert.Equal(1D, CDec(Reg.Lesen("CAD", "Scale")))
        Assert.True(Reg.Lesen("BuS", "SVL_Sort") = "Ascending")
        Assert.Equal(Definitionen.StandardVerzeichnisListe, Reg.Lesen("BuS", "VerzeichnisListe"))
        Assert.Equal("", Reg.AskLesen("REG", "Firma"))
        Assert.Equal(25, Reg.Lesen("BuS", "LG"))
        Assert.Null(Reg.Lesen("BuS", "GibtEsNicht"))
    End Sub

    ''' <summary>
    ''' Issue 4 (JOBS.md 1, 11): both language files load and hold a text for every index the code
    ''' uses; a language without a file fails to load, which makes the start window close.
    ''' </summary>
    <Fact>
    Public Sub Sprachdateien_haben_jeden_benutzten_Text()
        Dim Benutzt As New Dictionary(Of String, String) From {
            {"BuS", "0 2 3 5 7 9 11-21"}, {"CAD", "3 4 6 7 9-42 44-47"}, {"Dia", "0-6"},
            {"Ein", "0-4 6 7 12-17 19-27"}, {"Fe", "0 2-4 6-10"}, {"Info", "0-18"}, {"Lg", "0 1"},
            {"Ln", "0-21 26 28-39"}, {"Lv", "0-10"}, {"OB", "0-7"}, {"Regist", "0-30"},
            {"Si", "0-8"}, {"Te", "0-12"}, {"Ts", "0-19"}}
        BsFu.Init()
        Try
            For Each Nr As Short In {0, 1}
                Definitionen.SpracheNr = Nr
                Array.Clear(Sp.BuS, 0, Sp.BuS.Length)
                Assert.True(Sp.AktuelleSpracheEinlesen())
                For Each Tabelle In Benutzt
                    Dim Texte = CType(GetType(BuS).Assembly.GetType("SelvoTra.Sp").GetField(Tabelle.Key).GetValue(Nothing), String())
                    For Each Bereich In Tabelle.Value.Split(" "c)
                        Dim Grenzen = Bereich.Split("-"c)
                        For i = CInt(Grenzen(0)) To CInt(Grenzen(Grenzen.Length - 1))
                            Assert.False(String.IsNullOrEmpty(Texte(i)), Nr & ": " & Tabelle.Key & "(" & i & ")")
                        Next
                    Next
                Next
            Next
            Assert.Contains("&", Sp.BuS(0))
            Assert.Contains("****", Sp.CAD(6))
            Definitionen.SpracheNr = 2
            Assert.False(Sp.AktuelleSpracheEinlesen())
        Finally
            Definitionen.SpracheNr = 0
            Sp.AktuelleSpracheEinlesen()
        End Try
    End Sub
End Class
