''' <summary>
''' Fills a three-column grid with one row per attribute of every block reference in the space
''' returned by CAD.Bereich, after labelling the form with texts from Sp.Ts. The grid is cleared
''' first, so each load lists the drawing afresh.
''' </summary>
Public Class AttListe

    ''' <summary>
    ''' Listet die Attribute aller Blockreferenzen des aktiven Bereichs der offenen Zeichnung, je
    ''' Attribut eine Zeile: Block, Attribut, Wert.
    ''' </summary>
    Private Sub AttListe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = Sp.Ts(14)
        SpBlock.HeaderText = Sp.Ts(17)
        SpAttribut.HeaderText = Sp.Ts(18)
        SpWert.HeaderText = Sp.Ts(19)
        Schließen.Text = Sp.Ts(9)

        Liste.Rows.Clear()

        ' The list is built only when CAD.ObjektSuchen returns 2; any other result shows a message
        ' and closes the form.
        If CAD.ObjektSuchen = 2 Then
            Dim Bereich As Object = CAD.Bereich()
            Dim obArt As Object
            Dim obA As Object

            For i As Integer = 0 To Bereich.Count - 1
                obArt = Bereich.Item(i)
                If obArt.ObjectName = "AcDbBlockReference" Then
                    If obArt.HasAttributes Then
                        obA = obArt.GetAttributes
                        For j As Integer = 0 To UBound(obA, 1)
                            ' A block with three attributes gives three rows, each holding block
                            ' name, tag and value.
                            Liste.Rows.Add(obArt.Name, obA(j).TagString, obA(j).TextString)
                        Next
                    End If
                End If
            Next
        Else
            MsgBox(Sp.BuS(7), MsgBoxStyle.Information + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground, Sp.BuS(0))
            Me.Close()
        End If
    End Sub

    Private Sub Schließen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Schließen.Click
        Me.Close()
    End Sub

End Class
