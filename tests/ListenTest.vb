Public Class ListenTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        HauptfensterSchließen()
    End Sub

    ''' <summary>
    ''' Adds the folder by the folder list's menu, accepting the folder dialog; False when no
    ''' dialog opened.
    ''' </summary>
    Private Function Hinzufügen(f As BuS, Ordner As String) As Boolean
        Dim Offen = False
        Ausführen(Sub()
                      ' The dialog starts at the stored path, here the folder without its separator.
                      Reg.Schreiben("BuS", "SVLhinzuPfad", Ordner.TrimEnd("\"c))
                      BeiDialog = Sub(d)
                                      Offen = True
                                      d.AcceptButton.PerformClick()
                                  End Sub
                      f.mnuSVLhinzu.PerformClick()
                      BeiDialog = Nothing
                  End Sub)
        Return Offen
    End Function

    ''' <summary>
    ''' The folder list shows its rows, as in the standard layout: an earlier test may leave a panel
    ''' open above it or its splitter low, and Mono's grid then fails to remove the current row
    ''' (inside the code's Try).
    ''' </summary>
    Private Sub Standardansicht()
        Ausführen(Sub()
                      Reg.Schreiben("BuS", "mnuTsWahl", 0)
                      Reg.Schreiben("BuS", "TsErw", True)
                      Reg.Schreiben("BuS", "SD2", 120)
                  End Sub)
    End Sub

    ''' <summary>A mouse click on the folder list's row.</summary>
    Private Sub Klicken(f As BuS, Zeile As Integer)
        Dim r = f.SVL.GetCellDisplayRectangle(0, Zeile, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + 2, r.Y + 2, 0)
        Auslösen(f.SVL, "MouseDown", e)
        Auslösen(f.SVL, "MouseUp", e)
    End Sub

    ''' <summary>Makes the cell of the first page current, opens the page menu and clicks the item.</summary>
    Private Sub Menü(f As BuS, Spalte As String, Punkt As ToolStripItem)
        f.SNL.CurrentCell = f.SNL.Rows(0).Cells(Spalte)
        f.mnuSNL.Show(f.SNL, Point.Empty)
        Punkt.PerformClick()
        f.mnuSNL.Close()
    End Sub

    ''' <summary>A folder chosen in the folder dialog stands in the folder list with its page.</summary>
    <Fact>
    Public Sub Ordner_hinzufügen_zeigt_Ordner_mit_Seite()
        Dim f = HauptfensterÖffnen(BibliothekAnlegen())
        Dim Neu = BibliothekAnlegen()
        Assert.True(Hinzufügen(f, Neu))
        Ausführen(Sub()
                      Assert.Equal(2, f.SVL.Rows.Count)
                      Dim z = f.SVL.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("SVL_Pfad").Value = Neu)
                      Assert.Equal(Path.GetFileName(Neu.TrimEnd("\"c)), z.Cells("SVL_Bezeichnung").Value)
                      Assert.Equal("Seite", z.Cells("SVL_SNgewählt").Value)
                      Assert.Equal(Neu, Reg.Lesen("BuS", "SVLhinzuPfad"))
                  End Sub)
    End Sub

    ''' <summary>
    ''' The folder dialog is refused past 2 folders in the demo (Sp.Lv(5)) and past 4
    ''' with a registration code (Sp.Lv(6)); the full version has no limit.
    ''' </summary>
    <Fact>
    Public Sub Ordnerzahl_nach_Version_begrenzt()
        Dim Ordner = BibliothekAnlegen()
        ' Two entries: "Bibliothek|<Ordner>|Seite♪Zweite|<Ordner>|Seite".
        Dim f = HauptfensterÖffnen(Ordner & "|Seite♪Zweite|" & Ordner, 0)
        Meldungen.Clear()
        Assert.False(Hinzufügen(f, BibliothekAnlegen()))
        Ausführen(Sub() Definitionen.VersionsNr = 1)
        Assert.True(Hinzufügen(f, BibliothekAnlegen()))
        Assert.True(Hinzufügen(f, BibliothekAnlegen()))
        Assert.False(Hinzufügen(f, BibliothekAnlegen()))
        Ausführen(Sub() Definitionen.VersionsNr = 2)
        Assert.True(Hinzufügen(f, BibliothekAnlegen()))
        Ausführen(Sub()
                      Assert.Equal(5, f.SVL.Rows.Count)
                      Assert.Equal({Sp.Lv(5), Sp.Lv(6)}, Meldungen)
                  End Sub)
    End Sub

    ''' <summary>
    ''' An entry is removed after the question, a vanished folder clicked is removed after
    ''' its question, folders that vanished are dropped, the standard list comes back, and opening
    ''' the folder in Explorer shows the code's own error message (Explorer is Windows only).
    ''' </summary>
    <Fact>
    Public Sub Ordnerliste_pflegen()
        Dim Ordner = BibliothekAnlegen()
        Dim Weg = Path.Combine(Path.GetTempPath, "SelvoTra.Weg." & Guid.NewGuid.ToString("N")) & "\"
        Standardansicht()
        ' "Bibliothek|<Ordner>|Seite♪Weg|<Weg>|Seite♪Wegzwei|<Weg>|Seite♪Zweite|<Ordner>|Seite", Bibliothek selected.
        Dim f = HauptfensterÖffnen(Ordner & "|Seite♪Weg|" & Weg & "|Seite♪Wegzwei|" & Weg & "|Seite♪Zweite|" & Ordner)
        Dim Namen = Function() f.SVL.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("SVL_Bezeichnung").Value))
        Meldungen.Clear()
        Ausführen(Sub()
                      f.mnuSVLlöschen.PerformClick()
                      Assert.StartsWith(Sp.Lv(4), Meldungen.Single)
                      Assert.Equal({"Weg", "Wegzwei", "Zweite"}, Namen())
                      Klicken(f, 1)
                      Assert.StartsWith("Fehler: Falsches Verzeichnis!", Meldungen.Last)
                      Assert.Equal({"Weg", "Zweite"}, Namen())
                      Assert.Equal("Weg|" & Weg & "|Seite♪Zweite|" & Ordner & "|Seite", Reg.Lesen("BuS", "VerzeichnisListe"))
                      f.mnuSVLNurAktuelle.PerformClick()
                      Assert.Equal({"Zweite"}, Namen())
                      Assert.Equal("Zweite|" & Ordner & "|Seite", Reg.Lesen("BuS", "VerzeichnisListe"))
                      f.mnuSVLStandard.PerformClick()
                      Dim Standard = BsFu.StandardVerzeichnisListeErstellen(Reg.Lesen("Pfad", "Block"))
                      Assert.Equal(Standard, Reg.Lesen("BuS", "VerzeichnisListe"))
                      Assert.Equal({"- DEMO", "- Registriert"}, Namen())
                      f.mnuSVLöffnen.PerformClick()
                      Assert.Equal("Fehler beim Öffnen des Verezeichnisses", Meldungen.Last)
                  End Sub)
    End Sub

    ''' <summary>
    ''' On closing, the folder list is stored from the grid as "Bezeichnung|Pfad|SNgewählt"
    ''' records joined by "♪", in the list's sorted order.
    ''' </summary>
    <Fact>
    Public Sub Ordnerliste_beim_Schließen_gespeichert()
        Dim Ordner = BibliothekAnlegen()
        HauptfensterÖffnen(Ordner & "|Seite♪Archiv|" & Ordner & "|")
        HauptfensterSchließen()
        Ausführen(Sub() Assert.Equal("Archiv|" & Ordner & "|♪Bibliothek|" & Ordner & "|Seite", Reg.Lesen("BuS", "VerzeichnisListe")))
    End Sub

    ''' <summary>
    ''' A new page gets its file, renaming a page in the list moves all its files, a name
    ''' in use is refused (Sp.Ln(14)) and a cleared one put back, deleting a page removes its files
    ''' after Yes, not after No; a rename that fails keeps the file and the lists working.
    ''' </summary>
    <Fact>
    Public Sub Seite_anlegen_umbenennen_löschen()
        Dim Ordner = BibliothekAnlegen()
        Dim f = HauptfensterÖffnen(Ordner)
        Meldungen.Clear()
        Ausführen(Sub()
                      f.mnuListeNeueSeiteErstellen.PerformClick()
                      Dim Neu = Sp.Ln(15) & "0"
                      Assert.True(File.Exists(Ordner & "AskPbl_" & Neu & "_.TXT"))
                      Assert.Equal(2, f.SNL.Rows.Count)
                      For Each Name In {"Neu", Neu, ""}
                          f.SNL.CurrentCell = f.SNL.Rows(0).Cells("SNL_SP1") ' "Seite", then "Neu"
                          f.mnuListeUmbenennen.PerformClick()
                          f.SNL.EditingControl.Text = Name
                          f.SNL.EndEdit()
                      Next
                      Assert.Equal(Sp.Ln(14), Meldungen.Single)
                      Assert.Equal("Neu", f.SNL.Rows(0).Cells("SNL_SP1").Value)
                      Assert.Empty(Directory.GetFiles(Ordner, "AskPbl_Seite_*"))
                      Assert.Equal(5, Directory.GetFiles(Ordner, "AskPbl_Neu_*").Length)
                      ' No keeps the page, and the page list still answers a click.
                      Antworten.Enqueue(DialogResult.No)
                      f.mnuListeSeiteLöschen.PerformClick()
                      f.SNL.CurrentCell = f.SNL.Rows(1).Cells("SNL_SP1")
                      Assert.Equal(Neu, f.SVL.Rows(0).Cells("SVL_SNgewählt").Value)
                      f.SNL.CurrentCell = f.SNL.Rows(0).Cells("SNL_SP1")
                      f.mnuListeSeiteLöschen.PerformClick()
                      Assert.Empty(Directory.GetFiles(Ordner, "AskPbl_Neu_*"))
                      Assert.Equal(Neu, f.SNL.Rows.Cast(Of DataGridViewRow).Single.Cells("SNL_SP1").Value)
                      Assert.Equal(Neu, f.SVL.Rows(0).Cells("SVL_SNgewählt").Value)
                      Assert.Equal("Bibliothek", f.SVL.Rows(0).Cells("SVL_Bezeichnung").Value)
                      ' A name too long for a file name fails at the page's file.
                      Dim Zahl = Meldungen.Count
                      f.mnuListeUmbenennen.PerformClick()
                      f.SNL.EditingControl.Text = New String("x"c, 300)
                      f.SNL.EndEdit()
                      Assert.Equal(Zahl + 1, Meldungen.Count)
                      Assert.True(File.Exists(Ordner & "AskPbl_" & Neu & "_.TXT"))
                      f.LG_Wert.Value = 7
                      Assert.Equal(7, CInt(Reg.Lesen("BuS", "LG")))
                  End Sub)
    End Sub

    ''' <summary>
    ''' An option by cell click and one by context menu, columns and angle by context
    ''' menu and all columns on/off; each change is written to the page file.
    ''' </summary>
    <Fact>
    Public Sub Seitenoptionen_in_Seitendatei_geschrieben()
        Dim Ordner = BibliothekAnlegen()
        Ausführen(Sub() Reg.Schreiben("Einstellungen", "ErweiterteSpaltenEin", False))
        Dim f = HauptfensterÖffnen(Ordner)
        Dim Zeile = Function(n As Integer) File.ReadAllLines(Ordner & "AskPbl_Seite_.TXT")(n)
        Ausführen(Sub()
                      Menü(f, "SNL_SP1", f.mnuAlleSpaltenEin)
                      Assert.True(f.SNL.Columns("SNL_SP8").Visible)
                      Dim Spalte = f.SNL.Columns("SNL_SP2").Index
                      f.SNL.CurrentCell = f.SNL.Rows(0).Cells(Spalte)
                      Auslösen(f.SNL, "CellClick", New DataGridViewCellEventArgs(Spalte, 0))
                      Assert.Equal("True", Zeile(2))
                      Menü(f, "SNL_SP1", f.mnuSeiteOpX)
                      Assert.Equal("True", Zeile(9))
                      ' Mono keeps the page row the program selected whole on any click into it (SelectedCells(0)
                      ' stays SP1); a new page takes that selection from "Seite".
                      f.mnuListeNeueSeiteErstellen.PerformClick()
                      Menü(f, "SNL_SP5", f.mnuSeite4)
                      Assert.Equal("4", Zeile(5))
                      Menü(f, "SNL_SP8", f.mnuSeite3)
                      Assert.Equal("90", Zeile(8))
                      Menü(f, "SNL_SP1", f.mnuAlleSpaltenEin)
                      Assert.False(f.SNL.Columns("SNL_SP8").Visible)
                      Assert.Equal(False, Reg.Lesen("Einstellungen", "ErweiterteSpaltenEin"))
                  End Sub)
    End Sub

    ''' <summary>
    ''' New pages are refused past 2 in the demo and past 4 with a registration code
    ''' (Sp.Ln(26)); a new page gets 2, 4 or 6 columns and rows by version.
    ''' </summary>
    <Fact>
    Public Sub Seitenzahl_nach_Version_begrenzt()
        Dim Ordner = BibliothekAnlegen()
        Dim f = HauptfensterÖffnen(Ordner, 0)
        Meldungen.Clear()
        Ausführen(Sub()
                      For Each v In {0, 0, 1, 1, 1, 2}
                          Definitionen.VersionsNr = v
                          f.mnuListeNeueSeiteErstellen.PerformClick()
                      Next
                      Assert.Equal(5, f.SNL.Rows.Count)
                      Assert.Equal({Sp.Ln(26), Sp.Ln(26)}, Meldungen)
                      Assert.Equal({"2", "4", "4", "6"}, {0, 1, 2, 3}.Select(Function(n) File.ReadAllLines(Ordner & "AskPbl_" & Sp.Ln(15) & n & "_.TXT")(5)))
                  End Sub)
    End Sub

    ''' <summary>
    ''' A page file of 7 lines, as a new page is written, reads with SP7 "true", SP8 "0"
    ''' and SP9 False.
    ''' </summary>
    <Fact>
    Public Sub Seitendatei_mit_fehlenden_Zeilen()
        Dim f = HauptfensterÖffnen(BibliothekAnlegen("False|False|False|2|2"))
        Ausführen(Sub()
                      Dim z = f.SNL.Rows(0)
                      Assert.Equal("true", z.Cells("SNL_SP7").Value)
                      Assert.Equal("0", z.Cells("SNL_SP8").Value)
                      Assert.Equal(False, z.Cells("SNL_SP9").Value)
                  End Sub)
    End Sub
    ''' <summary>
    ''' The window opens on the stored folder and page with that page's grid; the
    ''' toolbar's folder and page combos switch back and forth, and so does a click on a folder row.
    ''' </summary>
    <Fact>
    Public Sub Ordner_und_Seite_wechseln()
        Dim Erster = BibliothekAnlegen()
        ' The second folder: the page "Blatt" of 2 x 2 tiles before the stored page "Seite" of 4 x 4.
        Dim Zweiter = BibliothekAnlegen("False|False|False|4|4|False|0|False")
        File.WriteAllLines(Zweiter & "AskPbl_Blatt_.TXT", "Blatt|01.01.2017|False|False|False|2|2|False|0|False".Split("|"c))
        Standardansicht()
        ' A second folder record rides on the folder argument.
        Dim f = HauptfensterÖffnen(Erster & "|Seite♪Zweite|" & Zweiter, Index:=1)
        Ausführen(Sub()
                      Assert.Equal("Zweite", f.SVL.SelectedRows.Cast(Of DataGridViewRow).Single.Cells("SVL_Bezeichnung").Value)
                      Assert.Equal("Seite", f.SNL.SelectedCells.Cast(Of DataGridViewCell).Single.Value)
                      Assert.Equal(Zweiter & "AskPbl_Seite_00003", f.PB4.Tag)
                      f.mnuTsSNL.SelectedIndex = f.mnuTsSNL.Items.IndexOf("Blatt")
                      Assert.Equal(Zweiter & "AskPbl_Blatt_00000", f.PB1.Tag)
                      f.mnuTsSNL.SelectedIndex = f.mnuTsSNL.Items.IndexOf("Seite")
                      Assert.Equal(Zweiter & "AskPbl_Seite_00000", f.PB1.Tag)
                      f.mnuTsSVL.SelectedIndex = f.mnuTsSVL.Items.IndexOf("Bibliothek")
                      Assert.Equal(Erster & "AskPbl_Seite_00000", f.PB1.Tag)
                      f.mnuTsSVL.SelectedIndex = f.mnuTsSVL.Items.IndexOf("Zweite")
                      Assert.Equal({"Blatt", "Seite"}, f.mnuTsSNL.Items.Cast(Of String))
                      Assert.Equal(Zweiter & "AskPbl_Seite_00000", f.PB1.Tag)
                      Klicken(f, 0)
                      Assert.Equal("Bibliothek", f.SVL.SelectedRows.Cast(Of DataGridViewRow).Single.Cells("SVL_Bezeichnung").Value)
                      Assert.Equal(Erster & "AskPbl_Seite_00000", f.PB1.Tag)
                  End Sub)
    End Sub
End Class
