' Converts closed polylines, circles and regions into regions in model space, and adds window
' helpers for the form. Umwandeln2Din3D only converts an entity when the last underscore-separated
' part of its layer name matches the Außenkontur flag, and it deletes the source. WSmin saves the
' current window state in FensterVorBib, and WSvor restores it, so WSvor relies on an earlier
' WSmin.
Imports BricscadApp
Imports BricscadDb
Imports System.Math
Imports System.Runtime.InteropServices

Partial Friend Class BuS
	Inherits System.Windows.Forms.Form

	Private Function Umwandeln2Din3D(ByVal obj As Object, ByVal Außenkontur As Boolean) As Object
		Dim PolyFullBilden As Object = Nothing

		' Any failure is reported, and callers receive Nothing or a partly built result.
		Try

			'Layer splitten
			Dim Layer As Array = obj.Layer.ToString.Split("_"c)
			Dim LayerName As String = obj.Layer.ToString
			Dim Konvertieren As Boolean = False
			' For example, a layer named "Teil_A_01" ends in "01" and is converted only when
			' Außenkontur is True, while an ending of "02" needs False; any other ending returns
			' Nothing.
			If Außenkontur And Layer(Layer.Length - 1) = "01" Then Konvertieren = True
			If Not Außenkontur And Layer(Layer.Length - 1) = "02" Then Konvertieren = True

			If Konvertieren Then

				Select Case obj.ObjectName

                    Case "AcDb2dPolyline", "AcDbPolyline"

                        ' Open polylines are skipped, so the method returns Nothing and leaves
                        ' them in the drawing.
                        If obj.Closed Then

                            Dim Linien As Object = obj.explode
                            ' The exploded lines stay in the drawing until the region exists; then
                            ' the source and the lines are deleted.

                            Dim ShpArr(Linien.Length - 1) As AcadObject
                            For i As Short = 0 To Linien.Length - 1
                                ShpArr(i) = Linien(i)
                            Next

                            ' Only the first region that AddRegion returns is kept and moved to
                            ' the source layer.
                            Dim Regionen As Array = CType(Definitionen.BCadObj.ActiveDocument.ModelSpace.AddRegion(ShpArr), Array)
                            Regionen(0).Layer = LayerName
                            Regionen(0).Update()
                            PolyFullBilden = Regionen(0)
                            PolyFullBilden.Layer = LayerName
                            obj.delete()

                            For i As Short = 0 To Linien.Length - 1
                                ShpArr(i).Delete()
                            Next

                        End If

                    Case "AcDbCircle"
                        'Setzt den Kreis in eine Region um

                        Dim ShpArr(0) As AcadObject
                        ShpArr(0) = obj
                        ' The circle itself serves as the single closed boundary curve.
                        Dim Regionen As Array = CType(Definitionen.BCadObj.ActiveDocument.ModelSpace.AddRegion(ShpArr), Array)
                        Regionen(0).Layer = LayerName
                        Regionen(0).Update()
                        obj.delete()
                        PolyFullBilden = Regionen(0)

					Case "AcDbRegion"
                        ' The caller receives a copy of the region, and the original is removed.
                        PolyFullBilden = obj.copy
                        obj.delete()
                End Select
            End If
		Catch ex As Exception
			FehlerMeldung("Umwandeln2Din3D")
		End Try

		Return PolyFullBilden

	End Function

	Public Sub EinstellungenÖffnen()
		Reg.Schreiben(Key, "TsErw", True)
		mnuTsEin.Checked = True
		mnuTsErw.Checked = True
		mnuTsErwAk()
		mnuTsTeEiIn(2)
		Reg.Schreiben("Einstellungen", "TabIndex", 1)
		Einstellung.SelectedIndex = 1
		BsFu.Anhalten(0.2)
	End Sub

	Public Sub BuSinVordergrund()
		Me.Visible = True
		Try
			If WindowState = FormWindowState.Minimized Then
				WindowState = FormWindowState.Normal
			End If
			Refresh()
			BsFu.Anhalten(0.5)
			' AppActivate finds the window by its title, and any failure here is ignored silently.
			AppActivate(Text)
			Refresh()
			Focus()
		Catch ex As Exception
		End Try
	End Sub
	Public Sub WSmin()
		' Calling WSvor without this call first restores whatever value FensterVorBib already
		' holds.
		FensterVorBib = WindowState
		WindowState = FormWindowState.Minimized
	End Sub
	Public Sub WSvor()
		WindowState = FensterVorBib
	End Sub

End Class
