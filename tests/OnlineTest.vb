Imports System.Reflection

Public Class OnlineTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        HauptfensterSchließen()
    End Sub

    ''' <summary>
    ''' The update check's result: under Mono UpdateBeschreibung keeps no DocumentText, so the
    ''' private PrüfenUpdate is asked for it.
    ''' </summary>
    Private Shared Function UpdateGefunden(f As BuS) As Boolean
        Return CBool(GetType(BuS).GetMethod("PrüfenUpdate", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {True}))
    End Function

    ''' <summary>
    ''' "check now" reads the vendor's update file and stores the date of the check.
    ''' </summary>
    <Fact>
    Public Sub Update_jetzt_prüfen_findet_neue_Version()
        WebserverStarten()
        ' The settings panel on its update tab, where the button is.
        Ausführen(Sub()
                      Reg.Schreiben("BuS", "TsErw", True)
                      Reg.Schreiben("BuS", "mnuTsWahl", 2)
                      Reg.Schreiben("Einstellungen", "TabIndex", 5)
                  End Sub)
        Dim f = HauptfensterÖffnen(BibliothekAnlegen())
        Ausführen(Sub()
                      Reg.Schreiben("Update", "Datum", "")
                      f.UpdateDatenEinmalPrüfen.PerformClick()
                      Assert.NotEqual("", Reg.Lesen("Update", "Datum"))
                  End Sub)
    End Sub

    ''' <summary>
    ''' A newer major, minor, build or revision part is an update; the same version or
    ''' an update file without a version is none.
    ''' </summary>
    <Fact>
    Public Sub Versionsvergleich_über_vier_Stellen()
        Dim Ordner = BibliothekAnlegen()
        Dim f = HauptfensterÖffnen(Ordner)
        Dim Url = Definitionen.UrlDatenPfad2
        Ausführen(Sub()
                      Try
                          Definitionen.UrlDatenPfad2 = "file://" & Ordner.Replace("\", "/")
                          ' The installed version, one part raised at a time.
                          Const Installiert = "17.0.0.0"
                          Dim Teile = Installiert.Split("."c).Select(Function(t) CInt(t)).ToArray
                          Dim Versionen As New List(Of String) From {Installiert, ""}
                          For k = 0 To 3
                              Versionen.Add(String.Join(".", Teile.Select(Function(t, i) If(i = k, t + 1, t))))
                          Next
                          For Each Version In Versionen
                              File.WriteAllText(Ordner & "BuS.Info", Version & vbCrLf & "a" & vbCrLf & "b" & vbCrLf & "c" & vbCrLf & "d")
                              Assert.Equal(Version <> "" And Version <> Installiert, UpdateGefunden(f))
                          Next
                      Finally
                          Definitionen.UrlDatenPfad2 = Url
                      End Try
                  End Sub)
    End Sub

    ''' <summary>
    ''' The online library lists the vendor's folders and a folder's files, downloads
    ''' them into Block\&lt;folder&gt;\ and adds the folder with its page to the folder list; the
    ''' demo's third folder is refused before anything is downloaded, a folder already listed is not.
    ''' </summary>
    <Fact>
    Public Sub Online_Bibliothek_lädt_Verzeichnis_herunter()
        WebserverStarten()
        Ausführen(Sub() Reg.Schreiben("Einstellungen", "ButtonSOBAnzeigen", True))
        Dim f = HauptfensterÖffnen(BibliothekAnlegen() & "|Seite♪Zweite|" & BibliothekAnlegen(), 0)
        Dim Block = Path.Combine(Path.GetTempPath, "SelvoTra.Block." & Guid.NewGuid.ToString("N")) & "\"
        Dim Dateien As New List(Of String), Status = "", Verweigert = False
        Ausführen(Sub()
                      Reg.Schreiben("Pfad", "Block", Block)
                      ' Posted to the dialog, so that the refusal's message box gets its answer.
                      BeiDialog = Sub(d) d.BeginInvoke(New MethodInvoker(
                          Sub()
                              Dim o = CType(d, OnlineBibliothek)
                              Try
                                  o.Verzeichnisse.SelectedItem = "Flansche"
                                  Dateien.AddRange(o.Dateien.Items.Cast(Of String))
                                  o.Herunterladen.PerformClick()
                                  Verweigert = Meldungen.SequenceEqual({Sp.Lv(5)}) And Not Directory.Exists(Block & "Flansche")
                                  Definitionen.VersionsNr = 2
                                  o.Herunterladen.PerformClick()
                                  Definitionen.VersionsNr = 0
                                  o.Herunterladen.PerformClick()
                                  Status = o.Status.Text
                              Finally
                                  o.Schließen.PerformClick()
                              End Try
                          End Sub))
                      Meldungen.Clear()
                      f.StartOnlineBibliothek.PerformClick()
                      Assert.True(Verweigert)
                      Assert.Equal(Sp.OB(6), Status)
                      Assert.Equal({Sp.Lv(5)}, Meldungen)
                      Assert.Equal(4, Dateien.Count)
                      For Each Datei In Dateien
                          Assert.True(File.Exists(Block & "Flansche\" & Datei), Datei)
                      Next
                      ' The folder downloaded again is the one selected.
                      Dim Zeile = f.SVL.SelectedRows.Cast(Of DataGridViewRow).Single
                      Assert.Equal(Block & "Flansche\", Zeile.Cells("SVL_Pfad").Value)
                      Assert.Equal("Flansche", Zeile.Cells("SVL_Bezeichnung").Value)
                      Assert.Equal("Flansche", Zeile.Cells("SVL_SNgewählt").Value)
                  End Sub)
    End Sub
End Class
