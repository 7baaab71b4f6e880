Imports System.Net.Sockets

''' <summary>
''' Test helpers: the vendor's server stand-in (stubs/Webserver) served on 127.0.0.1:80 while the
''' tests run, and a small tile library on disk.
''' </summary>
Friend Module Hilfsmittel
    Private Dienst As Process

    Public Sub WebserverStarten()
        If Dienst IsNot Nothing OrElse Erreichbar() Then Return
        Dim Ordner = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/Webserver"))
        ' Its request log goes nowhere, so a server left from an earlier run still answers.
        Dienst = Process.Start(New ProcessStartInfo("sh", "-c ""exec python3 -m http.server 80 --bind 127.0.0.1 --directory '" & Ordner & "' >/dev/null 2>&1""") With {.UseShellExecute = False})
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Dienst.Kill()
        For i = 1 To 50
            If Erreichbar() Then Return
            Threading.Thread.Sleep(100)
        Next
    End Sub

    Private Function Erreichbar() As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", 80)
                Return True
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A library folder (path ending in "\", as the program keeps them) with the page "Seite" of 2 x 2 tiles: tile 0 with
    ''' .WMF and .DWG, tile 1 with .WMF and .ASK, the others empty; Zeilen are the page file's lines
    ''' 2 to 9 (SP2 … SP9).
    ''' </summary>
    Public Function BibliothekAnlegen(Optional Zeilen As String = "False|False|False|2|2|False|0|False") As String
        Dim Ordner = Path.Combine(Path.GetTempPath, "SelvoTra.Bib." & Guid.NewGuid.ToString("N")) & "\"
        Directory.CreateDirectory(Ordner)
        File.WriteAllLines(Ordner & "AskPbl_Seite_.TXT", ("Seite|01.01.2017|" & Zeilen).Split("|"c))
        Dim Bild = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Error.wmf")
        File.Copy(Bild, Ordner & "AskPbl_Seite_00000.WMF")
        File.WriteAllText(Ordner & "AskPbl_Seite_00000.DWG", "AC1015")
        File.Copy(Bild, Ordner & "AskPbl_Seite_00001.WMF")
        File.WriteAllText(Ordner & "AskPbl_Seite_00001.ASK", "AC1015")
        Return Ordner
    End Function

    ''' <summary>Raises a control's event as Windows Forms does, e.g. "Click" through OnClick.</summary>
    Public Sub Auslösen(c As Control, Ereignis As String, e As EventArgs)
        c.GetType.GetMethod("On" & Ereignis, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>Opens the main window behind the licence on the given folder list, on its row Index.</summary>
    Public Function HauptfensterÖffnen(Ordner As String, Optional VersionsNr As Short = 2, Optional Index As Integer = 0) As BuS
        Programm(VersionsNr)
        Dim f As BuS = Nothing
        Ausführen(Sub()
                      Reg.Schreiben("BuS", "VerzeichnisListe", "Bibliothek|" & Ordner & "|Seite")
                      Reg.Schreiben("BuS", "VerzeichnisListeIndex", Index)
                      Reg.Schreiben("Einstellungen", "BeimStartPrüfen", False)
                      Reg.Schreiben("Update", "Prüfen", False)
                      f = Global.SelvoTra.My.MyProject.Forms.BuS
                      f.Show()
                      ' Mono raises Shown after Show returns; a user acts once the window is there.
                      Application.DoEvents()
                  End Sub)
        Return f
    End Function

    Public Sub HauptfensterSchließen()
        ' Every window of the program closes, as when it ends, so no test leaves one to the next.
        Ausführen(Sub()
                      For Each Fenster In Application.OpenForms.Cast(Of Form).Where(Function(o) o.GetType.Assembly Is GetType(BuS).Assembly).ToList
                          Fenster.Close()
                      Next
                  End Sub)
    End Sub
End Module
