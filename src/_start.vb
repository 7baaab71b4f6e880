' Runs the start window: it reads the version state and registry settings, fades the form in,
' empties or creates the temp folder and loads the language texts. If the BeimStartPrüfen setting
' is on, it copies each subfolder of the Vorgaben path into the Block path, asking once about
' overwriting. That setting is then cleared, so the copy runs only once. Depending on
' Definitionen.VersionsNr it then closes, opens BuS directly, or shows the two continue buttons.
' Those buttons' handlers write BuS registry settings, fade this form out, open BuS with a
' version-dependent TimerWerbung interval and hide this form.
Option Explicit On
Imports System.IO
Imports System.Windows.Forms.Form

Public Class _start
    ''' <summary>
    ''' Hides every control so that Start_Shown can reveal each one only once its text is set.
    ''' </summary>
    Private Sub _start_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Height = 350
        Me.Width = 350
        Abbruch.Visible = False
        T1.Visible = False
        T3.Visible = False
        T4.Visible = False
        WeiterNormal.Visible = False
        WeiterDR.Visible = False
        PB1.Visible = False

        ToolTip.SetToolTip(Abbruch, "Programm beenden")
    End Sub

    Private Sub Start_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Holds the answer from the overwrite dialog: 1 replaces existing files, 0 keeps them, 2
        ' stops copying. It stays 0 when no existing target file is met, so then only missing
        ' files are copied.
        Dim EinMal As Short
        BsFu.Init()

        ' AktleDatei-Prüfen = True/ False
        Dim DatenVorhanden As Boolean = CBool(Reg.Lesen("Einstellungen", "BeimStartPrüfen"))

        ' Makes sure the overwrite question is asked at most once in the whole run, across all
        ' folders.
        Dim EinMalOk As Boolean = True

        Dim DateiInfo As String, QuellVerzeichnis As String
        Dim Aufgeteilt As System.Array
        Dim ZielOrdner As String
        Dim ZielDatei As String
        Dim Dateien As System.Array, Ordner As System.Array


        ' VersionsArt must run before the Select below, which reads Definitionen.VersionsNr.
        Sicherheit.VersionsArt()

        Select Case Definitionen.VersionsNr
            Case -1
                EinAusBlenden(True, 0.2)
                T2.ForeColor = System.Drawing.Color.Red
                ' For version -1 the copy step is always skipped, whatever the registry says.
                DatenVorhanden = False
            Case 0
                EinAusBlenden(True, 0.1)
            Case 1
                EinAusBlenden(True, 0.01)
            Case Else
                ' For any other version number the form fades in only when the copy step will run.
                If DatenVorhanden Then EinAusBlenden(True, 0.001)
        End Select


        ' Temp-Dateien löschen
        Dim SVerzeichnis As String = CStr(Reg.Lesen("Pfad", "Temp"))
        Dim DLoeschen As System.Array, r As Short
        ' Files that cannot be deleted are skipped silently and stay in the folder.
        If System.IO.Directory.Exists(SVerzeichnis) Then
            DLoeschen = System.IO.Directory.GetFiles(SVerzeichnis, "*.*")
            For r = 0 To DLoeschen.Length - 1
                Try : System.IO.File.Delete(CType(DLoeschen(r), String))
                Catch ex As Exception
                End Try
            Next
        Else
            System.IO.Directory.CreateDirectory(SVerzeichnis)
        End If


        ' Closes the form before any label text is set if the language texts cannot be loaded.
        If Sp.AktuelleSpracheEinlesen() = False Then
            Me.Close()
            Exit Sub
        End If

        ' Doubling "&" makes the label show the ampersand itself rather than treat it as a
        ' mnemonic marker.
        T1.Text = Sp.BuS(0).Replace("&", "&&") & vbCrLf & Sp.Info(1) & "  " & My.Application.Info.Version.ToString & " - " & OS64Bit()
        T1.Visible = True
        T2.Text = Versionstext(Definitionen.VersionsNr)
        T2.Visible = True
        T4.Text = Sp.Info(13)
        T4.Visible = True
        Select Case Definitionen.VersionsNr
            Case 0
                WeiterDR.Text = "Weiter mit der DEMO Version"
                WeiterNormal.Text = "Weiter zum Registrieren"
            Case 1 ' registriert
                WeiterDR.Text = "Weiter mit der registrierten Version"
                WeiterNormal.Text = "Weiter zur Aktivierungcode..."
        End Select

        '-------------------------------------------------------------------------------------------------
        '------- OBERER TEIL ENDE --------------------------------------------------------------------------

        QuellVerzeichnis = CStr(Reg.Lesen("Pfad", "Vorgaben"))
        Dim BlockPfad As String = CStr(Reg.Lesen("Pfad", "Block"))
        If DatenVorhanden Then
            'Verzeichnis-Prüfung, ob es ein Ordner mit den Dateien gibt
            Ordner = System.IO.Directory.GetDirectories(QuellVerzeichnis, "*.*")
            T3.Visible = True
            For i As Short = 0 To CShort(Ordner.Length - 1)
                PB1.Visible = True : PB1.Value = 0
                ' The trailing backslash is trimmed first so the last split element is the folder
                ' name, e.g. "C:\Vorgaben\Abc\" gives "Abc".
                Aufgeteilt = CStr(Ordner(i)).TrimEnd("\"c).Split("\"c, "/"c)
                ' BlockPfad is joined without a separator, so the registry path must end in a
                ' backslash.
                ZielOrdner = BlockPfad & CStr(Aufgeteilt(Aufgeteilt.Length - 1))
                ' InStrRev is 1-based, so Substring starting at its result takes the text after
                ' the last backslash, e.g. "D:\Block\Abc" gives 9 and "Abc".
                T3.Text = ZielOrdner.Substring(InStrRev(ZielOrdner, "\")) & " - " & Sp.Info(14)
                T3.Refresh()

                If System.IO.Directory.Exists(ZielOrdner) = False Then System.IO.Directory.CreateDirectory(ZielOrdner)
                Dateien = System.IO.Directory.GetFiles(CStr(Ordner(i)), "*.*")
                ' Value starts at 0 for each folder and goes up by one per file, so the bar is
                ' full after the last file.
                PB1.Maximum = Dateien.Length
                For j As Short = 0 To CShort(Dateien.Length - 1)
                    Anhalten(0.01) '!!!Nicht löschen!!!

                    Aufgeteilt = CStr(Dateien(j)).Split("\"c, "/"c)
                    ZielDatei = ZielOrdner & "\" & CStr(Aufgeteilt(Aufgeteilt.Length - 1))
                    If EinMalOk Then
                        If System.IO.File.Exists(ZielDatei) Then
                            DateiInfo = Sp.Info(15) & vbCrLf & vbCrLf _
                                      & Sp.Info(16) & vbCrLf _
                                      & Sp.Info(17) & vbCrLf _
                                      & Sp.Info(18) & vbCrLf & vbCrLf _
                                      & "(" & BlockPfad & ")"

                            ' OkCancel (1) plus AbortRetryIgnore (2) sum to the YesNoCancel
                            ' buttons (3), which is why only Yes, No and Cancel are handled.
                            Select Case MsgBox(DateiInfo, CType(MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, MsgBoxStyle), (Sp.BuS(0) & " - " & Sp.Info(14)))
                                Case MsgBoxResult.Yes : EinMal = 1
                                Case MsgBoxResult.No : EinMal = 0
                                Case MsgBoxResult.Cancel : EinMal = 2
                            End Select
                            ' Clearing this after the first conflict means later existing files
                            ' reuse the same answer without asking again.
                            EinMalOk = False
                        End If
                    End If
                    PB1.Value += 1
                    Anhalten(1.0)
                    Try
                        'AktleDatei vorher Löschen !!!
                        Select Case EinMal
                            Case 1
                                ' If the deletion fails or is cancelled, the exception lands in
                                ' the empty Catch and this file is skipped.
                                If System.IO.File.Exists(ZielDatei) Then _
                                    My.Computer.FileSystem.DeleteFile(ZielDatei, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.ThrowException)
                                System.IO.File.Copy(CStr(Dateien(j)), ZielDatei, True)
                            Case 0
                                If System.IO.File.Exists(ZielDatei) = False Then
                                    System.IO.File.Copy(CStr(Dateien(j)), ZielDatei, False)
                                End If
                            ' Exit For leaves only the file loop; the check after the loop then
                            ' ends the folder loop as well.
                            Case 2 : Exit For
                        End Select
                    Catch ex As Exception
                    End Try


                Next j
                PB1.Visible = False
                If EinMal = 2 Then Exit For
            Next i
            ' Turning the setting off stops the copy step on later starts until it is switched on
            ' again.
            Reg.Schreiben("Einstellungen", "BeimStartPrüfen", False)
            T3.Visible = False
        End If


        Select Case Definitionen.VersionsNr
            Case -1
                ' An invalid version shows its red text, waits, fades out and closes the program's
                ' start form.
                Anhalten(5) : EinAusBlenden(False, 0.1) : Me.Close() : Exit Sub
            Case 0, 1 ' normal / registriert
                Abbruch.Visible = True
                WeiterDR.Visible = True
                WeiterNormal.Visible = True
            ' These versions skip the buttons; DatenVorhanden only decides whether a fade-out
            ' comes before BuS opens.
            Case 2, 11, 12, 21, 22 ' registriert
                If DatenVorhanden Then
                    EinAusBlenden(False, 0.01)
                    BuS.Show()
                Else
                    BuS.Show()
                End If
                Me.Visible = False
            ' These version numbers leave the form visible with no buttons shown.
            Case 3, 4, 5, 6, 7, 8, 9, 10, 13, 14, 15, 16, 17, 18, 19, 20

        End Select

    End Sub


    Private Sub Abbruch_Click(sender As Object, e As EventArgs) Handles Abbruch.Click
        Me.Close()
    End Sub

    Private Sub WeiterDR_Click(sender As Object, e As EventArgs) Handles WeiterDR.Click
        Select Case Definitionen.VersionsNr
            Case 0 ' freie Version - Werbung
                WeiterDR.Visible = False : WeiterNormal.Visible = False
                Anhalten(1.0)
                ' Unlike the registered case, the demo also opens the INFO help page and writes
                ' VerzeichnisListeIndex as 0, not 1.
                Reg.Schreiben("BuS", "TsErw", True)
                Reg.Schreiben("BuS", "mnuTsWahl", 0)
                Reg.Schreiben("BuS", "VerzeichnisListeIndex", 0)

                EinAusBlenden(False, 0.001)

                BuS.Show()
                ' The demo interval (1800000) is a quarter of the registered one (7200000).
                BuS.TimerWerbung.Interval = 1800000 : BuS.TimerWerbung.Start()
                Anhalten(0.5)
                HilfeDateiStart("*INFO*")
            Case 1 ' registrierte Version
                Anhalten(1.0)
                Reg.Schreiben("BuS", "TsErw", True)
                Reg.Schreiben("BuS", "mnuTsWahl", 0)
                Reg.Schreiben("BuS", "VerzeichnisListeIndex", 1)

                EinAusBlenden(False, 0.01)

                BuS.Show()
                BuS.TimerWerbung.Interval = 7200000 : BuS.TimerWerbung.Start()
        End Select
        Me.Visible = False
    End Sub

    Private Sub WeiterNormal_Click(sender As Object, e As EventArgs) Handles WeiterNormal.Click
        Select Case Definitionen.VersionsNr
            Case 0 ' freie Version - Werbung
                Anhalten(1.0)
                ' Differs from WeiterDR_Click by writing mnuTsWahl as 1 and not touching
                ' VerzeichnisListeIndex.
                Reg.Schreiben("BuS", "mnuTsWahl", 1)
                Reg.Schreiben("BuS", "TsErw", True)

                EinAusBlenden(False, 0.001)

                BuS.Show()
                BuS.TimerWerbung.Interval = 1800000 : BuS.TimerWerbung.Start()
                Anhalten(0.5)
                HilfeDateiStart("*INFO*")
            Case 1 ' registrierte Version
                Anhalten(1.0)
                Reg.Schreiben("BuS", "mnuTsWahl", 1)
                Reg.Schreiben("BuS", "TsErw", True)

                EinAusBlenden(False, 0.01)

                BuS.Show()
                BuS.TimerWerbung.Interval = 7200000 : BuS.TimerWerbung.Start()
        End Select
        Me.Visible = False
    End Sub

#Region "EinBlenden"
    ''' <summary>
    ''' Steps Opacity by 0.01 between 0 and 1 and pauses Zeit on each step, so a smaller Zeit gives
    ''' a faster fade. Fading out goes from 1 down to 0, and fading in from 0 up to 1.
    ''' </summary>
    Public Sub EinAusBlenden(ByVal einblenden As Boolean, ByVal Zeit As Single)
        Dim Einblenden1 As Boolean = True
        If einblenden = False Then
            For n As Single = 1 To 0 Step -0.01
                Opacity = n
                Anhalten(Zeit)
            Next
        ElseIf einblenden = Einblenden1 Then
            For i As Single = 0 To 1 Step 0.01
                Opacity = i
                Anhalten(Zeit)
            Next i
        End If
    End Sub
#End Region

End Class
