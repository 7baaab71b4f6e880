' Wraps a running BricsCAD instance reached through COM. Start and ObjektSuchen attach to it and
' store it in the shared BCadObj, which most other methods use without checking, so Start or
' Starten must succeed first. The helpers act on the active document: the current drawing space
' from Bereich, user coordinate systems, solids, system variables, prompts and the command line.
' Most methods catch their own errors and either report them through FehlerMeldung or return False
' or Nothing instead of throwing. LispCodeStart and LispBefehlSend send LISP and then wait until
' application events set two shared flags or a timeout runs out.
Imports BricscadApp
Imports BricscadDb

Friend Class CAD

	''' <summary>
	''' Returns True only when a usable instance is attached. ObjektSuchen result 2 (a drawing is
	''' open) always gives True. Result 1 (running, no drawing) gives True only when
	''' PrüfenZeichnungVorhanden is False. Results -1 and 0, and any exception, give False; result 0
	''' also opens the settings and shows a message.
	''' </summary>
	Public Shared Function Start(ByVal InVordergrund As Boolean, Optional ByVal PrüfenZeichnungVorhanden As Boolean = False) As Boolean
		Dim BcadSchlüsselName As Array
		Dim PfadApplikation As String
		Dim BricscadPrg As Boolean = False

		Try
            PfadApplikation = Reg.Lesen("Pfad", "App")
            ' The version entry has two parts separated by "|": part 0 is the display name used in
            ' messages, and part 1 is the COM class name.
            BcadSchlüsselName = BcadSchlüsselNamen(BCadVersion).Split("|")

			Dim Ergebnis = ObjektSuchen()
			Select Case Ergebnis
				Case -1
					'Es ist keine CAD-Programm installiert.
					BricscadPrg = False
				Case 0
					BuS.EinstellungenÖffnen()
					'Bei den Pfadeinstellungen (****) wurde kein CDA-Programm gefunden
					MsgBox(Sp.CAD(6).Replace("****", BcadSchlüsselName(0).ToString), vbInformation + vbSystemModal + MessageBoxOptions.DefaultDesktopOnly, Sp.Fe(2))
					BricscadPrg = False
				Case 1
					If PrüfenZeichnungVorhanden = True Then
						BricscadPrg = False
					Else
						BricscadPrg = True
					End If
				Case 2
					Try
						' A failure to bring the window to the front is ignored, and the instance
						' still counts as available.
						If InVordergrund = True Then AppActivate(BCadObj.Caption)
					Catch ex As Exception
					End Try
					BricscadPrg = True
			End Select

		Catch ex As Exception
			BricscadPrg = False
			FehlerMeldung("CAD_Start")
		End Try
		Return BricscadPrg
	End Function

	''' <summary>
	''' Attaches to a running instance and stores it in BCadObj. The return codes are: 2 = running
	''' with at least one document, 1 = running without documents, 0 = not found or another error,
	''' -1 = the COM error handled below, after a message.
	''' </summary>
	Public Shared Function ObjektSuchen() As Short
		Dim BcadSchlüsselName As Array = Nothing
		Try
			ObjektSuchen = 0
			BcadSchlüsselName = BcadSchlüsselNamen(BCadVersion).Split("|")
			'Steckt die Programmierung hinter BriCAD
			BCadObj = GetObject(, BcadSchlüsselName(1))
			ObjektSuchen = 1
			If BCadObj.Documents.Count > 0 Then
				'STEHT MINTEST EIN BLATT OFFEN
				ObjektSuchen = 2
			End If

		Catch ex As Exception
			Select Case Err.Number
				Case -2147418111
					'Visual Basic hat versucht, auf eine bereits vom Prozess abgemeldete COM-Komponente zuzugreifen. Dies ist nicht erlaubt.
					MsgBox(Sp.CAD(7).Replace("****", BcadSchlüsselName(0).ToString), vbInformation + vbSystemModal + MessageBoxOptions.DefaultDesktopOnly, Sp.Fe(2))
					ObjektSuchen = -1
				Case Else
					ObjektSuchen = 0
			End Select
		End Try
	End Function

	''' <summary>
	''' Starts a new instance with CreateObject, replaces BCadObj, shows a notice and makes the
	''' window visible. Any failure just returns False, without a message.
	''' </summary>
	Public Shared Function Starten() As Boolean
		Dim BcadSchlüsselName As Array = Nothing
		Try
			BcadSchlüsselName = BcadSchlüsselNamen(BCadVersion).Split("|")
			'Steckt die Programmierung hinter BriCAD
			BCadObj = CreateObject(BcadSchlüsselName(1))
			MsgBox(Sp.BuS(11), vbInformation + vbSystemModal + vbMsgBoxSetForeground, Sp.BuS(0))
			BCadObj.Visible = True
			Return True
		Catch ex As Exception
			Return False
		End Try
	End Function

	'OBJ	Das aktuelle Objekt Layout oder Modest zurück geben. 
	Public Shared Function Bereich() As Object
		Bereich = Nothing
		Try
			Select Case BCadObj.ActiveDocument.ActiveSpace
				Case AcActiveSpace.acModelSpace 'Modest
					Bereich = BCadObj.ActiveDocument.ModelSpace
				Case AcActiveSpace.acPaperSpace 'Layout
					If BCadObj.ActiveDocument.MSpace = True Then
						'Break auszeichnen und das Layot ist aktiv
						Bereich = BCadObj.ActiveDocument.ModelSpace
					Else
						Bereich = BCadObj.ActiveDocument.PaperSpace
					End If
			End Select
		Catch ex As Exception
			Bereich = Nothing
			FehlerMeldung("CAD_Bereich")
		End Try
	End Function

	'KOORDINATENSYSTEM
	Public Shared Sub BksSichernWsetzen()
		Try
			Dim acDoc As AcadDocument = BCadObj.ActiveDocument
			Dim originArray(2) As Double
			Dim xDirectionList(2) As Double
			Dim yDirectionList(2) As Double
			Dim Welt As AcadUCS = Nothing
			Dim Alt As AcadUCS = Nothing

			originArray(0) = 0
			originArray(1) = 0
			originArray(2) = 0

			xDirectionList(0) = 1
			xDirectionList(1) = 0
			xDirectionList(2) = 0

			yDirectionList(0) = 0
			yDirectionList(1) = 1
			yDirectionList(2) = 0

			Alt = Nothing
			Try 'Die alte auswählen
				' Item throws when the name is missing, so the Catch creates the UCS on first use.
				' The world vectors passed to Add are overwritten just below.
				Alt = acDoc.UserCoordinateSystems.Item("AskBuSAlt")
			Catch ex As Exception
				Alt = acDoc.UserCoordinateSystems.Add(originArray, xDirectionList, yDirectionList, "AskBuSAlt")
			End Try

			' The current UCS is copied in on every call, so a second call overwrites the state
			' saved by the first.
			Alt.Origin = acDoc.GetVariable("UCSORG")
			Alt.XVector = acDoc.GetVariable("UCSXDIR")
			Alt.YVector = acDoc.GetVariable("UCSYDIR")

			Welt = Nothing
			Try
				Welt = acDoc.UserCoordinateSystems.Item("AskBuSWelt")
			Catch ex As Exception
				Welt = acDoc.UserCoordinateSystems.Add(originArray, xDirectionList, yDirectionList, "AskBuSWelt")
			End Try
			acDoc.ActiveUCS = Welt
			acDoc = Nothing
		Catch ex As Exception
			FehlerMeldung("CAD_BksSichernWsetzen")
		End Try
	End Sub
	''' <summary>
	''' Reactivates the UCS saved by BksSichernWsetzen. If that UCS does not exist in this drawing,
	''' Item fails and an error is reported.
	''' </summary>
	Public Shared Sub BksSetzen()
		Try
			BCadObj.ActiveDocument.ActiveUCS = BCadObj.ActiveDocument.UserCoordinateSystems.Item("AskBuSAlt")
		Catch ex As Exception
			FehlerMeldung("CAD_BksSetzen")
		End Try
	End Sub

	''' <summary>
	''' Writes the selection set to the drawing file Pfad through Wblock.
	''' </summary>
	Public Shared Function AddWBlock(ByRef Auswahlsatz As Object, ByRef Pfad As Object) As Boolean
		Try
			BCadObj.ActiveDocument.Wblock(Pfad, Auswahlsatz)
			Return True
		Catch ex As Exception
			AddWBlock = False
			FehlerMeldung("CADaddWBlock")
		End Try
	End Function

	''' <summary>
	''' Extrudes the region into the current space by Höhe with taper VerWinkel. The region is
	''' deleted only after the solid exists, so a failed extrusion leaves the region in place and
	''' returns Nothing.
	''' </summary>
	Public Shared Function addExtruded(ByRef regionObj As Object, ByRef Höhe As Double, ByRef VerWinkel As Double) As Object
		Try
			addExtruded = Nothing
			'Extrude the region above the x-y plane
			Dim objExtrudedSolid As Object
			Dim varTaper As Double = VerWinkel
			objExtrudedSolid = Bereich.AddExtrudedSolid(regionObj, Höhe, varTaper)
			'Delete the region
			regionObj.delete()
			'Return the extruded solid
			Return objExtrudedSolid
		Catch ex As Exception
			addExtruded = Nothing
			FehlerMeldung("CADaddExtruded")
		End Try
	End Function

	''' <summary>
	''' Moves each entity from aP to eP and updates it. On an error the loop stops, the entities
	''' already moved stay moved, and False is returned.
	''' </summary>
	Public Shared Function ChMoveAs(ByRef Auswahlsatz As Object, ByRef aP As Object, ByRef eP As Object) As Boolean
		Try
			For i As Integer = 0 To Auswahlsatz.Count - 1
				Auswahlsatz.Item(i).Move(aP, eP)
				Auswahlsatz.Item(i).Update()
			Next
			Return True
		Catch ex As Exception
			ChMoveAs = False
			FehlerMeldung("CADchMoveAs")
		End Try
	End Function

	''' <summary>
	''' Subtracts obj2 from obj1 in place and returns obj1 itself. Both must be 3D solids, or the
	''' cast throws and Nothing is returned.
	''' </summary>
	Public Shared Function Subtraction3D(ByRef obj1 As Object, ByRef obj2 As Object) As Object
		Try
			Subtraction3D = Nothing
			Dim tempObj As Acad3DSolid = obj1
			Dim difArg As Acad3DSolid = obj2
			'Perform the boolean operation on the 3D solid
			tempObj.Boolean(AcBooleanType.acSubtraction, difArg)
			Subtraction3D = tempObj
			Subtraction3D.Update()
			'Return the new Solid
			Return Subtraction3D
		Catch ex As Exception
			Subtraction3D = Nothing
			FehlerMeldung("CAD_Subtraction3D")
		End Try
	End Function

	Public Shared Sub ZoomVorher()
		Try
			BCadObj.Application.ZoomPrevious()
		Catch ex As Exception
			FehlerMeldung("CAD_ZoomVorher")
		End Try
	End Sub

	''' <summary>
	''' Regenerates only the active viewport. There is no Try here, so exceptions reach the caller.
	''' </summary>
	Public Shared Sub Regen()
		BCadObj.ActiveDocument.Regen(AcRegenType.acActiveViewport)
	End Sub

	''' <summary>
	''' Wie 0 adds a break before, 1 adds breaks on both sides, 2 adds one after, and 3 or any other
	''' value adds none. Because msg is ByRef, the caller's string keeps the added breaks. Output
	''' errors are ignored.
	''' </summary>
	Public Shared Sub Prompt(ByRef msg As String, ByVal Wie As Short)
		Select Case Wie
			Case 0 'Mit Leerzeichen davor
				msg = vbCrLf & msg
			Case 1 '	Mit Leerzeichen davor und danach
				msg = vbCrLf & msg & vbCrLf
			Case 2 '	Mit Leerzeichen danach
				msg = msg & vbCrLf
			Case 3 '	Ohne Leerzeichen
		End Select
		Try
			BCadObj.ActiveDocument.Utility.Prompt(msg)
		Catch ex As Exception
		End Try
	End Sub

	''' <summary>
	''' Shows msg in the status bar through MODEMACRO: "Laden" becomes "PM - Laden". An empty msg
	''' clears the variable, and Update redraws so the old text disappears. Errors are ignored.
	''' </summary>
	Public Shared Sub StatusAnzeige(ByRef msg As String)
		'https://help.autodesk.com/cloudhelp/2016/DEU/AutoCAD-Customization/files/WS1a9193826455f5ffa23ce210c4a3028a27-46ef.htm
		Try
			If msg = "" Then
				BCadObj.ActiveDocument.SetVariable("MODEMACRO", "")
				BCadObj.Update()
			Else
				BCadObj.ActiveDocument.SetVariable("MODEMACRO", "PM - " & msg)
			End If
		Catch ex As Exception
		End Try
	End Sub

	Public Shared Function Layer0Setzen() As Boolean
		Try
			' Layer 0 is unlocked, shown and thawed first, since a frozen layer cannot become current.
			With BCadObj.ActiveDocument.Layers.Item("0")
				.Lock = False
				.LayerOn = True
				.Freeze = False
			End With
			' CLAYER makes layer 0 the current layer; this works only after the thaw above.
			BCadObj.ActiveDocument.SetVariable("clayer", "0")
			Return True
		Catch ex As Exception
			Layer0Setzen = False
			FehlerMeldung("Layer0Setzen")
		End Try
	End Function

	''' <summary>
	''' Returns False on any failure, without a message.
	''' </summary>
	Public Shared Function DocOpen(ByRef Pfadnamen As String) As Boolean
		Try
			BCadObj.Documents.Open(Pfadnamen)
			Return True
		Catch ex As Exception
			Return False
		End Try
	End Function

	''' <summary>
	''' An empty Pfadnamen calls Add without arguments; otherwise Pfadnamen is passed to
	''' Documents.Add as the template.
	''' </summary>
	Public Shared Function DocNew(ByVal Pfadnamen As String) As Boolean
		Try
			If Pfadnamen = "" Then
				BCadObj.Documents.Add()
			Else
				BCadObj.Documents.Add(Pfadnamen)
			End If
			Return True
		Catch ex As Exception
			FehlerMeldung("CAD.DocNew")
			Return False
		End Try
	End Function

	''' <summary>
	''' BCadObj is assigned to an Object variable, so the call is late bound and passes a Wert of
	''' any type through. On failure a message names the variable and False is returned.
	''' </summary>
	Public Shared Function ParameterSet(ByVal VariableNamen As String, ByVal Wert As Object) As Boolean
		Dim BCad As Object = Nothing
		Try
			BCad = BCadObj
			BCad.ActiveDocument.SetVariable(VariableNamen, Wert)
			Return True
		Catch ex As Exception
			MsgBox("Fehler beim Schreiben der Variabel: " & VariableNamen)
			Return False
		End Try
	End Function

	''' <summary>
	''' On failure a message names the variable and Nothing is returned.
	''' </summary>
	Public Shared Function ParameterGet(ByVal VariableNamen As String) As Object
		Dim BCad As Object = Nothing
		Dim Wert As Object = Nothing
		Try
			BCad = BCadObj
			Wert = BCad.ActiveDocument.getVariable(VariableNamen)
		Catch ex As Exception
			MsgBox("Fehler beim Lesen der Variabel: " & VariableNamen)
			Return Nothing
		End Try
		Return Wert

	End Function

	''' <summary>
	''' Escape is sent first to cancel any running command, and then Befehl. With Filter True,
	''' backslashes become slashes so that Windows paths survive inside LISP strings, where the
	''' backslash escapes characters. Because Befehl is ByRef, the caller's string changes too.
	''' </summary>
	Public Shared Sub CommandSend(ByRef Befehl As String, Optional ByRef Filter As Boolean = False)
		Try
			If Filter = True Then Befehl = Replace(Befehl, "\", "/")
			BCadObj.ActiveDocument.SendCommand(Chr(27))
			BCadObj.ActiveDocument.SendCommand(Befehl)
		Catch Ex As Exception
			FehlerMeldung("CAD_CommandSend")
		End Try
	End Sub

	''' <summary>
	''' Counts the entities in the current space from Bereich.
	''' </summary>
	Public Shared Function LetztesElement() As Integer
		Return CAD.Bereich.Count
	End Function

	''' <summary>
	''' Hides the form, asks for a point and then a distance from it, stores the clamped distance in
	''' objWert.value and shows the form again. It does nothing unless a drawing is open.
	''' </summary>
	Public Shared Sub Eingabe_Messen(ByRef objForm As Object, ByRef objWert As Object)
		Try
			If CAD.Start(False, True) = True Then
				'Die Form für eine gewisse Zeit ausblenden
				objForm.Visible = False
                'Die Anwendung steht im Vorgergund
                Dim pntSnap As Object
                Dim dblSnap As Double
                'Eingabe vom Anwender aufnehmen
                If BCadObj Is Nothing = True Then
                    If CAD.Start(True, True) = False Then
                        objForm.Visible = True
                        Exit Sub
                    End If
                End If

                pntSnap = BCadObj.ActiveDocument.Utility.getPoint(, Sp.CAD(39))
                dblSnap = BCadObj.ActiveDocument.Utility.getDistance(pntSnap, Sp.CAD(40))
                ' Example: with minimum 10 and maximum 500, a distance of 612.3 gives 500, 4.2
                ' gives 10, and 120.5 is kept.
                If CDec(dblSnap) > objWert.maximum Then
                    objWert.value = objWert.maximum
                ElseIf CDec(dblSnap) < objWert.minimum Then
                    objWert.value = objWert.minimum
                Else
                    objWert.value = CDec(dblSnap)
                End If

                objForm.Visible = True
			End If
		Catch ex As Exception
            ' These three error numbers only show the form again. Error 5 is ignored and leaves
            ' the form hidden; any other positive number is reported.
            Select Case Err.Number
                Case -2147352567

                    objForm.Visible = True
                Case -2147467259

                    objForm.Visible = True
                Case -2145320928

                    objForm.Visible = True
                Case 5

                Case Is > 0
                    FehlerMeldung("Eingabe_Messen")
            End Select
		End Try
	End Sub

    ''' <summary>
    ''' Gives the planar distance between rows aP and eP of P, with column 0 as X and column 1 as Y.
    ''' For rows (0,0) and (3,4): dX 3, dY 4, sqrt(25) = 5. Any error, such as an index outside P,
    ''' returns 0 and a report.
    ''' </summary>
    Public Shared Function Distance(ByRef P As Array, ByRef aP As Double, ByRef eP As Double) As Double
        Dim dX As Double
        Dim dY As Double
        Try
            dX = P(eP, 0) - P(aP, 0)
            dY = P(eP, 1) - P(aP, 1)
            Distance = Math.Abs(Math.Sqrt(dX * dX + dY * dY))
        Catch
            Distance = 0
            FehlerMeldung("CAD_Distance")
        End Try
    End Function

	''' <summary>
	''' Attaches XData: the application name under group code 1001, which must come first, then two
	''' 1000 strings and three 1040 reals. Returns False on failure, for example when Element is not
	''' an entity.
	''' </summary>
	Public Shared Function ASK_TeileNrSchreiben(ByVal Element As Object, ByVal TeileNr As String, ByVal Maß As String, ByVal Länge As Double, ByVal Breite As Double, ByVal Höhe As Double) As Boolean
		Try
			Dim XType(5) As Integer
			Dim XData(5) As Object
			XType(0) = 1001
			XData(0) = AppName2
			XType(1) = 1000
			XData(1) = (TeileNr)
			XType(2) = 1000
			XData(2) = (Maß)
			XType(3) = 1040 '11.5=1040= Biegerichtung
			XData(3) = (Länge)
			XType(4) = 1040 '21.5=1040=Breite
			XData(4) = (Breite)
			XType(5) = 1040 '31.5=1040=Höhe
			XData(5) = (Höhe)
            Dim xEntName As AcadEntity = Element
            xEntName.SetXData(XType, XData)
			Return True
		Catch ex As Exception
			Return False
		End Try
    End Function

    ''' <summary>
    ''' Builds a menu source with a popup, a floating toolbar and help strings. It writes the source
    ''' as a .mns file in the data folder and loads it as group BuS_Manger. Both registry paths are
    ''' joined without a separator, so they must end with a backslash. Any failure shows one
    ''' message.
    ''' </summary>
    Public Shared Sub MenüErstellen()
        Try
            Dim PfadCopy As String
            Dim PfadApp As String
            Dim PfadAppDatenN As String
            Dim PfadDatei As String

            PfadApp = Reg.Lesen("Pfad", "App")
            PfadAppDatenN = Reg.Lesen("Pfad", "AppDataPfad")


            ' Bitmaps from all subfolders are copied flat into the data folder and overwrite
            ' existing files, because the toolbar refers to them by bare file name.
            Dim FileBMP17 As Array = IO.Directory.GetFiles(PfadApp, "*.bmp", IO.SearchOption.AllDirectories)
            For i As Short = 0 To FileBMP17.Length - 1
                PfadDatei = FileBMP17(i).ToString
                ' InStrRev returns the 1-based position of the last backslash, and used as a
                ' 0-based Substring start it skips that backslash: for "C:\A\b.bmp" it returns 5,
                ' giving "b.bmp".
                PfadCopy = PfadDatei.Substring(InStrRev(FileBMP17(i), "\"))
                IO.File.Copy(FileBMP17(i), PfadAppDatenN & PfadCopy, True)
            Next


            PfadApp = PfadApp & "BusManger16.exe"
            PfadApp = Replace(PfadApp, "\", "/")
            ' The base name ends with a dot, so appending "mns", "mnu" and so on gives each menu
            ' file name.
            PfadAppDatenN = PfadAppDatenN & "BuS_Manger16."


            Dim ClickBack As String
            Dim ClickName As String
            Dim ClickBild As String
            Dim ClickBildEnde As String
            Dim ClickEnde As String
            Dim Kopfdaten As String
            Dim Menü As String
            Dim Symbole As String
            Dim Status As String

            ' ^C^C cancels running commands and ^P turns off menu echo; startapp launches the
            ' program, and ClickEnde closes the macro and the line.
            ClickBack = "]^C^C^P(startapp" & Chr(34) & PfadApp & Chr(34)
            ClickEnde = ")(princ) ^P" & vbCrLf
            ' A button line reads [_Button("label", "small.bmp", "large.bmp")] followed by the
            ' macro; these pieces supply the quotes and separators.
            ClickName = "[_Button(" & Chr(34)
            ClickBild = Chr(34) & ", " & Chr(34)
            ClickBildEnde = Chr(34) & ")" & ClickBack

            'Bei TEXT
            Kopfdaten = "//  " & My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString & " " & SpracheNr.ToString & vbCrLf & _
                "//  Muster Konstruktion" & vbCrLf & _
                "//  Konstruktions-Software" & vbCrLf & _
                "//  12345 Musterstadt" & vbCrLf & _
                "//  Musterweg 1" & vbCrLf & _
                "//  TEL:+49 (0)1234 567890" & vbCrLf & _
                "//  FAX:+49 (0)1234 567891" & vbCrLf & _
                "//  EMAIL: info@muster-konstruktion.example" & vbCrLf & _
                "//  URL http://www.muster-konstruktion.example/" & vbCrLf & _
                "//  Alle Rechte vorbehalten" & vbCrLf & vbCrLf
            Menü = "***MENUGROUP=BuS_Manger" & vbCrLf & vbCrLf & _
                "***POP1" & vbCrLf & _
                "[BuS Manager]" & vbCrLf & _
                "ID_TE_START [" & Sp.BuS(0) & ClickBack & ClickEnde & _
                "ID_TE_L1    [--]" & vbCrLf & _
                "ID_TE_TBE   [" & Sp.CAD(9) & "]^C^C^P(command" & Chr(34) & "_toolbar" & Chr(34) & Chr(34) & "BuS_Manger.TB1" & Chr(34) & Chr(34) & "_show" & Chr(34) & ClickEnde
            Symbole = "***TOOLBARS" & vbCrLf & _
                "**TB1" & vbCrLf & _
                "ID_TE_TB    [_Toolbar(" & Chr(34) & Sp.BuS(0) & Chr(34) & ", _Floating, _Show, 100, 100, 1)]" & vbCrLf & _
                "ID_TE_START " & ClickName & Sp.BuS(0) & ClickBild & "ASK_BUS_START.bmp" & ClickBild & "ASK_BUS_START_G.bmp" & ClickBildEnde & ClickEnde
            Status = "***HELPSTRINGS" & vbCrLf & _
                "ID_TE_START [" & Sp.CAD(10) & "]" & vbCrLf & _
                "ID_TE_TBE   [" & Sp.CAD(11) & "]" & vbCrLf & _
                "ID_TE_TB    [" & Sp.CAD(10) & "]"

            'Menüdatei muss nicht freigegeben werden, sie wird von BricsCad sofort geöfnet und geschlossen.
            If IO.File.Exists(PfadAppDatenN & "mnr") Then IO.File.Delete(PfadAppDatenN & "mnr")
            If IO.File.Exists(PfadAppDatenN & "mns") Then IO.File.Delete(PfadAppDatenN & "mns")
            If IO.File.Exists(PfadAppDatenN & "mnu") Then IO.File.Delete(PfadAppDatenN & "mnu")
            If IO.File.Exists(PfadAppDatenN & "cui") Then IO.File.Delete(PfadAppDatenN & "cui")
            FileOpen(1, PfadAppDatenN & "mns", OpenMode.Append)
            Print(1, Kopfdaten & Menü & Symbole & Status)
            FileClose(1)


            'Schauen ob schon gemnu bereits vorhaneden ist und rausnehmen
            For i As Short = 0 To BCadObj.MenuGroups.Count - 1
                If ("BuS_Manger").ToUpper = BCadObj.MenuGroups.Item(i).Name.ToUpper Then
                    CommandSend("(command" & Chr(34) & "_MENUUNLOAD" & Chr(34) & Chr(34) & "BuS_Manger" & Chr(34) & ") ", False)
                    Exit For
                End If
            Next i

            ' Filter True turns the path into slashes for the LISP string. The next line inserts
            ' pop1 at menu bar position 1.
            CommandSend("(command" & Chr(34) & "_MENULOAD" & Chr(34) & Chr(34) & PfadAppDatenN & "mns" & Chr(34) & ") ", True)
            CommandSend("(menucmd" & Chr(34) & "P1=+BuS_Manger.pop1" & Chr(34) & ") ", False)
            MsgBox(Sp.CAD(44), vbInformation + vbSystemModal + vbMsgBoxSetForeground, Sp.BuS(0))
        Catch
            MsgBox(Sp.CAD(12), vbInformation + vbSystemModal + vbMsgBoxSetForeground, Sp.BuS(0))
        End Try
    End Sub

	''' <summary>
	''' Writes Code to a temporary .LSP file named by the tick count, loads it, deletes it and then
	''' runs Befehl, waiting for the end of the LISP. CMDECHO and, with FilediaAus, FILEDIA are
	''' switched to 0 and are not restored here.
	''' </summary>
	Public Shared Sub LispCodeStart(ByVal Code As String, ByVal Befehl As String, Optional ByVal FilediaAus As Boolean = False)
		Dim Temp As String
		Dim DateiPfadName As String

		Temp = Reg.Lesen("Pfad", "Temp").ToString
		DateiPfadName = Temp & DateTime.Now.Ticks.ToString & ".LSP"

        CAD.ParameterSet("CMDECHO", 0)
        If FilediaAus = True Then
            CAD.ParameterSet("FILEDIA", 0)
        End If
        If IO.File.Exists(DateiPfadName) Then IO.File.Delete(DateiPfadName)
        IO.File.WriteAllText(DateiPfadName, Code, System.Text.Encoding.Default)

        CommandSend(Chr(27), False)
        CommandSend("(load" & Chr(34) & DateiPfadName & Chr(34) & ")(princ) ", True)
        If IO.File.Exists(DateiPfadName) Then IO.File.Delete(DateiPfadName)
        ' BefehlsEnde 1 waits for the EndLisp event. No echo prefix is added, so CMDECHO stays 0.
        LispBefehlSend(Befehl & " ", 1, False)

    End Sub

    #Region "LISP SENDEN"

    ''' <summary>
    ''' This is assigned only during a wait in LispBefehlSend, so the handlers below react only
    ''' then.
    ''' </summary>
    Private Shared WithEvents BcadEventsLisp As AcadApplication
    ''' <summary>
    ''' Set by EndLisp or LispCancelled, and cleared before each send.
    ''' </summary>
    Private Shared LispWeiter As Boolean
    ''' <summary>
    ''' Set by EndCommand or LispCancelled, and cleared before each send.
    ''' </summary>
    Private Shared CommWeiter As Boolean

    ''' <summary>
    ''' Sends Befehl and polls until the end condition holds or the timeout runs out. BefehlsEnde 0
    ''' stops after one pause, 1 waits for the end of the LISP, and 2 waits for the end of a
    ''' command; any other value waits for the timeout. It does nothing unless a drawing is open.
    ''' </summary>
    Public Shared Function LispBefehlSend(ByVal Befehl As String, Optional ByVal BefehlsEnde As Short = 0, Optional mitEchoBefehl As Boolean = True) As Short
        'BefehlsEnde: 0=damit ist der Beehl abgeschlossen. 1=Befehlsende ist eine Ausgabe 2=Befehlsende ist ein Kommand von Bricscad
        Dim aus As Boolean
        Dim Timeout As Short = 40 '40 * 500 = 20 Sekunden
        If CAD.Start(True, True) = True Then
            aus = False
            ' The flags are cleared before the handlers are hooked, so events from earlier
            ' commands cannot end this wait.
            LispWeiter = False
            CommWeiter = False
            ' Example: "(foo)" becomes (setvar "CMDECHO" 1)(foo), turning echo on first.
            If mitEchoBefehl = True Then Befehl = "(setvar" & Chr(34) & "CMDECHO" & Chr(34) & "1)" & Befehl
            BcadEventsLisp = BCadObj
            BCadObj.ActiveDocument.SendCommand(Befehl)
            Do Until aus = True
                Select Case BefehlsEnde
                    Case 0
                        aus = True
                    Case 1
                        aus = LispWeiter
                    Case 2
                        aus = CommWeiter
                End Select
                ' Timeout is checked after each pause and decremented after the check, so the loop
                ' stops at the latest when the check sees -1, after 42 pauses.
                Anhalten(0.5)
                If Timeout < 0 Then aus = True
                Timeout -= 1
            Loop
            ' Clearing the field unhooks the handlers until the next call.
            BcadEventsLisp = Nothing
        End If
    End Function


    ''' <summary>
    ''' Any command that ends sets the flag, not only the one sent.
    ''' </summary>
    Private Shared Sub BcadEventsLisp_EndCommand(ByVal CommandName As String) Handles BcadEventsLisp.EndCommand
        CommWeiter = True
    End Sub

    Private Shared Sub BcadEventsLisp_EndLisp() Handles BcadEventsLisp.EndLisp
        LispWeiter = True
    End Sub

    ''' <summary>
    ''' Both flags are set, so waits with BefehlsEnde 1 and 2 both end.
    ''' </summary>
    Private Shared Sub BcadEventsLisp_LispCancelled() Handles BcadEventsLisp.LispCancelled
        LispWeiter = True
        CommWeiter = True
    End Sub
    #End Region
End Class
