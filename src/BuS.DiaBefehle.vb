' Handles the drawing entries of the BuS form: inserting a stored drawing into the running CAD
' program, opening it, deleting its files and creating a new entry from a user selection. Each
' entry is a base path held in a PictureBox Tag, and the suffixes .DWG, .ASK, .INFO and .WMF are
' added to it. DiaEinfügen inserts through InsertMoveRotate, which builds and runs an AutoLISP
' command, and then post-processes the newest CAD object. DiaEinfügen saves ATTREQ and the UCS
' before inserting and writes them back on each exit path after CAD has started.
Imports SelvoTra.Definitionen

Partial Friend Class BuS
    Inherits Form

    ''' <summary>
    ''' Inserts the entry named by obj.Tag into the current drawing, using the options of the row
    ''' selected in SNL. SNL_SP4 turns the insert into a solid and SNL_SP3 gives it the height
    ''' LG_Wert. A .DWG file is inserted directly. Without one, versions 2, 12 and 22 build a
    ''' temporary .DWG from the .ASK file. An optional .INFO file then supplies a part number for
    ''' the newest object.
    ''' </summary>
    Private Sub DiaEinfügen(ByVal obj As PictureBox)

        Dim Befehl As String
        Dim obArt0 As Object = Nothing
        Dim obLetzt As Object = Nothing
        Dim DateiNameDWG As String
        Dim DateiNameASK As String
        Dim LS As Integer ' Letzte Objekt Nr
        Dim i As Integer
        Dim AlsKörper As Boolean
        Dim zIndex As Integer
        Dim MitHöhe As Boolean
        Dim LG As Double
        Dim Pfad As String
        Dim ATTREQ As Object = Nothing

        zIndex = CShort(SNL.SelectedCells(0).RowIndex)
        LG = CDbl(LG_Wert.Value)
        AlsKörper = CBool(SNL.Rows(zIndex).Cells("SNL_SP4").Value)
        MitHöhe = CBool(SNL.Rows(zIndex).Cells("SNL_SP3").Value)

        ' Backslashes become forward slashes because the path is embedded in AutoLISP strings,
        ' where a backslash starts an escape sequence.
        Pfad = obj.Tag.ToString.Replace("\", "/")
        DateiNameDWG = Pfad & ".DWG"
        DateiNameASK = Pfad & ".ASK"

        Try

            If CAD.Start(True, True) Then
                ' Bildschirm anpassen
                CAD.StatusAnzeige(Sp.BuS(3))

                If mnuTsFix.Checked = False Then

                    Me.Visible = False

                End If

                CAD.BksSichernWsetzen()
                ' The user's ATTREQ value is kept so every exit path below can write it back.
                ' Setting it to 0 makes the insert use attribute defaults instead of prompting.
                ATTREQ = CAD.ParameterGet("ATTREQ")

                CAD.ParameterSet("ATTREQ", 0)
                ' INSUNITS comes from the registry. InsertMoveRotate reads the same value to
                ' decide between the ScaleW factor and 1.
                CAD.ParameterSet("INSUNITS", CInt(Reg.Lesen("CAD", "InsUnits")))

                If CBool(Reg.Lesen("Einstellungen", "Layer0")) = True Then

                    CAD.Layer0Setzen()

                End If

                If System.IO.File.Exists(DateiNameDWG) Then

                    InsertMoveRotate(DateiNameDWG)

                Else

                    ' The .ASK fallback exists only for versions 2, 12 and 22.
                    Select Case VersionsNr
                        Case 2, 12, 22

                            If System.IO.File.Exists(DateiNameDWG) Then

                                System.IO.File.Delete(DateiNameDWG) ' Durch  eine CAD-Datei ersetzt löschen

                            End If

                            ' The whole .ASK file is read into memory and patched in place before
                            ' it is written out as the temporary .DWG.
                            Dim asdf() As Byte = System.IO.File.ReadAllBytes(DateiNameASK)

                            ' The patch runs only when byte 10 is below 18. Otherwise a message is
                            ' shown and the method returns without inserting. Byte 5 is set from
                            ' byte 9: the values 0, 1 and 2 give 49, 52 and 55. Any other byte 9
                            ' only shows a message, and the patch then continues with byte 5
                            ' unchanged.
                            If 18 > asdf(10) Then
                                'AC1014 ASA V13
                                'AC1015 ASA V14
                                'AC1017 ASA 2000
                                'Byte 5 ist die Angabe für unterschiedliche Versionen
                                ' http://www.autodesk.com/techpubs/autocad/acad2005/dxf/dwg_file_format.htm

                                Select Case asdf(9)
                                    Case 0
                                        asdf(5) = 49
                                    Case 1
                                        asdf(5) = 52
                                    Case 2
                                        asdf(5) = 55
                                    Case Else
                                        MsgBox(Sp.CAD(37), MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground + MsgBoxStyle.Critical, Sp.BuS(0))
                                End Select
                                ' The original byte 3 is copied into the last byte before bytes 0
                                ' to 4 get fixed values and bytes 6 to 10 are zeroed. This order
                                ' is needed because byte 3 is overwritten a few lines later.
                                ' Example: a 200-byte file gets its old byte 3 at index 199.
                                asdf(asdf.Length - 1) = asdf(3)
                                asdf(0) = 65
                                asdf(1) = 67
                                asdf(2) = 49
                                asdf(3) = 48
                                asdf(4) = 50

                                asdf(6) = 0
                                asdf(7) = 0
                                asdf(8) = 0
                                asdf(9) = 0
                                asdf(10) = 0

                                System.IO.File.WriteAllBytes(DateiNameDWG, asdf)

                                InsertMoveRotate(DateiNameDWG)

                                ' When InsertMoveRotate returns normally, the temporary .DWG is
                                ' removed, so the next call converts the .ASK again.
                                If System.IO.File.Exists(DateiNameDWG) Then

                                    System.IO.File.Delete(DateiNameDWG) ' Durch  eine CAD-Datei ersetzt löschen

                                End If

                            Else

                                MsgBox(Sp.CAD(38), MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground + MsgBoxStyle.Critical, Sp.BuS(0))
                                CAD.ParameterSet("ATTREQ", ATTREQ)
                                CAD.BksSetzen()
                                CAD.StatusAnzeige("")
                                Me.Visible = True
                                AppActivate(Me.Text)
                                Exit Sub

                            End If

                        Case Else
                            MsgBox(Sp.Fe(6), MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground + MsgBoxStyle.Information, Sp.BuS(0))
                            CAD.ParameterSet("ATTREQ", ATTREQ)
                            CAD.BksSetzen()
                            CAD.StatusAnzeige("")
                            Me.Visible = True
                            AppActivate(Me.Text)
                            ' Other versions cannot use the .ASK file; leaving the Try skips the
                            ' insert and all later steps, with ATTREQ, UCS and status line set back.
                            Exit Try

                    End Select

                End If

                Try

                    ' The element at index LetztesElement() - 1 of the current space is taken as
                    ' the block reference just inserted, and all later steps work on it.
                    obArt0 = CAD.Bereich().Item(CAD.LetztesElement() - 1)

                    ' Versions 2, 12 and 22 get no hyperlink. Every other version gets one with a
                    ' fixed URL, description and named location.
                    Select Case VersionsNr

                        Case 12, 2, 22

                        Case Else

                            obArt0.Hyperlinks.Add("Muster Technik")
                            obArt0.Hyperlinks.Item(0).URL = "http://www.muster-technik.example"
                            obArt0.Hyperlinks.Item(0).URLDescription = "Muster Technik Homepage"
                            obArt0.Hyperlinks.Item(0).URLNamedLocation = "Max Mustermann"

                    End Select


                    Dim Filter As Boolean

                    ' The attribute edit dialog is sent for the last entity only when the registry
                    ' setting AttEditAnzeigen is on and the block has at least one attribute, that
                    ' is, when UBound is 0 or more.
                    If CBool(Reg.Lesen("Einstellungen", "AttEditAnzeigen")) = True AndAlso obArt0.hasAttributes Then

                        Dim obA As Object = obArt0.getAttributes

                        If UBound(obA, 1) >= 0 Then

                            Befehl = "" ' Antwort an CAD

                            Befehl = "_ddatte (entlast) "

                            Filter = False
                            CAD.CommandSend(Befehl, Filter)

                        End If

                    End If

                    'http://www.autodesk.de/ds/acadmap/2007/files/acadmap2007_intro_und_dokumentation.pdf Seite 220,225

                    If AlsKörper Then

                        ' explode und in 3D Umwandeln 
                        ' Stutzen müssen in 3d extrudiert werden 

                        Dim ARR As Array = obArt0.explode

                        Dim obArt2 As Object = Nothing

                        Dim ObArt As Object = Nothing

                        ' The first exploded piece that Umwandeln2Din3D turns into an object with
                        ' True becomes the outer body. It is extruded, and its slot is set to
                        ' Nothing so the later loops neither subtract nor delete it. Example: if
                        ' pieces [contour, hole1, hole2] all convert, the contour becomes the body
                        ' and both holes are cut from it.
                        For i = 0 To CShort(ARR.Length - 1)

                            obArt2 = Umwandeln2Din3D(ARR(i), True)

                            If obArt2 Is Nothing = False Then

                                ' The layer is read from the converted 2D piece before extrusion
                                ' and copied onto the extruded result below.
                                Dim layer As String = CStr(obArt2.Layer)

                                If MitHöhe Then

                                    obArt2 = CAD.addExtruded(obArt2, LG, 0)

                                Else

                                    ' Without MitHöhe the body still gets a height of 0.0001, not
                                    ' zero, so it is extruded to a solid.
                                    obArt2 = CAD.addExtruded(obArt2, 0.0001, 0)

                                End If

                                ' Layer wiederherstellen
                                obArt2.Layer = layer


                                ARR(i) = Nothing

                                Exit For

                            End If

                        Next i
                        ' Each remaining piece that converts with False is extruded to the same
                        ' height as the outer body and subtracted from it.
                        For i = 0 To CShort(ARR.Length - 1)

                            If ARR(i) Is Nothing = False Then

                                ObArt = Umwandeln2Din3D(ARR(i), False)

                                If ObArt Is Nothing = False Then

                                    If MitHöhe Then

                                        ObArt = CAD.addExtruded(ObArt, LG, 0)

                                    Else

                                        ObArt = CAD.addExtruded(ObArt, 0.0001, 0)

                                    End If

                                    obArt2 = CAD.Subtraction3D(obArt2, ObArt)

                                End If

                            End If

                        Next
                        ' Remaining exploded pieces are removed and then the original block
                        ' reference, so only the solid stays in the drawing.
                        For i = 0 To CShort(ARR.Length - 1)

                            If ARR(i) Is Nothing = False Then

                                Try

                                    ARR(i).delete()

                                Catch ex As Exception
                                    ' Weil sie schon gelöscht ist 

                                End Try

                            End If

                        Next

                        Try

                            obArt0.delete()

                        Catch ex2 As Exception


                        End Try


                    ElseIf MitHöhe And AlsKörper = False Then

                        ' Without solid conversion the block is exploded. Each piece except
                        ' regions, 3D solids and block references gets the thickness LG, and the
                        ' original block reference is then deleted.
                        Dim ARR As Array = obArt0.explode

                        For i = 0 To CShort(ARR.Length - 1)

                            Select Case ARR(i).objectname

                                Case "AcDbRegion", "AcDb3dSolid", "AcDbBlockReference" ' AcDbBlockReference = insert von CAD - Programm

                                Case Else
                                    ARR(i).Thickness = LG
                                    ARR(i).update()

                            End Select

                        Next

                        obArt0.delete()

                    End If

                    ' LS is read after the post-processing, so obLetzt is the newest object at
                    ' that point and not necessarily the inserted block.
                    LS = CAD.LetztesElement() ' Letzte Objekt Nr

                    ' Pfad is extended in place and no longer holds the base path after this line.
                    Pfad += ".INFO"

                    If System.IO.File.Exists(Pfad) Then

                        Dim TeileNr As String = ""
                        Dim Bezeichnung As String = ""

                        ' The .INFO text is split at "|". Field 0 is ignored, field 1 is the part
                        ' number and field 2 the description. Example: "x|4711|Flange" gives
                        ' TeileNr "4711" and Bezeichnung "Flange", while "x|4711" leaves
                        ' Bezeichnung empty.
                        Dim InfoTeile As Array = System.IO.File.ReadAllText(Pfad).Split("|"c)

                        If InfoTeile.Length > 1 Then

                            TeileNr = CStr(InfoTeile(1))

                        End If

                        If InfoTeile.Length > 2 Then

                            Bezeichnung = CStr(InfoTeile(2))

                        End If

                        obLetzt = CAD.Bereich().Item(LS - 1)

                        ' A part number is written only if it is not empty. With MitHöhe the
                        ' height LG is passed along, otherwise 0.
                        If MitHöhe Then

                            If TeileNr <> "" Then

                                CAD.ASK_TeileNrSchreiben(obLetzt, TeileNr, Bezeichnung, LG, 0, 0)

                            End If

                        ElseIf TeileNr <> "" Then

                            CAD.ASK_TeileNrSchreiben(obLetzt, TeileNr, Bezeichnung, 0, 0, 0)

                        End If

                    End If

                Catch ex1 As Exception


                End Try


                ' These lines also run when the post-processing failed, because the inner Catch
                ' swallows every error.
                CAD.ParameterSet("ATTREQ", ATTREQ)

                CAD.BksSetzen()

                CAD.StatusAnzeige("")

            End If

        Catch ex3 As Exception

            ' This error number gets no message, but ATTREQ, the UCS and status line are still reset.
            If Err.Number <> -2145386408 Then

                FehlerMeldung(Sp.BuS(0) & " #1")

            End If

            Try

                ' ATTREQ is still Nothing if the failure came before it was read, and it is then
                ' left alone. Errors in this cleanup are ignored.
                If ATTREQ IsNot Nothing Then CAD.ParameterSet("ATTREQ", ATTREQ)

                CAD.BksSetzen()

                CAD.StatusAnzeige("")

            Catch ex4 As Exception

            End Try

        End Try

        ' Runs on every path except the early Exit Sub for an unusable .ASK file, including when
        ' CAD.Start returned False.
        BuSinVordergrund()

    End Sub
    ''' <summary>
    ''' Builds the AutoLISP command C:BS_InsertMoveRotate from the selected SNL row and runs it
    ''' through CAD.LispCodeStart. It switches to the world UCS and inserts Pfad at a point the user
    ''' picks, with scale Scale1 and angle SNL_SP8. It then moves the UCS origin to that insertion
    ''' point (lastpoint), so (0 0 0) in the later steps means this point.
    ''' </summary>
    Private Sub InsertMoveRotate(Pfad As String)

        Dim LispCode As String


        Dim zIndex As Short = SNL.SelectedCells(0).RowIndex

        Dim Winkel As Short = CShort(SNL.Rows(zIndex).Cells("SNL_SP8").Value)

        Dim Scale1 As String

        ' An InsUnits value of 0 uses the ScaleW value, with a decimal comma turned into a point
        ' for LISP, so 2,5 becomes 2.5. Otherwise the scale is 1.
        If CInt(Reg.Lesen("CAD", "InsUnits")) = 0 Then ' Nicht NULL die Einheiten werden aus der Datei gelesen

            Scale1 = ScaleW.Value.ToString.Replace(",", ".")

        Else

            Scale1 = "1"

        End If

        LispCode = "(defun C:BS_InsertMoveRotate(/ P1) (command""_UCS""""_W"") (princ""" & Sp.CAD(34) & """) (command""_insert""""" & Pfad & """""\\"" " & Scale1 & " " & Scale1 & " " & Winkel.ToString & ") (command""_UCS""""_M""""_non""(getvar""lastpoint""))"

        ' With SNL_SP2 the user picks a second point p1. The UCS Z axis is aligned from the origin
        ' to p1, the first insert is erased, and the block is inserted again at the origin with
        ' rotation 0, so it follows the picked direction.
        If CBool(SNL.Rows(zIndex).Cells("SNL_SP2").Value) = True Then

            ' Punkt hat sich geändert der Path zeigt immer auf einen anderen Punkt

            LispCode += " (setq p1(getpoint(list 0 0 0)""" & Sp.CAD(35) & """))" &
    " (command""_UCS""""_ZA""""_non""(list 0 0 0) p1) (command""_erase""(entlast)"""") (command""_insert""""" & Pfad & """""" &
    "_non""(list 0 0 0)" & Scale1 & " " & Scale1 & """0"")"

        End If

        ' With SNL_SP7 the last entity is rotated about the origin with the Reference option.
        ' Winkel is the reference angle, and the user gives the new angle.
        If CBool(SNL.Rows(zIndex).Cells("SNL_SP7").Value) = True Then

            ' rotiere
            LispCode += " (princ(strcat""\n""""" & Sp.CAD(36) & """))" _
                     & " (command""_rotate""(entlast)""""""_non""(list 0 0 0)""_r"" " & Winkel & """\\"")"

        End If


        ' SNL_SP9 explodes the last entity. It runs after the optional rotate, so the rotation
        ' applies to the whole block.
        If CBool(SNL.Rows(zIndex).Cells("SNL_SP9").Value) Then

            LispCode += " (command""_explode""(entlast))"

        End If

        LispCode += " (princ))"


        CAD.LispCodeStart(LispCode, "BS_InsertMoveRotate", False)

    End Sub
    ''' <summary>
    ''' Opens the .DWG of the entry in DiaSelectObj.Tag as a CAD document. A missing file gives a
    ''' message that includes the full path.
    ''' </summary>
    Private Sub DiaÖffnen(ByVal obj As PictureBox)

        If CAD.Start(False, False) Then

            Dim DateiNameDWG As String

            DateiNameDWG = DiaSelectObj.Tag.ToString & ".DWG"

            If System.IO.File.Exists(DateiNameDWG) Then

                CAD.DocOpen(DateiNameDWG)

            Else

                MsgBox(Sp.Fe(8) & vbCrLf & DateiNameDWG, MsgBoxStyle.Critical, Sp.BuS(0))

            End If

        End If

    End Sub
    ''' <summary>
    ''' Asks for confirmation, and any answer other than No goes ahead. The entry's .DWG, .ASK,
    ''' .INFO and .WMF files are moved to the recycle bin, and any that do not exist are skipped.
    ''' </summary>
    Public Sub DiaLöschen(obj As PictureBox)

        Try

            If MsgBox(Sp.Dia(4), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxSetForeground + MsgBoxStyle.SystemModal, Sp.BuS(0)) <> MsgBoxResult.No Then

                Dim obName As String = DiaSelectObj.Tag.ToString

                Dim DateiNameEnd() As String = New String() {".DWG", ".ASK", ".INFO", ".WMF"}

                Dim i As Short

                For i = 0 To 3
                    If System.IO.File.Exists(obName & DateiNameEnd(i)) Then

                        ' With ThrowException a cancelled deletion raises an exception, which the
                        ' Catch below reports. Files after the one that failed stay in place.
                        My.Computer.FileSystem.DeleteFile(obName & DateiNameEnd(i),
                   Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin,
                   Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)

                    End If

                Next

                ' The list is refreshed only after deleting, while InfoTextMnuAnzeigen below runs
                ' either way.
                DIA_ListeAk()

            End If

            InfoTextMnuAnzeigen()

        Catch ex1 As Exception

            FehlerMeldung(Sp.BuS(0) & ": Fehler beim Löschen")

        End Try


    End Sub
    ''' <summary>
    ''' Creates a new entry from objects the user selects in CAD. They are written to a .DWG whose
    ''' base point is a point the user picks, together with a .Wmf preview, and then all drawing
    ''' changes are undone. Version 0 first requires BsFu.InternetOk to succeed.
    ''' </summary>
    Public Sub DiaAnlegen(ByVal obj As PictureBox)

        Dim SC As String

        Dim obName As String = DiaSelectObj.Tag.ToString


        Dim DateiNameEnd() As String = New String() {".DWG", ".ASK", ".INFO", ".WMF"}


        Dim i As Short
        Dim BKS1 As Boolean = False

        Dim Who As String = CStr(Reg.Lesen("Pfad", "App").Replace("\", "/"))

        If VersionsNr = 0 Then

            If BsFu.InternetOk() Then

                BKS1 = True

            Else

                ' Internet abfrage
                MsgBox(Sp.Fe(9), MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground + MsgBoxStyle.Information, Sp.BuS(0))

            End If

        Else

            BKS1 = True

        End If


        If BKS1 Then

            Try

                If CAD.Start(True, True) Then ' unbedingt ausführen da Datei geöffnet sein kann

                    CAD.StatusAnzeige(Sp.BuS(3))

                    If mnuTsFix.Checked = False Then

                        Me.Visible = False

                    End If

                    ' Existing files of DiaSelectObj's entry are moved to the recycle bin before
                    ' the new ones are written.
                    For i = 0 To 3
                        If System.IO.File.Exists(obName & DateiNameEnd(i)) = True Then
                            My.Computer.FileSystem.DeleteFile(obName & DateiNameEnd(i),
                            Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin,
                            Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)

                        End If
                    Next


                    Dim Weg As String = obj.Tag.ToString.Replace("\", "/")

                    Dim NameDwg As String = Weg & ".DWG"
                    Dim NameWmf As String = Weg & ".Wmf"


                    ' The LISP sets an undo mark, sets DISPSILH, WMFFOREGND and WMFBKGND to 1,
                    ' turns limits off and sets 2D shading. It collects all objects (asA) and the
                    ' user's selection (asW), removes asW from asA and deletes the rest. It then
                    ' moves the selection so the picked point ep lands at (0 0 0) and WBLOCKs it
                    ' to NameDwg. OOPS brings back objects erased by WBLOCK.
                    SC = "(defun BS_MakeBlock(/ KEY MSG T1 ASA ASW EP I EN) (command""_undo""""_M""""DISPSILH""1""WMFFOREGND""1""WMFBKGND""1) (command""_LIMITS""""_OF"") (command""_shademode""""_2D"") (setq asA(ssget""X"")) (setq asW(ssget)) (setq ep(getpoint""" & Sp.CAD(34) & """)) (setvar""osmode""0) (setq I 0) (while(< I(sslength asW))  (ssdel(ssname asw I)asA)  (setq I(+ I 1)) ) (setq I 0) (while(< I(sslength asA))  (setq en(ssname asa I))  (entdel en)  (setq I(+ I 1)) ) (command""_move"" asW """" ep (list 0 0 0)) (command""_wblock"" """ & NameDwg & """ """" (list 0 0 0) asW """") (command""_OOPS"")"

                    ' Attribute definitions are deleted only after WBLOCK, so the .DWG keeps them
                    ' and only the WMF preview lacks them.
                    If CAD_AttinVor.Checked = False Then

                        ' Att löschen 
                        SC += " (setq I 0) (while(< I(sslength asW))  (setq en(ssname asw I))  (if(=""ATTDEF""(cdr(assoc 0(entget en))))(entdel en))  (setq I(+ I 1)) )"

                    End If

                    ' Zoom extents and hide prepare the view that WMFOUT exports as the preview
                    ' file.
                    SC += " (command""_zoom""""_e""""_SHADEMODE""""_2D""""_hide"")"

                    SC += "(COMMAND""_WMFOUT""""" & NameWmf & """) "

                    ' Undoing back to the mark restores every object deleted or moved above, so
                    ' the user's drawing is unchanged.
                    SC += " (command""_undo""""_b"") (princ))"

                    ' The UCS is saved and set to world for the LISP run and restored right after
                    ' it.
                    CAD.BksSichernWsetzen()

                    CAD.LispCodeStart(SC, "(BS_MakeBlock)", False)
                    CAD.BksSetzen()

                    DIA_ListeAk()


                    CAD.Prompt(Sp.BuS(5), 0)

                    CAD.StatusAnzeige("")

                    BuSinVordergrund()

                End If

            Catch ex As Exception

                ' On failure the form is shown again and an undo back to the mark is sent, so the
                ' changes made so far are reverted. Errors from this cleanup are ignored.
                FehlerMeldung(Sp.BuS(0) & " #4")

                Me.Visible = True


                Try

                    CAD.StatusAnzeige("")

                    CAD.CommandSend("_undo _B ", False)

                Catch ex2 As Exception

                End Try


            End Try

            InfoTextMnuAnzeigen()

            ' For version 0 the help text "*INFO*" is opened after every attempt that passed the
            ' internet check.
            If VersionsNr = 0 Then

                HilfeDateiStart("*INFO*")

            End If

        End If

    End Sub

End Class
