' Keeps a form's page-folder list, its translated captions and a grid of picture tiles in step.
' SeitenVerzeichnisHinzu selects the SVL row for a folder, or appends one if none exists. It then
' refreshes the lists through VN_ListeAK and SN_ListeAK and, when they succeed, rebuilds the tiles
' with DIA_ListeAk. DIA_ListeAk reads column and row counts from the selected SNL row, sizes up to
' eight rows and columns of the SLD table, loads each tile's WMF preview from files named after
' the selected SVL row, and ends by marking PB1 through DiaMarkieren. SprachUpdate copies the
' current Sp text arrays into menus, headers, labels and tooltips.
Imports Microsoft.Win32.Registry
Imports System.Threading.Thread
Imports System.IO.File
Imports System.IO.Directory
Imports System.Globalization.CultureInfo
Imports System.Management
Partial Class BuS
    Inherits Form

    ''' <summary>
    ''' Paths are compared and stored with a trailing backslash, so "C:\Lib" matches a row holding
    ''' "C:\Lib\". A match is only selected and refreshed: DIA_ListeAk is skipped when
    ''' VN_ListeAK(False) returns False or SN_ListeAK returns False.
    ''' </summary>
    Public Sub SeitenVerzeichnisHinzu(ByVal SelectedPath As String)
        Dim Vorhanden As Boolean = False
        For ZA As Int16 = 0 To SVL.Rows.Count - 1
            If SelectedPath & "\" = SVL.Rows(ZA).Cells("SVL_Pfad").Value.ToString Then
                Vorhanden = True
                SVL.CurrentCell = SVL.Rows(ZA).Cells("SVL_Bezeichnung")
                If Not VN_ListeAK(False) Then Exit For
                If SN_ListeAK() Then DIA_ListeAk()
                Exit For
            End If
        Next
        If Not Vorhanden Then
            ' Only folders not yet in the list are written to the registry, with their trailing
            ' backslash.
            Reg.Schreiben(Key, "SVLhinzuPfad", SelectedPath & "\")
            Dim pflo() As String = Nothing
            Dim prob() As String = Nothing
            ' The last piece after splitting on either slash becomes the label, e.g.
            ' "D:\Daten\Bilder" gives "Bilder"; a path ending in a slash would give an empty
            ' label.
            pflo = SelectedPath.Split(New Char() {"\"c, "/"c})

            ' aktuall is False only while Rows.Add runs; the new row index is held in an Int16.
            aktuall = False
            Dim Zeile As Int16 = SVL.Rows.Add
            aktuall = True
            SVL.Rows(Zeile).Cells("SVL_Bezeichnung").Value = pflo(pflo.Length - 1).ToString
            SVL.Rows(Zeile).Cells("SVL_Pfad").Value = SelectedPath & "\"
            Try
                ' Only the first matching file is used to pick the row's page name.
                pflo = System.IO.Directory.GetFiles(SelectedPath, DateiKennung & "*.TXT")
                If pflo.Length > 0 Then
                    ' The whole path is split on underscores and the second-to-last piece is kept,
                    ' e.g. "C:\Lib\PRE_Haupt_01.TXT" gives "C:\Lib\PRE", "Haupt", "01.TXT", so
                    ' "Haupt". A name with no underscore leaves one piece, index -1 throws, and
                    ' the outer Catch takes over.
                    prob = pflo(0).ToString.Split(New Char() {"_"c})
                    SVL.Rows(Zeile).Cells("SVL_SNgewählt").Value = prob(prob.Length - 2).ToString
                Else : SVL.Rows(Zeile).Cells("SVL_SNgewählt").Value = ""
                End If

                Try

                    ' prob(0) starts with the folder path, so a UNC path beginning with \\ gives a
                    ' WhiteSmoke row. When no file was found, prob is still Nothing, this access
                    ' throws, and the row is set White instead.
                    If prob(0).ToString.StartsWith("\\") Then
                        SVL.Rows(Zeile).DefaultCellStyle.BackColor = Color.WhiteSmoke
                    End If
                Catch ex As Exception
                    SVL.Rows(Zeile).DefaultCellStyle.BackColor = Color.White
                End Try

                ' And, unlike AndAlso, runs both refreshes even when the first returns False; the
                ' tiles and the SVL dropdown are rebuilt only when both return True.
                If VN_ListeAK(False) And SN_ListeAK() Then
                    DIA_ListeAk()
                    VN_mnuTsSVL_DropdownAK()
                End If
                aktuall = True
            Catch ex As Exception
                ' Any failure after the row was added ends here. The row stays in the list, and
                ' the lists are refreshed with VN_ListeAK(True) rather than False.
                If VN_ListeAK(True) And SN_ListeAK() Then DIA_ListeAk()
            End Try
        End If
    End Sub

    Public Sub SprachUpdate()
        ' Every caption is taken from the Sp arrays by fixed index, so calling this again after Sp
        ' changes relabels the form in place.
        Text = Sp.BuS(0) & " - " & Sicherheit.Versionstext(VersionsNr)

        mnuDiaEinfügen.Text = Sp.Dia(0)
        mnuDiaÖffnen.Text = Sp.Dia(5)
        mnuDiaZoom.Text = Sp.Dia(1)
        mnuDiaLöschen.Text = Sp.Dia(2)
        mnuDiaErstellen.Text = Sp.Dia(3)
        mnuDiaHilfe.Text = Sp.Ts(6)
        SVL_Bezeichnung.HeaderText = Sp.Lv(0)
        SVL_Pfad.HeaderText = Sp.Lv(1)

        StartOnlineBibliothek.Text = Sp.BuS(19)
        mnuSVLoBibi.Text = Sp.BuS(20)
        mnuSVLöffnen.Text = Sp.Lv(8)
        mnuSVLlöschen.Text = Sp.Lv(2)
        mnuSVLhinzu.Text = Sp.Lv(3)
        mnuSVLhilfe.Text = Sp.Ts(6)
        mnuSVLStandard.Text = Sp.Lv(9)
        mnuSVLNurAktuelle.Text = Sp.Lv(10)
        mnuSVLpfad.Text = Sp.BuS(21)
        SNL_SP1.HeaderText = Sp.Ln(0)
        SNL_SP2.HeaderText = Sp.Ln(1)
        ' Tooltips are indented by ten spaces. The SP5, SP6 and SP8 tooltips also get the lines
        ' Sp.Ln(31) to Sp.Ln(34), indented by twenty.
        SNL_SP2.ToolTipText = Space(10) & Sp.Ln(2)
        SNL_SP3.HeaderText = Sp.Ln(3)
        SNL_SP3.ToolTipText = Space(10) & Sp.Ln(4)
        SNL_SP4.HeaderText = Sp.Ln(5)
        SNL_SP4.ToolTipText = Space(10) & Sp.Ln(6)
        SNL_SP5.HeaderText = Sp.Ln(7)
        SNL_SP5.ToolTipText = Space(10) & Sp.Ln(8) & vbNewLine & vbNewLine & Space(10) & Sp.Ln(31) & vbNewLine & Space(20) & Sp.Ln(32) & vbNewLine & Space(20) & Sp.Ln(33) & vbNewLine & Space(20) & Sp.Ln(34)
        SNL_SP6.HeaderText = Sp.Ln(9)
        SNL_SP6.ToolTipText = Space(10) & Sp.Ln(10) & vbNewLine & vbNewLine & Space(10) & Sp.Ln(31) & vbNewLine & Space(20) & Sp.Ln(32) & vbNewLine & Space(20) & Sp.Ln(33) & vbNewLine & Space(20) & Sp.Ln(34)
        SNL_SP7.HeaderText = Sp.Ln(17)
        SNL_SP7.ToolTipText = Space(10) & Sp.Ln(18)
        SNL_SP8.HeaderText = Sp.Ln(19)
        SNL_SP8.ToolTipText = Space(10) & Sp.Ln(20) & vbNewLine & vbNewLine & Space(10) & Sp.Ln(31) & vbNewLine & Space(20) & Sp.Ln(32) & vbNewLine & Space(20) & Sp.Ln(33) & vbNewLine & Space(20) & Sp.Ln(34)
        SNL_SP9.HeaderText = Sp.Ln(29)
        SNL_SP9.ToolTipText = Space(10) & Sp.Ln(30)

        mnuListeUmbenennen.Text = Sp.Ln(11)
        mnuListeNeueSeiteErstellen.Text = Sp.Ln(12)
        mnuListeSeiteLöschen.Text = Sp.Ln(13)
        mnuListeSeiteÖffnen.Text = Sp.Ln(28)
        mnuListeSeiteHilfe.Text = Sp.Ts(6)
        mnuSeiteOpD.Text = Sp.Ln(17) & " - " & Sp.Ln(18)
        mnuSeiteOpE.Text = Sp.Ln(1) & " - " & Sp.Ln(2)
        mnuSeiteOpL.Text = Sp.Ln(3) & " - " & Sp.Ln(4)
        mnuSeiteOpF.Text = Sp.Ln(5) & " - " & Sp.Ln(6)
        mnuSeiteOpX.Text = Sp.Ln(29) & " - " & Sp.Ln(30)

        LG_Text.Text = Sp.Lg(0)
        ToolTip1.SetToolTip(LG_Messen, Sp.Lg(1))

        InfoEdit_TextT.Text = Sp.Te(0)
        InfoEditTeileNrT.Text = Sp.Te(1)
        InfoEditTeileMaßT.Text = Sp.Te(2)
        mnuTeBack.ToolTipText = Sp.Te(3)
        mnuTeNext.ToolTipText = Sp.Te(4)
        mnuTeSichern.ToolTipText = Sp.Te(5)
        mnuTeLöschen.ToolTipText = Sp.Te(6)
        mnuTeKopieren.ToolTipText = Sp.Te(11)
        mnuTeEinfügen.ToolTipText = Sp.Te(12)
        mnuTeRefListe.ToolTipText = Sp.Te(7)

        EinSprache.Text = Sp.Ein(0)
        ToolTip1.SetToolTip(Sprache_D, Sp.Ein(1))
        ToolTip1.SetToolTip(Sprache_E, Sp.Ein(2))
        EinCAD.Text = Sp.Ein(3)
        CAD_T2.Text = "BricsCAD Version"
        CAD_Start.Text = Sp.CAD(3)

        CAD_Menü.Text = Sp.CAD(45)

        CAD_Layer0Ein.Text = Sp.Ein(12)
        CAD_AttEditAnzeigen.Text = Sp.CAD(4)
        CAD_AttinVor.Text = Sp.CAD(46)
        InsUnitsT.Text = Sp.Ein(13)
        ToolTip1.SetToolTip(InsUnitsAK, Sp.CAD(47))
        ScaleT.Text = Sp.Ein(25)

        EinDia.Text = Sp.Ein(14)
        DIA_InfoEinAus.Text = Sp.Ein(15)
        DIA_HintergrundFarbeBelegt.Text = Sp.Ein(16)
        DIA_HintergrundFarbeFrei.Text = Sp.Ein(17)
        DIA_BilderVerschieben.Text = Sp.Dia(6)
        EinListen.Text = Sp.Ein(19)
        LVN_PfadSpalteEin.Text = Sp.Ein(20)
        LSN_ErweiterteSpaltenEin.Text = Sp.Ein(21)
        mnuAlleSpaltenEin.Text = Sp.Ein(21)
        EinProgn.Text = Sp.Ein(22)
        PgFensterVordergrund.Text = Sp.Ein(23)
        PgBeimStartPrüfen.Text = Sp.Ein(24)
        PgButtonSOBAnzeigen.Text = Sp.Ein(26) & Sp.BuS(19) & " " & Sp.Ein(27)
        EinUpdate.Text = Sp.Ein(4)
        UpdateDatenEinmalPrüfen.Text = Sp.Ein(6)
        UpdatePrüfen.Text = Sp.Ein(7)
        ' The three folder paths are read from the registry at the time of the call, so the about
        ' text shows the settings current when the language was last applied.
        InfoBeschreibung.Text = Produktnamen & vbNewLine & Sp.Info(1) & "  " & My.Application.Info.Version.ToString & "  -  " & Sicherheit.Versionstext(VersionsNr) & vbNewLine & Sp.Info(2) & vbNewLine & vbNewLine & Sp.Info(3) & vbNewLine & vbTab & "Beispiel Technik" & vbNewLine & vbTab & "KonstruktionsSoftware" & vbNewLine & vbTab & "Musterweg 1" & vbNewLine & vbTab & "Musterstadt 12345" & vbNewLine & vbTab & "GERMANY" & vbNewLine & vbTab & "T: 0000 0000 000000" & vbNewLine & vbTab & "F: 0000 0000 000001" & vbNewLine & vbTab & "E: info@beispiel-technik.example" & vbNewLine & vbTab & "www.beispiel-technik.example" & vbNewLine & vbNewLine & Sp.Info(4) & vbNewLine & vbTab & Sp.Info(5) & " " & Reg.Lesen("Pfad", "App") & vbNewLine & vbTab & Sp.Info(6) & " " & Reg.Lesen("Pfad", "Hilfe") & vbNewLine & vbTab & Sp.Info(7) & " " & Reg.Lesen("Pfad", "Block") & vbNewLine & vbNewLine & vbNewLine & Sp.Info(8) & vbNewLine & vbNewLine & Sp.Info(9) & vbNewLine & vbNewLine & Sp.Info(10) & vbNewLine & Sp.Info(11) & vbNewLine & Sp.Info(12)
        Hinweis.Text = Sp.Info(13)

        regFirmaT.Text = Sp.Regist(0)
        regAnredeT.Text = Sp.Regist(1)
        regVornamenT.Text = Sp.Regist(2)
        regNamenT.Text = Sp.Regist(3)
        regPlzT.Text = Sp.Regist(4)
        regOrtT.Text = Sp.Regist(5)
        regStrasseT.Text = Sp.Regist(6)
        regLandT.Text = Sp.Regist(7)
        regEmailT.Text = Sp.Regist(8)
        regBemT.Text = Sp.Regist(9)
        regHaendlerT.Text = Sp.Regist(10)
        regAnCodeT.Text = Sp.Regist(11)
        regRegCodeT.Text = Sp.Regist(12)
        regAkCodeT.Text = Sp.Regist(13)
        regAngB.Text = Sp.Regist(14)
        regRegB.Text = Sp.Regist(15)
        regAkaB.Text = Sp.Regist(16)

        ToolTip1.SetToolTip(regAngB, Sp.Regist(17))
        ToolTip1.SetToolTip(regRegB, Sp.Regist(18))
        ToolTip1.SetToolTip(regAkaB, Sp.Regist(19))
        ToolTip1.SetToolTip(regRegCodeW, Sp.Regist(20))

        ' An empty field is filled with the Sp.Regist(21) text. A field that already has text
        ' keeps it and only has its fore color set to black; the activation-code field below
        ' follows the same rule.
        If regRegCodeW.Text = "" Then
            regRegCodeW.Text = Sp.Regist(21)
        Else
            regRegCodeW.ForeColor = Color.Black
        End If

        ToolTip1.SetToolTip(regAkCodeW, Sp.Regist(22))

        If regAkCodeW.Text = "" Then
            regAkCodeW.Text = Sp.Regist(23)
        Else
            regAkCodeW.ForeColor = Color.Black
        End If

        mnuTsErw.ToolTipText = Sp.Ts(1)
        mnuTsFix.ToolTipText = Sp.Ts(2)
        mnuTsOK.ToolTipText = Sp.Ts(10)

        mnuTsOnlineBil.ToolTipText = Sp.OB(0)

        mnuTsAttListe.ToolTipText = Sp.Ts(14)

        mnuTsNeu.ToolTipText = Sp.Ts(15)
        mnuTsBereinig.ToolTipText = Sp.Ts(16)
        mnuTsSVL.ToolTipText = Sp.Lv(0)
        mnuTsSNL.ToolTipText = Sp.Ln(0)
        mnuTsDemo.ToolTipText = Sp.Ts(0)
        mnuTsEin.ToolTipText = Sp.Ts(3)
        mnuTsText.ToolTipText = Sp.Ts(5)
        mnuTsInf.ToolTipText = Sp.Ts(4)
        mnuTsHilf.ToolTipText = Sp.Ts(6)
        mnuTsMin.ToolTipText = Sp.Ts(7)
        mnuTsMax.ToolTipText = Sp.Ts(8)
        mnuTsAus.ToolTipText = Sp.Ts(9)

    End Sub

    ''' <summary>
    ''' Any exception, including a Nothing BildObj reaching BildObj.Tag, is swallowed by the empty
    ''' Catch.
    ''' </summary>
    Private Sub DiaMarkieren(ByVal BildObj As PictureBox)
        Try
            ' The selected picture gets a 5-pixel margin and the previous one drops back to 1, so
            ' only one tile stands out at a time.
            Dim rnImage As New Padding With {.All = 5}
            Dim rfImage As New Padding With {.All = 1}
            ' InfoTextSichern is called while DiaSelectObj still refers to the old picture.
            ' InfoTextLesen and InfoTextMnuAnzeigen are called once it refers to the new one.
            InfoTextSichern()
            If DiaSelectObj IsNot Nothing Then DiaSelectObj.Margin = rfImage
            DiaSelectObj = BildObj
            If DiaSelectObj IsNot Nothing Then DiaSelectObj.Margin = rnImage
            InfoTextLesen()
            InfoTextMnuAnzeigen()
            If ZoomWmf.Visible Then
                ' Tag holds the file stem set by DIA_ListeAk, so appending ".WMF" gives the
                ' preview file; backslashes are turned into forward slashes before loading.
                ZoomWmf.Bild.Image = Image.FromFile((BildObj.Tag & ".WMF").Replace("\", "/"))
                ZoomWmf.Bild.BackColor = Color.FromArgb(Reg.Lesen("Einstellungen", "HFB"))
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DIA_ListeAk()
        Dim editWMF As Boolean
        Dim editDWG As Boolean
        Dim editASK As Boolean
        Dim editINFO As Boolean
        Dim FarbeFrei, FarbeBelegt As Color
        Dim Spalten, Zeilen As Int16
        Dim LaufNr As Int16
        Dim DateiNameEnd() As String = {".WMF", ".DWG", ".ASK", ".INFO"}
        Dim pBox As PictureBox
        Dim X, Y As Int16
        Dim ausgewählteZeile As Int16
        Try
            ' With no selected cell, SelectedCells(0) throws and row 0 is used.
            ausgewählteZeile = SNL.SelectedCells(0).RowIndex
        Catch ex As Exception
            ausgewählteZeile = 0
        End Try
        ' SNL_SP5 supplies the column count and SNL_SP6 the row count; the layout loop below
        ' handles at most eight of each.
        Spalten = SNL.Rows(ausgewählteZeile).Cells("SNL_SP5").Value
        Zeilen = SNL.Rows(ausgewählteZeile).Cells("SNL_SP6").Value
        ' HFB colors occupied tiles and the panel background, HFF colors empty tiles.
        FarbeBelegt = Color.FromArgb(Reg.Lesen("Einstellungen", "HFB"))
        FarbeFrei = Color.FromArgb(Reg.Lesen("Einstellungen", "HFF"))
        ' SLD stays hidden while its tiles are rebuilt and is shown again at the end.
        SLD.Visible = False
        Anhalten(0.05)

        SC1.Panel1.BackColor = FarbeBelegt
        ' Used rows and columns get 12.5 and the rest 0, e.g. Zeilen = 3 and Spalten = 4 give
        ' heights 12.5 for rows 0 to 2, 0 for rows 3 to 7, and widths 12.5 for columns 0 to 3.
        For LaufNr = 0 To 7
            If Zeilen <= LaufNr Then SLD.RowStyles(LaufNr).Height = 0

            If Zeilen > LaufNr Then SLD.RowStyles(LaufNr).Height = 12.5

            If Spalten <= LaufNr Then SLD.ColumnStyles(LaufNr).Width = 0

            If Spalten > LaufNr Then SLD.ColumnStyles(LaufNr).Width = 12.5
        Next
        LaufNr = 0

        ' Requires a selected SVL row; SelectedRows(0) is not inside a Try here. The stem is
        ' folder path, DateiKennung, page name and an underscore.
        Dim DateiStamm As String = SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_Pfad").Value.ToString & DateiKennung & SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_SNgewählt").Value.ToString & "_"

        For Y = 0 To Zeilen - 1

            For X = 0 To Spalten - 1

                '-----------------------öffnen_Inhalt_raus

                If SLD.RowStyles(Y).Height = 12.5 Then
                    ' LaufNr counts cells row by row, e.g. with four columns, X = 2 and Y = 1 give
                    ' 6, hence the suffix "00006".
                    Dim fBName As String = DateiStamm & LaufNr.ToString.PadLeft(5, "0"c)
                    ' The control in each cell is used as a PictureBox, and its Tag keeps the stem
                    ' for DiaMarkieren.
                    pBox = SLD.GetControlFromPosition(X, Y)
                    pBox.Tag = fBName
                    ' The picture replaced below is released, with its file.
                    Dim AltesBild As Image = pBox.Image

                    editWMF = System.IO.File.Exists(fBName & DateiNameEnd(0))
                    editDWG = System.IO.File.Exists(fBName & DateiNameEnd(1))
                    editASK = System.IO.File.Exists(fBName & DateiNameEnd(2))
                    editINFO = System.IO.File.Exists(fBName & DateiNameEnd(3))

                    ' No file at all marks the tile empty. A WMF together with a DWG or ASK counts
                    ' as occupied and shows the WMF. Any other mix shows an error image from the
                    ' App folder.
                    If editWMF = False And editDWG = False And editASK = False And editINFO = False Then
                        pBox.BackColor = FarbeFrei
                        pBox.Image = Nothing
                        pBox.Refresh()
                    ElseIf editWMF = True And editDWG = True Then

                        pBox.BackColor = FarbeBelegt
                        pBox.Image = Image.FromFile((fBName & DateiNameEnd(0)).Replace("\", "/"))
                    ElseIf editWMF = True And editASK = True Then

                        pBox.BackColor = FarbeBelegt
                        pBox.Image = Image.FromFile((fBName & DateiNameEnd(0)).Replace("\", "/"))
                    ElseIf editWMF = False Then
                        ' The error branches do not set BackColor, so the tile keeps whatever
                        ' color it had before.
                        pBox.Image = Image.FromFile((Reg.Lesen("Pfad", "App") & "ErrorWMF.wmf").Replace("\", "/"))
                    ElseIf editDWG = False Or editASK = False Then
                        ' Reached when a WMF exists but neither a DWG nor an ASK does.
                        pBox.Image = Image.FromFile((Reg.Lesen("Pfad", "App") & "ErrorDWG.wmf").Replace("\", "/"))
                    Else
                        pBox.Image = Image.FromFile((Reg.Lesen("Pfad", "App") & "Error.wmf").Replace("\", "/"))
                    End If
                    ' The old image is disposed only after the new one is assigned, so the
                    ' PictureBox never shows a disposed image.
                    If AltesBild IsNot Nothing Then AltesBild.Dispose()
                End If
                '-----------------------öffnen_Inhalt_rein
                LaufNr += 1
            Next
        Next
        Anhalten(0.05)
        ' The grid opens with PB1 marked, which also saves the previous selection's info text
        ' through DiaMarkieren.
        DiaMarkieren(PB1)
        SLD.Visible = True

    End Sub

End Class
