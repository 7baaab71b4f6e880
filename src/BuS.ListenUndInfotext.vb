' The form's lists are kept in step with the registry and the file system. A directory list (SVL)
' is loaded from, and saved to, one registry value whose records are joined by "♪" and whose
' fields are joined by "|". A file list (SNL) is filled from text files in the selected
' directory's path. Each refresh mirrors its grid into a toolbar dropdown and hides or disables
' dependent controls when a list is empty. Part info for the selected picture is kept in a ".INFO"
' file beside its Tag path, and a change flag makes unsaved edits prompt before navigation. The
' refresh routines save the aktuall flag, set it False while they change controls, and give back
' the earlier value afterward.
Partial Class BuS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When vonRegEinlesen is True, SVL is rebuilt from the registry. Otherwise only the visibility
    ''' settings and the dropdown are recomputed from the rows already present. The function returns
    ''' True when rows exist, and False for an empty list or for any exception.
    ''' </summary>
    Private Function VN_ListeAK(vonRegEinlesen As Boolean) As Boolean      'Verzeichnisliste Aktualisieren
        Dim aktuallVorher As Boolean = aktuall                           'wird am Ende zurückgesetzt
        Dim SVL_index As Int16 = 0

        aktuall = False

        Try
            If vonRegEinlesen Then                                       'das Zielverzeichnis von einem regkey einlesen

                SVL.Rows.Clear()                                        'Zweig Löschen

                Dim Zeile = Reg.Lesen(Key, "VerzeichnisListe").ToString
                ' Each record holds "Bezeichnung|Pfad|SNgewählt", which is the format
                ' VN_EinträgeSichern writes. For example, "A|C:\x|5♪B|\\srv\y|2" gives two rows,
                ' and the second one is shaded.
                Dim Zeileteil() As String = Zeile.Split("♪")
                Dim Spaltenteil() As String = Nothing

                ' An empty stored value splits into one empty element, so this check adds no rows
                ' and leaves the cleared grid empty.
                If Zeileteil(0) = "" = False Then

                    For ZeileNr As Int16 = 0 To Zeileteil.Length - 1
                        ' A record with fewer than three fields throws at Spaltenteil(1) or
                        ' Spaltenteil(2). The load then ends in the Catch and returns False, and
                        ' the rows added up to that point are kept.
                        Spaltenteil = Zeileteil(ZeileNr).ToString.Split("|")

                        SVL_index = SVL.Rows.Add()
                        SVL.Rows(SVL_index).Cells("SVL_Bezeichnung").Value = Spaltenteil(0)
                        SVL.Rows(SVL_index).Cells("SVL_Pfad").Value = Spaltenteil(1)
                        SVL.Rows(SVL_index).Cells("SVL_SNgewählt").Value = Spaltenteil(2)
                        ' Paths beginning with "\\" are UNC network paths, and their rows get a
                        ' light grey background.
                        If Spaltenteil(1).ToString.StartsWith("\\") Then
                            SVL.Rows(SVL_index).DefaultCellStyle.BackColor = Color.WhiteSmoke             'Zellhintergrund 
                        End If
                    Next

                    'zu suchende Zeile im Suchpfad finden ================================
                    SVL_index = Reg.Lesen(Key, "VerzeichnisListeIndex")

                    ' A stored index past the last row falls back to the last row, and that index
                    ' is written back. For example, with 3 rows and a stored 5, row 2 is selected
                    ' and 2 is stored.
                    If (SVL_index < SVL.Rows.Count) Then
                        SVL.CurrentCell = SVL.Rows(SVL_index).Cells("SVL_Bezeichnung")
                    Else
                        SVL.CurrentCell = SVL.Rows(SVL.Rows.Count - 1).Cells("SVL_Bezeichnung")
                        Reg.Schreiben(Key, "VerzeichnisListeIndex", SVL.Rows.Count - 1)
                    End If
                    '=======================================================================
                    If Reg.Lesen(Key, "SVL_Sort") = "Descending" Then                               's.S
                        ' Any SVL_Sort value other than "Descending" sorts ascending by the first
                        ' column.
                        SVL.Sort(SVL.Columns(0), System.ComponentModel.ListSortDirection.Descending)
                    Else
                        SVL.Sort(SVL.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                    End If
                End If
            End If

            ' An empty list hides SNL, SLD and LG and disables the info panel. A non-empty list
            ' shows only SNL and SLD and leaves LG and the panel as they were.
            If SVL.Rows.Count = 0 Then                          'leere Liste - Säubern
                SNL.Visible = False
                SLD.Visible = False
                VN_ListeAK = False
                LG.Visible = False
                InfoEditPanel.Enabled = False
            Else
                SNL.Visible = True
                SLD.Visible = True
                VN_ListeAK = True
            End If

            ' The dropdown is rebuilt on every call, including calls that did not read the
            ' registry.
            VN_mnuTsSVL_DropdownAK()

            ' SelectedRows(0) throws when no row is selected, for example on an empty grid. The
            ' Catch then turns the result into False, even after True was set above, and the
            ' dropdown text stays unchanged.
            mnuTsSVL.Text = SVL.SelectedRows(0).Cells("SVL_Bezeichnung").Value

        Catch ex As Exception
            VN_ListeAK = False
        End Try

        ' The restore sits after the Try block, so both the success path and the exception path
        ' give back the caller's value.
        aktuall = aktuallVorher                      't.Tick Bremse aufheben

    End Function
    ''' <summary>
    ''' Writes the grid back in the same record format that VN_ListeAK splits. With zero rows it
    ''' stores an empty string, which the loader reads as an empty list.
    ''' </summary>
    Private Sub VN_EinträgeSichern()
        Dim VerzeichnisListe As String = ""
        For Zeile As Int16 = 0 To SVL.Rows.Count - 1
            ' For example, rows ("A","C:\x","5") and ("B","D:\y","2") build "A|C:\x|5♪B|D:\y|2♪".
            ' The trailing "♪" is then trimmed before writing.
            VerzeichnisListe = VerzeichnisListe & SVL.Rows(Zeile).Cells("SVL_Bezeichnung").Value & "|" & SVL.Rows(Zeile).Cells("SVL_Pfad").Value & "|" & SVL.Rows(Zeile).Cells("SVL_SNgewählt").Value & "♪"
        Next
        Reg.Schreiben(Key, "VerzeichnisListe", VerzeichnisListe.Trim("♪"))
    End Sub

    ''' <summary>
    ''' One item is added per row, in the grid's current order, so the dropdown follows the last
    ''' sort.
    ''' </summary>
    Private Sub VN_mnuTsSVL_DropdownAK()
        mnuTsSVL.Items.Clear()
        For Zeile As Int16 = 0 To SVL.Rows.Count - 1
            mnuTsSVL.Items.Add(SVL.Rows(Zeile).Cells("SVL_Bezeichnung").Value.ToString)
        Next
    End Sub
    ''' <summary>
    ''' Fills SNL from the path of the selected SVL row and marks the row matching the stored
    ''' SVL_SNgewählt key. The function returns True only when at least one file row exists. A
    ''' directory that does not exist leads to the empty-list branch.
    ''' </summary>
    Private Function SN_ListeAK() As Boolean
        Dim aktuallVorher As Boolean = aktuall
        Try
            aktuall = False
            SNL.Rows.Clear()
            Dim SVL_Pfad1 As String = SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_Pfad").Value
            ' An empty path offers to delete the directory entry. The deletion only changes the
            ' grid, and the registry keeps the entry until VN_EinträgeSichern writes the list.
            If SVL_Pfad1 = "" Then
                Dim Bezeichnung = SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_Bezeichnung").Value.ToString
                Dim x = MsgBox(Sp.Fe(7) & vbCr & vbCr & "( " & SVL_Pfad1 & " )" & vbCr & vbCr & Sp.Ln(21) & vbCr & vbLf & vbCr & vbLf & vbTab & "(" & Bezeichnung & ")", vbQuestion + vbYesNo + vbSystemModal + vbMsgBoxSetForeground, Sp.BuS(0)) '? aus Verzeichnisliste löschen

                If x = vbYes Then
                    Dim Row As DataGridViewRow = SVL.SelectedRows(0)
                    SVL.Rows.Remove(Row)                                                                                                                        'wird **nicht** vom Script automatisch durchgeführt
                    ' SNL was cleared at the start, so this path always ends in the empty-list
                    ' branch and returns False.
                    SVL.ClearSelection()
                End If
            ElseIf IO.Directory.Exists(SVL_Pfad1) Then
                'Zeile: AskPbl_1-0-1-1-00-08-_1___0__0_False

                For Each filename As String In IO.Directory.GetFiles(SVL_Pfad1, DateiKennung & "*.TXT")             'Dateien
                    ' The full path is split on "_" and the second-to-last part becomes the row
                    ' key. For example, "C:\d\X_abc_12_.TXT" yields "12". Underscores in the
                    ' directory part do not change which part is taken.
                    Dim SN_Teil1() = filename.Split("_")
                    Dim SN_Teil2() As String = IO.File.ReadAllLines(filename)
                    Dim indx As Int16 = SNL.Rows.Add(SN_Teil1(SN_Teil1.Length - 2))
                    '####################################################################################################################################################

                    SNL.Rows(indx).Cells("SNL_SP2").Value = CBool(SN_Teil2(2))
                    SNL.Rows(indx).Cells("SNL_SP3").Value = CBool(SN_Teil2(3))
                    SNL.Rows(indx).Cells("SNL_SP4").Value = CBool(SN_Teil2(4))
                    SNL.Rows(indx).Cells("SNL_SP5").Value = SN_Teil2(5)
                    SNL.Rows(indx).Cells("SNL_SP6").Value = SN_Teil2(6)
                    Try
                        SNL.Rows(indx).Cells("SNL_SP7").Value = CBool(SN_Teil2(7))
                    Catch ex As Exception
                        SNL.Rows(indx).Cells("SNL_SP7").Value = "true"
                    End Try
                    Try
                        SNL.Rows(indx).Cells("SNL_SP8").Value = SN_Teil2(8)
                    Catch ex As Exception
                        SNL.Rows(indx).Cells("SNL_SP8").Value = "0"
                    End Try
                    Try
                        SNL.Rows(indx).Cells("SNL_SP9").Value = CBool(SN_Teil2(9))
                    Catch ex As Exception
                        SNL.Rows(indx).Cells("SNL_SP9").Value = False
                    End Try

                    '####################################################################################################################################################

                Next

                ' The keys are strings from Split, so the sort compares them as text, and "10"
                ' comes before "9".
                If Reg.Lesen(Key, "SNL_Sort") = "Descending" Then                               's.S
                    SNL.Sort(SNL.Columns("SNL_SP1"), System.ComponentModel.ListSortDirection.Descending)
                Else
                    SNL.Sort(SNL.Columns("SNL_SP1"), System.ComponentModel.ListSortDirection.Ascending)
                End If


            End If
            If SNL.Rows.Count = 0 Then                          'leere Liste - Säubern
                SLD.Visible = False
                InfoEditPanel.Enabled = False
                LG.Visible = False
            Else                                                'Einträge vorhanden
                SLD.Visible = True
                ' The stored key chooses the current row, and LG's visibility comes from that
                ' row's SNL_SP3. If no key matches, the function still returns True and LG keeps
                ' its previous state.
                Dim SNgewählt As String = SVL.Rows(SVL.SelectedRows(0).Index).Cells("SVL_SNgewählt").Value.ToString
                For SN As Int16 = 0 To SNL.Rows.Count - 1
                    If SNL.Rows(SN).Cells("SNL_SP1").Value.ToString = SNgewählt Then
                        SNL.CurrentCell = SNL.Rows(SN).Cells("SNL_SP1")
                        LG.Visible = SNL.Rows(SN).Cells("SNL_SP3").Value         'Lagebesichtigung
                        Exit For
                    End If
                Next
                SN_ListeAK = True
            End If
            ' This runs in both branches, but an exception thrown earlier skips it and leaves the
            ' old dropdown items in place.
            SN_mnuTsSNL_DropdownAK()
        Catch ex As Exception
            SN_ListeAK = False
        End Try

        ' The restore comes after the Try block, so it also covers the exception path.
        aktuall = aktuallVorher
    End Function
    ''' <summary>
    ''' Every SNL_SP1 value becomes a dropdown item. The dropdown text is set to the selected cell's
    ''' value, to the last one if several cells are selected, or to an empty string if none is.
    ''' </summary>
    Private Sub SN_mnuTsSNL_DropdownAK()
        Dim SNgewählt As String = ""
        mnuTsSNL.Items.Clear()
        For SN As Int16 = 0 To SNL.Rows.Count - 1
            mnuTsSNL.Items.Add(SNL.Rows(SN).Cells("SNL_SP1").Value.ToString)
            If SNL.Rows(SN).Cells("SNL_SP1").Selected Then
                SNgewählt = SNL.Rows(SN).Cells("SNL_SP1").Value.ToString
            End If
        Next
        Dim aktuallVorher = aktuall
        ' Only the Text assignment runs with aktuall False; the item list is rebuilt under the
        ' caller's value.
        aktuall = False
        mnuTsSNL.Text = SNgewählt
        aktuall = aktuallVorher
    End Sub
    ''' <summary>
    ''' Acts only when InfoTextGeändert is set. Yes overwrites Tag &amp; ".INFO" with the text, the
    ''' number and the dimension joined by "|", for example "Bolt|12|M8". This is the field order
    ''' that InfoTextLesen reads back.
    ''' </summary>
    Private Sub InfoTextSichern()
        Try
            ' A failed write is reported before the flag is reset, so the next call asks again.
            If InfoTextGeändert Then                                                                'Sicherheitsabfrage
                If MsgBox(Sp.Te(8), vbQuestion + vbYesNo + vbSystemModal + vbMsgBoxSetForeground, Nothing) = vbYes Then
                    Dim TeileInfo As String = DiaSelectObj.Tag.ToString & ".INFO"
                    Dim infoText As String = InfoEditTeileText.Text & "|" & InfoEditTeileNr.Text & "|" & InfoEditTeileMaß.Text
                    IO.File.WriteAllText(TeileInfo, infoText)
                Else
                    ' Declining reloads the fields from the file, or blanks them if no file
                    ' exists, so the edits are dropped.
                    Call InfoTextLesen()
                End If
                InfoTextGeändert = False
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the three info fields for the selected picture from its ".INFO" file. When the file is
    ''' missing, all three fields are blanked and the default tooltip is set.
    ''' </summary>
    Private Sub InfoTextLesen()            'Teileinfo übertragen
        Dim TeileInfo As String
        Dim InfoText() As String
        Dim aktuallVorher As Boolean = aktuall

        Try
            TeileInfo = DiaSelectObj.Tag & ".INFO"
            ' The delete menu item is enabled only when the info file exists.
            mnuTeLöschen.Enabled = IO.File.Exists(TeileInfo)
            aktuall = False
            Select Case IO.File.Exists(TeileInfo)  'True / False
                Case False
                    InfoEditTeileNr.Text = ""
                    InfoEditTeileMaß.Text = ""
                    InfoEditTeileText.Text = ""
                    ToolTip1.SetToolTip(InfoEditTeileText, Sp.Te(9))                                       'Default
                Case True
                    InfoText = IO.File.ReadAllText(TeileInfo).Split("|")
                    InfoEditTeileText.Text = InfoText(0)                                                   'Zeile1 = Text
                    ' TextBox limits SelectionStart to the text length, so this puts the caret at
                    ' the end of any text up to 1000 characters.
                    InfoEditTeileText.SelectionStart = 1000
                    ' A file holding only "Bolt" gives that text and blanks the number and
                    ' dimension fields.
                    If InfoText.Length > 1 Then
                        InfoEditTeileNr.Text = InfoText(1)                                                 'Zeile2 = Teilenr
                    Else : InfoEditTeileNr.Text = ""
                    End If
                    If InfoText.Length > 2 Then
                        InfoEditTeileMaß.Text = InfoText(2)                                                'Zeile3 = Maß
                    Else : InfoEditTeileMaß.Text = ""
                    End If
            End Select
            aktuall = aktuallVorher
        Catch ex As Exception
            ' aktuall is restored here as well as in the Try block, so an exception while reading
            ' cannot leave it False.
            aktuall = aktuallVorher
        End Try
    End Sub
    ''' <summary>
    ''' Sets the save item from the change flag and the delete item from whether the ".INFO" file
    ''' exists. The info panel is enabled only when a ".WMF" file exists. When nothing is selected,
    ''' the panel keeps its state, and exceptions leave the items as last set.
    ''' </summary>
    Public Sub InfoTextMnuAnzeigen()
        mnuTeSichern.Enabled = InfoTextGeändert                                                     's.S
        If DiaSelectObj Is Nothing Then
            mnuTeLöschen.Enabled = False
        Else
            Try
                If IO.File.Exists(DiaSelectObj.Tag & ".INFO") Then
                    mnuTeLöschen.Enabled = True
                Else
                    mnuTeLöschen.Enabled = False
                End If
                If IO.File.Exists(DiaSelectObj.Tag & ".WMF") Then
                    InfoEditPanel.Enabled = True
                Else
                    InfoEditPanel.Enabled = False
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Walks the grid row by row over Spalten columns and Zeilen rows, wrapping at both ends and
    ''' skipping cells without an image. With 3 columns and 2 rows, forward from row 0 col 2 goes to
    ''' row 1 col 0, and from row 1 col 2 to row 0 col 0. Backward from row 0 col 0 goes to row 1
    ''' col 2.
    ''' </summary>
    Private Sub InfoTextVorZurück(vor As Boolean)
        ' Saving comes first so that moving to another picture cannot drop unsaved edits without
        ' the prompt.
        InfoTextSichern()                                                                           'erst Alten Text sichern
        Dim PB_Neu As Windows.Forms.PictureBox = Nothing                                            '1. PB
        Dim NewPic As Image = Nothing                                                               '2. NewImage
        ' After 100 steps the Sub returns without marking anything, which ends the search in a
        ' grid where no cell has an image.
        Dim cnt As Int32 = 0                                                                        'Fehlerzähler (Endlosschleife)
        Dim PB_Akt = DiaSelectObj
        Dim ZeileNr, SpalteNr As Int16                                                                     '1.RowIndex , 2. ColIndex

        '---1
        ZeileNr = SLD.GetRow(PB_Akt)
        SpalteNr = SLD.GetColumn(PB_Akt)
        ' The grid size comes from the selected SNL row, with SNL_SP5 as the column count and
        ' SNL_SP6 as the row count.
        Dim x As Int16 = Me.SNL.SelectedCells(0).RowIndex
        '---2
        Dim Spalten As Int16 = SNL.Rows(x).Cells("SNL_SP5").Value   '#      Spalten
        Dim Zeilen As Int16 = SNL.Rows(x).Cells("SNL_SP6").Value   '#      Zeilen
        '---3
        Dim HBakt As Color = Color.FromArgb(Reg.Lesen("Einstellungen", "HFB"))
        Dim HVakt As Color = Color.FromArgb(Reg.Lesen("Einstellungen", "HFF"))

        If vor = True Then                                                                          '@      Richtung vorwärts

            ' The loop steps before it checks, so it always moves at least one cell. If only the
            ' starting cell has an image, a 3×2 grid returns to it after 6 steps.
            Do Until Not NewPic Is Nothing                                                          'Suchen bis Neupic´gefunden
                If SpalteNr = Spalten - 1 Then
                    SpalteNr = 0
                    ZeileNr += 1
                Else
                    SpalteNr += 1
                End If
                If ZeileNr > Zeilen - 1 Then
                    SpalteNr = 0
                    ZeileNr = 0
                End If
                PB_Neu = SLD.GetControlFromPosition(SpalteNr, ZeileNr)                                    'neue Bildposition
                NewPic = PB_Neu.Image                                                                 'neues Image austauschen
                cnt += 1                                                                            'Zähler weiterschalten
                If cnt > 100 Then
                    Exit Sub                                                                        'Abbruch
                End If
            Loop                                                                                    '? gefunden

        Else                                                                                        '@ Richtung Rückwärts

            ' Same step-then-check logic as the forward loop, written with the test at the top and
            ' Exit Do once an image is found.
            Do
                If NewPic Is Nothing Then
                    If SpalteNr <= 0 Then
                        SpalteNr = Spalten - 1
                        ZeileNr -= 1
                    Else
                        SpalteNr -= 1
                    End If
                    If ZeileNr < 0 Then
                        SpalteNr = Spalten - 1
                        ZeileNr = Zeilen - 1
                    End If
                    PB_Neu = SLD.GetControlFromPosition(SpalteNr, ZeileNr)          'neue Bildposition
                    NewPic = PB_Neu.Image                                               'neues Image austauschen
                    cnt += 1
                    If cnt > 100 Then
                        Exit Sub
                    End If
                Else
                    Exit Do
                End If
            Loop                                                                        '? gefunden

        End If                                                                          'ENDE RichtungsLooops

        ' PB_Neu is set only after an image was found, since running out of tries leaves the Sub
        ' earlier.
        If PB_Neu Is Nothing = False Then
            DiaMarkieren(PB_Neu)                                                        'Farben aktualisieren + TeileInfoName zuweisen.
        End If
    End Sub

    ''' <summary>
    ''' A True TsErw value shows panel 2 and the extra tool items and hides both list dropdowns. A
    ''' False value reverses all of these, so only one of the two sets is visible.
    ''' </summary>
    Public Sub mnuTsErwAk()
        If CBool(Reg.Lesen(Key, "TsErw")) = True Then
            mnuTsErw.Image = My.Resources.mnuTsErw1
            SC1.Panel2Collapsed = False
            mnuTsEin.Visible = True
            mnuTsText.Visible = True
            mnuTsInf.Visible = True
            mnuTsSVL.Visible = False
            mnuTsSNL.Visible = False
        Else
            mnuTsErw.Image = My.Resources.mnuTsErw0
            SC1.Panel2Collapsed = True
            mnuTsEin.Visible = False
            mnuTsText.Visible = False
            mnuTsInf.Visible = False
            mnuTsSVL.Visible = True
            mnuTsSNL.Visible = True
        End If
    End Sub
    Private Sub mnuTsFixAk()
        If CBool(Reg.Lesen(Key, "TsFix")) = True Then
            ' Without a border the window grows by 16 in width and 36 in height in normal state,
            ' only when the style actually changes.
            If Me.FormBorderStyle <> FormBorderStyle.None Then
                Me.FormBorderStyle = FormBorderStyle.None
                If Me.WindowState = FormWindowState.Normal Then
                    Me.Width += 16
                    Me.Height += 16 + 20
                End If
            End If
            ' Switching to Normal and back to Maximized applies the maximized state again after
            ' the border change.
            If Me.WindowState = FormWindowState.Maximized Then
                WindowState = FormWindowState.Normal
                WindowState = FormWindowState.Maximized
            End If
            mnuTsFix.Image = My.Resources.mnuTsFix1
        Else
            ' Shrinks by the same 16 and 36 that were added above, so toggling in normal state
            ' returns the window to its earlier size.
            If Me.FormBorderStyle <> FormBorderStyle.Sizable Then
                Me.FormBorderStyle = FormBorderStyle.Sizable
                If Me.WindowState = FormWindowState.Normal Then
                    Me.Width -= 16
                    Me.Height -= 16 + 20
                End If
            End If
            mnuTsFix.Image = My.Resources.mnuTsFix0
        End If
    End Sub
    ''' <summary>
    ''' Only the Normal and Maximized states change the image, so a minimized window keeps the
    ''' previous one.
    ''' </summary>
    Private Sub mnuTsMaxAk()
        Select Case Me.WindowState
            Case FormWindowState.Normal
                mnuTsMax.Image = My.Resources.mnuTsMax0
            Case FormWindowState.Maximized
                mnuTsMax.Image = My.Resources.mnuTsMax1
        End Select
    End Sub
End Class
