Imports System.Threading

''' <summary>
''' Test helper: runs the program's code on one UI thread, as the program has one, and answers
''' the message boxes and dialogs that would otherwise wait for a user.
''' </summary>
Friend Module Oberfläche
    Private Fenster As Form
    ''' <summary>Answers for the next message boxes, in order; without one a box gets Yes or OK.</summary>
    Public ReadOnly Antworten As New Queue(Of DialogResult)
    ''' <summary>Text of every message box answered so far.</summary>
    Public ReadOnly Meldungen As New List(Of String)
    ''' <summary>Runs on the next other modal dialog while it is open.</summary>
    Public BeiDialog As Action(Of Form)
    ''' <summary>An exception the program's event handlers let through, thrown by the next Ausführen.</summary>
    Private Ausnahme As Exception

    Public Sub Ausführen(Aktion As Action)
        If Fenster Is Nothing Then Starten()
        Dim Fehler As Exception = Nothing
        Dim Lauf = Fenster.BeginInvoke(New MethodInvoker(Sub()
                                                             Try
                                                                 Aktion()
                                                             Catch ex As Exception
                                                                 Fehler = ex
                                                             End Try
                                                         End Sub))
        If Not Lauf.AsyncWaitHandle.WaitOne(120000) Then Throw New TimeoutException("the program did not return within 2 minutes")
        If Fehler Is Nothing Then Fehler = Ausnahme
        Ausnahme = Nothing
        If Fehler IsNot Nothing Then Throw New Exception(Fehler.ToString, Fehler)
    End Sub

    ''' <summary>Starts the program state a test begins behind the licence with.</summary>
    Public Sub Programm(Optional VersionsNr As Short = 2)
        Antworten.Clear()
        Meldungen.Clear()
        Ausführen(Sub()
                      BsFu.Init()
                      ' The start window makes the temp folder (the Lisp and download files go there).
                      Directory.CreateDirectory(CStr(Reg.Lesen("Pfad", "Temp")))
                      Definitionen.SpracheNr = 0
                      Sp.AktuelleSpracheEinlesen()
                      Definitionen.VersionsNr = VersionsNr
                  End Sub)
    End Sub

    Private Sub Starten()
        Dim Bereit As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                AddHandler Application.ThreadException, Sub(s, e) Ausnahme = e.Exception
                                Fenster = New Form With {.ShowInTaskbar = False}
                                Dim h = Fenster.Handle
                                Dim Uhr As New Windows.Forms.Timer With {.Interval = 200}
                                AddHandler Uhr.Tick, AddressOf Beantworten
                                Uhr.Start()
                                Bereit.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Bereit.WaitOne()
    End Sub

    Private Sub Beantworten(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If Not f.Visible OrElse Not f.Modal Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                Meldungen.Add(CStr(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                Dim Wahl As String = If(Antworten.Count > 0, Antworten.Dequeue.ToString, "Yes")
                Dim Knöpfe = f.Controls.OfType(Of Button).ToList
                Dim Knopf = Knöpfe.FirstOrDefault(Function(b) b.Text = Wahl)
                If Knopf Is Nothing Then Knopf = Knöpfe.First
                Knopf.PerformClick()
            ElseIf BeiDialog IsNot Nothing Then
                Dim Aktion = BeiDialog
                BeiDialog = Nothing
                Aktion(f)
            End If
        Next
    End Sub
End Module
