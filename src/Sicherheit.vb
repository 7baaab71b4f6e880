Imports System.Management

''' <summary>
''' Decides which edition runs, either from the command line or from stored codes tied to the first
''' local fixed disk's volume serial, and then adjusts the BuS form's registration controls. The
''' three code builders share one scheme, in which the order code feeds the other two.
''' </summary>
Friend Class Sicherheit

    'Bestimmt anhand der Konstande Teilprodukt die Versionsart und setzt die entsprechen bedienelemente
    Public Shared Sub VersionsArt()
        ' With no arguments, the edition comes from comparing stored codes with codes rebuilt from
        ' this machine. With exactly three arguments, the first picks the edition and the second
        ' the language; the third is not read. Any other count only shows a message and leaves
        ' VersionsNr as it was.
        Dim AnCode As String
        Dim RegCode As String
        Dim AkCode As String

        Try
            Select Case My.Application.CommandLineArgs.Count

                Case 0  'es sind keine start parameter vorhanden
                    AnCode = AnCodeErstellen()
                    RegCode = RegCodeErstellen(AnCode)
                    AkCode = AkCodeErstellen(AnCode)
                    ' The activation code is checked first, so a machine whose stored values match
                    ' both codes gets edition 2.
                    If Reg.Lesen("BuS", "AkCode") = AkCode Then
                        VersionsNr = 2
                    ElseIf Reg.Lesen("BuS", "ReCode") = RegCode Then
                        VersionsNr = 1
                    Else
                        VersionsNr = 0
                    End If
                    ' CShort throws if the stored language value is not numeric, which sends
                    ' control to the Catch below.
                    SpracheNr = CShort(Reg.Lesen("Einstellungen", "SpracheNr"))
                Case 3
                    Dim t As String = "|WDD})XC!G|!"
                    'sicherung dass der wert auch stimmt
                    Select Case My.Application.CommandLineArgs(0).ToString()
                        Case t + "PMDEMO"
                            VersionsNr = 11    'private Version demo
                        Case t + "PMVOLL"
                            VersionsNr = 12    'private Version voll
                        Case t + "AMDEMO"
                            VersionsNr = 21    'abteilung Version demo
                        Case t + "AMVOLL"
                            VersionsNr = 22    'abteilung Version voll
                        Case Else
                            MsgBox("Fehler: Ersten Parameter ist falsch")
                    End Select

                    'wählt die sprache aus
                    Select Case My.Application.CommandLineArgs(1).ToString()
                        Case "0"
                            SpracheNr = 0  'deutsch
                            ' Only a valid language argument is stored, and a later start without
                            ' arguments reads it back in the no-argument branch.
                            Reg.Schreiben("Einstellungen", "SpracheNr", SpracheNr)
                        Case "1"
                            SpracheNr = 1  'englisch
                            Reg.Schreiben("Einstellungen", "SpracheNr", SpracheNr)
                        Case Else
                            MsgBox("Fehler: Zweiter Parameter ist falsch")
                    End Select

                Case Else
                    MsgBox("Fehler: Anzahl der Parameter stimmt nicht (VersionsArt)")
            End Select

            ' Only editions 0 and 1 are time limited. A 1 that has expired drops to 0 here without
            ' passing through the 0 branch, so it does not also become -1 in the same call.
            Select Case VersionsNr
                Case 0  'demo nur zeitlich begrenz
                    BuS.mnuTsDemo.Visible = True
                    If DateTime.Now.Year > 2017 Then    'Jahr nach Jahr ändern
                        VersionsNr = -1
                    End If
                Case 1  'regCode Version
                    BuS.mnuTsDemo.Visible = True
                    If DateTime.Now.Year > 2018 Then    'Jahr nach Jahr ändern
                        VersionsNr = 0
                    Else
                        BuS.regRegCodeW.ForeColor = Color.Black
                        BuS.regRegCodeW.PasswordChar = "*"c
                        BuS.regRegCodeW.Enabled = False
                        BuS.regRegB.Enabled = False
                    End If
                Case 2  'akCode Version
                    BuS.mnuTsDemo.Visible = False
                    BuS.RegPanel.Visible = False
                    ' The activated edition resets a stored menu choice of 1 to 0.
                    If Reg.Lesen("BuS", "mnuTsWahl") = 1 Then Reg.Schreiben("BuS", "mnuTsWahl", 0)
                    BuS.regRegCodeW.ForeColor = Color.Black
                    BuS.regRegCodeW.PasswordChar = "*"c
                    BuS.regRegCodeW.Enabled = False
                    BuS.regRegB.Enabled = False
                    BuS.regAkCodeW.ForeColor = Color.Black
                    BuS.regAkCodeW.PasswordChar = "*"c
                    BuS.regAkCodeW.Enabled = False
                    BuS.regAkaB.Enabled = False
                    BuS.TimerWerbung.Stop()
                    BuS.mnuTsDemo.Visible = False
                ' Editions chosen on the command line skip registration entirely, hide the
                ' registration panel and disable the CAD menu.
                Case 11, 12, 21, 22   'private, abteilung   ohne Registierung
                    BuS.mnuTsDemo.Visible = False
                    BuS.RegPanel.Visible = False
                    If Reg.Lesen("BuS", "TsErw") Then BuS.mnuTsTeEiIn(1)
                    BuS.CAD_Menü.Enabled = False
                    BuS.mnuTsDemo.Enabled = False
                    BuS.TimerWerbung.Stop()
                    BuS.mnuTsDemo.Visible = False
            End Select

        Catch ex As Exception
            ' Any exception, for example from WMI or the language conversion, overwrites whatever
            ' edition was already chosen. Control changes made before the failure stay in place.
            VersionsNr = 0
            If DateTime.Now.Year > 2017 Then VersionsNr = -1 'demo nur zeitlich begrenzt, auch wenn der Code nicht gebildet werden kann
        End Try

    End Sub

    'erstellt den BestellCode
    Public Shared Function AnCodeErstellen() As String
        ' Builds the order code from the first disk WMI reports with DriveType 3. Its hex volume
        ' serial becomes a decimal string padded to 12 digits, and each digit is then turned into
        ' a letter.
        Dim temp As String = ""
        Dim i As Int16
        Try
            Dim FesplatVonId As String = ""
            Dim dsQuery As ManagementObjectSearcher
            'Hauptplatte Serinummer abrufen
            dsQuery = New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_LogicalDisk")

            For Each diskDrive As ManagementObject In dsQuery.Get()
                    If diskDrive("DriveType") = 3 Then 'eine festplate die auch einen laufwerksbuchstaben hat
                        temp = diskDrive("VolumeSerialNumber")
                        ' Convert.ToInt64 with base 16 parses the hex serial, and the number is
                        ' stored back into the string temp as its decimal text.
                        temp = Convert.ToInt64(temp, 16)
                        temp = temp.ToString.PadLeft(12, "0"c)
                        If temp.Length <= 12 Then
                            Exit For
                        Else 'nur die letzten 12 ziffern eintragen
                            temp = temp.Substring(temp.Length - 12, 12)
                            Exit For
                        End If
                    End If
            Next

            ' With no matching disk, temp stays empty and the caller gets an empty order code.
            If temp = "" Then
                Return ""
            Else
                'Verschlüsselung
                For i = 12 To 1 Step -1
                    If i = 4 Or i = 8 Then FesplatVonId = FesplatVonId & "-"
                    FesplatVonId = FesplatVonId + Chr(CDbl(Mid(temp, i, 1)) + 64 + i)
                Next
                Return "ANBS17-" & FesplatVonId
            End If
        Catch ex As Exception
            ' The error result carries the partial serial and the error text instead of a code.
            Return "# / " & temp & " / " & Err.Description
        End Try
    End Function

    'erstellt den AktivierungsCode
    Public Shared Function AkCodeErstellen(ByRef AnCode As String) As String
        ' Walks the order code backwards from its last character down to index 7, which skips the
        ' seven-character prefix, so the letter groups come out in reverse order. Each letter is
        ' moved by the next werte entry.
        Dim temp As String = ""
        Dim zeichen As String

        Dim zähler As Int16
        Dim werte(11) As Int16
        werte(0) = 12
        werte(1) = 6
        werte(2) = 9
        werte(3) = 3
        werte(4) = 2
        werte(5) = 10
        werte(6) = 1
        werte(7) = 7
        werte(8) = 11
        werte(9) = 4
        werte(10) = 8
        werte(11) = 5

        temp = "AKBS17-"

        zähler = 0
        ' For an empty order code the start index is -1, so the loop body never runs and only the
        ' prefix is returned.
        For t As Int16 = AnCode.Length - 1 To 7 Step -1
            zeichen = AnCode.Substring(t, 1)
            If zeichen = "-" Then
                temp = temp + "-"
            Else
                ' A shift that would go past "Z" (90) is applied downwards instead. For example,
                ' "Q" (81) plus 12 gives 93, so the result is 81-12 = 69, "E".
                If Asc(zeichen) + werte(zähler) > 90 Then   'große buchstaben 65-90
                    temp = temp + Chr(Asc(zeichen) - werte(zähler))
                Else
                    temp = temp + Chr(Asc(zeichen) + werte(zähler))
                End If
                ' zähler advances on letters only, so dashes do not use up a werte entry.
                zähler += 1
            End If
        Next

        Return temp
    End Function

    'erstellt den RegistierungsCode
    Public Shared Function RegCodeErstellen(ByRef AnCode As String) As String
        ' Uses the same reversal and shift rule as AkCodeErstellen, but with the nummer offsets
        ' and its own prefix. The registration code is rebuilt from the same order code on each
        ' start without arguments.
        Dim nummer(11) As Int16
        Dim temp As String = ""

        nummer(0) = 4
        nummer(1) = 5
        nummer(2) = 7
        nummer(3) = 11
        nummer(4) = 12
        nummer(5) = 2
        nummer(6) = 8
        nummer(7) = 12
        nummer(8) = 9
        nummer(9) = 6
        nummer(10) = 7
        nummer(11) = 3

        temp = "REBS17-"

        Dim Reihenfolge As String
        Dim zähler As Int16 = 0
        For i As Int16 = AnCode.Length - 1 To 7 Step -1
            Reihenfolge = AnCode.Substring(i, 1)
            If Reihenfolge = "-" Then
                temp = temp + "-"
            Else
                If Asc(Reihenfolge) + nummer(zähler) > 90 Then 'große buchstaben 65-90
                    temp = temp & Chr(Asc(Reihenfolge) - nummer(zähler))
                Else
                    temp = temp & Chr(Asc(Reihenfolge) + nummer(zähler))
                End If
                zähler += 1
            End If
        Next

        Return temp
    End Function

    'Versionsantext
    Public Shared Function Versionstext(ByVal VersionsNr As Int16) As String
        ' Maps an edition number to its Si text, where -1 joins two entries on separate lines. Any
        ' number not listed returns an empty string. The parameter hides the VersionsNr used
        ' elsewhere, so callers can ask about any edition.
        Dim vtext As String = ""
        Select Case VersionsNr
            Case -1
                vtext = Si(0) & vbNewLine & Si(8)
            Case 0
                vtext = Si(1)
            Case 1
                vtext = Si(2)
            Case 2
                vtext = Si(3)
            Case 11
                vtext = Si(4)
            Case 12
                vtext = Si(5)
            Case 21
                vtext = Si(6)
            Case 22
                vtext = Si(7)
        End Select
        Return vtext
    End Function
End Class
