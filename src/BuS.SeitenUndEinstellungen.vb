' Manages the page list SNL of the BuS form and its settings panels. Each page of the row selected
' in SVL is a text file in that row's folder, named DateiKennung & page name & "_.TXT". The page
' handlers create, toggle, save and delete these files, then rebuild the lists through SN_ListeAK
' and DIA_ListeAk. Most settings handlers write their control's value to the registry through Reg
' as soon as it changes, but only while the shared flag aktuall is True. Code that refills or
' rebuilds controls can clear aktuall to keep those writes from firing.
Imports Microsoft.Win32    'für Registry
Imports System.Drawing.Color
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms

Partial Friend Class BuS
    Inherits System.Windows.Forms.Form


#Region "SNL - Rechte Taste"

    ''' <summary>
    ''' One handler serves five context-menu items, and the sender's name decides which page column
    ''' is written. The new value is the inverse of the item's current Checked state. For example, a
    ''' checked mnuSeiteOpE stores False in SNL_SP2. The row is then written straight to its file,
    ''' so the grid and the file stay in step.
    ''' </summary>
    Private Sub mnuSeiteOpD_Click(sender As Object, e As EventArgs) Handles mnuSeiteOpD.Click, mnuSeiteOpE.Click, mnuSeiteOpL.Click, mnuSeiteOpF.Click, mnuSeiteOpX.Click
        ' The row is taken from the first selected cell, so at least one SNL cell must be selected
        ' when the menu opens.
        Dim IndexR As Short = SNL.SelectedCells(0).RowIndex

        Dim r As Boolean
        Dim objectRow = SNL.Rows(IndexR)
        ' sender is typed Object, so Checked and name are resolved at run time. Any sender without
        ' these members fails here.
        r = Sender.Checked

        If r = True Then
            r = False
        Else
            r = True
        End If

        Select Case sender.name
            Case "mnuSeiteOpD"
                objectRow.Cells("SNL_SP7").Value = r
            Case "mnuSeiteOpE"
                objectRow.Cells("SNL_SP2").Value = r
            Case "mnuSeiteOpL"
                objectRow.Cells("SNL_SP3").Value = r
            Case "mnuSeiteOpF"
                objectRow.Cells("SNL_SP4").Value = r
            Case "mnuSeiteOpX"
                objectRow.Cells("SNL_SP9").Value = r
        End Select

        ' Every toggle rewrites the whole page file, not only the changed column.
        SNLSichern(IndexR)
    End Sub

    ''' <summary>
    ''' Writes one SNL row as a ten-line file: page number, the current timestamp, then columns
    ''' SNL_SP2 to SNL_SP9 in order. The folder comes from the selected SVL row, so that selection
    ''' must still point to the page's owner. For page "S3" the file is the folder &amp;
    ''' DateiKennung &amp; "S3_.TXT".
    ''' </summary>
    Private Sub SNLSichern(ByVal index As Short)
        Dim pfaddatei As String
        Dim SnlPfad As String
        Dim snlnummer As String
        Dim r As String() = New String(9) {}

        SNLPfad = SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_Pfad").Value.ToString
        snlnummer = SNL.Rows(index).Cells("SNL_SP1").Value.ToString
        pfaddatei = SNLPfad & DateiKennung & snlnummer & "_.TXT"

        r(0) = snlnummer
        ' The timestamp uses the current culture's date format, so the file's second line is
        ' written in the user's regional format.
        r(1) = Date.Now.ToString
        ' Cell values are converted to strings implicitly, so Boolean columns are stored as "True"
        ' or "False".
        r(2) = SNL.Rows(index).Cells("SNL_SP2").Value
        r(3) = SNL.Rows(index).Cells("SNL_SP3").Value
        r(4) = SNL.Rows(index).Cells("SNL_SP4").Value
        r(5) = SNL.Rows(index).Cells("SNL_SP5").Value
        r(6) = SNL.Rows(index).Cells("SNL_SP6").Value
        r(7) = SNL.Rows(index).Cells("SNL_SP7").Value
        r(8) = SNL.Rows(index).Cells("SNL_SP8").Value
        r(9) = SNL.Rows(index).Cells("SNL_SP9").Value

        ' Any existing file is removed first, so the write always produces a fresh file holding
        ' exactly these ten lines.
        If System.IO.File.Exists(pfaddatei) = True Then
            System.IO.File.Delete(pfaddatei)
        End If
        System.IO.File.WriteAllLines(pfaddatei, r)
    End Sub

    ''' <summary>
    ''' Creates a new page file in the selected SVL folder. It first checks the page limit for the
    ''' current VersionsNr, then picks the lowest unused page number, then writes the file and
    ''' refreshes the lists.
    ''' </summary>
    Private Sub mnuListeNeueSeiteErstellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListeNeueSeiteErstellen.Click
        Dim snlPfad As String
        Dim SnlDatei() As String
        Dim ZSNLDatei As String
        Dim NeueSeite As Boolean = False

        '--------------------------------------------------------------------------------------------------------------------------------------
        '               ÜBERPRÜFEN OB DAS FÜR DIE VERSIONSART MAXIMALE SEITEN LIMIT ERREICHT IST
        '--------------------------------------------------------------------------------------------------------------------------------------
        Select Case Definitionen.VersionsNr
            ' These version numbers allow two pages, version 1 allows four, and 2, 12 and 22 have
            ' no limit. Any other VersionsNr leaves NeueSeite False, so no page is created and no
            ' message appears.
            Case -1, 0, 11, 21
                If SNL.Rows.Count >= 2 Then
                    MsgBox(Sp.Ln(26), MsgBoxStyle.Information, Sp.BuS(0))
                    NeueSeite = False
                Else
                    NeueSeite = True
                End If
            Case 1
                If SNL.Rows.Count >= 4 Then
                    MsgBox(Sp.Ln(26), MsgBoxStyle.Information, Sp.BuS(0))
                    NeueSeite = False
                Else
                    NeueSeite = True
                End If
            Case 2, 12, 22
                NeueSeite = True
        End Select

        If NeueSeite = True Then
            ' Handlers that check aktuall skip their registry writes while the lists are rebuilt.
            ' It is set back to True also when the folder is missing and no page is created.
            aktuall = False

            snlPfad = SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_Pfad").Value.ToString

            If System.IO.Directory.Exists(snlPfad) = True Then
                ' Every file in the folder is read, not only page files, because the free-number
                ' search below only needs to know which names are taken.
                SnlDatei = System.IO.Directory.GetFiles(snlPfad, "*.*")
                ' alle Dateien fragen

                ZSNLDatei = " "
                Dim i As Short

                For i = 0 To CShort(SnlDatei.Length - 1)
                    Dim SnlPfadSplitt() As String
                    ' Only the part after the last backslash is kept, so the folder path itself
                    ' cannot produce a match.
                    SnlPfadSplitt = SnlDatei(i).ToString.Split("\")

                    ZSNLDatei &= SnlPfadSplitt(SnlPfadSplitt.Length - 1)
                Next i

                Dim j As Short
                Dim ZSNLNew, ZSNLnummer As String
                Dim SeitennummerErhöhen As Short
                Dim SpaltenNRNew As Short

                j = 0
                ' Counts j up from 0 until DateiKennung & Sp.Ln(15) & j & "_.TXT" is not found. If
                ' files for 0 and 1 exist, j ends at 2. The trailing "_." keeps page 1 from
                ' matching an existing page 11.
                Do

                    ' The joined names are upper-cased and InStr compares as text, so case
                    ' differences between the disk and the candidate do not create a duplicate
                    ' number.
                    ZSNLNew = ZSNLDatei.ToUpper
                    ZSNLnummer = DateiKennung & Sp.Ln(15) & j.ToString & "_.TXT"

                    If InStr(ZSNLNew, ZSNLnummer, CompareMethod.Text) > 0 Then
                        j += 1
                    Else
                        ' ZSNLDatei is reused here. From this point on it holds the new page name
                        ' instead of the joined file list.
                        ZSNLDatei = Sp.Ln(15) & j.ToString
                        Exit Do
                    End If
                Loop

                Select Case Definitionen.VersionsNr
                    Case -1, 0, 11, 21
                        SpaltenNRNew = 2
                        SeitennummerErhöhen = 2
                    Case 1
                        SpaltenNRNew = 4
                        SeitennummerErhöhen = 4
                    Case 2, 12, 22
                        SpaltenNRNew = 6
                        SeitennummerErhöhen = 6
                End Select


                ' Only seven lines are written here. Lines for SNL_SP7 to SNL_SP9 appear once
                ' SNLSichern saves the page. The Boolean False values are stored as the text
                ' "False".
                Dim ZSNLDaten(6) As String

                ' Underscores at either end of the name are trimmed, so the file name below
                ' carries exactly one "_" before ".TXT".
                ZSNLDaten(0) = ZSNLDatei.Trim("_")
                ZSNLDaten(1) = Date.Now.ToString
                ZSNLDaten(2) = False
                ZSNLDaten(3) = False
                ZSNLDaten(4) = False
                ZSNLDaten(5) = SeitennummerErhöhen
                ZSNLDaten(6) = SpaltenNRNew

                ' The new page becomes the selected page of the SVL row before the lists are
                ' rebuilt.
                SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_SNgewählt").Value = (ZSNLDaten(0).ToString)

                Dim SnlDateiname As String
                SnlDateiname = snlPfad & DateiKennung & ZSNLDaten(0) & "_.TXT"

                If System.IO.File.Exists(SnlDateiname) = True Then
                    System.IO.File.Delete(SnlDateiname)
                End If

                System.IO.File.WriteAllLines(SnlDateiname, ZSNLDaten)

                ' DIA_ListeAk runs only when SN_ListeAK returns True.
                If SN_ListeAK() = True Then DIA_ListeAk()
            End If
            aktuall = True
        End If

    End Sub

    ''' <summary>
    ''' Deletes a page after confirmation. The page name is the value of the first selected SNL
    ''' cell, so the selected cell must be the name column.
    ''' </summary>
    Private Sub mnuListeSeiteLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListeSeiteLöschen.Click
        Dim SnlName, SnlPfad As String
        SnlName = SNL.SelectedCells(0).Value.ToString
        SnlPfad = SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_Pfad").Value.ToString

        ' Answering No leaves both the files and the grid row unchanged.
        If MsgBox(Sp.Ln(16) & ControlChars.CrLf & ControlChars.CrLf & VB.Chr(9) & "(" & SnlName & ")", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0)) = vbNo Then Exit Sub

        '--------------------------------------------------------------------------------------------------------------------------------------
        '               SEITEN DATEIEN LÖSCHEN
        '--------------------------------------------------------------------------------------------------------------------------------------
        Dim SnlDateien As Array
        Dim i As Short

        ' The pattern DateiKennung & name & "_*.*" catches the page file and any other file that
        ' shares its prefix and underscore. For page "S1" it matches "S1_.TXT" and "S1_x.png" but
        ' not "S11_.TXT".
        SnlDateien = System.IO.Directory.GetFiles(SnlPfad, DateiKennung & SnlName & "_*.*")

        For i = 0 To CShort(SnlDateien.Length - 1)
            ' Files go to the recycle bin. If the user cancels a shell dialog, an exception is
            ' thrown, and the grid row is then left in place.
            My.Computer.FileSystem.DeleteFile(SnlDateien.GetValue(i), FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.ThrowException)
        Next i

        ' The row is removed with aktuall False so that handlers reacting to the selection change
        ' skip their registry writes.
        aktuall = False
        Dim objectRow = SNL.Rows(SNL.SelectedCells(0).RowIndex)
        SNL.Rows.Remove(objectRow)

        aktuall = True

        ' The third selected cell of the SVL row receives the first remaining page's name, or an
        ' empty string once no pages are left. The SVL row must therefore have at least three
        ' selected cells.
        If SNL.Rows.Count > 0 Then
            SVL.SelectedCells(2).Value() = SNL.Rows(0).Cells("SNL_SP1").Value
        Else
            SVL.SelectedCells(2).Value() = ""
        End If

        If SN_ListeAK() = True Then DIA_ListeAk()
    End Sub

    ''' <summary>
    ''' Puts the name cell of the current row into edit mode. The SNL menu and SLD are disabled
    ''' during the edit, and this handler does not enable them again.
    ''' </summary>
    Private Sub mnuListeUmbenennen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListeUmbenennen.Click
        Dim IndexR As Short = SNL.SelectedCells(0).RowIndex
        SNL.Rows(IndexR).Cells("SNL_SP1").Selected = True
        SNL.BeginEdit(False)

        mnuSNL.Enabled = False
        SLD.Enabled = False

    End Sub
#End Region

    ''' <summary>
    ''' Opens the selected block's folder in Explorer. The folder is built from the registry value
    ''' Pfad/Block, the SVL_Bezeichnung cell and a trailing backslash.
    ''' </summary>
    Private Sub mnuListeSeiteÖffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListeSeiteÖffnen.Click

        Try
            Dim SnlName, SnlPfad As String
            Dim pfad As String
            Dim NameOrdnerSystem As System.IO.DirectoryInfo

            SnlName = SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_Bezeichnung").Value.ToString
            SnlPfad = CStr(Reg.Lesen("Pfad", "Block") & SnlName & "\")

            ' explorer.exe is taken from the parent of the system directory.
            NameOrdnerSystem = New System.IO.DirectoryInfo(Environment.SystemDirectory)
            pfad = NameOrdnerSystem.Parent.FullName

            '-----------------zu öffnender Ordner--------------[[---Aufzurufende Datei----------[-Windows Programm
            Shell(pfad & "\explorer.exe /e," & SnlPfad, AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' Any failure, including a missing SVL selection, ends in this fixed message instead
            ' of an exception.
            MsgBox("Fehler beim Öffnen des Verezeichnisses", MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0))
        End Try
    End Sub


    ''' <summary>
    ''' Toggles the extended columns. The new state is written to the registry and mirrored to both
    ''' check controls before BsFu applies it, so the menu and the LSN checkbox never disagree.
    ''' </summary>
    Private Sub mnuAlleSpaltenEin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAlleSpaltenEin.Click
        Dim SpaltenSichtbar As Boolean = mnuAlleSpaltenEin.Checked

        If SpaltenSichtbar = True Then
            SpaltenSichtbar = False
        Else
            SpaltenSichtbar = True
        End If
        Reg.Schreiben("Einstellungen", "ErweiterteSpaltenEin", SpaltenSichtbar)

        mnuAlleSpaltenEin.Checked = SpaltenSichtbar
        LSN_ErweiterteSpaltenEin.Checked = SpaltenSichtbar
        BsFu.ErweiterteSpaltenEIN(SpaltenSichtbar)
    End Sub


    ''' <summary>
    ''' Opens the help page for the page list through BsFu.
    ''' </summary>
    Private Sub mnuListeSeiteHilfe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuListeSeiteHilfe.Click
        '--------------------------------------------------------------------------------------------------------------------------------------
        '               NAMEN DER HILFE DATEI FÜR DIESEN PROGRAMMSCHRITT
        '--------------------------------------------------------------------------------------------------------------------------------------
        Dim HelpName As String = "seitennamenliste.html"
        BsFu.HilfeDateiStart(HelpName)
    End Sub


    Private Sub LG_Wert_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LG_Wert.ValueChanged
        ' This value is stored under the section in Key, not under "Einstellungen".
        If aktuall = True Then Reg.Schreiben(Key, "LG", LG_Wert.Value)
    End Sub

    Private Sub LG_Messen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LG_Messen.Click
        ' The measurement runs only while aktuall is True. The form and the target control are
        ' passed so that CAD can write the measured value back into LG_Wert.
        If aktuall = True Then CAD.Eingabe_Messen(Me, Me.LG_Wert)
    End Sub

#Region "EmpfangsAdressen"

    ''' <summary>
    ''' Each Enter key in the address fields moves focus to the next one: Firma, Anrede, Vornamen,
    ''' Namen, Strasse, PLZ, Ort, Land, eMail, Haendler, Bem.
    ''' </summary>
    Private Sub regFirmaW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regFirmaW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regAnredeW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regFirmaW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regFirmaW.TextChanged
        ' Each keystroke writes the whole field text to "REG" through Reg.AskSchreiben, so the
        ' stored value always matches the box.
        If aktuall = True Then Reg.AskSchreiben("REG", "Firma", regFirmaW.Text)
    End Sub

    Private Sub regAnredeW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regAnredeW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regVornamenW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regAnredeW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regAnredeW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "Anrede", regAnredeW.Text)
    End Sub

    Private Sub regVornamenW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regVornamenW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regNamenW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regVornamenW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regVornamenW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "Vornamen", regVornamenW.Text)
    End Sub

    Private Sub regNamenW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regNamenW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regStrasseW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regNamenW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regNamenW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "Namen", regNamenW.Text)
    End Sub

    Private Sub regStrasseW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regStrasseW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regPzlW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regStrasseW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regStrasseW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "Strasse", regStrasseW.Text)
    End Sub

    Private Sub regPzlW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regPzlW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regOrtW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regPzlW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regPzlW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "PLZ", regPzlW.Text)
    End Sub

    Private Sub regOrtW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regOrtW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regLandW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regOrtW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regOrtW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "Ort", regOrtW.Text)
    End Sub

    Private Sub regLandW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regLandW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regEmailW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regLandW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regLandW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "Land", regLandW.Text)
    End Sub

    Private Sub regEmailW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regEmailW.KeyPress
        If e.KeyChar = VB.ChrW(13) Then
            regHaendlerW.Focus() : Exit Sub
        End If
    End Sub

    Private Sub regEmailW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regEmailW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "eMail", regEmailW.Text)
    End Sub

    Private Sub regHaendlerW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles regHaendlerW.KeyPress
        ' Unlike the other address fields, Enter moves focus onward here only while aktuall is
        ' True.
        If aktuall = True Then
            If e.KeyChar = VB.ChrW(13) Then
                regBemW.Focus() : Exit Sub
            End If
        End If
    End Sub

    Private Sub regHaendlerW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regHaendlerW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "Haendler", regHaendlerW.Text)
    End Sub

    Private Sub regBemW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regBemW.TextChanged
        If aktuall = True Then Reg.AskSchreiben("REG", "Bem", regBemW.Text)
    End Sub
#End Region

#Region "Registrierung"

    ''' <summary>
    ''' A changed code is stored first, then the version type is worked out again. If the result is
    ''' version 1, the texts are refreshed.
    ''' </summary>
    Private Sub regRegCodeW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regRegCodeW.TextChanged
        If aktuall = True Then
            Reg.Schreiben(Key, "RECODE", regRegCodeW.Text)
            Sicherheit.VersionsArt()

            If Definitionen.VersionsNr = 1 Then SprachUpdate()
        End If
    End Sub

    ''' <summary>
    ''' A red code text is cleared and focused on hover, so the user can type a new code straight
    ''' away. Any other colour leaves the text untouched.
    ''' </summary>
    Private Sub regRegCodeW_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles regRegCodeW.MouseHover
        If regRegCodeW.ForeColor = Color.Red Then
            regRegCodeW.ForeColor = Color.Black
            regRegCodeW.Text = ""
            regRegCodeW.Focus()
        End If
    End Sub

    Private Sub regAkCodeW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regAkCodeW.TextChanged
        If aktuall = True Then
            ' Same sequence as the registration code, except that the language refresh follows
            ' only when the result is version 2.
            Reg.Schreiben(Key, "AKCODE", regAkCodeW.Text)
            Sicherheit.VersionsArt()

            If Definitionen.VersionsNr = 2 Then SprachUpdate()
        End If
    End Sub

    Private Sub regAkCodeW_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles regAkCodeW.MouseHover
        If regAkCodeW.ForeColor = Color.Red Then
            regAkCodeW.ForeColor = Color.Black
            regAkCodeW.Text = ""
            regAkCodeW.Focus()
        End If
    End Sub

#End Region

#Region "Anzeige der Registierungs-Emailadresse"

    ''' <summary>
    ''' The display mode is stored before the dialog opens. The dialog is closed first so that
    ''' ShowDialog starts it afresh with the new mode.
    ''' </summary>
    Private Sub regAngB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles regAngB.Click
        Reg.Schreiben(Key, "Anzeige", "ANG")
        eMailAnzeige.Close()
        eMailAnzeige.ShowDialog()
    End Sub

    Private Sub regRegB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles regRegB.Click
        Reg.Schreiben(Key, "Anzeige", "REG")
        eMailAnzeige.Close()
        eMailAnzeige.ShowDialog()
    End Sub

    Private Sub regAkaB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles regAkaB.Click
        Reg.Schreiben(Key, "Anzeige", "AKA")
        eMailAnzeige.Close()
        eMailAnzeige.ShowDialog()
    End Sub

#End Region

#Region "Info Text"

    Private Sub InfoEditTeileNr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoEditTeileNr.TextChanged
        If aktuall = True Then
            ' The three info fields share this logic: set the changed flag, then update the menu,
            ' skipping both while aktuall is False.
            InfoTextGeändert = True
            InfoTextMnuAnzeigen()
        End If
    End Sub

    Private Sub InfoEditTeileMaß_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoEditTeileMaß.TextChanged
        If aktuall = True Then
            InfoTextGeändert = True
            InfoTextMnuAnzeigen()
        End If
    End Sub

    Private Sub InfoEditTeileText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InfoEditTeileText.TextChanged
        If aktuall = True Then
            InfoTextGeändert = True
            InfoTextMnuAnzeigen()
        End If
    End Sub

#End Region

#Region "Einstellungen"

    Private Sub Einstellung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Einstellung.SelectedIndexChanged
        If aktuall = True Then
            ' The chosen tab is remembered in the registry, and the panel height is adjusted to
            ' suit it.
            Reg.Schreiben("Einstellungen", "TabIndex", Einstellung.SelectedIndex)
            TabEinstellHöhe()
        End If
    End Sub

    ''' <summary>
    ''' Sets the panel height for tab indexes 0 to 5. Any other index keeps the current height.
    ''' </summary>
    Private Sub TabEinstellHöhe()
        Select Case Einstellung.SelectedIndex
            Case 0
                EinTabPanel.Height = 90
            Case 1
                EinTabPanel.Height = 275
            Case 2
                EinTabPanel.Height = 150
            Case 3
                EinTabPanel.Height = 90

            Case 4
                EinTabPanel.Height = 115
            Case 5
                EinTabPanel.Height = 300
        End Select
    End Sub

#Region "Sprache"
    Private Sub Sprache_D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sprache_D.CheckedChanged
        ' And evaluates both sides, but both are plain reads, so this only requires aktuall to be
        ' True and this button to be checked. Unchecking fires the handler too and is ignored.
        If aktuall = True And Sprache_D.Checked = True Then
            Definitionen.SpracheNr = 0
            Reg.Schreiben("Einstellungen", "SpracheNr", Definitionen.SpracheNr)
            ' The language number is stored and the texts are read again before the three
            ' SprachUpdate calls, so those calls see the new language.
            Sp.AktuelleSpracheEinlesen()
            SprachUpdate()
            Hilfe.SprachUpdate()
            ZoomWmf.SprachUpdate()
        End If
    End Sub

    Private Sub Sprache_E_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sprache_E.CheckedChanged
        ' Same sequence as the German button, with language number 1.
        If aktuall = True And Sprache_E.Checked = True Then
            Definitionen.SpracheNr = 1
            Reg.Schreiben("Einstellungen", "SpracheNr", Definitionen.SpracheNr)
            Sp.AktuelleSpracheEinlesen()
            SprachUpdate()
            Hilfe.SprachUpdate()
            ZoomWmf.SprachUpdate()
        End If
    End Sub

#End Region

#Region "Einstellung BricsCad Programm"
    Private Sub CAD_VL2_SelectedIndexChanged(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles CAD_VL2.SelectedIndexChanged

        If aktuall = True Then

            ' The list index is used directly as the version number, so the list order must match
            ' the order of BcadSchlüsselNamen.
            Definitionen.BCadVersion = Me.CAD_VL2.SelectedIndex
            Reg.Schreiben("CAD", "BcadVersion", Definitionen.BCadVersion)

            Dim CADV() As String
            ' Each key entry is split on "|", and its second part is looked up under
            ' HKEY_CLASSES_ROOT. An entry without a "|" throws here.
            CADV = Definitionen.BcadSchlüsselNamen(Definitionen.BCadVersion).Split("|")

            ' A missing CLSID default value for that key triggers the first error message.
            If My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & CADV(1) & "\CLSID", "", Nothing) Is Nothing Then
                Fehler(Sp.CAD(41), Sp.Fe(2))
            End If
            ' Any version other than index 0 always shows the second message, whatever the
            ' registry check found.
            If Definitionen.BCadVersion = 0 Then Else Fehler(Sp.CAD(42), Sp.Fe(3))
        End If
    End Sub

    Private Sub InsUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsUnits.SelectedIndexChanged
        ' SelectIndex is never assigned, so it holds 0. The scale controls are therefore enabled
        ' only when the first entry is selected.
        Dim SelectIndex As Short
        If aktuall = True Then
            If SelectIndex = InsUnits.SelectedIndex Then
                ScaleT.Enabled = True
                ScaleW.Enabled = True
            Else
                ScaleT.Enabled = False
                ScaleW.Enabled = False
            End If
            Reg.Schreiben("CAD", "InsUnits", InsUnits.SelectedIndex)
        End If
    End Sub

    Private Sub InsUnitsAK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsUnitsAK.Click

        ' Runs only when CAD.ObjektSuchen returns 2. Otherwise the Sp.BuS(7) message is shown.
        If CAD.ObjektSuchen = 2 Then
            Dim Wert As Object
            Dim WertText As String

            Wert = CAD.ParameterGet("INSUNITS")
            ' The drawing's INSUNITS value is used as an index into the InsUnits list, so it must
            ' lie within that list's range.
            WertText = InsUnits.Items(CInt(Wert)).ToString
            MsgBox("Aktuelle Einfügeeinheit der Zeichnung ist:" & ControlChars.CrLf & ControlChars.CrLf & VB.Chr(9) & WertText & " (" & Wert.ToString & ")", MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0))
        Else
            MsgBox(Sp.BuS(7), MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0))
        End If

    End Sub

    Private Sub Scale_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScaleW.ValueChanged
        ' Only ScaleW is wired to this handler. ScaleT is switched on and off together with it in
        ' InsUnits_SelectedIndexChanged.
        If aktuall = True Then Reg.Schreiben("CAD", "Scale", ScaleW.Value)
    End Sub

    Private Sub CAD_Layer0Ein_Checked(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAD_Layer0Ein.CheckedChanged
        If aktuall = True Then Reg.Schreiben("Einstellungen", "Layer0", CAD_Layer0Ein.Checked)
    End Sub

    Private Sub CAD_AttEditAnzeigen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAD_AttEditAnzeigen.CheckedChanged
        If aktuall = True Then Reg.Schreiben("Einstellungen", "AttEditAnzeigen", CAD_AttEditAnzeigen.Checked)
    End Sub

    Private Sub CAD_AttinVor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAD_AttinVor.CheckedChanged
        If aktuall = True Then Reg.Schreiben("Einstellungen", "AttinVor", CAD_AttinVor.Checked)
    End Sub

    Private Sub CAD_Menü_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAD_Menü.Click
        If CAD.ObjektSuchen = 2 Then
            CAD.MenüErstellen()
        Else
            MsgBox(Sp.BuS(7), MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0))
        End If
    End Sub

    Private Sub CAD_Start_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CAD_Start.Click
        ' A False result from CAD.Starten is the only failure reported here.
        If CAD.Starten = False Then MsgBox(Sp.BuS(9), MsgBoxStyle.Exclamation, Sp.BuS(0))
    End Sub

#End Region

#End Region

#Region "Fehlermeldungen"

    ''' <summary>
    ''' Shared, so code outside the form can call it too. An empty text is replaced by the number,
    ''' source and description of the current VB Err object. The title combines Sp.BuS(0) with the
    ''' given suffix.
    ''' </summary>
    Public Shared Sub Fehler(ByVal MeldungsText As String, ByVal ÜberschriftZusatz As String)

        If MeldungsText = "" Then
            MeldungsText = Sp.Fe(0) & VB.Chr(9) & VB.Err.Number & ControlChars.Cr & "Prog.:" & VB.Chr(9) & VB.Err.Source & ControlChars.Cr & VB.Chr(9) & VB.Err.Description
        End If
        MsgBox(MeldungsText, MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0) & " - " & ÜberschriftZusatz)

    End Sub

#End Region

#Region "Dia"
    Private Sub DIA_InfoEinAus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIA_InfoEinAus.CheckedChanged
        ' Like the other option boxes, this writes only while aktuall is True.
        If aktuall = True Then Reg.Schreiben("Einstellungen", "InfoEin", DIA_InfoEinAus.Checked)
    End Sub

    ''' <summary>
    ''' Choosing Cancel leaves both the stored colour and the display unchanged. The ARGB value is
    ''' stored, then read back from the registry for the swatch, so the swatch shows what was
    ''' actually saved.
    ''' </summary>
    Private Sub DIA_HintergrundFarbeBelegt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIA_HintergrundFarbeBelegt.Click
        Dim FB As New ColorDialog

        If FB.ShowDialog <> DialogResult.Cancel Then
            Reg.Schreiben("Einstellungen", "HFB", FB.Color.ToArgb)
            DIA_AnzeigeFarbeBelegt.BackColor = System.Drawing.Color.FromArgb(CInt((Reg.Lesen("Einstellungen", "HFB"))))
            ' The occupied colour also becomes the background of the first panel of SC1.
            SC1.Panel1.BackColor = DIA_AnzeigeFarbeBelegt.BackColor
            DiafarbeEinstellen()
        End If
    End Sub

    Private Sub DIA_HintergrundFarbeFrei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DIA_HintergrundFarbeFrei.Click
        Dim FB As New ColorDialog

        If FB.ShowDialog <> DialogResult.Cancel Then
            Reg.Schreiben("Einstellungen", "HFF", FB.Color.ToArgb)
            DIA_AnzeigeFarbeFrei.BackColor = System.Drawing.Color.FromArgb(CInt((Reg.Lesen("Einstellungen", "HFF"))))
            DiafarbeEinstellen()
        End If
    End Sub

    ''' <summary>
    ''' Recolours the picture grid of the selected page. Cells with an image get the occupied
    ''' colour, empty cells the free colour. The grid size comes from SNL_SP5 (columns) and SNL_SP6
    ''' (rows), so SP5 = 4 and SP6 = 4 visits 16 cells.
    ''' </summary>
    Private Sub DiafarbeEinstellen()
        Dim ZeilenNr, SpaltenNr As Short
        Dim SpaltenAnz, ZeilenAnz As Short
        Dim ColorBelegt, ColorFrei As System.Drawing.Color
        Dim PicCell As PictureBox = Nothing
        Dim Index As Short
        Dim AktCell As Short
        ' Both colours are read from the registry, so a colour must have been saved before this
        ' runs.
        ColorBelegt = System.Drawing.Color.FromArgb(CInt((Reg.Lesen("Einstellungen", "HFB"))))
        ColorFrei = System.Drawing.Color.FromArgb(CInt((Reg.Lesen("Einstellungen", "HFF"))))

        Index = CShort(SNL.SelectedCells(0).RowIndex)

        SpaltenAnz = CShort(SNL.Rows(Index).Cells("SNL_SP5").Value)
        ZeilenAnz = CShort(SNL.Rows(Index).Cells("SNL_SP6").Value)
        AktCell = 0

        For ZeilenNr = 0 To ZeilenAnz - 1
            For SpaltenNr = 0 To SpaltenAnz - 1
                ' Every position within the page's columns and rows must hold a PictureBox. An
                ' empty position returns Nothing, and reading Image then throws.
                PicCell = DirectCast(SLD.GetControlFromPosition(SpaltenNr, ZeilenNr), PictureBox)
                If PicCell.Image Is Nothing Then
                    PicCell.BackColor = ColorFrei
                Else
                    PicCell.BackColor = ColorBelegt
                End If
                AktCell = CShort(AktCell + 1)
            Next
        Next

    End Sub

    Private Sub DIA_BilderVerschieben_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DIA_BilderVerschieben.CheckedChanged
        If aktuall = True Then

            ' The shared field is updated together with the registry value, so code reading
            ' BilderVerschieben sees the change at once.
            BilderVerschieben = DIA_BilderVerschieben.Checked
            Reg.Schreiben("Einstellungen", "BilderVerschieben", BilderVerschieben)
        End If
    End Sub

#End Region

#Region "Listenfenster"

    ''' <summary>
    ''' Shows or hides SVL column 1 and stores the choice in the registry. While aktuall is False,
    ''' neither happens.
    ''' </summary>
    Private Sub LVN_PfadSpalteEin_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LVN_PfadSpalteEin.CheckedChanged
        Dim SpaltenEin As Boolean

        If aktuall = True Then
            SpaltenEin = LVN_PfadSpalteEin.Checked
            Reg.Schreiben("Einstellungen", "PfadSpalteEin", SpaltenEin)
            SVL.Columns(1).Visible = SpaltenEin
        End If
    End Sub



#End Region

End Class
