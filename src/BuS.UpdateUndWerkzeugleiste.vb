' Handles the settings check boxes, the update check, the info-text menu and the tool strip of the
' BuS form, storing most choices with Reg.Schreiben and reading them back with Reg.Lesen. The
' settings handlers and several tool strip handlers act only while the shared flag aktuall is
' True, and PrüfenUpdate sets that flag once a check has run. PrüfenUpdate compares the dotted
' version on the first line of BsFu.UpdateDateiLesen with the running assembly's version part by
' part and writes an HTML report into UpdateBeschreibung. The four view items go through
' mnuTsTeEiIn, which shows at most one of four panels and stores the choice under mnuTsWahl;
' mnuTsHilf reads that value to pick a help page. A timer opens an info page on each tick and, for
' some VersionsNr values, shortens its own interval.
Partial Class BuS
    Inherits System.Windows.Forms.Form

    ' ****************************************************************************************************************************************
    ' ******* Auswahl wenn eine leere Diapositiv ausgewählt wurde ****************************************************************************
    ' ****************************************************************************************************************************************

    ' ****************************************************************************************************************************************
    ' ***** Einstellungs-Seite Programm ******************************************************************************************************
    ' ****************************************************************************************************************************************

    Private Sub LSN_ErweiterteSpaltenEin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LSN_ErweiterteSpaltenEin.CheckedChanged
        ' The choice is only stored and applied while aktuall is True; otherwise only the check
        ' box state changes and nothing is written.
        If aktuall Then
            Dim schalter As Boolean = LSN_ErweiterteSpaltenEin.Checked
            ' The value is stored first and then passed to BsFu.ErweiterteSpaltenEIN, so the
            ' stored setting and the displayed columns match.
            Reg.Schreiben("Einstellungen", "ErweiterteSpaltenEin", schalter)
            BsFu.ErweiterteSpaltenEIN(schalter)
        End If
    End Sub

    '' ******** Hauptfenster immer vorder grund **************************************************************************************************
    Private Sub PgFensterVordergrund_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PgFensterVordergrund.CheckedChanged
        If aktuall Then
            Reg.Schreiben("Einstellungen", "FensterVorne", PgFensterVordergrund.Checked)
            ' TopMost is read back from storage rather than taken from the check box, so the
            ' window follows the value that was actually written.
            Me.TopMost = Reg.Lesen("Einstellungen", "FensterVorne")
        End If
    End Sub

    '' ****** Büro-Server suchen beim Start ******************************************************************************************************
    Private Sub PgBeimStartPrüfen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PgBeimStartPrüfen.CheckedChanged
        If aktuall Then
            Reg.Schreiben("Einstellungen", "BeimStartPrüfen", PgBeimStartPrüfen.Checked)
        End If
    End Sub

    '' ******** B&S-Bibliothek Online Startbutton anzeigen ****************************************************************************************
    Private Sub PgButtonSOBAnzeigen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PgButtonSOBAnzeigen.CheckedChanged
        If aktuall Then
            Reg.Schreiben("Einstellungen", "ButtonSOBAnzeigen", PgButtonSOBAnzeigen.Checked)
            ' The start button's visibility follows the check box directly, so the change shows at
            ' once without a restart.
            StartOnlineBibliothek.Visible = PgButtonSOBAnzeigen.Checked
        End If
    End Sub

    '' ********* Automatisch Update prüfen *****************************************************************************************************
    Private Sub UpdatePrüfen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatePrüfen.CheckedChanged
        If aktuall Then
            ' Only the setting is written here; PrüfenUpdate reads it under "Update"/"Prüfen" to
            ' decide whether to check without a forced request.
            Reg.Schreiben("Update", "Prüfen", UpdatePrüfen.Checked)
        End If
    End Sub

    '' ********* Jetzt einmalig Update-prüfen **************************************************************************************************
    Private Sub UpdateDatenEinmalPrüfen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateDatenEinmalPrüfen.Click
        ' Passing True forces a check even when automatic checking is switched off in storage.
        PrüfenUpdate(True)
    End Sub

    '' ********* Prüfen auf neues Update und in InfoCenter anzeigen ****************************************************************************
    Private Function PrüfenUpdate(ImmerPrüfen As Boolean) As Boolean
        'Return false = kein Update vorhanden
        'Return true  = ein Update vorhanden
        Dim x As Short

        'Überprüfbare Parameter:
        'A = neue Hauptversion (große Änderungen)
        'B = neue Nebeversion (kleine Änderungen)
        'C = neur Build   (LSHG, Holzbox Update, 3D, Gravurscabllone)
        'D = neue Revision   (bug's)

        'Aufbau der Version: ?.?.?.?
        Dim installV As Array
        ' Each array holds the four dotted parts A.B.C.D; parts are compared as integers, so "10"
        ' counts as larger than "9".
        Dim updateV As Array

        Dim text As String
        Dim ret As Boolean
        Dim UpdateDateiInhalt As Array
        Dim TrennzeichenSatz As String = "<br>" & vbCrLf
        ' Five non-breaking spaces (ChrW(160)) indent lines in the HTML view, since ordinary
        ' repeated spaces would be collapsed to one.
        Dim Leerschritte As String = ChrW(160) & ChrW(160) & ChrW(160) & ChrW(160) & ChrW(160)
        ' Only inter(0) is set in this function; inter(1) stays False, so the result at the end
        ' depends on inter(0) alone.
        Dim inter As Boolean() = {False, False}

        ret = False
        text = ""

        'System testen
        text = "<body bgcolor=""#FFFFE1"" lang=DE>" _
        & "<p <span style='font-size:10.0pt'>"

        ' Without an internet connection no update data is read; only the message Sp.Fe(10) is
        ' shown.
        If InternetOk() Then
            ' ****** Internet ist vorhanden *********
            UpdatePrüfen.Visible = False
            text = text & "<b>Programm-Info</b>" & TrennzeichenSatz
            text = text & Leerschritte & "Installierte Version: " & My.Application.Info.Version.ToString & TrennzeichenSatz

            ' The check runs when automatic checking is stored as on, or when the caller forces it
            ' with ImmerPrüfen = True.
            If CBool(Reg.Lesen("Update", "Prüfen")) Or ImmerPrüfen Then
                ' Informationstext / Update prüfen
                UpdateBeschreibung.DocumentText = text & TrennzeichenSatz & TrennzeichenSatz _
                    & "<p class=MsoNormal align=center style='text-align:center'>" _
                    & "<b><span style='font-size:14.0pt;line-height:115%;color:red'>" _
                    & Sp.BuS(15) & "</span></b></p>"

                ' The tool strip is repainted before BsFu.UpdateDateiLesen is called, after the
                ' waiting message has been put into UpdateBeschreibung.
                mnuTS.Refresh()
                ' CChar(vbCrLf) keeps only the carriage return, so the text is split on CR alone
                ' and each piece after the first may still start with the LF.
                UpdateDateiInhalt = BsFu.UpdateDateiLesen.Split(CChar(vbCrLf))
                For x = CShort(0) To CShort(UpdateDateiInhalt.Length - 1)
                    UpdateDateiInhalt(x) = UpdateDateiInhalt(x).ToString.Trim(CChar(vbLf))
                Next

                ' An empty first line means no usable update data was received; the messages
                ' Sp.BuS(16) and Sp.BuS(17) are shown and no links are built.
                If UpdateDateiInhalt(0) = "" Then
                    text = text & Sp.BuS(16) & TrennzeichenSatz & Sp.BuS(17) & TrennzeichenSatz
                    inter(0) = False
                Else
                    ' Aktulele Version kann überprüft werden
                    text = text & Leerschritte & Sp.BuS(18) & " " & UpdateDateiInhalt(0).ToString & TrennzeichenSatz

                    installV = My.Application.Info.Version.ToString.Split(CChar("."))
                    updateV = UpdateDateiInhalt(0).Split(".")

                    ' STELLEN:   A. B . C . D
                    ' VORGANGS:  1 2 3 4
                    If CInt(installV(0)) < CInt(updateV(0)) Then
                        ' A = neue Hauptversion (große Änderungen)
                        text = text & Leerschritte _
                            & "Es gibt eine neue Hauptversion des Produktes." & TrennzeichenSatz & Leerschritte _
                            & "Wir enpfehlen Ihen sehr dringend die neue Version zu installieren." & TrennzeichenSatz _
                            & TrennzeichenSatz & Leerschritte _
                            & "Downloaden und testen Sie die neue Haupt-Version!" & TrennzeichenSatz & Leerschritte _
                            & "Die vorhandene Version wird nicht überschrieben." & TrennzeichenSatz
                        inter(0) = True

                    ElseIf CInt(installV(0)) = CInt(updateV(0)) AndAlso CInt(installV(1)) < CInt(updateV(1)) Then
                        ' B = neue Nebeversion (kleine Änderungen)
                        text = text & Leerschritte _
                            & "Es gibt eine neue Nebenversion des Produktes." & TrennzeichenSatz & Leerschritte _
                            & "Wir enpfehlen Ihnen sehr dringend das Update durch zuführen." & TrennzeichenSatz
                        inter(0) = True

                    ElseIf CInt(installV(0)) = CInt(updateV(0)) AndAlso CInt(installV(1)) = CInt(updateV(1)) AndAlso CInt(installV(2)) < CInt(updateV(2)) Then
                        ' C = neur Build   (LSHG, Holzbox Update, 3D, Gravurscabllone)
                        text = text & Leerschritte _
                            & "Es gibt eine neuer Build des Produktes." & TrennzeichenSatz & Leerschritte _
                            & "Wir enpfehlen Ihnen dringend das Update durch zuführen." & TrennzeichenSatz
                        inter(0) = True

                    ElseIf CInt(installV(0)) = CInt(updateV(0)) AndAlso CInt(installV(1)) = CInt(updateV(1)) AndAlso CInt(installV(2)) = CInt(updateV(2)) AndAlso CInt(installV(3)) < CInt(updateV(3)) Then
                        ' D = neue Revision   (bug's)
                        text = text & Leerschritte _
                            & "Es gibt eine Revison des Produktes." & TrennzeichenSatz & Leerschritte _
                            & "Wir enpfehlen Ihnen das Update durch zuführen." & TrennzeichenSatz
                        inter(0) = True

                    Else
                        text = text & Leerschritte _
                            & "Das Produkt ist auf dem neusten Stand." & TrennzeichenSatz & Leerschritte _
                            & "Sie benötigen kein Update." & TrennzeichenSatz
                        inter(0) = False
                    End If
                End If

                ' Links are added only when one of the four version branches found a newer part.
                If inter(0) Then
                    ' Internettext anzeigen
                    ' Update Download
                    text = text & "<align=center style='text-align:center' style='font-size:10.0pt'>" _
                        & TrennzeichenSatz & Leerschritte & Leerschritte
                    If System64Bit() Then 'Ist ein 64 Bit System
                        text = text _
                            & "<a href=""" & UpdateDateiInhalt(2).ToString & """>" _
                            & "<span style='color:blue'>" _
                            & "B&S Manger Download 64 Bit" & "</span></a>"
                    Else
                        text = text _
                            & "<a href=""" & UpdateDateiInhalt(1).ToString & """>" _
                            & "<span style='color:blue'>" _
                            & "B&S Manger Download 32 Bit" & "</span></a>"
                    End If

                    text = text & TrennzeichenSatz & Leerschritte & Leerschritte _
                        & "<a href=""" & UpdateDateiInhalt(3).ToString & """ target=""_blank"">" _
                        & "<span style='color:blue'>" _
                        & "Zum Download-Center</span></a>" _
                        & TrennzeichenSatz & Leerschritte & Leerschritte _
                        & "<a href=""" & UpdateDateiInhalt(4).ToString & """ target=""_blank"">" _
                        & "<span style='color:blue'>" _
                        & "Zum Info-Center</span></a>" _
                        & "<align=center style='text-align:Left'>"

                    ret = True
                End If
                ' The finished HTML replaces the waiting message set earlier in this block.
                UpdateBeschreibung.DocumentText = text

                ' The time of the last check is stored as text (short date, " - ", short time),
                ' not as a date value.
                Reg.Schreiben("Update", "Datum", DateTime.Now.ToShortDateString & " - " & DateTime.Now.ToShortTimeString)

                Me.Cursor = Cursors.Default
                ' After a check, aktuall is set so that the settings handlers start writing their
                ' changes.
                aktuall = True

            Else
                ' Informationstext / kein Update
                UpdateBeschreibung.DocumentText =
                    "<body bgcolor=""#FFFFE1"" lang=DE>" &
                    "<p style='font-size:10.0pt' align=center style='text-align:center'>" &
                    "Das Update wird nicht automatisch geprüft</tab>" & TrennzeichenSatz &
                    "Um das Update zu prüfen klicken Sie auf" & TrennzeichenSatz &
                    "<b>'Update prüfen'</b>" & TrennzeichenSatz &
                    "oder um das Update automatisch zu prüfen klicken Sie auf" & TrennzeichenSatz &
                    "<b>'Beim Start auf neue Updates prüfen'</b>"

            End If
        Else
            ' Internetverbindung nicht möglich
            text = text & Sp.Fe(10)
            ' In the offline case the report is the page header followed by the message Sp.Fe(10).
            UpdateBeschreibung.DocumentText = text
        End If

        ' The returned value is decided here from the inter flags. It is True exactly when a newer
        ' version was found, which is the same case that set ret at the link block.
        If inter(0) Or inter(1) Then
            ret = True
        Else
            ret = False
        End If

        ' The check box was hidden at the start of the online path and is shown again on every
        ' path before returning.
        UpdatePrüfen.Visible = True
        Return ret

    End Function

    Private Sub mnuTeBack_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles mnuTeBack.Click
        ' False steps back through the info texts and True steps forward; the direction handling
        ' lives in InfoTextVorZurück.
        InfoTextVorZurück(False)
    End Sub

    Private Sub mnuTeNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeNext.Click
        InfoTextVorZurück(True)
    End Sub

    Private Sub mnuTeSichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeSichern.Click
        ' The menu state is refreshed after saving, so its items reflect the saved text.
        InfoTextSichern()
        InfoTextMnuAnzeigen()
    End Sub

    Private Sub mnuTeLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeLöschen.Click
        Dim Dateiname As String

        ' Nothing is deleted unless the user answers Yes.
        If MsgBox(Sp.Te(10),
                  MsgBoxStyle.YesNo +
                  MsgBoxStyle.SystemModal +
                  MsgBoxStyle.Question +
                  MsgBoxStyle.MsgBoxSetForeground,
                  Sp.BuS(0)) = MsgBoxResult.Yes Then
            '"Infotext löschen?"
            ' Datei löschen 
            Dateiname = DiaSelectObj.Tag.ToString & ".INFO"
            ' The file name is the selected slide's Tag plus ".INFO". A missing file is skipped,
            ' and the variables below are still reset.
            If System.IO.File.Exists(Dateiname) Then
                ' The file goes to the recycle bin, and only error dialogs are shown. If the user
                ' cancels, an exception is thrown and the reset below does not run.
                My.Computer.FileSystem.DeleteFile(Dateiname,
                                                      FileIO.UIOption.OnlyErrorDialogs,
                                                      FileIO.RecycleOption.SendToRecycleBin,
                                                      FileIO.UICancelOption.ThrowException)
            End If

            ' Variable löschen
            InfoTextLesen()
            ' InfoTextLesen reloads the info text after the file is gone, and the changed flag is
            ' cleared so no save is pending for the deleted text.
            InfoTextGeändert = False
            InfoTextMnuAnzeigen()
        End If
    End Sub

    Private Sub mnuTeKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeKopieren.Click
        ' When all three fields are empty nothing is written, so an earlier copy is not
        ' overwritten with blanks.
        If InfoEditTeileNr.Text = "" And InfoEditTeileMaß.Text = "" And InfoEditTeileText.Text = "" Then Exit Sub
        ' The three fields are kept in storage under Key, so mnuTeEinfügen can read them back
        ' later.
        Reg.Schreiben(Key, "Nr", InfoEditTeileNr.Text)
        Reg.Schreiben(Key, "Maß", InfoEditTeileMaß.Text)
        Reg.Schreiben(Key, "Text", InfoEditTeileText.Text)
    End Sub

    Private Sub mnuTeEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeEinfügen.Click
        InfoEditTeileNr.Text = Reg.Lesen(Key, "Nr")
        InfoEditTeileMaß.Text = Reg.Lesen(Key, "Maß")
        InfoEditTeileText.Text = Reg.Lesen(Key, "Text")
        ' After pasting, the text counts as changed, since the fields no longer match the loaded
        ' info text.
        InfoTextGeändert = True
    End Sub

    '' **** Variablenliste aufrufen *****************************************************************************************************************
    Private Sub mnuTeRefListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeRefListe.Click

        ' The path is joined directly with the file name below, so it must end with a path
        ' separator.
        Dim ProgPfad As String = Reg.PmLesen("Pfad", "App")
        Dim HinweisAnzeigen As Boolean = True
        Dim CmdZeile As String

        Try
            If (Not ProgPfad Is Nothing) Then
                If (System.IO.File.Exists(ProgPfad & "PMmechanical17.exe")) Then
                    CmdZeile = """" & ProgPfad & "PMmechanical17.exe"" " & """O_RE"""
                    ' Shell starts the program with Wait = False and returns at once; a timeout of
                    ' -1 only applies when waiting.
                    Shell(CmdZeile, AppWinStyle.NormalFocus, False, -1)
                    HinweisAnzeigen = False
                End If
            End If
        Catch ex As Exception
            ' Any failure while checking or starting the program falls back to the hint message,
            ' as does a missing path or file.
            HinweisAnzeigen = True
        End Try

        If HinweisAnzeigen Then
            MsgBox(Sp.BuS(2),
                   MsgBoxStyle.ApplicationModal +
                   MsgBoxStyle.Information +
                   MsgBoxStyle.SystemModal +
                   MsgBoxStyle.MsgBoxSetForeground,
                   Sp.BuS(0))
            'Liste der Variablen in PM-mechanical mit "ALT+R" öffnen
        End If
    End Sub

    Private Sub mnuTS_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTS.MouseHover
        ' Hovering over the tool strip activates the form without a click.
        Activate()
    End Sub

    '' ***** Immer fixierte Einstellungen anzeigen *****************************************************************************************************
    Private Sub mnuTsErw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsErw.Click
        If aktuall = True Then
            ' The new checked state is stored under "TsErw" and then applied by mnuTsErwAk.
            Reg.Schreiben(Key, "TsErw", mnuTsErw.Checked)
            mnuTsErwAk()
        End If
    End Sub

    '' **** Menüleiste fixieren "Reiter immer sichtbar" ******************************************************************************************
    Private Sub mnuTsFix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsFix.Click
        If aktuall = True Then
            ' The new checked state is stored under "TsFix" and then applied by mnuTsFixAk.
            Reg.Schreiben(Key, "TsFix", mnuTsFix.Checked)
            mnuTsFixAk()
        End If
    End Sub

    '' **** Auswahl übernehmen sowie Gehäuse anlegen oder einfügen *************************************************************
    Private Sub mnuTsOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsOK.Click
        ' A slide without an image is created with DiaAnlegen; one with an image is inserted with
        ' DiaEinfügen.
        If DiaSelectObj.Image Is Nothing Then
            DiaAnlegen(DiaSelectObj)
        Else
            DiaEinfügen(DiaSelectObj)
        End If
    End Sub

    Private Sub mnuTsDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OnlineBibliothek.ShowDialog()
    End Sub

    Private Sub mnuTsOnlineBil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsOnlineBil.Click
        OnlineBibliothek.ShowDialog()
    End Sub

    Private Sub mnuTsAttListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsAttListe.Click
        AttListe.ShowDialog()
    End Sub

    Private Sub mnuTsNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsNeu.Click
        ' The template path is the stored "Pfad"/"App" value joined with the file name, so that
        ' value must end with a separator.
        Dim ProgDateiName As String = Reg.Lesen("Pfad", "App") & "B&S Manager.dwt"
        ' Nothing happens, and no message is shown, if CAD.Start returns False.
        If CAD.Start(True) Then
            If CAD.DocNew(ProgDateiName) Then
                MsgBox(Sp.Ts(11),
                       MsgBoxStyle.ApplicationModal +
                       MsgBoxStyle.Information +
                       MsgBoxStyle.SystemModal +
                       MsgBoxStyle.MsgBoxSetForeground,
                       Sp.BuS(0))
                'Vorlage erzeugt!
            Else
                MsgBox(Sp.Ts(12),
                       MsgBoxStyle.ApplicationModal +
                       MsgBoxStyle.Critical +
                       MsgBoxStyle.SystemModal +
                       MsgBoxStyle.MsgBoxSetForeground,
                       Sp.BuS(0))
                'Vorlage konnte nicht erzeugt werden.
            End If
        End If
    End Sub

    Private Sub mnuTsBereinig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsBereinig.Click
        ' One command string chains purge of all items, an audit and a zoom to extents, so it is
        ' sent with a single call.
        Dim c As String = "(command""_purge""""_ALL""""*""""_N""""_AUDIT""""_Y""""_zoom""""_E"") "
        If CAD.Start(True, True) Then
            ' The success message is shown after CommandSend whenever CAD.Start succeeded; no
            ' result of the command is checked.
            CAD.CommandSend(c)
            MsgBox(Sp.Ts(13),
                   MsgBoxStyle.ApplicationModal +
                   MsgBoxStyle.Information +
                   MsgBoxStyle.SystemModal +
                   MsgBoxStyle.MsgBoxSetForeground,
                   Sp.BuS(0)) 'Vorlage Dokumente bearbeitet!
        End If
    End Sub

    Private Sub mnuTsSVL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsSVL.SelectedIndexChanged
        ' The selected index is used as a row index of SVL, so the list entries must be in the
        ' same order as the grid rows.
        If aktuall Then SVL.CurrentCell = SVL.Rows(mnuTsSVL.SelectedIndex).Cells("SVL_Bezeichnung") 'Sprache von
    End Sub

    Private Sub mnuTsSVL_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTsSVL.MouseHover
        ' Hovering gives the list focus without a click.
        mnuTsSVL.Focus()
    End Sub

    Private Sub mnuTsSNL_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsSNL.SelectedIndexChanged
        ' Like the SVL list, the index here must match the row order of SNL.
        If aktuall Then SNL.CurrentCell = SNL.Rows(mnuTsSNL.SelectedIndex).Cells("SNL_SP1") 'Sprache nach
    End Sub

    Private Sub mnuTsSNL_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuTsSNL.MouseHover
        mnuTsSNL.Focus()
    End Sub

    '' **** Menüleiste "Text ........." ************************************************************************************************************
    Private Sub mnuTsDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsDemo.Click
        ' The four view items pass 1 to 4 to mnuTsTeEiIn, which also stores that number as the
        ' current view.
        mnuTsTeEiIn(1)
    End Sub

    Private Sub mnuTsEin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsEin.Click
        mnuTsTeEiIn(2)
    End Sub

    Private Sub mnuTsText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsText.Click
        mnuTsTeEiIn(3)
    End Sub

    Private Sub mnuTsInf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsInf.Click
        mnuTsTeEiIn(4)
    End Sub

    ''' <summary>
    ''' art 0 rebuilds the view from the stored "mnuTsWahl" value. Values 1 to 4 store a new view,
    ''' clear the other three items and show only the matching panel.
    ''' </summary>
    Public Sub mnuTsTeEiIn(ByVal art As Short)
        'art: 0 = schalter wieder herstellen
        Select Case art
            Case 0
                ' All four panels are hidden first, so at most the one named by the stored value
                ' becomes visible.
                RegPanel.Visible = False
                EinTabPanel.Visible = False
                InfoEditPanel.Visible = False
                InfoPanel.Visible = False

                ' A stored 0 leaves every panel hidden. Values other than 0 to 4 match no case and
                ' also leave every panel hidden.
                Select Case Reg.Lesen(Key, "mnuTsWahl")
                    Case 0      'Fenster enthält nur Menübilder
                    Case 1      'Diaposotiv nummer: Registerkarte
                        mnuTsDemo.Checked = True
                        RegPanel.Visible = True

                    Case 2      'Fenster sichtbar: Einstellung
                        mnuTsEin.Checked = True
                        EinTabPanel.Visible = True

                    Case 3      'Fenster sichtbar: Info Editor
                        mnuTsText.Checked = True
                        InfoEditPanel.Visible = True

                    Case 4      'Fenster sichtbar: Infobericht
                        mnuTsInf.Checked = True
                        InfoPanel.Visible = True
                End Select

            Case 1
                Reg.Schreiben(Key, "mnuTsWahl", 1)
                ' The item keeps the checked state it had after the click, so the panel below
                ' follows it. If the click left the item unchecked, no panel remains visible.
                mnuTsDemo.Checked = mnuTsDemo.Checked
                mnuTsEin.Checked = False
                mnuTsText.Checked = False
                mnuTsInf.Checked = False
                RegPanel.Visible = mnuTsDemo.Checked
                EinTabPanel.Visible = False
                InfoEditPanel.Visible = False
                InfoPanel.Visible = False
                ' Choosing this view with the extended tool strip collapsed expands it: the second
                ' split panel is shown, the view items replace the two language lists, and the new
                ' state is stored under "TsErw".
                If mnuTsErw.Checked = False Then
                    mnuTsErw.Image = My.Resources.mnuTsErw1
                    SC1.Panel2Collapsed = False
                    mnuTsEin.Visible = True
                    mnuTsText.Visible = True
                    mnuTsInf.Visible = True
                    mnuTsSVL.Visible = False
                    mnuTsSNL.Visible = False
                    mnuTsErw.Checked = True
                    Reg.Schreiben(Key, "TsErw", mnuTsErw.Checked)
                End If

            Case 2
                Reg.Schreiben(Key, "mnuTsWahl", 2)
                mnuTsDemo.Checked = False
                mnuTsEin.Checked = mnuTsEin.Checked
                mnuTsText.Checked = False
                mnuTsInf.Checked = False
                RegPanel.Visible = False
                EinTabPanel.Visible = mnuTsEin.Checked
                InfoEditPanel.Visible = False
                InfoPanel.Visible = False
                ' TabEinstellHöhe runs after the settings panel's visibility has been set.
                TabEinstellHöhe()

            Case 3
                Reg.Schreiben(Key, "mnuTsWahl", 3)
                mnuTsDemo.Checked = False
                mnuTsEin.Checked = False
                mnuTsText.Checked = mnuTsText.Checked
                mnuTsInf.Checked = False
                RegPanel.Visible = False
                EinTabPanel.Visible = False
                InfoEditPanel.Visible = mnuTsText.Checked
                InfoPanel.Visible = False

            Case 4
                Reg.Schreiben(Key, "mnuTsWahl", 4)
                mnuTsDemo.Checked = False
                mnuTsEin.Checked = False
                mnuTsText.Checked = False
                mnuTsInf.Checked = mnuTsInf.Checked
                RegPanel.Visible = False
                EinTabPanel.Visible = False
                InfoEditPanel.Visible = False
                InfoPanel.Visible = mnuTsInf.Checked
        End Select

        ' When the click left no view item checked, 0 overrides the number stored above, so a
        ' restore with art 0 shows no panel.
        If Not mnuTsDemo.Checked And
           Not mnuTsEin.Checked And
           Not mnuTsText.Checked And
           Not mnuTsInf.Checked Then
            Reg.Schreiben(Key, "mnuTsWahl", 0)
        End If
    End Sub

    '' *************** HiFe *****************************************************************************************************************************
    Private Sub mnuTsHilf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsHilf.Click
        Dim Datei As String

        ' With the extended tool strip collapsed the general page always opens; otherwise the page
        ' follows the stored view.
        If mnuTsErw.Checked Then
            Select Case Reg.Lesen(Key, "mnuTsWahl")
                Case 0
                    Datei = "beschreibung.htm"
                    HilfeDateiStart(Datei)
                Case 1
                    Datei = "registrierung.htm"
                    HilfeDateiStart(Datei)
                Case 2
                    ' In the settings view the page also depends on the stored "TabIndex", for
                    ' example 5 opens "update.html". Indexes outside 0 to 5, or views outside 0 to
                    ' 4, open no page.
                    Select Case Reg.Lesen("Einstellungen", "TabIndex")
                        Case 0
                            Datei = "sprache.html"
                            HilfeDateiStart(Datei)
                        Case 1
                            Datei = "cad.html"
                            HilfeDateiStart(Datei)
                        Case 2
                            Datei = "bild.html"
                            HilfeDateiStart(Datei)
                        Case 3
                            Datei = "listen.html"
                            HilfeDateiStart(Datei)
                        Case 4
                            Datei = "programm.html"
                            HilfeDateiStart(Datei)
                        Case 5
                            Datei = "update.html"
                            HilfeDateiStart(Datei)
                    End Select
                Case 3
                    Datei = "infotext.html"
                    HilfeDateiStart(Datei)
                Case 4
                    Datei = "info.htm"
                    HilfeDateiStart(Datei)
            End Select
        Else
            Datei = "beschreibung.htm"
            HilfeDateiStart(Datei)
        End If
    End Sub

    '' *************** Fenster ******** minimieren ******************************************************************************************************
    Private Sub mnuTsMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsMin.Click
        WindowState = FormWindowState.Minimized
    End Sub

    '' *************** Fenster ******** maximieren ******************************************************************************************************
    Private Sub mnuTsMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsMax.Click
        ' A minimized window matches neither case and keeps its state; mnuTsMaxAk runs in every
        ' case.
        Select Case WindowState
            Case FormWindowState.Maximized
                WindowState = FormWindowState.Normal
            Case FormWindowState.Normal
                WindowState = FormWindowState.Maximized
        End Select
        mnuTsMaxAk()
    End Sub

    '' *************** Fenster ******** schliesen ******************************************************************************************************
    Private Sub mnuTsAus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTsAus.Click
        Me.Close()
    End Sub

    Public Sub TimerWerbung_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerWerbung.Tick
        Dim dVN As Short

        ' The info page opens on every tick, whatever the version number.
        HilfeDateiStart("*INFO*")

        ' The timer is stopped before its interval changes and started again afterwards, so the
        ' next tick counts from now with the new interval.
        TimerWerbung.Stop()
        dVN = VersionsNr
        Select Case dVN
            Case -1, 0, 11, 21
                ' The interval is in milliseconds, and 10 * 60 * 1000 is 600000, ten minutes.
                ' Starting from 30 minutes the ticks go 30, 20, 10, and then stay at 10, because
                ' 10 minutes is not greater than 10 minutes. Other version numbers keep their
                ' interval unchanged.
                If TimerWerbung.Interval > 10 * 60 * 1000 Then
                    'zeit um 10 min verkleinern
                    TimerWerbung.Interval = TimerWerbung.Interval - 10 * 60 * 1000
                Else
                    TimerWerbung.Interval = 10 * 60 * 1000
                End If
        End Select
        TimerWerbung.Start()

    End Sub

End Class
