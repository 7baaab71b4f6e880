Public Class BilderTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        HauptfensterSchließen()
    End Sub

    ''' <summary>The program's placeholder picture with another width, so that pictures can be told apart.</summary>
    Private Shared Sub Bild(Datei As String, Breite As Integer)
        Dim b = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Error.wmf"))
        b(10) = CByte(Breite Mod 256) : b(11) = CByte(Breite \ 256)
        File.WriteAllBytes(Datei, b)
    End Sub

    ''' <summary>
    ''' A click selects a tile, hovering over it shows the first field of its .INFO, and
    ''' the zoom window shows the selected tile's picture and follows the selection.
    ''' </summary>
    <Fact>
    Public Sub Kachel_wählen_Infotext_beim_Überfahren_und_Zoom()
        Dim Ordner = BibliothekAnlegen()
        Bild(Ordner & "AskPbl_Seite_00001.WMF", 500)
        File.WriteAllText(Ordner & "AskPbl_Seite_00001.INFO", "Flansch|4711|DN50")
        Ausführen(Sub() Reg.Schreiben("Einstellungen", "InfoEin", True))
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Dim Zoom = Global.SelvoTra.My.MyProject.Forms.ZoomWmf
                      Auslösen(f.PB2, "Click", EventArgs.Empty)
                      Assert.Same(f.PB2, f.DiaSelectObj)
                      Auslösen(f.PB2, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                      Assert.True(f.SLD_InfoText.Visible)
                      Assert.Equal("Flansch", f.SLD_InfoText.Text)
                      ' A tile without .INFO hides the hover text.
                      Auslösen(f.PB1, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                      Assert.False(f.SLD_InfoText.Visible)
                      f.mnuDiaZoom.PerformClick()
                      Assert.True(Zoom.Visible)
                      Assert.Equal(500, Zoom.Bild.Image.Width)
                      Auslösen(f.PB1, "Click", EventArgs.Empty)
                      Assert.Equal(1000, Zoom.Bild.Image.Width)
                      Zoom.Close()
                  End Sub)
    End Sub

    ''' <summary>
    ''' A .WMF without .DWG or .ASK shows the program's ErrorDWG picture, a .DWG without
    ''' .WMF its ErrorWMF picture (both read from Pfad\App; here told apart by their widths); a
    ''' rebuilt page releases the pictures it replaces.
    ''' </summary>
    <Fact>
    Public Sub Unvollständige_Kacheln_zeigen_Fehlerbilder()
        Dim Ordner = BibliothekAnlegen()
        Dim App = Ordner & "App\"
        Directory.CreateDirectory(App)
        Bild(App & "ErrorDWG.wmf", 500)
        Bild(App & "ErrorWMF.wmf", 250)
        File.Copy(Ordner & "AskPbl_Seite_00000.WMF", Ordner & "AskPbl_Seite_00002.WMF")
        File.Copy(Ordner & "AskPbl_Seite_00000.DWG", Ordner & "AskPbl_Seite_00003.DWG")
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Reg.Schreiben("Pfad", "App", App)
                      Dim Alt = f.PB1.Image
                      ' The folder already listed: the page is shown again.
                      f.SeitenVerzeichnisHinzu(Ordner.TrimEnd("\"c))
                      Assert.Throws(Of ArgumentException)(Function() Alt.Width)
                      Assert.Equal(500, f.PB9.Image.Width)
                      Assert.Equal(250, f.PB10.Image.Width)
                      Assert.Equal(1000, f.PB1.Image.Width)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Dragging starts only when moving is allowed; a filled tile refuses the drop, an
    ''' empty one, here the last of an 8 x 8 page, takes it and the tile's four files are renamed into it.
    ''' </summary>
    <Fact>
    Public Sub Kachel_verschieben_auf_leere_Kachel()
        Dim Ordner = BibliothekAnlegen("False|False|False|8|8|False|0|False")
        Dim Von = Ordner & "AskPbl_Seite_00000", Nach = Ordner & "AskPbl_Seite_00063"
        File.WriteAllText(Von & ".ASK", "AC1015")
        File.WriteAllText(Von & ".INFO", "Flansch")
        Ausführen(Sub() Reg.Schreiben("Einstellungen", "BilderVerschieben", False))
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Auslösen(f.PB1, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, 5, 0))
                      Assert.Null(f.DiaMoveObj)
                      ' Allowed, PB_MouseMove records the tile and starts DoDragDrop, which waits
                      ' for a real mouse; the drop is raised here instead.
                      f.DiaMoveObj = f.PB1
                      Dim Ziehen As New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Move, DragDropEffects.None)
                      Auslösen(f.PB2, "DragOver", Ziehen)
                      Assert.Equal(DragDropEffects.None, Ziehen.Effect)
                      Auslösen(f.PB2, "DragDrop", Ziehen)
                      Assert.True(File.Exists(Von & ".WMF"))
                      ' Windows raises the drag events only on a control that allows dropping.
                      Assert.True(f.PB64.AllowDrop)
                      Auslösen(f.PB64, "DragOver", Ziehen)
                      Assert.Equal(DragDropEffects.Move, Ziehen.Effect)
                      Auslösen(f.PB64, "DragDrop", Ziehen)
                      Assert.Null(f.PB1.Image)
                      Assert.NotNull(f.PB64.Image)
                      Assert.Same(f.PB64, f.DiaSelectObj)
                      For Each Endung In {".DWG", ".ASK", ".INFO", ".WMF"}
                          Assert.False(File.Exists(Von & Endung))
                          Assert.True(File.Exists(Nach & Endung))
                      Next
                  End Sub)
    End Sub

    ''' <summary>Deleting a tile asks first; No keeps its files, Yes removes all of them.</summary>
    <Fact>
    Public Sub Kachel_löschen_nach_Rückfrage()
        Dim Ordner = BibliothekAnlegen()
        Dim Kachel = Ordner & "AskPbl_Seite_00001"
        File.WriteAllText(Kachel & ".INFO", "Flansch")
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Auslösen(f.PB2, "Click", EventArgs.Empty)
                      Antworten.Enqueue(DialogResult.No)
                      f.mnuDiaLöschen.PerformClick()
                      Assert.Equal(Sp.Dia(4), Meldungen.Last)
                      Assert.True(File.Exists(Kachel & ".WMF"))
                      f.mnuDiaLöschen.PerformClick()
                      For Each Endung In {".WMF", ".ASK", ".INFO"}
                          Assert.False(File.Exists(Kachel & Endung))
                      Next
                      Assert.Null(f.PB2.Image)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Edited info fields are saved after the question as Text|Nr|Maß in the tile's
    ''' .INFO and read back; next/previous skip empty tiles and wrap round.
    ''' </summary>
    <Fact>
    Public Sub Infotext_sichern_lesen_und_blättern()
        Dim Ordner = BibliothekAnlegen()
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Auslösen(f.PB1, "Click", EventArgs.Empty)
                      f.InfoEditTeileText.Text = "Flansch"
                      f.InfoEditTeileNr.Text = "4711"
                      f.InfoEditTeileMaß.Text = "DN50"
                      f.mnuTeSichern.PerformClick()
                      Assert.Equal(Sp.Te(8), Meldungen.Last)
                      Assert.Equal("Flansch|4711|DN50", File.ReadAllText(Ordner & "AskPbl_Seite_00000.INFO"))
                      f.mnuTeNext.PerformClick()
                      Assert.Same(f.PB2, f.DiaSelectObj)
                      Assert.Equal("", f.InfoEditTeileNr.Text)
                      f.mnuTeNext.PerformClick()
                      Assert.Same(f.PB1, f.DiaSelectObj)
                      Assert.Equal("Flansch", f.InfoEditTeileText.Text)
                      Assert.Equal("4711", f.InfoEditTeileNr.Text)
                      Assert.Equal("DN50", f.InfoEditTeileMaß.Text)
                      f.mnuTeBack.PerformClick()
                      Assert.Same(f.PB2, f.DiaSelectObj)
                  End Sub)
    End Sub

    ''' <summary>
    ''' Leaving a changed text answered No discards it; copy and paste carry the fields
    ''' to another tile; delete removes its .INFO; the variable list button without PM mechanical
    ''' shows its hint.
    ''' </summary>
    <Fact>
    Public Sub Infotext_verwerfen_kopieren_einfügen_löschen()
        Dim Ordner = BibliothekAnlegen()
        Dim Info0 = Ordner & "AskPbl_Seite_00000.INFO", Info1 = Ordner & "AskPbl_Seite_00001.INFO"
        File.WriteAllText(Info0, "Flansch|4711|DN50")
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Auslösen(f.PB1, "Click", EventArgs.Empty)
                      f.InfoEditTeileText.Text = "geändert"
                      Antworten.Enqueue(DialogResult.No)
                      Auslösen(f.PB2, "Click", EventArgs.Empty)
                      Assert.Equal(Sp.Te(8), Meldungen.Last)
                      Assert.Equal("Flansch|4711|DN50", File.ReadAllText(Info0))
                      Auslösen(f.PB1, "Click", EventArgs.Empty)
                      Assert.Equal("Flansch", f.InfoEditTeileText.Text)
                      f.mnuTeKopieren.PerformClick()
                      Auslösen(f.PB2, "Click", EventArgs.Empty)
                      f.mnuTeEinfügen.PerformClick()
                      f.mnuTeSichern.PerformClick()
                      Assert.Equal("Flansch|4711|DN50", File.ReadAllText(Info1))
                      f.mnuTeLöschen.PerformClick()
                      Assert.Equal(Sp.Te(10), Meldungen.Last)
                      Assert.False(File.Exists(Info1))
                      Assert.Equal("", f.InfoEditTeileText.Text)
                      f.mnuTeRefListe.PerformClick()
                      Assert.Equal(Sp.BuS(2), Meldungen.Last)
                  End Sub)
    End Sub
End Class
