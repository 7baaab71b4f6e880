''' <summary>
''' Fills a message view for the user's request. The labels come from Sp.Regist, and the subject
''' depends on the kind of request stored under BuS/Anzeige. The body lists the shared registration
''' values under "REG", then the code from AnCodeErstellen. For an activation, the entered code
''' follows.
''' </summary>
Public Class eMailAnzeige

    ''' <summary>
    ''' Zeigt die Anfrage, die der Anwender per E-Mail an uns sendet. Die Art ("ANG" Angebot,
    ''' "REG" Registrierung, "AKA" Aktivierung) hat BuS unter "Anzeige" gespeichert.
    ''' </summary>
    Private Sub eMailAnzeige_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' If no value is stored, Art is Nothing, no Case matches and the subject stays unchanged.
        Dim Art As String = CStr(Reg.Lesen("BuS", "Anzeige"))
        Dim Inhalt As String

        Me.Text = Sp.Regist(24)
        Hinweis.Text = Sp.Regist(30)
        AnT.Text = Sp.Regist(25)
        BetreffT.Text = Sp.Regist(26)
        Schließen.Text = Sp.Ts(9)

        An.Text = "info@muster-konstruktion.example"

        Select Case Art
            Case "ANG" : Betreff.Text = Sp.Regist(27)
            Case "REG" : Betreff.Text = Sp.Regist(28)
            Case "AKA" : Betreff.Text = Sp.Regist(29)
        End Select

        ' Each line is a label, a space and the stored value. A missing value concatenates as
        ' empty text. The label indices are not in line order, for example 6 comes before 4 and 5.
        Inhalt = Sp.Regist(0) & " " & Reg.AskLesen("REG", "Firma") & vbCrLf _
               & Sp.Regist(1) & " " & Reg.AskLesen("REG", "Anrede") & vbCrLf _
               & Sp.Regist(2) & " " & Reg.AskLesen("REG", "Vornamen") & vbCrLf _
               & Sp.Regist(3) & " " & Reg.AskLesen("REG", "Namen") & vbCrLf _
               & Sp.Regist(6) & " " & Reg.AskLesen("REG", "Strasse") & vbCrLf _
               & Sp.Regist(4) & " " & Reg.AskLesen("REG", "PLZ") & vbCrLf _
               & Sp.Regist(5) & " " & Reg.AskLesen("REG", "Ort") & vbCrLf _
               & Sp.Regist(7) & " " & Reg.AskLesen("REG", "Land") & vbCrLf _
               & Sp.Regist(8) & " " & Reg.AskLesen("REG", "eMail") & vbCrLf _
               & Sp.Regist(10) & " " & Reg.AskLesen("REG", "Haendler") & vbCrLf _
               & Sp.Regist(9) & " " & Reg.AskLesen("REG", "Bem") & vbCrLf _
               & vbCrLf _
               & Sp.Regist(11) & " " & AnCodeErstellen() & vbCrLf

        ' Bei der Aktivierung gehört der eingegebene Registrierungscode dazu.
        If Art = "AKA" Then
            ' RECODE is read from the program's own key with Reg.Lesen, not from the shared key.
            Inhalt = Inhalt & Sp.Regist(12) & " " & Reg.Lesen("BuS", "RECODE") & vbCrLf
        End If

        Nachricht.Text = Inhalt
    End Sub

    Private Sub Schließen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Schließen.Click
        Me.Close()
    End Sub

End Class
