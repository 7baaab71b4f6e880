' Event handlers of the BuS form that link the directory list SVL, the page list SNL and the slide
' view refreshed by DIA_ListeAk. Choosing or changing a directory runs VN_ListeAK, then
' SN_ListeAK, then DIA_ListeAk, and each step runs only if the one before it returned True. The
' form-level flag aktuall is shared by all of these handlers: it is set False while rows are
' removed, a directory is added or a page is renamed, so the SelectionChanged handlers ignore the
' selection changes this causes, and it is set True again afterwards. Sort orders, the selected
' index, the directory list and display options are kept through Reg.Schreiben and Reg.Lesen. Page
' flags are toggled in SNL cells and written to a per-page "_.TXT" file, and a rename moves every
' file of the directory that carries the old page name.
Option Explicit On

Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms.DataGridView
Imports System
Imports System.Environment
Imports Microsoft.Win32

Imports SelvoTra.Definitionen

Partial Class BuS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ereignisverabeitung
    ''' </summary>
    Private Sub mnuDiaErstellen_Click(sender As Object, e As EventArgs) Handles mnuDiaErstellen.Click
        ' The slide view is refreshed right after DiaAnlegen so that the newly created slide is
        ' listed at once.
        DiaAnlegen(DiaSelectObj)
        DIA_ListeAk()
    End Sub

    Private Sub mnuDiaHilfe_Click(sender As Object, e As EventArgs) Handles mnuDiaHilfe.Click
        ' HilfeDateiStart receives only the file name of the help page for the slide list.
        Call HilfeDateiStart("bildliste.html")
    End Sub

    ''' <summary>
    ''' Neue Sortierung sichern und die Listeneinträge "mnuSeiten" aktuallisieren
    ''' </summary>
    Private Sub SVL_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SVL.ColumnHeaderMouseClick
        ' SortOrder.ToString stores the enum name, for example "Ascending", "Descending" or
        ' "None". The dropdown is rebuilt right afterwards so its entries follow the new order.
        Reg.Schreiben(Key, "SVL_Sort", SVL.SortOrder.ToString)
        VN_mnuTsSVL_DropdownAK()
    End Sub

    ''' <summary>
    ''' Auswahl des Verzeichnisses, incl. die Speicherung der aktulen Inhalte
    ''' </summary>
    Private Sub SVL_SelectionChanged(sender As Object, e As EventArgs) Handles SVL.SelectionChanged

        ' When aktuall is False, a selection change comes from code that is rebuilding or removing
        ' rows and is ignored. Only the first selected row is used.
        If aktuall AndAlso SVL.SelectedRows.Count > 0 Then
            'Ist das Verzeichnis noch vorhanden?
            Dim selektiertesVerzeichnis = SVL.SelectedRows.Item(0).Cells("SVL_Pfad").Value.ToString
            ' Directory.Exists also returns False when the path cannot be accessed, so the message
            ' below covers both a deleted directory and missing network rights.
            If Directory.Exists(selektiertesVerzeichnis) Then
                ' Runs before the new index is stored and before the lists are rebuilt for the
                ' newly selected directory.
                InfoTextSichern()
                'Verzeichnisliste aktueller Seitenpfad sichern
                Reg.Schreiben(Key, "VerzeichnisListeIndex", SVL.SelectedRows.Item(0).Index)
                'Die Verzeichnisliste und die Seitenliste aktuallisieren
                If VN_ListeAK(False) Then
                    ' The page list is rebuilt only if the directory list rebuilt successfully,
                    ' and the slide view only if the page list did.
                    If SN_ListeAK() Then
                        'Die Diaansicht aktuallisieren
                        DIA_ListeAk()
                    End If
                End If
            Else
                'Das Verzeichnis Löschen:
                Select Case MsgBox("Fehler: Falsches Verzeichnis!" + vbCrLf + Chr(9) + "1. Das Verzeichnis wurde gelöscht" + vbCrLf +
                                   Chr(9) + "2. Sie haben keinen Zugriffsrechte (Netzwerk)!" + vbCrLf + vbCrLf +
                                   "Möchten Sie den Eintrag aus der Liste löschen?",
                                   MsgBoxStyle.Exclamation + MsgBoxStyle.SystemModal + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxSetForeground, Me.Text)
                    ' On Yes the row is removed and VN_EinträgeSichern stores the shorter list
                    ' before the lists are rebuilt from it.
                    Case MsgBoxResult.Yes
                        'Verzeichnis aus der Liste entfernen
                        ' As in mnuSVLlöschen_Click, SelectionChanged does nothing while the row goes.
                        aktuall = False
                        SVL.Rows.Remove(SVL.SelectedRows.Item(0))
                        aktuall = True
                        VN_EinträgeSichern()
                        If VN_ListeAK(False) Then
                            If SN_ListeAK() Then
                                'Die Diaansicht aktuallisieren
                                DIA_ListeAk()
                            End If
                        End If
                    ' On No the entry stays in the list, but the lists and the slide view are
                    ' still rebuilt, the same way as after a deletion.
                    Case Else
                        If VN_ListeAK(False) Then
                            If SN_ListeAK() Then
                                'Die Diaansicht aktuallisieren
                                DIA_ListeAk()
                            End If
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Die Online Bibliothek
    ''' </summary>
    Private Sub StartOnlineBibliothek_Click(sender As Object, e As EventArgs) Handles StartOnlineBibliothek.Click
        ' Shown modally, so the main form waits until the dialog closes.
        OnlineBibliothek.ShowDialog()
    End Sub

    ''' <summary>
    ''' The delete entry is offered only when the directory list has rows. The path-column check
    ''' mark is read from the "Einstellungen" registry section each time the menu opens.
    ''' </summary>
    Private Sub mnuSVL_Opening(sender As Object, e As CancelEventArgs) Handles mnuSVL.Opening

        If SVL.Rows.Count > 0 Then
            mnuSVLlöschen.Visible = True
            mnuSVLpfad.Checked = False
            ' The stored value is converted to Boolean when it is assigned. This is how
            ' mnuSVLpfad_Click's toggle reaches this menu item.
            mnuSVLpfad.Checked = Reg.Lesen("Einstellungen", "PfadSpalteEin")
        Else
            mnuSVLlöschen.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the same modal dialog as StartOnlineBibliothek_Click.
    ''' </summary>
    Private Sub mnuSVLoBibi_Click(sender As Object, e As EventArgs) Handles mnuSVLoBibi.Click
        OnlineBibliothek.ShowDialog()
    End Sub

    ''' <summary>
    ''' Ob die Version ein weiteres Verzeichnis in der Liste erlaubt; sonst kommt die Meldung.
    ''' </summary>
    Friend Function VerzeichnisHinzuFreigabe() As Boolean
        ' The limit depends on VersionsNr. Codes -1, 0, 11 and 21 allow at most two rows, code 1
        ' allows four, and codes 2, 12 and 22 have no limit. Any other code matches no Case, so
        ' the function returns False and shows no message. Example: VersionsNr 0 with two rows
        ' gives Count 2 >= 2, so message Sp.Lv(5) is shown and the result is False.
        Dim VerzeichnisFreigabe As Boolean = False  'Erkennungsvariable, ob neues Verzeichins frein gegeben werden kann
        Select Case VersionsNr
            Case -1, 0, 11, 21  'Freeversion, Standard, Lehrer Standard, Demoversion
                ' With one row the count is 1, so adding is allowed. With two rows it is refused.
                If SVL.Rows.Count >= 2 Then
                    MsgBox(Sp.Lv(5), MsgBoxStyle.Information, Sp.BuS(0))
                    VerzeichnisFreigabe = False
                Else
                    VerzeichnisFreigabe = True
                End If
            Case 1
                If SVL.Rows.Count >= 4 Then
                    MsgBox(Sp.Lv(6), MsgBoxStyle.Information, Sp.BuS(0))
                    VerzeichnisFreigabe = False
                Else
                    VerzeichnisFreigabe = True
                End If
            Case 2, 12, 22  'Standard+, (Profi - Lehrer)
                VerzeichnisFreigabe = True
        End Select
        Return VerzeichnisFreigabe
    End Function

    Private Sub mnuSVLhinzu_Click(sender As Object, e As EventArgs) Handles mnuSVLhinzu.Click

        'Dialog öffnen
        If VerzeichnisHinzuFreigabe() Then
            Try
                ' Reset to True on both the normal path and the error path, so no exit leaves the
                ' selection handlers switched off.
                aktuall = False 'Nicht während des Auslesevorganges ausführen
                Dim VerzeichnisS As New FolderBrowserDialog

                ' The dialog starts at the folder stored under "SVLhinzuPfad".
                VerzeichnisS.SelectedPath = Reg.Lesen(Key, "SVLhinzuPfad")
                VerzeichnisS.Description = Sp.BuS(0) + " - " + Sp.Lv(7)
                ' Any result other than Cancel, for example OK, passes the chosen path to
                ' SeitenVerzeichnisHinzu.
                If VerzeichnisS.ShowDialog <> DialogResult.Cancel Then
                    Call SeitenVerzeichnisHinzu(VerzeichnisS.SelectedPath)
                End If

                aktuall = True
            Catch ex As Exception
                ' Err.Description shows the text of the exception that was just caught.
                MsgBox(Err.Description)
                aktuall = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' If no row is selected, SelectedRows.Item(0) throws. The empty Catch then ends the handler
    ''' without showing a message.
    ''' </summary>
    Private Sub mnuSVLlöschen_Click(sender As Object, e As EventArgs) Handles mnuSVLlöschen.Click
        Try
            ' The entry's display name, not its path, is shown in the confirmation.
            Dim Verzeichnis As String = SVL.Rows(SVL.SelectedRows.Item(0).Index).Cells("SVL_Bezeichnung").Value.ToString
            If MsgBox(Sp.Lv(4) & vbCrLf & vbCrLf & vbTab & "(" & Verzeichnis & ")", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground,
                      Sp.BuS(0)) = MsgBoxResult.Yes Then
                '1. Sammelvariable für Pfad bereitstellen, 2. markierte Zeil löschen
                Dim zuLöschendeZeile = SVL.SelectedRows.Item(0)
                ' aktuall is False while the row is removed, because removing the selected row
                ' raises SVL.SelectionChanged.
                aktuall = False
                SVL.Rows.Remove(zuLöschendeZeile)
                SVL.Refresh()
                aktuall = True
                ' After the usual rebuild chain this handler also refreshes the directory
                ' dropdown, which SVL_SelectionChanged does not do.
                If VN_ListeAK(False) Then
                    If SN_ListeAK() Then
                        'Die Diaansicht aktuallisieren
                        DIA_ListeAk()
                        'Die mnuSVL-Einträge aktuallisieren
                        VN_mnuTsSVL_DropdownAK()
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuSVLöffnen_Click(sender As Object, e As EventArgs) Handles mnuSVLöffnen.Click
        ' Explorer is opened on the path stored under "Pfad"/"Block", not on the selected list
        ' entry.
        Try
            'den Pfad für Block holen
            Dim Block As String = Reg.Lesen("Pfad", "Block")
            'Bestimme das Windows-Verzeichnis
            Dim windowInfo As DirectoryInfo = New DirectoryInfo(SystemDirectory)
            ' The Windows folder is taken as the parent of the system directory, for example
            ' C:\Windows\System32 gives C:\Windows, and explorer.exe is started from there.
            Dim WindowsRoot As String = windowInfo.Parent.FullName
            'Zur FileExpl. weiterleiten in open Modus.
            Shell(WindowsRoot & "\explorer.exe /e," & Chr(34) & Block & Chr(34), AppWinStyle.NormalFocus)
        Catch ex As Exception
            ' Any failure while building the path or starting Explorer ends up here.
            MsgBox("Fehler beim Öffnen des Verezeichnisses", MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0))
        End Try
    End Sub

    Private Sub mnuSVLStandard_Click(sender As Object, e As EventArgs) Handles mnuSVLStandard.Click
        If MsgBox(Sp.Lv(9) + "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Me.Text) = MsgBoxResult.Yes Then
            ' The saved directory list is overwritten with StandardVerzeichnisListe before
            ' VN_ListeAK rebuilds the grid from it.
            Reg.Schreiben(Key, "VerzeichnisListe", StandardVerzeichnisListe)
            ' True is passed here and in mnuSVLNurAktuelle_Click, right after the saved list was replaced in the
            ' registry. Row-level handlers pass False.
            If VN_ListeAK(True) Then
                ' Same chain as in SVL_SelectionChanged: the slide view follows only after both
                ' lists rebuilt successfully.
                If SN_ListeAK() Then
                    'Die Diaansicht aktuallisieren
                    DIA_ListeAk()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only rows whose directory still exists are written back into the saved list, and the grid is
    ''' then rebuilt from that list.
    ''' </summary>
    Private Sub mnuSVLNurAktuelle_Click(sender As Object, e As EventArgs) Handles mnuSVLNurAktuelle.Click
        Dim i As Short 'Zähler für Verzeichnisse
        Dim VerzeichnisSonstige As String = ""
        Dim Pfad As String

        If MsgBox(Sp.Lv(10) + "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Me.Text) = MsgBoxResult.Yes Then
            'Jetzt die noch vorhandenen Verzeichnisse in die VerzeichnisListe übernehmen
            For i = 0 To SVL.Rows.Count - 1
                ' The path cell is read for every row. A row whose path value is Nothing makes
                ' ToString throw.
                Pfad = SVL.Rows.Item(i).Cells("SVL_Pfad").Value.ToString 'Pfadangabe
                'Jetzt prüfen ob das Verzeichnis noch vorhanden ist??
                If Directory.Exists(Pfad) Then
                    ' Each entry has the form name|path|selected page and ends with "♪". Example:
                    ' rows A at C:\x with page P, and B with a missing folder, give "A|C:\x|P♪".
                    VerzeichnisSonstige = VerzeichnisSonstige _
                        & SVL.Rows.Item(i).Cells("SVL_Bezeichnung").Value.ToString & "|" _
                        & Pfad & "|" _
                        & SVL.Rows.Item(i).Cells("SVL_SNgewählt").Value.ToString _
                        & "♪"
                End If
            Next
            ' Trim removes the final "♪", so the example above is stored as "A|C:\x|P". If no
            ' directory exists, an empty string is stored.
            Reg.Schreiben(Key, "VerzeichnisListe", VerzeichnisSonstige.Trim("♪"c))
            If VN_ListeAK(True) Then
                If SN_ListeAK() Then
                    'Die Diaansicht aktuallisieren
                    DIA_ListeAk()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Inverts the item's current check state, stores it and applies it to LVN_PfadSpalteEin. The
    ''' menu item itself takes the new state the next time mnuSVL opens.
    ''' </summary>
    Private Sub mnuSVLpfad_Click(sender As Object, e As EventArgs) Handles mnuSVLpfad.Click

        Dim checked As Boolean = mnuSVLpfad.Checked
        If checked Then
            checked = False
        Else
            checked = True
        End If
        Reg.Schreiben("Einstellungen", "PfadSpalteEin", checked)
        LVN_PfadSpalteEin.Checked = checked
    End Sub

    Private Sub mnuSVLhilfe_Click(sender As Object, e As EventArgs) Handles mnuSVLhilfe.Click
        ' Opens the help page for the directory list.
        Call HilfeDateiStart("verzeichnissliste.html")
    End Sub

    ''' <summary>
    ''' Namenslisteneinträge
    ''' </summary>
    Private Sub SNL_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SNL.ColumnHeaderMouseClick
        ' Stored under "SNL_Sort", the same way as SVL_Sort, and the page dropdown is rebuilt to
        ' match.
        Reg.Schreiben(Key, "SNL_Sort", SNL.SortOrder.ToString)
        SN_mnuTsSNL_DropdownAK()
    End Sub

    Private Sub SNL_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles SNL.CellClick
        ' A header click has RowIndex -1 and is ignored.
        If e.RowIndex >= 0 Then
            Dim Index As Short = e.RowIndex
            ' SpNa holds the ten lines of the page's settings file: 0 is the page name, 1 is a
            ' timestamp, and 2 to 9 are copied from cells SNL_SP2 to SNL_SP9.
            Dim SpNa(9) As String
            SpNa(2) = SNL.Rows.Item(Index).Cells("SNL_SP2").Value
            SpNa(3) = SNL.Rows.Item(Index).Cells("SNL_SP3").Value
            SpNa(4) = SNL.Rows.Item(Index).Cells("SNL_SP4").Value
            SpNa(5) = SNL.Rows.Item(Index).Cells("SNL_SP5").Value
            SpNa(6) = SNL.Rows.Item(Index).Cells("SNL_SP6").Value
            SpNa(7) = SNL.Rows.Item(Index).Cells("SNL_SP7").Value
            SpNa(8) = SNL.Rows.Item(Index).Cells("SNL_SP8").Value
            SpNa(9) = SNL.Rows.Item(Index).Cells("SNL_SP9").Value
            Dim Seitenname1 As String = SNL.Rows.Item(Index).Cells("SNL_SP1").Value.ToString
            ' The file is written to the folder of the currently selected directory row.
            Dim ZielVerzeichnis As String = SVL.Rows.Item(SVL.SelectedRows.Item(0).Index).Cells("SVL_Pfad").Value.ToString
            'Jetzt testen ob es die Spalte "SNL_Pause" oder "SNL_Kommentar" ist
            '976,s,1,Vita,1,Vita,1,1,0,0
            '934,s,1,Vita,1,Vita,1,1,0,0
            Select Case SNL.Columns.Item(e.ColumnIndex).Name
                Case "0" 'muss hier stehen, um eine Reihenfolge zu gewährleisten -> im Code mag der range-test sonst, wenn er zuerst kommt
                    'Nur der Name wird geändert
                Case "SNL_SP2" 'Eigenständig
                    ' Only SNL_SP2, SP3, SP4, SP7 and SP9 toggle on a click. The cell value is
                    ' used as a Boolean here. SP5, SP6 and SP8 are changed through the mnuSeite
                    ' menu entries instead.
                    If SpNa(2) Then
                        SpNa(2) = False
                    Else
                        SpNa(2) = True
                    End If
                    SNL.Rows.Item(Index).Cells("SNL_SP2").Value = SpNa(2)
                Case "SNL_SP3" 'Liede
                    If SpNa(3) Then
                        SpNa(3) = False
                    Else
                        SpNa(3) = True
                    End If
                    SNL.Rows.Item(Index).Cells("SNL_SP3").Value = SpNa(3)
                Case "SNL_SP4" 'DiaLaufStopp
                    If SpNa(4) Then
                        SpNa(4) = False
                    Else
                        SpNa(4) = True
                    End If
                    SNL.Rows.Item(Index).Cells("SNL_SP4").Value = SpNa(4)
                Case "SNL_SP7" 'DarfNichtaufrufratSeite
                    If SpNa(7) Then
                        SpNa(7) = False
                    Else
                        SpNa(7) = True
                    End If
                    SNL.Rows.Item(Index).Cells("SNL_SP7").Value = SpNa(7)
                Case "SNL_SP9" 'DreifacheHöehe
                    If SpNa(9) Then
                        SpNa(9) = False
                    Else
                        SpNa(9) = True
                    End If
                    SNL.Rows.Item(Index).Cells("SNL_SP9").Value = SpNa(9)
            End Select
            ' LG follows SP3 of the clicked row, after any toggle above.
            LG.Visible = SpNa(3)

            ' The settings file name is the directory, DateiKennung, the page name and "_.TXT".
            ' For page "Vita" the file name ends in "Vita_.TXT".
            Dim Pfad = ZielVerzeichnis & DateiKennung & Seitenname1 + "_.TXT"
            If File.Exists(Pfad) Then
                File.Delete(Pfad)
            End If
            'Array auf Position Null setzen, die weiteren Elemente in das Aray einfügen
            SpNa(0) = Seitenname1
            SpNa(1) = Date.Now.ToString 'Für zusätzliche Anzeige benötigt
            File.WriteAllLines(Pfad, SpNa)
        End If
    End Sub

    Private Sub SNL_SelectionChanged(sender As Object, e As EventArgs) Handles SNL.SelectionChanged
        If aktuall AndAlso SNL.SelectedCells.Count > 0 Then
            'Datei mit den alten Inhalten schließen
            InfoTextSichern()
            ' Only the row of the first selected cell counts.
            Dim Row = CShort(SNL.SelectedCells(0).RowIndex)
            Dim Seitenname = SNL.Rows(Row).Cells("SNL_SP1").Value.ToString
            Dim SeitennameAktuell As String = SVL.Rows.Item(SVL.SelectedRows.Item(Index:=0).Index).Cells("SVL_SNgewählt").Value
            ' Selecting the page that is already stored for this directory does nothing beyond
            ' saving the info text.
            If Seitenname <> SeitennameAktuell Then
                ' The chosen page is kept in the directory row, and mnuSVLNurAktuelle_Click writes
                ' this cell into the saved directory list.
                SVL.Rows.Item(SVL.SelectedRows.Item(Index:=0).Index).Cells("SVL_SNgewählt").Value = Seitenname
                'Die Diaansicht aktuallisieren
                DIA_ListeAk()
                'Ist die Untertitelung aktiviert?
                LG.Visible = SNL.Rows.Item(Row).Cells("SNL_SP3").Value

                'Die mnuSNL-Einträge aktuallisieren
                SN_mnuTsSNL_DropdownAK()

                ' die DiaSeiten ist nicht angewählt (unsichtbar) damit auch nicht aktivieren
                If 1 = DiaSelectObj.Width Then
                    mnuTsOK.Enabled = False
                Else
                    mnuTsOK.Enabled = True
                End If
            End If
        End If
    End Sub

    Private Sub SNL_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles SNL.CellBeginEdit
        ' Keeps the name from before the edit. CellEndEdit compares against it to detect a rename
        ' and to undo a rejected one.
        SeitennamenVor = SNL.Rows.Item(index:=e.RowIndex).Cells("SNL_SP1").Value
    End Sub

    Private Sub SNL_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles SNL.CellEndEdit

        ' aktuall stays False for the whole rename, so SelectionChanged handlers do nothing while
        ' cells and files change. It is reset on both exits, before Exit Sub and at the end.
        aktuall = False

        Dim NeueDatei As String
        Dim Filename As String
        Dim i As Short
        ' A single temporary file in the folder stored under "Pfad"/"Temp" is reused for every
        ' file moved during the rename.
        Dim AskTemp As String = Reg.Lesen("Pfad", "Temp") & "temp.ASK"
        Try
            Dim Verzeichnis = SVL.Rows.Item(index:=SVL.SelectedRows.Item(0).Index).Cells("SVL_Pfad").Value.ToString
            ' The file list is read once. The duplicate check and the rename loop both work on
            ' this snapshot.
            Dim Dateien() As String = Directory.GetFiles(Verzeichnis, "*.*")

            'Gab es überhaupt eine Namensänderung?
            SeitennamenNach = SNL.Rows.Item(e.RowIndex).Cells("SNL_SP1").Value.ToString
            ' If the name did not change, no file is touched and only the flags and menus at the
            ' end are reset.
            If SeitennamenVor <> SeitennamenNach Then
                ' A cleared cell yields an empty name, the old name is put back and no file is
                ' renamed.
                If SeitennamenNach = "" Then
                    SNL.Rows.Item(e.RowIndex).Cells("SNL_SP1").Value = SeitennamenVor
                Else
                    ' Characters not allowed in file names, and also "_", become spaces. "_" is
                    ' the separator around page names in file names, and both loops below search
                    ' for "_name_". Example: "A_B/C" becomes "A B C".
                    SeitennamenNach = SeitennamenNach.Replace("\", " ")
                    SeitennamenNach = SeitennamenNach.Replace("/", " ")
                    SeitennamenNach = SeitennamenNach.Replace(":", " ")
                    SeitennamenNach = SeitennamenNach.Replace("*", " ")
                    SeitennamenNach = SeitennamenNach.Replace("?", " ")
                    SeitennamenNach = SeitennamenNach.Replace("<", " ")
                    SeitennamenNach = SeitennamenNach.Replace(">", " ")
                    SeitennamenNach = SeitennamenNach.Replace("_", " ")
                    SNL.Rows.Item(e.RowIndex).Cells("SNL_SP1").Value = SeitennamenNach

                    'Jetzt noch prüvieren ob es diesen Seitennamen schon gibt
                    'und wenn dann die Ursprungseinstellung wieder geben
                    For i = 0 To Dateien.Length - 1
                        ' Nach Dateinamen suchen
                        If InStr(Dateien(i), "_" & SeitennamenNach & "_") Then
                            ' The new name counts as taken if any full file path contains it
                            ' between underscores. InStr returns a position, and any value other
                            ' than 0 is True here.
                            MsgBox(Sp.Ln(14), MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0))
                            'Ursprungszustand wiederherstellen
                            SNL.Rows.Item(e.RowIndex).Cells("SNL_SP1").Value = SeitennamenVor
                            aktuall = True
                            mnuSNL.Enabled = True
                            SLD.Enabled = True

                            ' This early exit skips the common tail at the end, so flags and menus are
                            ' restored just above.
                            Exit Sub
                        End If
                    Next

                    'Neue Seite festschreiben
                    SVL.Rows.Item(index:=SVL.SelectedRows.Item(0).Index).Cells("SVL_SNgewählt").Value = SNL.Rows.Item(index:=e.RowIndex).Cells("SNL_SP1").Value
                    'Die zugehörigen Bilder auch ändern
                    For i = 0 To Dateien.Length - 1
                        ' Nach Dateinamen suchen
                        If InStr(Dateien(i).ToUpper, "_" & SeitennamenVor.ToUpper & "_") Then
                            ' The new file name keeps everything from the old name's last "_"
                            ' onward. InStrRev returns a 1-based position, so Substring(pos - 1)
                            ' starts at that underscore. Example: a name ending "_Vita_.TXT" keeps
                            ' "_.TXT" and gets the new page name in front of it.
                            Filename = Dateien(i)
                            'Jetzt wird es kicklich, erst muss die zuumbennende Datei gesichert werden
                            'dann löschen, dann die Temp-Datei auf den eigentlichen Namen kopieren, dann Temp löschen

                            NeueDatei = Verzeichnis + DateiKennung + SeitennamenNach + Dateien(i).Substring(InStrRev(Filename, "_") - 1)
                            ' The file is copied to temp.ASK, the original is deleted, and then temp.ASK
                            ' is copied to the new name. Between these steps temp.ASK is the only copy of
                            ' the file; if a step throws, the Catch below puts it back under its old name.
                            If IO.File.Exists(Filename) Then
                                ' Any leftover temp.ASK is removed before the copy.
                                If IO.File.Exists(AskTemp) Then
                                    IO.File.Delete(AskTemp)
                                End If
                                IO.File.Copy(Filename, AskTemp, True)
                                If IO.File.Exists(Filename) Then
                                    IO.File.Delete(Filename)
                                End If
                                IO.File.Copy(AskTemp, NeueDatei, True)
                                If IO.File.Exists(AskTemp) Then
                                    IO.File.Delete(AskTemp)
                                End If
                            End If
                        End If
                    Next
                    'Die Diaansicht aktuallisieren
                    DIA_ListeAk()
                End If
            End If
        Catch ex As Exception
            ' The temp copy is moved back only when the original is gone and temp.ASK exists,
            ' which means the failure came after the delete. If the failure came before any file
            ' was handled, Filename is still Nothing, which equals "" in VB, so nothing is moved.
            If Filename <> "" AndAlso Not IO.File.Exists(Filename) AndAlso IO.File.Exists(AskTemp) Then IO.File.Move(AskTemp, Filename)
            MsgBox(Err.Description)
        End Try

        ' Menu and SLD are re-enabled on the normal exit and after an error as well.
        aktuall = True
        mnuSNL.Enabled = True
        SLD.Enabled = True
    End Sub

    ''' <summary>
    ''' Every optional item is hidden first, and then only the set that belongs to the selected
    ''' cell's column is shown, so no items remain from an earlier opening.
    ''' </summary>
    Private Sub mnuSNL_Opening(sender As Object, e As CancelEventArgs) Handles mnuSNL.Opening
        mnuListeNeueSeiteErstellen.Visible = False
        mnuListeUmbenennen.Visible = False
        mnuListeSeiteLöschen.Visible = False
        mnuListeSeiteS1.Visible = False
        mnuListeSeiteÖffnen.Visible = False

        mnuSeite1.Visible = False
        mnuSeite2.Visible = False
        mnuSeite3.Visible = False
        mnuSeite4.Visible = False
        mnuSeite5.Visible = False
        mnuSeite6.Visible = False
        mnuSeite7.Visible = False
        mnuSeite8.Visible = False

        mnuSeiteOpD.Visible = False
        mnuSeiteOpE.Visible = False
        mnuSeiteOpL.Visible = False
        mnuSeiteOpF.Visible = False
        mnuSeiteOpX.Visible = False
        'Einstellungen nach "Einstellungen" holen, Zeile_MausDown -> siehe "gHnutzte Standardwerte"
        mnuAlleSpaltenEin.Checked = Reg.Lesen("Einstellungen", "ErweiterteSpaltenEin")

        If SNL.Rows.Count > 0 Then
            ' The column of the first selected cell decides which set of items is shown.
            Dim Spalte As String = SNL.Columns.Item(index:=SNL.SelectedCells(0).ColumnIndex).Name
            Select Case Spalte
                ' SP5 and SP6 use the eight mnuSeite entries, numbered 1 to 8. Their Tag values
                ' are written into the cell by mnuSeite_Click.
                Case "SNL_SP5"
                    mnuSeite1.Visible = True
                    mnuSeite2.Visible = True
                    mnuSeite3.Visible = True
                    mnuSeite4.Visible = True
                    mnuSeite5.Visible = True
                    mnuSeite6.Visible = True
                    mnuSeite7.Visible = True
                    mnuSeite8.Visible = True

                    ' Ausrichtung
                    mnuSeite1.Text = "1 " + Sp.Ln(35)
                    mnuSeite2.Text = "2 " + Sp.Ln(36)
                    mnuSeite3.Text = "3 " + Sp.Ln(36)
                    mnuSeite4.Text = "4 " + Sp.Ln(36)
                    mnuSeite5.Text = "5 " + Sp.Ln(36)
                    mnuSeite6.Text = "6 " + Sp.Ln(36)
                    mnuSeite7.Text = "7 " + Sp.Ln(36)
                    mnuSeite8.Text = "8 " + Sp.Ln(36)
                    ' The menu size is set for each set of items so the visible entries fit.
                    mnuSNL.Width = 110
                    mnuSNL.Height = 210
                Case "SNL_SP6"
                    mnuSeite1.Visible = True
                    mnuSeite2.Visible = True
                    mnuSeite3.Visible = True
                    mnuSeite4.Visible = True
                    mnuSeite5.Visible = True
                    mnuSeite6.Visible = True
                    mnuSeite7.Visible = True
                    mnuSeite8.Visible = True
                    ' Ausrichtung
                    mnuSeite1.Text = "1 " + Sp.Ln(37)
                    mnuSeite2.Text = "2 " + Sp.Ln(38)
                    mnuSeite3.Text = "3 " + Sp.Ln(38)
                    mnuSeite4.Text = "4 " + Sp.Ln(38)
                    mnuSeite5.Text = "5 " + Sp.Ln(38)
                    mnuSeite6.Text = "6 " + Sp.Ln(38)
                    mnuSeite7.Text = "7 " + Sp.Ln(38)
                    mnuSeite8.Text = "8 " + Sp.Ln(38)
                    mnuSNL.Width = 110
                    mnuSNL.Height = 210
                ' For SP8 the eight entries are labelled in 45-degree steps from 0 to 315, the
                ' same angles mnuSeite_Click maps the entries to.
                Case "SNL_SP8"
                    mnuSeite1.Visible = True
                    mnuSeite2.Visible = True
                    mnuSeite3.Visible = True
                    mnuSeite4.Visible = True
                    mnuSeite5.Visible = True
                    mnuSeite6.Visible = True
                    mnuSeite7.Visible = True
                    mnuSeite8.Visible = True

                    ' Ausrichtung
                    mnuSeite1.Text = "0 " + Sp.Ln(39)
                    mnuSeite2.Text = "45 " + Sp.Ln(39)
                    mnuSeite3.Text = "90 " + Sp.Ln(39)
                    mnuSeite4.Text = "135 " + Sp.Ln(39)
                    mnuSeite5.Text = "180 " + Sp.Ln(39)
                    mnuSeite6.Text = "225 " + Sp.Ln(39)
                    mnuSeite7.Text = "270 " + Sp.Ln(39)
                    mnuSeite8.Text = "315  " + Sp.Ln(39)

                    mnuSNL.Width = 110
                    mnuSNL.Height = 210
                ' Any other column shows the page-management items and five check items that
                ' mirror SP7, SP2, SP3, SP4 and SP9 of the selected row.
                Case Else
                    mnuListeUmbenennen.Visible = True
                    mnuListeNeueSeiteErstellen.Visible = True
                    mnuListeSeiteLöschen.Visible = True

                    Dim Zeile = SNL.Rows(index:=SNL.SelectedCells(0).RowIndex)

                    mnuSeiteOpD.Visible = True
                    mnuSeiteOpD.Checked = CBool(Zeile.Cells("SNL_SP7").Value)
                    mnuSeiteOpE.Visible = True
                    mnuSeiteOpE.Checked = CBool(Zeile.Cells("SNL_SP2").Value)
                    mnuSeiteOpL.Visible = True
                    mnuSeiteOpL.Checked = CBool(Zeile.Cells("SNL_SP3").Value)
                    mnuSeiteOpF.Visible = True
                    mnuSeiteOpF.Checked = CBool(Zeile.Cells("SNL_SP4").Value)
                    mnuSeiteOpX.Visible = True
                    mnuSeiteOpX.Checked = CBool(Zeile.Cells("SNL_SP9").Value)

                    mnuSNL.Width = 245
                    mnuSNL.Height = 240

            End Select
        Else
            ' With an empty page list only the create entry and mnuListeSeiteS3 are shown, in a
            ' shorter menu.
            mnuListeNeueSeiteErstellen.Visible = True
            mnuListeSeiteS3.Visible = True

            mnuSNL.Width = 245
            mnuSNL.Height = 85
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all eight entries. The clicked item's Tag carries the value.
    ''' </summary>
    Private Sub mnuSeite_Click(sender As Object, e As EventArgs) Handles mnuSeite1.Click, mnuSeite2.Click, mnuSeite3.Click, mnuSeite4.Click,
        mnuSeite5.Click, mnuSeite6.Click, mnuSeite7.Click, mnuSeite8.Click

        ' DirectCast needs the selected cell to be a DataGridViewTextBoxCell and throws if it is a
        ' different cell type.
        Dim aktuelleCell As DataGridViewTextBoxCell = DirectCast(SNL.SelectedCells.Item(0), DataGridViewTextBoxCell)
        ' sender.tag is read late-bound, so the Tag is converted to String here.
        Dim NeueTagBez As String = sender.tag

        Select Case SNL.Columns.Item(index:=aktuelleCell.ColumnIndex).Name
            ' For SP5 and SP6 the Tag is stored unchanged. The row is saved with SNLSichern and
            ' the slide view is refreshed, but only if the value actually changed.
            Case "SNL_SP5", "SNL_SP6"
                If aktuelleCell.Value <> NeueTagBez Then
                    aktuelleCell.Value = NeueTagBez
                    SNL.SelectedCells(0).Value = NeueTagBez
                    Call SNLSichern(CShort(aktuelleCell.RowIndex))
                    'Die Diaansicht aktuallisieren
                    DIA_ListeAk()
                End If
            Case "SNL_SP8"
                ' Tags "1" to "8" become angles of (Tag - 1) * 45, so "3" gives "90". Any other
                ' Tag is stored unchanged.
                Select Case NeueTagBez
                    Case "1"
                        NeueTagBez = "0"
                    Case "2"
                        NeueTagBez = "45"
                    Case "3"
                        NeueTagBez = "90"
                    Case "4"
                        NeueTagBez = "135"
                    Case "5"
                        NeueTagBez = "180"
                    Case "6"
                        NeueTagBez = "225"
                    Case "7"
                        NeueTagBez = "270"
                    Case "8"
                        NeueTagBez = "315"
                End Select
                ' For SP8 the row is saved without refreshing the slide view.
                If aktuelleCell.Value <> NeueTagBez Then
                    aktuelleCell.Value = NeueTagBez
                    SNL.SelectedCells(0).Value = NeueTagBez
                    Call SNLSichern(CShort(aktuelleCell.RowIndex))
                End If
        End Select

    End Sub
End Class
