Public Class HauptfensterTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        HauptfensterSchließen()
    End Sub

    ''' <summary>
    ''' Behind the licence the main window opens on a library folder with a page of two
    ''' tiles and shows the folder, the page and the tiles' pictures in the occupied colour.
    ''' </summary>
    <Fact>
    Public Sub Hauptfenster_zeigt_Ordner_Seite_und_Bilder()
        Dim Ordner = BibliothekAnlegen()
        Dim f = HauptfensterÖffnen(Ordner)
        Ausführen(Sub()
                      Assert.Equal(1, f.SVL.Rows.Count)
                      Assert.Equal("Bibliothek", f.SVL.Rows(0).Cells("SVL_Bezeichnung").Value)
                      Assert.Equal("Seite", f.SNL.Rows(0).Cells("SNL_SP1").Value)
                      Dim Belegt = Color.FromArgb(CInt(Reg.Lesen("Einstellungen", "HFB")))
                      Assert.NotNull(f.PB1.Image)
                      Assert.Equal(Belegt, f.PB1.BackColor)
                      Assert.NotNull(f.PB2.Image)
                      Assert.Null(f.PB9.Image)
                      Assert.Equal(Ordner & "AskPbl_Seite_00002", f.PB9.Tag)
                  End Sub)
    End Sub
End Class
