''' <summary>
''' Sets the window title from Sp.Dia(1) through SprachUpdate when loading.
''' </summary>
Public Class ZoomWmf

    Private Sub ZoomWmf_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SprachUpdate()
    End Sub

    Public Sub SprachUpdate()
        Me.Text = Sp.Dia(1)
    End Sub

End Class
