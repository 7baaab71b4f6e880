''' <summary>
''' Der Einstellungsspeicher: die Windows-Registrierung unter AppKeyLOCAL &amp; AppSubKey, die
''' gemeinsamen Werte der Programme unter AppKeyRegName und die des PowerMenu unter AppSubKeyPM.
''' Lesen gibt Nothing, wo kein Wert steht.
''' </summary>
Friend Class Reg

    Public Shared Function Lesen(ByVal Abschnitt As String, ByVal Name As String) As Object
        Return My.Computer.Registry.GetValue(AppKeyLOCAL & AppSubKey & Abschnitt, Name, Nothing)
    End Function

    Public Shared Sub Schreiben(ByVal Abschnitt As String, ByVal Name As String, ByVal Wert As Object)
        My.Computer.Registry.SetValue(AppKeyLOCAL & AppSubKey & Abschnitt, Name, Wert)
    End Sub

    ''' <summary>
    ''' Schreibt den Wert nur, wo noch keiner steht.
    ''' </summary>
    Public Shared Sub Vorgabe(ByVal Abschnitt As String, ByVal Name As String, ByVal Wert As Object)
        If Lesen(Abschnitt, Name) Is Nothing Then Schreiben(Abschnitt, Name, Wert)
    End Sub

    Public Shared Function AskLesen(ByVal Abschnitt As String, ByVal Name As String) As Object
        Return My.Computer.Registry.GetValue(AppKeyRegName & Abschnitt, Name, Nothing)
    End Function

    Public Shared Sub AskSchreiben(ByVal Abschnitt As String, ByVal Name As String, ByVal Wert As Object)
        My.Computer.Registry.SetValue(AppKeyRegName & Abschnitt, Name, Wert)
    End Sub

    Public Shared Sub AskVorgabe(ByVal Abschnitt As String, ByVal Name As String, ByVal Wert As Object)
        If AskLesen(Abschnitt, Name) Is Nothing Then AskSchreiben(Abschnitt, Name, Wert)
    End Sub

    Public Shared Function PmLesen(ByVal Abschnitt As String, ByVal Name As String) As Object
        Return My.Computer.Registry.GetValue(AppKeyLOCAL & AppSubKeyPM & Abschnitt, Name, Nothing)
    End Function

End Class
