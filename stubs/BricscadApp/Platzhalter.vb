Namespace BricscadApp
    Public Class AcadApplication
        Public Event EndCommand(ByVal CommandName As String)
        Public Event EndLisp()
        Public Event LispCancelled()
    End Class
End Namespace
Namespace BricscadDb
    Public Class Platzhalter
    End Class
End Namespace
