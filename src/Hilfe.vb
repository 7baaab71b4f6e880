Public Class Hilfe

    ''' <summary>
    ''' Die Überschrift richtet sich nach Tag, das HilfeDateiStart setzt: "INFO" für die
    ''' Produktinfo, sonst die Hilfe.
    ''' </summary>
    Public Sub SprachUpdate()
        If CStr(Me.Tag) = "INFO" Then
            Me.Text = Sp.Info(0)
        Else
            Me.Text = Sp.Ts(6)
        End If
    End Sub

    ''' <summary>
    ''' HilfeDateiStart navigiert nur; das Fenster zeigt sich erst, wenn die Seite geladen ist.
    ''' </summary>
    Private Sub WebBrowser_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser.DocumentCompleted
        If Me.Visible = False Then
            SprachUpdate()
            Me.Show()
        End If
    End Sub

End Class
