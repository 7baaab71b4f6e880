' Stand-in für die BricsCAD-COM-Automatisierungsbibliothek (BricscadApp, BricscadDb): ein schlichtes
' Ersatz-Programm ohne Geometrie und ohne Lisp-Interpreter. Es führt nur Buch über das, was das
' Programm aufruft: Zeichnungen, Bereiche mit ihren Objekten, Systemvariablen, BKS, Layer, Menügruppen,
' die gesendeten Befehle und die Eingaben des Anwenders. Was nur Code nennt, den nichts aufruft
' (CAD.AddWBlock, CAD.ZoomVorher, CAD.Regen), steht allein für den Build da und tut nichts. Diese
' Datei: die Anwendung, ihre Zeichnungsliste, die Menügruppen und GetObject für die laufende Anwendung.
'
' Für Tests (alles öffentlich):
'   Dim App As New AcadApplication                  ' oder CreateObject("BricscadApp.AcadApplication.17.0");
'                                                   ' die zuletzt erzeugte gilt als laufend
'   Dim Doc As AcadDocument = App.ActiveDocument    ' eine leere Zeichnung ist offen
'   Doc.ModelSpace.Add(New AcadBlockReference("Teil", {New AcadLWPolyline(True, New AcadLine, New AcadLine) With {.Layer = "Teil_01"},
'                                                      New AcadCircle With {.Layer = "Teil_02"}},
'                                             New AcadAttributeReference("POS", "1")))
'   Doc.Utility.Eingaben.Enqueue(New Double() {0, 0, 0})   ' Punkte als Double() {x, y, z} oder Zahlen
'   Doc.Verlauf                                      ' List(Of String): jeder SendCommand-Text, nach "(load ...)"
'                                                   ' folgt der Text der geladenen Lisp-Datei
'   Doc.Utility.Meldungen                            ' List(Of String): Prompt-Texte
'   Doc.GetVariable("ATTREQ")                        ' Systemvariablen
'   Element.XDataType, Element.XDataValue            ' was SetXData zuletzt gespeichert hat
'   Solid.Abgezogen, Solid.Profile, Solid.Height     ' Acad3DSolid: abgezogene Körper, Region und Höhe
'   Region.Kurven                                    ' AcadRegion: die Objekte, aus denen AddRegion sie machte

Imports System.Runtime.InteropServices

Namespace BricscadApp

    <ProgId(AcadApplication.ProgIdName)>
    Public Class AcadApplication
        Friend Const ProgIdName As String = "BricscadApp.AcadApplication.17.0"

        ' Die zuletzt erzeugte Anwendung; GetObject gibt sie zurück.
        Friend Shared Laufend As AcadApplication

        Public Event EndCommand(ByVal CommandName As String)
        Public Event EndLisp()
        Public Event LispCancelled()

        Private ReadOnly mDocuments As AcadDocuments
        Private ReadOnly mMenuGroups As New AcadMenuGroups

        Public Property Visible As Boolean

        Public Sub New()
            mDocuments = New AcadDocuments(Me)
            mDocuments.Add()
            Laufend = Me
        End Sub

        Public ReadOnly Property Documents As AcadDocuments
            Get
                Return mDocuments
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As AcadDocument
            Get
                Return mDocuments.Aktiv
            End Get
        End Property

        Public ReadOnly Property Application As AcadApplication
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property MenuGroups As AcadMenuGroups
            Get
                Return mMenuGroups
            End Get
        End Property

        Public ReadOnly Property Caption As String
            Get
                If ActiveDocument Is Nothing Then Return "BricsCAD"
                Return "BricsCAD - [" & ActiveDocument.Name & "]"
            End Get
        End Property

        ' Nur für den Build (CAD.ZoomVorher).
        Public Sub ZoomPrevious()
        End Sub

        ' Ohne Ansicht gibt es nichts neu zu zeichnen.
        Public Sub Update()
        End Sub

        Friend Sub BefehlBeendet(ByVal Name As String)
            RaiseEvent EndCommand(Name)
        End Sub

        Friend Sub LispBeendet()
            RaiseEvent EndLisp()
        End Sub

        Friend Sub LispAbgebrochen()
            RaiseEvent LispCancelled()
        End Sub
    End Class

    Public Class AcadDocuments
        Private ReadOnly App As AcadApplication
        Private ReadOnly Liste As New List(Of AcadDocument)
        Private Nummer As Integer
        Friend Aktiv As AcadDocument

        Friend Sub New(ByVal App As AcadApplication)
            Me.App = App
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Liste.Count
            End Get
        End Property

        ' Ohne Vorlage eine leere Zeichnung; eine fehlende Vorlagendatei ist ein Fehler.
        Public Function Add(Optional ByVal TemplateFileName As Object = Nothing) As AcadDocument
            If TemplateFileName IsNot Nothing AndAlso Not IO.File.Exists(CStr(TemplateFileName)) Then
                Throw New IO.FileNotFoundException("Vorlage nicht gefunden.", CStr(TemplateFileName))
            End If
            Nummer += 1
            Return Aufnehmen(New AcadDocument(App, "Drawing" & Nummer & ".dwg"))
        End Function

        ' Öffnet die Datei als leere Zeichnung ihres Namens; eine fehlende Datei ist ein Fehler.
        Public Function Open(ByVal Name As String) As AcadDocument
            If Not IO.File.Exists(Name) Then Throw New IO.FileNotFoundException("Datei nicht gefunden.", Name)
            Return Aufnehmen(New AcadDocument(App, Name.Substring(Name.LastIndexOfAny({"\"c, "/"c}) + 1)))
        End Function

        Private Function Aufnehmen(ByVal Doc As AcadDocument) As AcadDocument
            Liste.Add(Doc)
            Aktiv = Doc
            Return Doc
        End Function
    End Class

    Public Class AcadMenuGroups
        Private ReadOnly Liste As New List(Of AcadMenuGroup)

        Public ReadOnly Property Count As Integer
            Get
                Return Liste.Count
            End Get
        End Property

        Public Function Item(ByVal Index As Integer) As AcadMenuGroup
            Return Liste(Index)
        End Function

        Friend Sub Laden(ByVal Name As String)
            Entladen(Name)
            Liste.Add(New AcadMenuGroup(Name))
        End Sub

        Friend Sub Entladen(ByVal Name As String)
            Liste.RemoveAll(Function(Gruppe) String.Equals(Gruppe.Name, Name, StringComparison.OrdinalIgnoreCase))
        End Sub
    End Class

    Public Class AcadMenuGroup
        Public ReadOnly Property Name As String

        Friend Sub New(ByVal Name As String)
            Me.Name = Name
        End Sub
    End Class

    ' Unter Mono schlägt GetObject(, ProgId) immer fehl. Dateien mit "Imports BricscadApp" rufen dieses
    ' GetObject: für die ProgID der Anwendung gibt es die laufende zurück oder meldet wie COM den
    ' Fehler 429; alles andere geht an Microsoft.VisualBasic.Interaction.GetObject.
    Public Module Automatisierung
        Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
            If PathName = "" AndAlso String.Equals([Class], AcadApplication.ProgIdName, StringComparison.OrdinalIgnoreCase) Then
                If AcadApplication.Laufend Is Nothing Then
                    Throw New COMException("Cannot create ActiveX component.", &H800A01AD)
                End If
                Return AcadApplication.Laufend
            End If
            Return Interaction.GetObject(PathName, [Class])
        End Function
    End Module

End Namespace
