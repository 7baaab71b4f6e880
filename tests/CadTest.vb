Imports BricscadApp
Imports BricscadDb

Public Class CadTest
    Implements IDisposable

    Private f As BuS
    Private App As AcadApplication

    Public Sub Dispose() Implements IDisposable.Dispose
        HauptfensterSchließen()
        Beenden()
    End Sub

    ''' <summary>BricsCAD ends: the stand-in's GetObject finds no running application.</summary>
    Private Shared Sub Beenden()
        GetType(AcadApplication).GetField("Laufend", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, Nothing)
    End Sub

    ''' <summary>Main window on a new library, BricsCAD V17 chosen; Läuft: a running BricsCAD with one drawing.</summary>
    Private Function Öffnen(Optional Zeilen As String = "False|False|False|2|2|False|0|False", Optional VersionsNr As Short = 2, Optional Läuft As Boolean = True) As String
        Dim Ordner = BibliothekAnlegen(Zeilen)
        f = HauptfensterÖffnen(Ordner, VersionsNr)
        Ausführen(Sub()
                      Reg.Schreiben("CAD", "BcadVersion", 0)
                      Definitionen.BCadVersion = 0
                      Meldungen.Clear()
                  End Sub)
        App = New AcadApplication
        If Not Läuft Then Beenden()
        Return Ordner
    End Function

    Private Function Verlauf() As String
        Return String.Join(vbLf, App.ActiveDocument.Verlauf)
    End Function

    ''' <summary>
    ''' Without BricsCAD the menu button says so; "BricsCAD starten" makes the running
    ''' application with a drawing; the menu button then writes the .mns, whose button starts the
    ''' program beside it, and loads it.
    ''' </summary>
    <Fact>
    Public Sub BricsCAD_starten_und_Menü_laden()
        Öffnen(Läuft:=False)
        Ausführen(Sub()
                      Dim Daten = Reg.Lesen("Pfad", "AppDataPfad")
                      For Each Datei In {"BuS_Manger16.mns", "ASK_BUS_START.bmp"}
                          File.Delete(Daten & Datei)
                      Next
                      f.EinstellungenÖffnen()
                      f.CAD_Menü.PerformClick()
                      Assert.Contains(Sp.BuS(7), Meldungen)
                      f.CAD_Start.PerformClick()
                      Assert.Contains(Sp.BuS(11), Meldungen)
                      Assert.Equal(2S, CAD.ObjektSuchen)
                      App = BCadObj
                      f.CAD_Menü.PerformClick()
                      Assert.Contains(Sp.CAD(44), Meldungen)
                      Dim Mns = File.ReadAllText(Daten & "BuS_Manger16.mns")
                      Assert.Contains("***MENUGROUP=BuS_Manger", Mns)
                      Assert.True(File.Exists(Text.RegularExpressions.Regex.Match(Mns, "\(startapp""([^""]+)""").Groups(1).Value))
                      Assert.Contains("""ASK_BUS_START.bmp""", Mns)
                      Assert.True(File.Exists(Daten & "ASK_BUS_START.bmp"))
                  End Sub)
        Assert.Contains("(command""_MENULOAD""""", Verlauf)
        Assert.Equal("BuS_Manger", App.MenuGroups.Item(0).Name)
    End Sub

    ''' <summary>
    ''' Inserting a tile sends _insert with its path, the scale and the page's angle with
    ''' ATTREQ 0 and INSUNITS from the setting, restores ATTREQ, makes a frozen layer 0 current, and
    ''' with the page's 3D option turns the inserted block into one solid of height LG, the inner piece
    ''' cut out, with the part number; an outer contour that makes no region is reported.
    ''' </summary>
    <Fact>
    Public Sub Einfügen_macht_Körper_mit_Teilenummer()
        Dim Ordner = Öffnen("False|True|True|2|2|False|90|False")
        File.WriteAllText(Ordner & "AskPbl_Seite_00000.INFO", "Flansch|4711|DN50")
        Dim Doc = App.ActiveDocument
        Doc.ModelSpace.Add(New AcadBlockReference("Teil", {New AcadLWPolyline(True, New AcadLine, New AcadLine) With {.Layer = "Teil_01"}, New AcadCircle With {.Layer = "Teil_02"}}))
        Doc.Layers.Item("0").Freeze = True
        Doc.SetVariable("CLAYER", "Teil")
        Dim Attreq As Object = Nothing
        AddHandler App.EndLisp, Sub() Attreq = Doc.GetVariable("ATTREQ")
        Ausführen(Sub()
                      Reg.Schreiben("CAD", "InsUnits", 0)
                      Reg.Schreiben("Einstellungen", "Layer0", True)
                      f.ScaleW.Value = 2.5D
                      f.LG_Wert.Value = 30
                      Auslösen(f.PB1, "Click", EventArgs.Empty)
                      f.mnuDiaEinfügen.PerformClick()
                  End Sub)
        Assert.Contains("(command""_insert""""" & Ordner.Replace("\", "/") & "AskPbl_Seite_00000.DWG""""\\"" 2.5 2.5 90)", Verlauf)
        Assert.Equal(0, CInt(Attreq))
        Assert.Equal(1, CInt(Doc.GetVariable("ATTREQ")))
        Assert.Equal(0, CInt(Doc.GetVariable("INSUNITS")))
        Dim Körper = Assert.IsType(Of Acad3DSolid)(Doc.ModelSpace.Item(Doc.ModelSpace.Count - 1))
        Assert.Equal(1, Doc.ModelSpace.Count)
        Assert.Equal("Teil_01", Körper.Layer)
        Assert.Equal(30.0, Körper.Height)
        Assert.Equal("Teil_02", Körper.Abgezogen.Single.Profile.Kurven.Single.Layer)
        Assert.Equal(New Object() {"ASK_PM_TEILE_NR", "4711", "DN50", 30.0, 0.0, 0.0}, CType(Körper.XDataValue, Object()))
        Assert.Equal("0", Doc.GetVariable("CLAYER"))
        Assert.False(Doc.Layers.Item("0").Freeze)
        Doc.ModelSpace.Add(New AcadBlockReference("Leer", {New AcadLWPolyline(True) With {.Layer = "Teil_01"}}))
        Ausführen(Sub() f.mnuDiaEinfügen.PerformClick())
        Assert.Contains(Meldungen, Function(m) m.Contains("Umwandeln2Din3D"))
    End Sub

    ''' <summary>
    ''' A full version turns a tile with only .ASK into a temporary .DWG (version bytes
    ''' from byte 9, last byte from byte 3), inserts and deletes it; byte 10 of 18 or more is refused, a
    ''' missing .ASK reported, and both leave ATTREQ and the status line as they were.
    ''' </summary>
    <Fact>
    Public Sub ASK_Feld_wird_umgewandelt_oder_abgelehnt()
        Dim Ordner = Öffnen()
        Dim Ask = Ordner & "AskPbl_Seite_00001.ASK"
        Dim Dwg = Ordner & "AskPbl_Seite_00001.DWG"
        Dim Bytes As Byte() = Nothing
        AddHandler App.EndLisp, Sub() If File.Exists(Dwg) Then Bytes = File.ReadAllBytes(Dwg)
        For Each Fall In {({0, 49}), ({1, 52}), ({2, 55})}
            File.WriteAllBytes(Ask, {1, 2, 3, 4, 5, 6, 7, 8, 9, CByte(Fall(0)), 17, 12, 13})
            Ausführen(Sub()
                          Auslösen(f.PB2, "Click", EventArgs.Empty)
                          f.mnuTsOK.PerformClick()
                      End Sub)
            Assert.Equal(New Byte() {65, 67, 49, 48, 50, CByte(Fall(1)), 0, 0, 0, 0, 0, 12, 4}, Bytes)
            Assert.False(File.Exists(Dwg))
        Next
        Assert.Contains(Dwg.Replace("\", "/") & """""\\""", Verlauf)
        Dim Gesendet = App.ActiveDocument.Verlauf.Count
        File.WriteAllBytes(Ask, {1, 2, 3, 4, 5, 6, 7, 8, 9, 0, 18, 12, 13})
        Ausführen(Sub() f.mnuTsOK.PerformClick())
        Assert.Contains(Sp.CAD(38), Meldungen)
        Assert.Equal(Gesendet, App.ActiveDocument.Verlauf.Count)
        Assert.True(File.Exists(Ask))
        Dim Doc = App.ActiveDocument
        Assert.Equal(1, CInt(Doc.GetVariable("ATTREQ")))
        Assert.Equal("", Doc.GetVariable("MODEMACRO"))
        File.Delete(Ask)
        Ausführen(Sub() f.mnuTsOK.PerformClick())
        Assert.Contains(Meldungen, Function(m) m.Contains(Sp.BuS(0) & " #1"))
        Assert.Equal(1, CInt(Doc.GetVariable("ATTREQ")))
    End Sub

    ''' <summary>
    ''' Without the full version a tile with only .ASK is refused and a .DWG insert gets
    ''' the hyperlink.
    ''' </summary>
    <Fact>
    Public Sub Ohne_Vollversion_kein_ASK_aber_Hyperlink()
        Öffnen(VersionsNr:=1)
        Dim Teil As New AcadBlockReference("Teil", {})
        App.ActiveDocument.ModelSpace.Add(Teil)
        Ausführen(Sub()
                      Auslösen(f.PB2, "Click", EventArgs.Empty)
                      f.mnuTsOK.PerformClick()
                      Assert.Contains(Sp.Fe(6), Meldungen)
                      Assert.Equal(1, CInt(App.ActiveDocument.GetVariable("ATTREQ")))
                      Assert.Equal("", App.ActiveDocument.GetVariable("MODEMACRO"))
                      Assert.Throws(Of ArgumentOutOfRangeException)(Function() Teil.Hyperlinks.Item(0))
                      Auslösen(f.PB1, "Click", EventArgs.Empty)
                      f.mnuTsOK.PerformClick()
                  End Sub)
        Assert.Equal("http://www.muster-technik.example", Teil.Hyperlinks.Item(0).URL)
    End Sub

    ''' <summary>
    ''' Creating a block into an empty tile sends the BS_MakeBlock Lisp with wblock of the
    ''' tile's .DWG and WMFOUT of its .Wmf, then runs it.
    ''' </summary>
    <Fact>
    Public Sub Leeres_Feld_erstellt_Block()
        Dim Ordner = Öffnen()
        Ausführen(Sub()
                      Auslösen(f.PB9, "Click", EventArgs.Empty)
                      f.mnuDiaErstellen.PerformClick()
                  End Sub)
        Dim Weg = Ordner.Replace("\", "/") & "AskPbl_Seite_00002"
        Assert.Contains("(command""_wblock"" """ & Weg & ".DWG"" """"", Verlauf)
        Assert.Contains("(COMMAND""_WMFOUT""""" & Weg & ".Wmf"")", Verlauf)
        Assert.Equal("(BS_MakeBlock) ", App.ActiveDocument.Verlauf.Last)
    End Sub

    ''' <summary>A tile's drawing opens in BricsCAD; a missing .DWG is reported.</summary>
    <Fact>
    Public Sub Zeichnung_des_Feldes_öffnen()
        Öffnen()
        Ausführen(Sub()
                      Auslösen(f.PB1, "Click", EventArgs.Empty)
                      f.mnuDiaÖffnen.PerformClick()
                      Assert.Equal(2, App.Documents.Count)
                      Assert.Equal("AskPbl_Seite_00000.DWG", App.ActiveDocument.Name)
                      Auslösen(f.PB2, "Click", EventArgs.Empty)
                      f.mnuDiaÖffnen.PerformClick()
                      Assert.Equal(2, App.Documents.Count)
                      Assert.StartsWith(Sp.Fe(8), Meldungen.Single)
                  End Sub)
    End Sub

    ''' <summary>New drawing from the template, then purge and audit of the drawing.</summary>
    <Fact>
    Public Sub Neue_Zeichnung_und_Bereinigen()
        Öffnen()
        Ausführen(Sub()
                      f.mnuTsNeu.PerformClick()
                      Assert.Equal(2, App.Documents.Count)
                      Assert.Contains(Sp.Ts(11), Meldungen)
                      f.mnuTsBereinig.PerformClick()
                      Assert.Contains(Sp.Ts(13), Meldungen)
                  End Sub)
        Assert.Contains("(command""_purge""""_ALL""""*""""_N""""_AUDIT""""_Y""""_zoom""""_E"") ", App.ActiveDocument.Verlauf)
    End Sub

    ''' <summary>Measuring takes the distance of two points into LG, at most its Maximum.</summary>
    <Fact>
    Public Sub Länge_messen_begrenzt()
        Öffnen("False|True|False|2|2|False|0|False")
        Dim Eingaben = App.ActiveDocument.Utility.Eingaben
        Ausführen(Sub()
                      Eingaben.Enqueue(New Double() {1, 1, 0})
                      Eingaben.Enqueue(New Double() {4, 5, 0})
                      f.LG_Messen.PerformClick()
                      Assert.Equal(5D, f.LG_Wert.Value)
                      Eingaben.Enqueue(New Double() {0, 0, 0})
                      Eingaben.Enqueue(New Double() {0, 20000, 0})
                      f.LG_Messen.PerformClick()
                      Assert.Equal(f.LG_Wert.Maximum, f.LG_Wert.Value)
                  End Sub)
    End Sub

    ''' <summary>The attribute list shows block, tag and value; without BricsCAD it says so.</summary>
    <Fact>
    Public Sub Attributliste_zeigt_Attribute()
        Öffnen()
        App.ActiveDocument.ModelSpace.Add(New AcadLine)
        App.ActiveDocument.ModelSpace.Add(New AcadBlockReference("Teil", {}, New AcadAttributeReference("POS", "1"), New AcadAttributeReference("NR", "4711")))
        Dim Zeilen As New List(Of String)
        BeiDialog = Sub(d)
                        For Each z As DataGridViewRow In CType(d.Controls.Find("Liste", True)(0), DataGridView).Rows
                            If Not z.IsNewRow Then Zeilen.Add(String.Join("|", z.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
                        Next
                        d.Close()
                    End Sub
        Ausführen(Sub() f.mnuTsAttListe.PerformClick())
        Assert.Equal({"Teil|POS|1", "Teil|NR|4711"}, Zeilen)
        Beenden()
        Ausführen(Sub() f.mnuTsAttListe.PerformClick())
        Assert.Contains(Sp.BuS(7), Meldungen)
    End Sub
    ''' <summary>
    ''' The 21 insert units, the scale only for unitless, the stored CAD settings, the
    ''' drawing's INSUNITS shown by its name, and a BricsCAD version that is not registered here.
    ''' </summary>
    <Fact>
    Public Sub CAD_Einstellungen_gespeichert()
        Öffnen()
        App.ActiveDocument.SetVariable("INSUNITS", 6)
        Ausführen(Sub()
                      f.EinstellungenÖffnen()
                      Assert.Equal(21, f.InsUnits.Items.Count)
                      f.InsUnits.SelectedIndex = 0
                      Assert.True(f.ScaleW.Enabled)
                      f.ScaleW.Value = 2.5D
                      Assert.Equal(2.5D, CDec(Reg.Lesen("CAD", "Scale")))
                      f.InsUnits.SelectedIndex = 4
                      Assert.False(f.ScaleW.Enabled)
                      Assert.Equal(4, Reg.Lesen("CAD", "InsUnits"))
                      f.CAD_Layer0Ein.Checked = Not f.CAD_Layer0Ein.Checked
                      Assert.Equal(f.CAD_Layer0Ein.Checked, CBool(Reg.Lesen("Einstellungen", "Layer0")))
                      f.CAD_AttinVor.Checked = Not f.CAD_AttinVor.Checked
                      Assert.Equal(f.CAD_AttinVor.Checked, CBool(Reg.Lesen("Einstellungen", "AttinVor")))
                      f.InsUnitsAK.PerformClick()
                      Assert.Contains(Sp.CAD(19) & " (6)", Meldungen.Last)
                      f.CAD_VL2.SelectedIndex = 1
                      Assert.Equal(1, Reg.Lesen("CAD", "BcadVersion"))
                      Assert.Contains(Sp.CAD(41), Meldungen)
                      Assert.Contains(Sp.CAD(42), Meldungen)
                      f.CAD_VL2.SelectedIndex = 0
                  End Sub)
    End Sub
End Class
