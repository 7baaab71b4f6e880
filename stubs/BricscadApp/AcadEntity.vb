' Stand-in für die BricsCAD-COM-Automatisierungsbibliothek: die Objekte einer Zeichnung ohne
' Geometrie. Ein Bereich (Modell- oder Papierbereich) ist eine Liste von Objekten; Explode legt Kopien
' der Teile in den Bereich, AddRegion und AddExtrudedSolid legen neue Objekte auf den aktuellen Layer
' (CLAYER), Delete nimmt ein Objekt aus seinem Bereich, Boolean merkt sich den abgezogenen Körper.

Imports BricscadApp

Namespace BricscadDb

    Public Enum AcBooleanType
        acUnion = 0
        acIntersection = 1
        acSubtraction = 2
    End Enum

    Public MustInherit Class AcadObject
        Friend Besitzer As AcadBlock

        Public ReadOnly Property ObjectName As String
        ' Die Felder des letzten SetXData.
        Public ReadOnly Property XDataType As Object
        Public ReadOnly Property XDataValue As Object

        Protected Sub New(ByVal ObjectName As String)
            Me.ObjectName = ObjectName
        End Sub

        Public Sub SetXData(ByVal XDataType As Object, ByVal XDataValue As Object)
            _XDataType = CType(XDataType, Array).Clone()
            _XDataValue = CType(XDataValue, Array).Clone()
        End Sub

        ' Ein schon gelöschtes Objekt meldet einen Fehler wie im Host.
        Public Sub Delete()
            If Besitzer Is Nothing Then Throw New InvalidOperationException("Das Objekt ist gelöscht.")
            Besitzer.Entfernen(Me)
            Besitzer = Nothing
        End Sub
    End Class

    Public MustInherit Class AcadEntity
        Inherits AcadObject

        Private mHyperlinks As New AcadHyperlinks

        Public Property Layer As String = "0"
        Public Property Thickness As Double

        Protected Sub New(ByVal ObjectName As String)
            MyBase.New(ObjectName)
        End Sub

        Public ReadOnly Property Hyperlinks As AcadHyperlinks
            Get
                Return mHyperlinks
            End Get
        End Property

        ' Ohne Ansicht gibt es nichts neu zu zeichnen.
        Public Sub Update()
        End Sub

        ' Die Kopie kommt ans Ende desselben Bereichs.
        Public Function Copy() As Object
            Dim Neu As AcadEntity = Klon()
            Besitzer.Add(Neu)
            Return Neu
        End Function

        Friend Function Klon() As AcadEntity
            Dim Neu As AcadEntity = CType(MemberwiseClone(), AcadEntity)
            Neu.Besitzer = Nothing
            Neu.mHyperlinks = mHyperlinks.Kopie()
            Return Neu
        End Function

        ' Wie Explode im Host: Kopien der Teile kommen in den Bereich des Objekts, das Objekt bleibt.
        Protected Function Zerlegen(ByVal Teile As List(Of AcadEntity)) As Object
            Dim Stücke(Teile.Count - 1) As Object
            For i As Integer = 0 To Teile.Count - 1
                Dim Neu As AcadEntity = Teile(i).Klon()
                Besitzer.Add(Neu)
                Stücke(i) = Neu
            Next
            Return Stücke
        End Function
    End Class

    ' Ein Bereich der Zeichnung: ModelSpace oder PaperSpace.
    Public Class AcadBlock
        Private ReadOnly Elemente As New List(Of AcadEntity)
        Private ReadOnly Dokument As AcadDocument

        Friend Sub New(ByVal Dokument As AcadDocument)
            Me.Dokument = Dokument
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Elemente.Count
            End Get
        End Property

        Public Function Item(ByVal Index As Integer) As AcadEntity
            Return Elemente(Index)
        End Function

        ' Für Tests: legt ein Objekt ans Ende des Bereichs, wie es ein Befehl des Hosts täte.
        Public Sub Add(ByVal Entity As AcadEntity)
            Elemente.Add(Entity)
            Entity.Besitzer = Me
        End Sub

        Friend Sub Entfernen(ByVal Element As AcadObject)
            Elemente.Remove(CType(Element, AcadEntity))
        End Sub

        ' Eine Region aus allen übergebenen Objekten; ohne Objekte ein Fehler wie im Host.
        Public Function AddRegion(ByVal ObjectList As Object) As Object
            Dim Kurven As New List(Of AcadEntity)
            For Each Kurve As AcadEntity In CType(ObjectList, Array)
                Kurven.Add(Kurve)
            Next
            If Kurven.Count = 0 Then Throw New ArgumentException("Keine geschlossene Kontur.")
            Dim Region As New AcadRegion(Kurven.ToArray())
            Neu(Region)
            Return New Object() {Region}
        End Function

        Public Function AddExtrudedSolid(ByVal Profile As AcadRegion, ByVal Height As Double, ByVal TaperAngle As Double) As Acad3DSolid
            Dim Körper As New Acad3DSolid(Profile, Height)
            Neu(Körper)
            Return Körper
        End Function

        Private Sub Neu(ByVal Element As AcadEntity)
            Element.Layer = CStr(Dokument.GetVariable("CLAYER"))
            Add(Element)
        End Sub
    End Class

    Public Class AcadLine
        Inherits AcadEntity

        Public Sub New()
            MyBase.New("AcDbLine")
        End Sub
    End Class

    Public Class AcadCircle
        Inherits AcadEntity

        Public Sub New()
            MyBase.New("AcDbCircle")
        End Sub
    End Class

    ' Explode gibt Kopien der Teile (Linien, Bögen …), die der Konstruktor bekommt.
    Public Class AcadLWPolyline
        Inherits AcadEntity

        Private ReadOnly mTeile As New List(Of AcadEntity)

        Public Property Closed As Boolean

        Public Sub New(ByVal Closed As Boolean, ByVal ParamArray Teile() As AcadEntity)
            MyBase.New("AcDbPolyline")
            Me.Closed = Closed
            mTeile.AddRange(Teile)
        End Sub

        Public Function Explode() As Object
            Return Zerlegen(mTeile)
        End Function
    End Class

    ' Explode gibt Kopien der Teile der Blockdefinition, GetAttributes die Attribute.
    Public Class AcadBlockReference
        Inherits AcadEntity

        Private ReadOnly mTeile As New List(Of AcadEntity)
        Private ReadOnly mAttribute As New List(Of AcadAttributeReference)

        Public ReadOnly Property Name As String

        Public Sub New(ByVal Name As String, ByVal Teile() As AcadEntity, ByVal ParamArray Attribute() As AcadAttributeReference)
            MyBase.New("AcDbBlockReference")
            Me.Name = Name
            mTeile.AddRange(Teile)
            mAttribute.AddRange(Attribute)
        End Sub

        Public ReadOnly Property HasAttributes As Boolean
            Get
                Return mAttribute.Count > 0
            End Get
        End Property

        Public Function GetAttributes() As Object
            Return New List(Of Object)(mAttribute).ToArray()
        End Function

        Public Function Explode() As Object
            Return Zerlegen(mTeile)
        End Function
    End Class

    Public Class AcadAttributeReference
        Inherits AcadEntity

        Public Property TagString As String
        Public Property TextString As String

        Public Sub New(ByVal TagString As String, ByVal TextString As String)
            MyBase.New("AcDbAttribute")
            Me.TagString = TagString
            Me.TextString = TextString
        End Sub
    End Class

    Public Class AcadRegion
        Inherits AcadEntity

        ' Die Objekte, aus denen AddRegion die Region gemacht hat.
        Public ReadOnly Property Kurven As AcadEntity()

        Public Sub New(ByVal ParamArray Kurven() As AcadEntity)
            MyBase.New("AcDbRegion")
            Me.Kurven = Kurven
        End Sub
    End Class

    Public Class Acad3DSolid
        Inherits AcadEntity

        Public ReadOnly Property Profile As AcadRegion
        Public ReadOnly Property Height As Double
        ' Die mit Boolean(acSubtraction, …) abgezogenen Körper, in der Reihenfolge der Aufrufe.
        Public ReadOnly Property Abgezogen As New List(Of Acad3DSolid)

        Public Sub New(ByVal Profile As AcadRegion, ByVal Height As Double)
            MyBase.New("AcDb3dSolid")
            Me.Profile = Profile
            Me.Height = Height
        End Sub

        ' Nur das Abziehen wird nachgebildet; der abgezogene Körper verlässt wie im Host den Bereich.
        Public Sub [Boolean](ByVal Operation As AcBooleanType, ByVal SolidObject As Acad3DSolid)
            If Operation <> AcBooleanType.acSubtraction Then Throw New NotImplementedException("Nur acSubtraction wird nachgebildet.")
            Abgezogen.Add(SolidObject)
            SolidObject.Delete()
        End Sub
    End Class

    Public Class AcadHyperlinks
        Private ReadOnly Liste As New List(Of AcadHyperlink)

        Public Function Item(ByVal Index As Integer) As AcadHyperlink
            Return Liste(Index)
        End Function

        Public Function Add(ByVal Name As String) As AcadHyperlink
            Dim Link As New AcadHyperlink With {.URL = Name}
            Liste.Add(Link)
            Return Link
        End Function

        Friend Function Kopie() As AcadHyperlinks
            Dim Neu As New AcadHyperlinks
            For Each Link As AcadHyperlink In Liste
                Neu.Liste.Add(New AcadHyperlink With {.URL = Link.URL, .URLDescription = Link.URLDescription, .URLNamedLocation = Link.URLNamedLocation})
            Next
            Return Neu
        End Function
    End Class

    Public Class AcadHyperlink
        Public Property URL As String
        Public Property URLDescription As String
        Public Property URLNamedLocation As String

        Friend Sub New()
        End Sub
    End Class

End Namespace
