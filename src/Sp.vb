''' <summary>
''' Die Sprachtabellen: alle Texte der Oberfläche, gelesen aus "Sprache" &amp; SpracheNr &amp; ".txt"
''' im Programmverzeichnis (0 Deutsch, 1 Englisch). Jede Zeile ist "Tabelle|Index|Text", ein
''' "\n" im Text steht für einen Zeilenumbruch.
''' </summary>
Module Sp

    ''' <summary>
    ''' Each upper bound limits the indices of its table. A larger index throws, which makes
    ''' AktuelleSpracheEinlesen return False.
    ''' </summary>
    Public BuS(21) As String
    Public CAD(47) As String
    Public Dia(6) As String
    Public Ein(27) As String
    Public Fe(10) As String
    Public Info(18) As String
    Public Lg(1) As String
    Public Ln(39) As String
    Public Lv(10) As String
    Public OB(7) As String
    Public Regist(30) As String
    Public Te(12) As String
    Public Ts(19) As String
    Public Si(8) As String

    Public Function AktuelleSpracheEinlesen() As Boolean
        Try
            For Each Zeile As String In IO.File.ReadAllLines(Reg.Lesen("Pfad", "App") & "Sprache" & Definitionen.SpracheNr & ".txt")
                ' The limit of 3 keeps any "|" inside the text itself.
                Dim Teile() As String = Zeile.Split(New Char() {"|"c}, 3)
                Dim i As Integer = CInt(Teile(1))
                Dim Text As String = Teile(2).Replace("\n", vbCrLf)
                ' Lines with an unknown table name are ignored.
                Select Case Teile(0)
                    Case "BuS" : BuS(i) = Text
                    Case "CAD" : CAD(i) = Text
                    Case "Dia" : Dia(i) = Text
                    Case "Ein" : Ein(i) = Text
                    Case "Fe" : Fe(i) = Text
                    Case "Info" : Info(i) = Text
                    Case "Lg" : Lg(i) = Text
                    Case "Ln" : Ln(i) = Text
                    Case "Lv" : Lv(i) = Text
                    Case "OB" : OB(i) = Text
                    Case "Regist" : Regist(i) = Text
                    Case "Te" : Te(i) = Text
                    Case "Ts" : Ts(i) = Text
                    Case "Si" : Si(i) = Text
                End Select
            Next
            Return True
        Catch
            ' Any error returns False, such as a missing file, a line with fewer than three parts
            ' or an index that is not a number. Texts read before the failing line stay set.
            Return False
        End Try
    End Function

End Module
