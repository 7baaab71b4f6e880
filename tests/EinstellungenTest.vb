Public Class EinstellungenTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        HauptfensterSchließen()
    End Sub

    ''' <summary>A control the form keeps private, found by its name.</summary>
    Private Shared Function Finden(f As Form, Name As String) As Control
        Return f.Controls.Find(Name, True)(0)
    End Function

    ''' <summary>
    ''' English and back to German switch the texts of the main window, ZoomWmf and
    ''' Hilfe and store the language.
    ''' </summary>
    <Fact>
    Public Sub Sprache_wechselt_alle_Texte()
        Dim f = HauptfensterÖffnen(BibliothekAnlegen())
        Ausführen(Sub()
                      Dim Formen = Global.SelvoTra.My.MyProject.Forms
                      Formen.Hilfe.Tag = "INFO" ' as HilfeDateiStart leaves it for the info page
                      f.Sprache_E.Checked = True
                      Assert.Equal(1, CInt(Reg.Lesen("Einstellungen", "SpracheNr")))
                      Assert.Equal("Insert part", f.mnuDiaEinfügen.Text)
                      Assert.Equal("Language", Finden(f, "EinSprache").Text)
                      Assert.Equal("Folders", f.SVL_Bezeichnung.HeaderText)
                      Assert.Equal("Show enlarged", Formen.ZoomWmf.Text)
                      Assert.Equal("Product information", Formen.Hilfe.Text)
                      f.Sprache_D.Checked = True
                      Assert.Equal(0, CInt(Reg.Lesen("Einstellungen", "SpracheNr")))
                      Assert.Equal("Bauteil einfügen", f.mnuDiaEinfügen.Text)
                      Assert.Equal("Sprache", Finden(f, "EinSprache").Text)
                      Assert.Equal("Verzeichnisse", f.SVL_Bezeichnung.HeaderText)
                      Assert.Equal("Vergrößert anzeigen", Formen.ZoomWmf.Text)
                      Assert.Equal("Produktinformation", Formen.Hilfe.Text)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Tile, list and program settings apply at once, are stored and apply again when
    ''' the window opens anew.
    ''' </summary>
    <Fact>
    Public Sub Einstellungen_gespeichert_und_angewendet()
        Dim Ordner = BibliothekAnlegen()
        Ausführen(Sub()
                      For Each Name In {"PfadSpalteEin", "ErweiterteSpaltenEin", "FensterVorne", "BilderVerschieben"}
                          Reg.Schreiben("Einstellungen", Name, False)
                      Next
                      Reg.Schreiben("Einstellungen", "InfoEin", True)
                      Reg.Schreiben("Einstellungen", "ButtonSOBAnzeigen", True)
                  End Sub)
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Assert.False(f.SVL.Columns(1).Visible)
                      Assert.True(f.StartOnlineBibliothek.Visible)
                      f.LVN_PfadSpalteEin.Checked = True
                      f.LSN_ErweiterteSpaltenEin.Checked = True
                      f.PgFensterVordergrund.Checked = True
                      f.DIA_BilderVerschieben.Checked = True
                      f.DIA_InfoEinAus.Checked = False
                      f.PgBeimStartPrüfen.Checked = True
                      f.PgButtonSOBAnzeigen.Checked = False
                      Assert.True(f.SVL.Columns(1).Visible)
                      Assert.True(f.SNL.Columns("SNL_SP5").Visible)
                      Assert.True(f.TopMost)
                      Assert.False(f.StartOnlineBibliothek.Visible)
                      Assert.True(CBool(Reg.Lesen("Einstellungen", "BilderVerschieben")))
                      Assert.False(CBool(Reg.Lesen("Einstellungen", "InfoEin")))
                      Assert.True(CBool(Reg.Lesen("Einstellungen", "BeimStartPrüfen")))
                  End Sub)
        HauptfensterSchließen()
        f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Assert.True(f.SVL.Columns(1).Visible)
                      Assert.True(f.SNL.Columns("SNL_SP5").Visible)
                      Assert.True(f.TopMost)
                      Assert.False(f.StartOnlineBibliothek.Visible)
                      Assert.True(f.DIA_BilderVerschieben.Checked)
                      Assert.False(f.DIA_InfoEinAus.Checked)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Each panel button shows exactly its panel and stores BuS\mnuTsWahl (0 when
    ''' unchecked); collapsing hides the panels and shows the combos; fixing makes the window
    ''' borderless and 16 px wider, and back.
    ''' </summary>
    <Fact>
    Public Sub Werkzeugleiste_Tafeln_erweitern_und_fixieren()
        Ausführen(Sub()
                      Reg.Schreiben("BuS", "mnuTsWahl", 0)
                      Reg.Schreiben("BuS", "TsErw", True)
                      Reg.Schreiben("BuS", "TsFix", False)
                  End Sub)
        Dim f = HauptfensterÖffnen(BibliothekAnlegen())
        Ausführen(Sub()
                      Dim Tafeln = {f.RegPanel, Finden(f, "EinTabPanel"), f.InfoEditPanel, f.InfoPanel}
                      Dim Knöpfe = {f.mnuTsDemo, f.mnuTsEin, f.mnuTsText, f.mnuTsInf}
                      For i = 0 To 3
                          Knöpfe(i).PerformClick()
                          Assert.Equal(i + 1, CInt(Reg.Lesen("BuS", "mnuTsWahl")))
                          For j = 0 To 3
                              Assert.Equal(i = j, Tafeln(j).Visible)
                          Next
                      Next
                      f.mnuTsInf.PerformClick()
                      Assert.Equal(0, CInt(Reg.Lesen("BuS", "mnuTsWahl")))
                      Assert.False(f.InfoPanel.Visible)
                      Dim SC1 = CType(Finden(f, "SC1"), SplitContainer)
                      f.mnuTsErw.PerformClick()
                      Assert.False(CBool(Reg.Lesen("BuS", "TsErw")))
                      Assert.True(SC1.Panel2Collapsed)
                      Assert.True(f.mnuTsSVL.Visible)
                      ' The registration panel expands the bar again.
                      f.mnuTsDemo.PerformClick()
                      Assert.True(CBool(Reg.Lesen("BuS", "TsErw")))
                      Assert.False(SC1.Panel2Collapsed)
                      Dim Breite = f.Width
                      f.mnuTsFix.PerformClick()
                      Assert.True(CBool(Reg.Lesen("BuS", "TsFix")))
                      Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
                      Assert.Equal(Breite + 16, f.Width)
                      f.mnuTsFix.PerformClick()
                      Assert.Equal(FormBorderStyle.Sizable, f.FormBorderStyle)
                      Assert.Equal(Breite, f.Width)
                  End Sub)
    End Sub

    ''' <summary>
    ''' The toolbar help opens a help page (Tag "HILFE"; Mono's engineless WebBrowser
    ''' keeps no Url to tell which); the advertising timer opens the info page (Tag "INFO") and for
    ''' the demo shrinks its interval by 10 minutes down to 10, the registration code keeps it.
    ''' </summary>
    <Fact>
    Public Sub Hilfe_und_Werbung_für_die_Demo()
        WebserverStarten()
        Dim f = HauptfensterÖffnen(BibliothekAnlegen())
        Ausführen(Sub()
                      Dim Hilfe = Global.SelvoTra.My.MyProject.Forms.Hilfe
                      f.mnuTsHilf.PerformClick()
                      Assert.Equal("HILFE", Hilfe.Tag)
                      Assert.True(Hilfe.WebBrowser.ScrollBarsEnabled)
                      ' Online (the internet check answers here), a help page and the info page come from the vendor's server.
                      Using w As New Net.WebClient
                          For Each Seite In {"BuS17/D/beschreibung.htm", "PI/info.html"}
                              Assert.NotEmpty(w.DownloadString("http://www.vendor.example/Info/" & Seite))
                          Next
                      End Using
                      Definitionen.VersionsNr = 0
                      f.TimerWerbung.Interval = 1800000
                      For Each Minuten In {20, 10, 10}
                          f.TimerWerbung_Tick(Nothing, EventArgs.Empty)
                          Assert.Equal(Minuten * 60000, f.TimerWerbung.Interval)
                      Next
                      Assert.Equal("INFO", Hilfe.Tag)
                      Assert.False(Hilfe.WebBrowser.ScrollBarsEnabled)
                      Definitionen.VersionsNr = 1
                      f.TimerWerbung.Interval = 7200000
                      f.TimerWerbung_Tick(Nothing, EventArgs.Empty)
                      Assert.Equal(7200000, f.TimerWerbung.Interval)
                      f.TimerWerbung.Stop()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Bounds and splitters are restored from BuS\L,T,W,H,SD1,SD2, saved on closing and
    ''' restored on the next opening; a window moved within 10 px of the left edge snaps to it.
    ''' </summary>
    <Fact>
    Public Sub Fenster_gespeichert_wiederhergestellt_und_am_Rand_ausgerichtet()
        Dim Ordner = BibliothekAnlegen()
        Ausführen(Sub()
                      For Each Wert In {("L", 200), ("T", 150), ("W", 900), ("H", 600), ("SD1", 500), ("SD2", 100), ("WS", 0), ("mnuTsWahl", 0)}
                          Reg.Schreiben("BuS", Wert.Item1, Wert.Item2)
                      Next
                      ' The toolbar expanded and not fixed, without a panel above the lists.
                      Reg.Schreiben("BuS", "TsErw", True)
                      Reg.Schreiben("BuS", "TsFix", False)
                  End Sub)
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Dim SC1 = CType(Finden(f, "SC1"), SplitContainer)
                      Assert.Equal(New Rectangle(200, 150, 900, 600), f.Bounds)
                      Assert.Equal(500, SC1.SplitterDistance)
                      Assert.Equal(100, f.SC2.SplitterDistance)
                      f.Bounds = New Rectangle(300, 250, 950, 620)
                      SC1.SplitterDistance = 450
                      f.SC2.SplitterDistance = 110
                      f.Left = 5
                      Assert.Equal(0, f.Left)
                  End Sub)
        HauptfensterSchließen()
        Ausführen(Sub()
                      Assert.Equal("0|250|950|620|450|110|0", String.Join("|", {"L", "T", "W", "H", "SD1", "SD2", "WS"}.Select(Function(n) Reg.Lesen("BuS", n))))
                  End Sub)
        f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Assert.Equal(New Rectangle(0, 250, 950, 620), f.Bounds)
                      Assert.Equal(450, CType(Finden(f, "SC1"), SplitContainer).SplitterDistance)
                  End Sub)
    End Sub
End Class
