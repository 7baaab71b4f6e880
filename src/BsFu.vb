''' <summary>
''' Holds shared helpers. Init writes program, document and temp folder paths and seeds settings
''' through Reg, which other code reads back with Reg.Lesen. The help routine picks a local file or
''' an online page from InternetOk and a stored setting, then drives the Hilfe form's browser. The
''' update routines download a list with WebClient, either as text or through the temp folder stored
''' by Init, so Init has to run first. The rest parse and encode text, wait while pumping messages,
''' report Err details and switch grid columns on BuS.
''' </summary>
Friend Class BsFu

    ''' <summary>
    ''' Builds the default folder list: two entries separated by "♪", each made of three
    ''' "|"-separated fields, a label, a folder below PfB and a further text. With PfB "C:\B\" the
    ''' first entry is "- DEMO|C:\B\- DEMO\|Attribut".
    ''' </summary>
    Public Shared Function StandardVerzeichnisListeErstellen(PfB As String) As Object
        Return "- DEMO|" & PfB & "- DEMO\|Attribut♪- Registriert|" & PfB & "- Registriert\|4 Drehen-3D-Länge-Festkörper"
    End Function
    Public Shared Sub Init()

        Dim AppPfad, SpeicherPfad, TempPfad As String
        Dim WertNamePfad As String = "Pfad"


        Reg.Schreiben(WertNamePfad, "App", My.Application.Info.DirectoryPath & "\")
        Reg.Schreiben(WertNamePfad, "PM", My.Application.Info.DirectoryPath & "\")

        Reg.Schreiben(WertNamePfad, "AppDataPfad", My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "\")

        ' AppPfad is read back from the value just written, so the help and preset paths below end
        ' in "Hilfe\" and "Vorgaben\" under the program folder.
        AppPfad = Reg.Lesen(WertNamePfad, "App")
        ' Produktnamen has to be set here, before the document and temp folders below, because
        ' both folder names contain it.
        If (System64Bit()) Then
            Produktnamen = "B&S Manager 17 - 64Bit"
        Else
            Produktnamen = "B&S Manager 17 - 32Bit"
        End If


        Reg.Schreiben(WertNamePfad, "Hilfe", AppPfad & "Hilfe\")
        Reg.Schreiben(WertNamePfad, "Vorgaben", AppPfad & "Vorgaben\")


        SpeicherPfad = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & Produktnamen & "\"
        Reg.Schreiben(WertNamePfad, "Block", SpeicherPfad & "Block\")

        TempPfad = My.Computer.FileSystem.SpecialDirectories.Temp & "\" & Produktnamen & "\"
        Reg.Schreiben(WertNamePfad, "Temp", TempPfad)


        WertNamePfad = "Einstellungen"
        Reg.Vorgabe(WertNamePfad, "Layer0", True)
        Reg.Vorgabe(WertNamePfad, "AttEditAnzeigen", True)
        Reg.Vorgabe(WertNamePfad, "AttinVor", False)
        Reg.Vorgabe(WertNamePfad, "InfoEin", True)
        Reg.Vorgabe(WertNamePfad, "HFB", -16777216)         ' = &HFF000000
        Reg.Vorgabe(WertNamePfad, "HFF", -8355712)          ' = &HFF808080
        Reg.Vorgabe(WertNamePfad, "TabIndex", 1)
        Reg.Vorgabe(WertNamePfad, "BilderVerschieben", False)
        Reg.Vorgabe(WertNamePfad, "PfadSpalteEin", False)
        Reg.Vorgabe(WertNamePfad, "ErweiterteSpaltenEin", False)
        Reg.Vorgabe(WertNamePfad, "FensterVorne", False)
        Reg.Vorgabe(WertNamePfad, "BeimStartPrüfen", True)

        WertNamePfad = "Hilfe"
        Reg.Vorgabe(WertNamePfad, "OnlineHilfeEin", True)


        ' REG 
        WertNamePfad = "REG"
        Reg.AskVorgabe(WertNamePfad, "Firma", "")
        Reg.AskVorgabe(WertNamePfad, "Anrede", "")
        Reg.AskVorgabe(WertNamePfad, "Vornamen", "")
        Reg.AskVorgabe(WertNamePfad, "Namen", "")
        Reg.AskVorgabe(WertNamePfad, "Strasse", "")
        Reg.AskVorgabe(WertNamePfad, "PLZ", "")
        Reg.AskVorgabe(WertNamePfad, "Ort", "")
        Reg.AskVorgabe(WertNamePfad, "Land", "")
        Reg.AskVorgabe(WertNamePfad, "eMail", "")
        Reg.AskVorgabe(WertNamePfad, "Bem", "")
        Reg.AskVorgabe(WertNamePfad, "Haendler", "")

        ' REG 
        Reg.AskVorgabe("Reg", "ReCode", "")
        Reg.AskVorgabe("Reg", "AkCode", "")


        ' CAD
        WertNamePfad = "CAD"
        Reg.Vorgabe(WertNamePfad, "AcadVersion", 0)
        ' The CAD versions are read right after their defaults are applied.
        ACadVersion = Reg.Lesen(WertNamePfad, "AcadVersion")
        Reg.Vorgabe(WertNamePfad, "BcadVersion", 0)
        BCadVersion = Reg.Lesen(WertNamePfad, "BcadVersion")

        Reg.Vorgabe(WertNamePfad, "InsUnits", 4)            ' Einheit auf "mm" einstellen
        Reg.Vorgabe(WertNamePfad, "Scale", "1")             ' Maßstab  auf "1" einstellen

        ' VerzeichnisListe
        Dim PfB As String
        WertNamePfad = "BuS"
        ' PfB is the Block path written above, so the add-path default and the default folder list
        ' both point below the user's document folder.
        PfB = Reg.Lesen("Pfad", "Block")

        Reg.Vorgabe(WertNamePfad, "L", 100)                 ' Konturlänge 
        Reg.Vorgabe(WertNamePfad, "T", 100)                 ' Konturtiefe 
        Reg.Vorgabe(WertNamePfad, "H", 650)                 ' Konturbreite
        Reg.Vorgabe(WertNamePfad, "W", 1000)
        Reg.Vorgabe(WertNamePfad, "WS", 0)


        Reg.Vorgabe(WertNamePfad, "SD1", 690)
        Reg.Vorgabe(WertNamePfad, "SD2", 120)

        Reg.Vorgabe(WertNamePfad, "Nr", "")
        Reg.Vorgabe(WertNamePfad, "Maß", "")
        Reg.Vorgabe(WertNamePfad, "Text", "")

        Reg.Vorgabe(WertNamePfad, "SVNPfadEin", False)

        Reg.Vorgabe(WertNamePfad, "SVLhinzuPfad", PfB)      ' Pfad der hinzugefügt wird

        Reg.Vorgabe(WertNamePfad, "SVL_Sort", "Ascending")
        Reg.Vorgabe(WertNamePfad, "SNL_Sort", "Ascending")

        Reg.Vorgabe(WertNamePfad, "ErweiterteSpaltenEin", False)

        Reg.Vorgabe(WertNamePfad, "VerzeichnisListeIndex", 0)      ' DemoIndex
        StandardVerzeichnisListe = StandardVerzeichnisListeErstellen(PfB)
        Reg.Vorgabe(WertNamePfad, "VerzeichnisListe", StandardVerzeichnisListe)


        Reg.Vorgabe(WertNamePfad, "LG", 10)

        Reg.Vorgabe(WertNamePfad, "mnuTsWahl", 1)


        ' Update Einstellungen bereitstellen

        Reg.Vorgabe("Update", "Prüfen", True)
        Reg.Vorgabe("Update", "Z", 0)
        Reg.Vorgabe("Update", "Datum", Date.Now.ToShortDateString & " - " & Date.Now.ToShortTimeString)


    End Sub
    ''' <summary>
    ''' Waits without freezing the UI: one second is 10,000,000 ticks, so 0.5 loops until Now passes
    ''' the start by 5,000,000 ticks. DoEvents keeps handling messages, so event handlers can run
    ''' during the wait.
    ''' </summary>
    Public Shared Sub Anhalten(ByRef VerweilZeitInSekunden As Double)
        Dim Ticks As Double
        Dim StartZeitPunkt As Double

        Ticks = VerweilZeitInSekunden * TimeSpan.TicksPerSecond
        StartZeitPunkt = DateTime.Now.Ticks
        Application.DoEvents()
        Do While DateTime.Now.Ticks < StartZeitPunkt + Ticks
            Application.DoEvents()
        Loop

    End Sub
    ''' <summary>
    ''' Reads description, number, last DLL error and source from the Err object, so it has to be
    ''' called while Err still holds the error, as inside a Catch block.
    ''' </summary>
    Public Shared Sub FehlerMeldung(ByRef msg As String)

        MsgBox(vbCr & msg & vbCr & vbCr & vbTab & Sp.Fe(3) & vbTab & Err.Description & vbCr & vbTab & Sp.Fe(4) & vbTab & Err.Number.ToString & vbCr & vbTab & Err.LastDllError & vbCr & vbTab & Err.Source, MsgBoxStyle.Critical Or MsgBoxStyle.SystemModal Or MsgBoxStyle.MsgBoxSetForeground, Sp.Fe(0))

    End Sub
    Public Shared Sub HilfeDateiStart(ByRef htmName As String)

        Dim PfadH As String
        Dim Nv As Object = Nothing
        Dim LinkInfo As String
        Dim LinkHilfe As String
        Dim InfoDateiName As String
        Dim HilfeDateiName As String


        PfadH = Reg.Lesen("Pfad", "Hilfe")


        LinkInfo = ""
        InfoDateiName = ""
        LinkHilfe = ""
        HilfeDateiName = ""

        ' SpracheNr 0 and 1 set the same targets; for any other value all four stay empty.
        Select Case SpracheNr

            Case 0

                ' Link für Hilfe Deutsch
                LinkInfo = "http://www.vendor.example/Info/PI/info.html"
                LinkHilfe = "http://www.vendor.example/Info/BuS17/D/" & htmName

                InfoDateiName = PfadH & "Info\produktinfos.html"
                HilfeDateiName = PfadH & "D\" & htmName


            Case 1

                ' Link für Hilfe Deutsch
                LinkInfo = "http://www.vendor.example/Info/PI/info.html"
                LinkHilfe = "http://www.vendor.example/Info/BuS17/D/" & htmName

                InfoDateiName = PfadH & "Info\produktinfos.html"
                HilfeDateiName = PfadH & "D\" & htmName


        End Select


        ' Offline only local files are used. Online, "*INFO*" opens the info page, and other pages
        ' go online only when Hilfe/OnlineHilfeEin is true, else to the local file.
        Select Case InternetOk()
            Case False

                Select Case htmName
                    Case "*INFO*"
                        Nv = InfoDateiName
                    Case Else
                        Nv = HilfeDateiName
                End Select


            Case True


                Select Case htmName
                    Case "*INFO*"
                        Nv = LinkInfo
                    Case Else
                        If CBool(Reg.Lesen("Hilfe", "OnlineHilfeEin")) Then
                            Nv = LinkHilfe
                        Else
                            Nv = HilfeDateiName
                        End If
                End Select


        End Select

        If Hilfe.Visible Then Hilfe.Close()

        If htmName = "*INFO*" Then
            Hilfe.WebBrowser.ScrollBarsEnabled = False
        Else
            Hilfe.WebBrowser.ScrollBarsEnabled = True
        End If

        ' Nv has to be an absolute path or URL, since New Uri rejects relative text.
        Hilfe.WebBrowser.Navigate(New Uri(CStr(Nv)))


        If htmName = "*INFO*" Then
            Hilfe.Tag = "INFO"
        Else
            Hilfe.Tag = "HILFE"
        End If


    End Sub
    Public Shared Function InternetOk() As Boolean


        ' The ping is tried only when a network is up; a failed or throwing ping counts as
        ' offline.
        If My.Computer.Network.IsAvailable() Then
            Try
                InternetOk = My.Computer.Network.Ping("www.w3.org")
            Catch
                InternetOk = False
            End Try
        Else
            InternetOk = False
        End If


    End Function
    Public Shared Sub ErweiterteSpaltenEIN(ByVal Ein As Boolean)

        ' Ein shows or hides the eight extended columns SNL_SP2 to SNL_SP9 together.
        BuS.SNL.Columns("SNL_SP2").Visible = Ein
        BuS.SNL.Columns("SNL_SP3").Visible = Ein
        BuS.SNL.Columns("SNL_SP4").Visible = Ein
        BuS.SNL.Columns("SNL_SP5").Visible = Ein
        BuS.SNL.Columns("SNL_SP6").Visible = Ein
        BuS.SNL.Columns("SNL_SP7").Visible = Ein
        BuS.SNL.Columns("SNL_SP8").Visible = Ein
        BuS.SNL.Columns("SNL_SP9").Visible = Ein

    End Sub

    ''' <summary>
    ''' Accepts "." or "," as decimal mark by swapping it for the current culture's separator: with
    ''' "," as separator, "2.5" becomes "2,5" and gives 2.5. A lone "-" gives 0, and with any other
    ''' separator the result stays 0.
    ''' </summary>
    Public Shared Function StringInDouble(Text As String) As Double

        Dim Neu As Double
        Dim NF As System.Globalization.NumberFormatInfo

        NF = System.Globalization.NumberFormatInfo.CurrentInfo


        If Text.Trim = "-" Then
            Neu = 0

        Else

            If NF.NumberDecimalSeparator = "," Then
                Neu = CDbl(Replace(Text, ".", ","))
            ElseIf NF.NumberDecimalSeparator = "." Then
                Neu = CDbl(Replace(Text, ",", "."))
            End If


        End If

        Return Neu
    End Function


    ''' <summary>
    ''' Returns "64 Bit" when a loaded assembly lies in a path containing "framework64", otherwise
    ''' "32 Bit", and an empty string if reading a location throws.
    ''' </summary>
    Public Shared Function OS64Bit() As String
        Dim Baugruppe As System.Reflection.Assembly
        OS64Bit = "32 Bit"
        Try
            For Each Baugruppe In My.Application.Info.LoadedAssemblies
                If Baugruppe.Location.ToLower.Contains("framework64") Then
                    OS64Bit = "64 Bit"
                    Exit For
                End If
            Next
        Catch ex As Exception
            OS64Bit = ""
        End Try
    End Function
    ''' <summary>
    ''' The same test as OS64Bit as a Boolean: True on the first match, False when none matches or
    ''' the check throws.
    ''' </summary>
    Public Shared Function System64Bit() As Boolean
        Dim Baugruppe As System.Reflection.Assembly
        Try
            For Each Baugruppe In My.Application.Info.LoadedAssemblies
                If Baugruppe.Location.ToLower.Contains("framework64") Then
                    System64Bit = True
                    Exit For
                End If
                System64Bit = False
            Next
        Catch ex As Exception
            System64Bit = False
        End Try
    End Function

    ''' <summary>
    ''' Any download failure returns an empty string.
    ''' </summary>
    Public Shared Function UpdateDateiLesen() As String
        Dim Adresse As String = UrlDatenPfad2 & UrlDateiNamen

        Using mywebclient As System.Net.WebClient = New System.Net.WebClient()
            Try
                UpdateDateiLesen = mywebclient.DownloadString(Adresse)
            Catch ex As Exception
                UpdateDateiLesen = ""
            End Try
        End Using

    End Function
    ''' <summary>
    ''' Downloads the list into the temp folder from Init and returns its lines, or Nothing on any
    ''' failure. UpdateDatenDateienLesen uses the same temp file name, so each call overwrites the
    ''' last.
    ''' </summary>
    Public Shared Function UpdateDatenVerzeichnisLesen() As System.Array

        Dim PfadDateiName As String = Reg.Lesen("Pfad", "Temp") & UrlDateiNamen


        Using mywebclient As System.Net.WebClient = New System.Net.WebClient()
            Try
                mywebclient.DownloadFile(UrlDatenPfad1 & UrlDateiNamen, PfadDateiName)
                UpdateDatenVerzeichnisLesen = System.IO.File.ReadAllLines(PfadDateiName)
            Catch ex As Exception
                UpdateDatenVerzeichnisLesen = Nothing
            End Try
        End Using

    End Function
    Public Shared Function UpdateDatenDateienLesen(Verzeichnis As String) As System.Array

        ' The folder name goes through URLEncode, so a space in it becomes %20.
        Dim AdresseVerzeichnis As String = UrlDatenPfad1 & URLEncode(Verzeichnis) & "/"

        Dim PfadDateiName As String = Reg.Lesen("Pfad", "Temp") & UrlDateiNamen

        Using mywebclient As System.Net.WebClient = New System.Net.WebClient()
            Try
                mywebclient.DownloadFile(AdresseVerzeichnis & UrlDateiNamen, PfadDateiName)
                UpdateDatenDateienLesen = System.IO.File.ReadAllLines(PfadDateiName)
            Catch ex As Exception
                UpdateDatenDateienLesen = Nothing
            End Try
        End Using


    End Function

    ''' <summary>
    ''' Encodes one path part character by character: letters, codes 40 to 58 (digits and marks such
    ''' as ( ) . / :), "_" and "%" stay, a space becomes "%20", and codes above 123 become "%" plus
    ''' hex, so "~" (126) gives "%7E". Any other character shows a message and is left out.
    ''' </summary>
    Public Shared Function URLEncode(Text As String) As String
        Dim Laenge As Short
        Dim AscNr As Short
        Dim Zeichen As String
        Dim Neu As String
        Dim i As Long


        Laenge = Text.Length
        Neu = ""

        For i = 0 To Laenge - 1
            Zeichen = Text.Substring(i, 1)
            AscNr = Asc(Zeichen)


            Select Case AscNr
                Case Is > 123
                    Neu = Neu & "%" & Hex(AscNr)
                Case 40 To 58 ' Zeichen/Ziffern 0-9
                    Neu = Neu & Zeichen
                Case 65 To 90 ' Großbuchstaben
                    Neu = Neu & Zeichen
                Case 97 To 122 ' Kleinbuchstaben
                    Neu = Neu & Zeichen
                Case 95 ' _
                    Neu = Neu & Zeichen
                Case 32 ' Leerzeichen
                    Neu = Neu & "%20"
                Case 37 ' %
                    Neu = Neu & Zeichen

                Case Else
                    MsgBox("Fehler im URL Pfad")

            End Select
        Next

        URLEncode = Neu
    End Function

End Class
