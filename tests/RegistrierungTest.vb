Public Class RegistrierungTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        HauptfensterSchließen()
    End Sub

    ''' <summary>
    ''' The address fields are stored as typed, the request code is shown, typed codes
    ''' are stored and the version re-evaluated without passing the check, and the three buttons
    ''' show the requests; only the activation request carries the registration code.
    ''' </summary>
    <Fact>
    Public Sub Registrierung_speichert_Eingaben_und_zeigt_Anfragen()
        Ausführen(Sub() Reg.Schreiben("BuS", "mnuTsWahl", 0)) ' no panel open at the start
        Dim f = HauptfensterÖffnen(BibliothekAnlegen(), 0)
        Dim Code = Guid.NewGuid.ToString("N")
        Dim AnCode = ""
        Dim Felder = {"Firma", "Anrede", "Vornamen", "Namen", "Strasse", "PLZ", "Ort", "Land", "eMail", "Haendler", "Bem"}
        Ausführen(Sub()
                      f.mnuTsDemo.PerformClick() ' opens the registration panel
                      Dim Kästen As Control() = {f.regFirmaW, f.regAnredeW, f.regVornamenW, f.regNamenW, f.regStrasseW, f.regPzlW, f.regOrtW, f.regLandW, f.regEmailW, f.regHaendlerW, f.regBemW}
                      For i = 0 To 10
                          Kästen(i).Text = Felder(i) & Code
                          Assert.Equal(Felder(i) & Code, Reg.AskLesen("REG", Felder(i)))
                      Next
                      AnCode = Sicherheit.AnCodeErstellen()
                      Assert.Equal(AnCode, f.regAnCodeW.Text)
                      f.regRegCodeW.Text = "RE" & Code
                      Assert.Equal("RE" & Code, Reg.Lesen("BuS", "RECODE"))
                      Assert.Equal(-1S, Definitionen.VersionsNr)
                      Definitionen.VersionsNr = 0 ' demo, as before the first code
                      f.regAkCodeW.Text = "AK" & Code
                      Assert.Equal("AK" & Code, Reg.Lesen("BuS", "AKCODE"))
                      Assert.Equal(-1S, Definitionen.VersionsNr)
                  End Sub)
        Dim Knöpfe = {f.regAngB, f.regRegB, f.regAkaB}
        For Each i In {0, 1, 2}
            Dim Betreff = "", Text = ""
            Ausführen(Sub()
                          BeiDialog = Sub(d)
                                          Dim m = DirectCast(d, eMailAnzeige)
                                          Betreff = m.Betreff.Text
                                          Text = m.Nachricht.Text
                                          m.Close()
                                      End Sub
                          Knöpfe(i).PerformClick()
                          BeiDialog = Nothing
                          Assert.Equal(Sp.Regist(27 + i), Betreff)
                      End Sub)
            Assert.All(Felder, Sub(n) Assert.Contains(n & Code, Text))
            Assert.Contains(AnCode, Text)
            Assert.Equal(i = 2, Text.Contains("RE" & Code))
        Next
    End Sub
End Class
