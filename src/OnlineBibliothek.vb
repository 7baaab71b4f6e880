''' <summary>
''' Lets the user fetch library directories from a server. On load, the form calls BuS.WSmin and
''' fills the directory list from BsFu.UpdateDatenVerzeichnisLesen, and the FormClosed handler
''' balances that call with BuS.WSvor. Choosing a directory fills the file list. The download button
''' copies every listed file into a matching subfolder of the "Block" path and passes that folder to
''' BuS.SeitenVerzeichnisHinzu. All status messages come from Sp.OB.
''' </summary>
Public Class OnlineBibliothek

    ''' <summary>
    ''' Liest die Liste der Bibliotheksverzeichnisse vom Server. Das Hauptfenster wird solange
    ''' minimiert und beim Schließen wieder hergestellt.
    ''' </summary>
    Private Sub OnlineBibliothek_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Liste As System.Array

        Me.Text = Sp.OB(0)
        VerzeichnisseT.Text = Sp.OB(1)
        DateienT.Text = Sp.OB(2)
        Herunterladen.Text = Sp.OB(3)
        Schließen.Text = Sp.OB(4)
        Status.Text = ""

        Verzeichnisse.Items.Clear()
        Dateien.Items.Clear()
        ' The button stays disabled until a selected directory has returned at least one file
        ' name.
        Herunterladen.Enabled = False

        BuS.WSmin()

        ' Nothing means the server list could not be read. The same error text, Sp.OB(5), is used
        ' for every server step, and the list stays empty.
        Liste = BsFu.UpdateDatenVerzeichnisLesen()
        If Liste Is Nothing Then
            Status.Text = Sp.OB(5)
        Else
            For Each Zeile As String In Liste
                ' Blank lines, such as a trailing one, are skipped.
                If Zeile <> "" Then Verzeichnisse.Items.Add(Zeile)
            Next
        End If
    End Sub

    Private Sub OnlineBibliothek_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        BuS.WSvor()
    End Sub

    ''' <summary>
    ''' Das gewählte Verzeichnis zeigt seine Dateien.
    ''' </summary>
    Private Sub Verzeichnisse_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Verzeichnisse.SelectedIndexChanged
        Dim Liste As System.Array

        Dateien.Items.Clear()
        Herunterladen.Enabled = False
        ' SelectedIndex is -1 when the selection is cleared, so the emptied file list and the
        ' disabled button remain.
        If Verzeichnisse.SelectedIndex < 0 Then Exit Sub

        Liste = BsFu.UpdateDatenDateienLesen(Verzeichnisse.SelectedItem.ToString)
        If Liste Is Nothing Then
            Status.Text = Sp.OB(5)
        Else
            Status.Text = ""
            For Each Zeile As String In Liste
                If Zeile <> "" Then Dateien.Items.Add(Zeile)
            Next
            Herunterladen.Enabled = Dateien.Items.Count > 0
        End If
    End Sub

    ''' <summary>
    ''' Lädt alle Dateien des gewählten Verzeichnisses in ein gleichnamiges Verzeichnis unter dem
    ''' Block-Pfad und nimmt es in die Verzeichnisliste auf.
    ''' </summary>
    Private Sub Herunterladen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Herunterladen.Click
        ' The button can only be enabled after a selection has produced files, so SelectedItem is
        ' set here.
        Dim Verzeichnis As String = Verzeichnisse.SelectedItem.ToString
        ' With a Block path of "C:\Blocks\" and the directory "Normteile", this gives
        ' "C:\Blocks\Normteile\". The Block path must therefore end with a backslash.
        Dim ZielVerzeichnis As String = Reg.Lesen("Pfad", "Block") & Verzeichnis & "\"

        ' Ein neues Verzeichnis nur im Rahmen der Version, ein schon gelistetes immer.
        If Not BuS.SVL.Rows.Cast(Of DataGridViewRow).Any(Function(z) z.Cells("SVL_Pfad").Value.ToString = ZielVerzeichnis) _
            AndAlso Not BuS.VerzeichnisHinzuFreigabe() Then Exit Sub

        Status.Text = Sp.OB(7)
        ' Repaints the status before the downloads block the UI thread.
        Status.Refresh()
        Me.Cursor = Cursors.WaitCursor

        Try
            System.IO.Directory.CreateDirectory(ZielVerzeichnis)
            Using mywebclient As System.Net.WebClient = New System.Net.WebClient()
                For Each Datei As String In Dateien.Items
                    ' Only the URL parts are URL-encoded. The local file keeps the plain name.
                    mywebclient.DownloadFile(UrlDatenPfad1 & URLEncode(Verzeichnis) & "/" & URLEncode(Datei), ZielVerzeichnis & Datei)
                Next
            End Using
            ' Runs only when every file has downloaded. A failure jumps to Catch, which leaves the
            ' earlier files on disk and the folder unregistered.
            BuS.SeitenVerzeichnisHinzu(Reg.Lesen("Pfad", "Block") & Verzeichnis)
            Status.Text = Sp.OB(6)
        Catch ex As Exception
            Status.Text = Sp.OB(5)
        End Try

        ' Runs after both success and failure, because the Catch handles the exception.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Schließen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Schließen.Click
        Me.Close()
    End Sub

End Class
