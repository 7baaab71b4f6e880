' Stand-in für die BricsCAD-COM-Automatisierungsbibliothek: die Zeichnung (AcadDocument) mit ihren
' Bereichen, Systemvariablen, BKS und Layern, die Anwender-Eingaben (AcadUtility) und SendCommand.
' SendCommand führt nichts aus: es merkt sich den Text, liest eine mit (load "…") geladene Lisp-Datei
' in den Verlauf, führt Menügruppen bei _MENULOAD/_MENUUNLOAD nach und meldet das Ende wie der Host
' mit EndLisp, LispCancelled oder EndCommand.

Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports BricscadDb

Namespace BricscadApp

    Public Enum AcActiveSpace
        acPaperSpace = 0
        acModelSpace = 1
    End Enum

    Public Enum AcRegenType
        acActiveViewport = 0
    End Enum

    Public Class AcadDocument
        Private ReadOnly App As AcadApplication
        Private ReadOnly mModelSpace As AcadBlock
        Private ReadOnly mPaperSpace As AcadBlock
        Private ReadOnly mUtility As New AcadUtility
        Private ReadOnly mUCSs As New AcadUCSs
        Private mActiveUCS As AcadUCS
        Private ReadOnly Variablen As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly mLayers As New AcadLayers
        ' Die Befehle, die geladene Lisp-Dateien mit (defun C:Name …) festgelegt haben.
        Private ReadOnly LispBefehle As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property Name As String
        Public Property ActiveSpace As AcActiveSpace = AcActiveSpace.acModelSpace
        Public Property MSpace As Boolean
        ' Jeder an SendCommand gegebene Text; nach einem (load "…") folgt der Text der Lisp-Datei.
        Public ReadOnly Property Verlauf As New List(Of String)

        Friend Sub New(ByVal App As AcadApplication, ByVal Name As String)
            Me.App = App
            Me.Name = Name
            mModelSpace = New AcadBlock(Me)
            mPaperSpace = New AcadBlock(Me)
            Variablen("ATTREQ") = CShort(1)
            Variablen("INSUNITS") = CShort(4)
            Variablen("UCSORG") = New Double() {0, 0, 0}
            Variablen("UCSXDIR") = New Double() {1, 0, 0}
            Variablen("UCSYDIR") = New Double() {0, 1, 0}
            Variablen("CMDECHO") = CShort(1)
            Variablen("FILEDIA") = CShort(1)
            Variablen("MODEMACRO") = ""
            Variablen("CLAYER") = "0"
        End Sub

        Public ReadOnly Property ModelSpace As AcadBlock
            Get
                Return mModelSpace
            End Get
        End Property

        Public ReadOnly Property PaperSpace As AcadBlock
            Get
                Return mPaperSpace
            End Get
        End Property

        Public ReadOnly Property Utility As AcadUtility
            Get
                Return mUtility
            End Get
        End Property

        Public ReadOnly Property UserCoordinateSystems As AcadUCSs
            Get
                Return mUCSs
            End Get
        End Property

        ' Setzen übernimmt das BKS in UCSORG, UCSXDIR und UCSYDIR.
        Public Property ActiveUCS As AcadUCS
            Get
                Return mActiveUCS
            End Get
            Set(ByVal Wert As AcadUCS)
                mActiveUCS = Wert
                Variablen("UCSORG") = CType(Wert.Origin, Array).Clone()
                Variablen("UCSXDIR") = CType(Wert.XVector, Array).Clone()
                Variablen("UCSYDIR") = CType(Wert.YVector, Array).Clone()
            End Set
        End Property

        Public ReadOnly Property Layers As AcadLayers
            Get
                Return mLayers
            End Get
        End Property

        ' Unbekannte Namen sind ein Fehler.
        Public Function GetVariable(ByVal Name As String) As Object
            Dim Wert As Object = Variablen(Name)
            If TypeOf Wert Is Array Then Return CType(Wert, Array).Clone()
            Return Wert
        End Function

        Public Sub SetVariable(ByVal Name As String, ByVal Value As Object)
            If Not Variablen.ContainsKey(Name) Then Throw New ArgumentException("Unbekannte Systemvariable: " & Name)
            ' Wie im Host wird ein gefrorener Layer nicht aktuell.
            If Name.Equals("CLAYER", StringComparison.OrdinalIgnoreCase) AndAlso mLayers.Item(CStr(Value)).Freeze Then Throw New ArgumentException("Gefrorener Layer: " & CStr(Value))
            Variablen(Name) = Value
        End Sub

        ' Nur für den Build: CAD.AddWBlock, das nichts aufruft, nennt es.
        Public Sub Wblock(ByVal FileName As String, ByVal SelectionSet As Object)
        End Sub

        ' Nur für den Build (CAD.Regen).
        Public Sub Regen(ByVal WhichViewports As AcRegenType)
        End Sub

        Public Sub SendCommand(ByVal Command As String)
            Dim LispFehler As Boolean = False
            Verlauf.Add(Command)

            Dim Laden As Match = Regex.Match(Command, "\(load\s*""([^""]*)""", RegexOptions.IgnoreCase)
            If Laden.Success Then
                Dim Pfad As String = Laden.Groups(1).Value
                If IO.File.Exists(Pfad) Then
                    Dim Code As String = IO.File.ReadAllText(Pfad, System.Text.Encoding.Default)
                    Verlauf.Add(Code)
                    For Each Befehl As Match In Regex.Matches(Code, "\(defun\s+C:([^\s()]+)", RegexOptions.IgnoreCase)
                        LispBefehle.Add(Befehl.Groups(1).Value)
                    Next
                Else
                    LispFehler = True
                End If
            End If

            Dim Menü As Match = Regex.Match(Command, "_MENULOAD""\s*""([^""]*)""", RegexOptions.IgnoreCase)
            If Menü.Success AndAlso IO.File.Exists(Menü.Groups(1).Value) Then
                Dim Gruppe As Match = Regex.Match(IO.File.ReadAllText(Menü.Groups(1).Value), "\*\*\*MENUGROUP=(\S+)", RegexOptions.IgnoreCase)
                If Gruppe.Success Then App.MenuGroups.Laden(Gruppe.Groups(1).Value)
            End If
            Menü = Regex.Match(Command, "_MENUUNLOAD""\s*""([^""]*)""", RegexOptions.IgnoreCase)
            If Menü.Success Then App.MenuGroups.Entladen(Menü.Groups(1).Value)

            ' Ein Escape allein bricht nur ab; ein Lisp-Ausdruck oder ein mit defun C: geladener Befehl
            ' endet mit EndLisp, jeder andere Befehl mit EndCommand.
            Dim Rest As String = Command.Trim(Chr(27), " "c)
            If Rest = "" Then Return
            If Rest.StartsWith("(") Then
                If LispFehler Then App.LispAbgebrochen() Else App.LispBeendet()
            Else
                Dim Befehl As String = Rest.Split(" "c)(0).TrimStart("_"c, "."c)
                If LispBefehle.Contains(Befehl) Then App.LispBeendet() Else App.BefehlBeendet(Befehl.ToUpper)
            End If
        End Sub
    End Class

    ' Die Eingaben des Anwenders kommen aus der Warteschlange Eingaben: Punkte als Double() {x, y, z}
    ' oder Zahlen. Ist sie leer, schlägt die Abfrage fehl wie ein Abbruch mit Escape im Host.
    Public Class AcadUtility
        Public ReadOnly Property Eingaben As New Queue(Of Object)
        ' Die mit Prompt und als Abfrage-Text ausgegebenen Meldungen.
        Public ReadOnly Property Meldungen As New List(Of String)

        Public Sub Prompt(ByVal Message As String)
            Meldungen.Add(Message)
        End Sub

        Public Function GetPoint(Optional ByVal Point As Object = Nothing, Optional ByVal Prompt As Object = Nothing) As Object
            If Prompt IsNot Nothing Then Meldungen.Add(CStr(Prompt))
            Return CType(NächsteEingabe(), Double())
        End Function

        ' Eine Zahl ist die Entfernung selbst; ein Punkt ergibt den Abstand zum Basispunkt. Ohne
        ' Basispunkt werden zwei Punkte genommen.
        Public Function GetDistance(Optional ByVal Point As Object = Nothing, Optional ByVal Prompt As Object = Nothing) As Double
            If Prompt IsNot Nothing Then Meldungen.Add(CStr(Prompt))
            Dim Eingabe As Object = NächsteEingabe()
            If Not TypeOf Eingabe Is Double() Then Return CDbl(Eingabe)
            If Point Is Nothing Then
                Point = Eingabe
                Eingabe = NächsteEingabe()
            End If
            Dim A As Double() = CType(Point, Double())
            Dim B As Double() = CType(Eingabe, Double())
            Return Math.Sqrt((B(0) - A(0)) ^ 2 + (B(1) - A(1)) ^ 2 + (B(2) - A(2)) ^ 2)
        End Function

        Private Function NächsteEingabe() As Object
            If Eingaben.Count = 0 Then Throw New COMException("Keine Eingabe des Anwenders.", -2147352567)
            Return Eingaben.Dequeue()
        End Function
    End Class

End Namespace

Namespace BricscadDb

    Public Class AcadUCSs
        Private ReadOnly Liste As New List(Of AcadUCS)

        ' Ein unbekannter Name ist ein Fehler.
        Public Function Item(ByVal Index As String) As AcadUCS
            For Each BKS As AcadUCS In Liste
                If String.Equals(BKS.Name, Index, StringComparison.OrdinalIgnoreCase) Then Return BKS
            Next
            Throw New KeyNotFoundException("Kein BKS namens " & Index)
        End Function

        ' Die Achsen gehen vom Ursprung zu den Achsenpunkten.
        Public Function Add(ByVal Origin As Object, ByVal XAxisPoint As Object, ByVal YAxisPoint As Object, ByVal Name As String) As AcadUCS
            Dim BKS As New AcadUCS(Name)
            BKS.Origin = CType(Origin, Array).Clone()
            BKS.XVector = New Double() {XAxisPoint(0) - Origin(0), XAxisPoint(1) - Origin(1), XAxisPoint(2) - Origin(2)}
            BKS.YVector = New Double() {YAxisPoint(0) - Origin(0), YAxisPoint(1) - Origin(1), YAxisPoint(2) - Origin(2)}
            Liste.Add(BKS)
            Return BKS
        End Function
    End Class

    Public Class AcadUCS
        Public ReadOnly Property Name As String
        Public Property Origin As Object
        Public Property XVector As Object
        Public Property YVector As Object

        Friend Sub New(ByVal Name As String)
            Me.Name = Name
        End Sub
    End Class

    ' Item legt einen noch unbekannten Layer an.
    Public Class AcadLayers
        Private ReadOnly Ebenen As New Dictionary(Of String, AcadLayer)(StringComparer.OrdinalIgnoreCase)

        Public Function Item(ByVal Index As String) As AcadLayer
            If Not Ebenen.ContainsKey(Index) Then Ebenen(Index) = New AcadLayer(Index)
            Return Ebenen(Index)
        End Function
    End Class

    Public Class AcadLayer
        Public ReadOnly Property Name As String
        Public Property Lock As Boolean
        Public Property LayerOn As Boolean = True
        Public Property Freeze As Boolean

        Friend Sub New(ByVal Name As String)
            Me.Name = Name
        End Sub
    End Class

End Namespace
