' Restores the form's settings and layout from Reg when it loads, writes them back when it closes,
' and snaps the window to screen edges while it moves. It also routes the mouse, drag and menu
' events of the picture boxes PB1 to PB64 through one shared set of handlers. Each box's Tag holds
' a base path, and the files at that path with .DWG, .ASK, .INFO or .WMF appended belong to that
' box; a box showing an image counts as occupied. DiaSelectObj holds the box last marked by
' DiaMarkieren, and DiaMoveObj carries a drag's source box from PB_MouseMove to PB_DragDrop. The
' flag aktuall becomes True only at the end of BuS_Load, and BuS_Move does nothing while it is
' False.
Imports System.IO
Imports System.Management
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Partial Class BuS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' BuS_Move snaps only while aktuall is True, and aktuall is set only on the last line here, so
    ''' setting Height, Width, Top and Left below restores the stored bounds without any snapping.
    ''' </summary>
    Sub BuS_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        Dim sh As Short
        Dim ar As Array
        Dim sicht As Boolean

        ' This Reg.Vorgabe call for ButtonSOBAnzeigen comes before the Reg.Lesen of the same entry
        ' near the end of this method.
        Reg.Vorgabe("Einstellungen", "ButtonSOBAnzeigen", True)

        sicht = False
        ' Columns SNL_SP2 to SNL_SP9 are hidden on every load, whatever state they were in before.
        SNL.Columns("SNL_SP2").Visible = sicht
        SNL.Columns("SNL_SP3").Visible = sicht
        SNL.Columns("SNL_SP4").Visible = sicht
        SNL.Columns("SNL_SP5").Visible = sicht
        SNL.Columns("SNL_SP6").Visible = sicht
        SNL.Columns("SNL_SP7").Visible = sicht
        SNL.Columns("SNL_SP8").Visible = sicht
        SNL.Columns("SNL_SP9").Visible = sicht

        ' PfadSpalteEin drives both SVL column 1 here and the LVN_PfadSpalteEin check box further
        ' down, so both start in step.
        sicht = Reg.Lesen("Einstellungen", "PfadSpalteEin")
        SVL.Columns(1).Visible = sicht
        sicht = Reg.Lesen("Einstellungen", "ErweiterteSpaltenEin")
        ErweiterteSpaltenEIN(sicht)
        LG_Wert.Value = Reg.Lesen(Key, "LG")
        ' Each box needs AllowDrop for its DragOver and DragDrop handlers to fire, and any box
        ' left out here would refuse drops.
        PB1.AllowDrop = True
        PB2.AllowDrop = True
        PB3.AllowDrop = True
        PB4.AllowDrop = True
        PB5.AllowDrop = True
        PB6.AllowDrop = True
        PB7.AllowDrop = True
        PB8.AllowDrop = True
        PB9.AllowDrop = True
        PB10.AllowDrop = True
        PB11.AllowDrop = True
        PB12.AllowDrop = True
        PB13.AllowDrop = True
        PB14.AllowDrop = True
        PB15.AllowDrop = True
        PB16.AllowDrop = True
        PB17.AllowDrop = True
        PB18.AllowDrop = True
        PB19.AllowDrop = True
        PB20.AllowDrop = True
        PB21.AllowDrop = True
        PB22.AllowDrop = True
        PB23.AllowDrop = True
        PB24.AllowDrop = True
        PB25.AllowDrop = True
        PB26.AllowDrop = True
        PB27.AllowDrop = True
        PB28.AllowDrop = True
        PB29.AllowDrop = True
        PB30.AllowDrop = True
        PB31.AllowDrop = True
        PB32.AllowDrop = True
        PB33.AllowDrop = True
        PB34.AllowDrop = True
        PB35.AllowDrop = True
        PB36.AllowDrop = True
        PB37.AllowDrop = True
        PB38.AllowDrop = True
        PB39.AllowDrop = True
        PB40.AllowDrop = True
        PB41.AllowDrop = True
        PB42.AllowDrop = True
        PB43.AllowDrop = True
        PB44.AllowDrop = True
        PB45.AllowDrop = True
        PB46.AllowDrop = True
        PB47.AllowDrop = True
        PB48.AllowDrop = True
        PB49.AllowDrop = True
        PB50.AllowDrop = True
        PB51.AllowDrop = True
        PB52.AllowDrop = True
        PB53.AllowDrop = True
        PB54.AllowDrop = True
        PB55.AllowDrop = True
        PB56.AllowDrop = True
        PB57.AllowDrop = True
        PB58.AllowDrop = True
        PB59.AllowDrop = True
        PB60.AllowDrop = True
        PB61.AllowDrop = True
        PB62.AllowDrop = True
        PB63.AllowDrop = True
        PB64.AllowDrop = True

        mnuTS.Cursor = Cursors.Hand

        ' For TsErw and TsFix, Reg.Vorgabe is called before Reg.Lesen reads the same entry into
        ' the menu check state.
        Reg.Vorgabe(Key, "TsErw", False)
        mnuTsErw.Checked = Reg.Lesen(Key, "TsErw")
        Reg.Vorgabe(Key, "TsFix", False)
        mnuTsFix.Checked = Reg.Lesen(Key, "TsFix")

        mnuTe.Cursor = Cursors.Hand
        mnuTsTeEiIn(0)

        InfoTextMnuAnzeigen()

        Einstellung.SelectedIndex = Reg.Lesen("Einstellungen", "TabIndex")


        ' Address fields come from AskLesen under "REG", while the three codes come from Lesen
        ' under Key.
        regFirmaW.Text = Reg.AskLesen("REG", "Firma")
        regAnredeW.Text = Reg.AskLesen("REG", "Anrede")
        regVornamenW.Text = Reg.AskLesen("REG", "Vornamen")
        regNamenW.Text = Reg.AskLesen("REG", "Namen")
        regStrasseW.Text = Reg.AskLesen("REG", "Strasse")
        regPzlW.Text = Reg.AskLesen("REG", "PLZ")
        regOrtW.Text = Reg.AskLesen("REG", "Ort")
        regLandW.Text = Reg.AskLesen("REG", "Land")
        regEmailW.Text = Reg.AskLesen("REG", "eMail")
        regBemW.Text = Reg.AskLesen("REG", "Bem")
        regAnCodeW.Text = Reg.Lesen(Key, "ANCODE")
        regRegCodeW.Text = Reg.Lesen(Key, "RECODE")
        regAkCodeW.Text = Reg.Lesen(Key, "AKCODE")
        ' The two fixed entries are only list choices, and the stored Haendler text is shown even
        ' when it matches neither.
        regHaendlerW.Items.Add("Muster Handel")
        regHaendlerW.Items.Add("BricSys")
        regHaendlerW.Text = Reg.AskLesen("REG", "Haendler")
        ' This replaces the ANCODE value that was loaded into regAnCodeW a few lines above.
        regAnCodeW.Text = AnCodeErstellen()
        ' A SpracheNr other than 0 or 1 leaves both language options unchecked.
        If SpracheNr = 0 Then
            Sprache_D.Checked = True
        ElseIf SpracheNr = 1 Then
            Sprache_E.Checked = True
        End If

        ' Only the part before the first "|" of each BcadSchlüsselNamen entry is listed, and the
        ' entry whose index equals BCadVersion becomes the shown text. For example, BCadVersion =
        ' 2 selects the third entry, and a BCadVersion that matches no index leaves the text
        ' unchanged.
        For sh = 0 To BcadSchlüsselNamen.Length - 1
            ar = BcadSchlüsselNamen(sh).Split("|")
            CAD_VL2.Items.Add(ar(0))
            If BCadVersion = sh Then
                CAD_VL2.Text = ar(0)
            End If
        Next

        CAD_Layer0Ein.Checked = Reg.Lesen("Einstellungen", "Layer0")
        CAD_AttEditAnzeigen.Checked = Reg.Lesen("Einstellungen", "AttEditAnzeigen")
        CAD_AttinVor.Checked = Reg.Lesen("Einstellungen", "AttinVor")

        InsUnits.Items.Clear()
        ' This adds 21 texts, Sp.CAD(13) to Sp.CAD(33), so list index k shows Sp.CAD(13 + k).
        For sh = 13 To 33
            InsUnits.Items.Add(Sp.CAD(sh))
        Next

        ' The stored InsUnits value is used as a list index, so it must lie in 0..20 or Items(sh)
        ' throws.
        sh = Reg.Lesen("CAD", "InsUnits")
        InsUnits.Text = InsUnits.Items(sh)

        ' The scale controls are enabled only when list index 0 is stored.
        If sh = 0 Then
            ScaleT.Enabled = True
            ScaleW.Enabled = True
        Else
            ScaleT.Enabled = False
            ScaleW.Enabled = False
        End If

        ScaleW.Value = Reg.Lesen("CAD", "Scale")

        CAD_Start.Enabled = True

        DIA_InfoEinAus.Checked = Reg.Lesen("Einstellungen", "InfoEin")
        ' HFB and HFF are stored as ARGB integers; HFB colours occupied boxes and SC1.Panel1, and
        ' HFF colours empty boxes.
        DIA_AnzeigeFarbeBelegt.BackColor = Color.FromArgb(CInt(Reg.Lesen("Einstellungen", "HFB")))
        SC1.Panel1.BackColor = DIA_AnzeigeFarbeBelegt.BackColor
        DIA_AnzeigeFarbeFrei.BackColor = Color.FromArgb(CInt(Reg.Lesen("Einstellungen", "HFF")))
        BilderVerschieben = Reg.Lesen("Einstellungen", "BilderVerschieben")
        DIA_BilderVerschieben.Checked = BilderVerschieben

        PgBeimStartPrüfen.Checked = Reg.Lesen("Einstellungen", "BeimStartPrüfen")
        LVN_PfadSpalteEin.Checked = Reg.Lesen("Einstellungen", "PfadSpalteEin")
        LSN_ErweiterteSpaltenEin.Checked = Reg.Lesen("Einstellungen", "ErweiterteSpaltenEin")
        PgFensterVordergrund.Checked = Reg.Lesen("Einstellungen", "FensterVorne")
        UpdatePrüfen.Checked = Reg.Lesen("Update", "Prüfen")

        ' SN_ListeAK runs only if VN_ListeAK(True) returns True, and DIA_ListeAk runs only if both
        ' return True.
        If VN_ListeAK(True) Then
            If SN_ListeAK Then DIA_ListeAk()
        End If

        mnuTsErwAk()
        mnuTsFixAk()
        mnuTsMaxAk()

        SprachUpdate()

        ' TopMost reads the same FensterVorne entry as PgFensterVordergrund.
        TopMost = Reg.Lesen("Einstellungen", "FensterVorne")

        Me.Height = Reg.Lesen(Key, "H")
        Me.Width = Reg.Lesen(Key, "W")
        Me.Top = Reg.Lesen(Key, "T")
        Me.Left = Reg.Lesen(Key, "L")
        SC1.SplitterDistance = Reg.Lesen(Key, "SD1")
        ' If setting SD2 throws, for example when SplitterDistance rejects a value that does not
        ' fit the container, the exception is swallowed and SC2 keeps its current splitter. SD1
        ' has no such guard.
        Try
            SC2.SplitterDistance = Reg.Lesen(Key, "SD2")
        Catch ex As Exception
        End Try
        ' The window state is applied after the bounds, so a maximized window still has the stored
        ' normal bounds to return to.
        If WindowState <> CInt(Reg.Lesen(Key, "WS")) Then WindowState = Reg.Lesen(Key, "WS")

        RegPanel.Height = 520
        EinTabPanel.Height = 280
        InfoEditPanel.Height = 175
        InfoPanel.Height = 300

        sicht = Reg.Lesen("Einstellungen", "ButtonSOBAnzeigen")
        StartOnlineBibliothek.Visible = sicht
        PgButtonSOBAnzeigen.Checked = sicht

        ' From here on, BuS_Move snaps the window while the user moves it.
        aktuall = True
    End Sub

    ''' <summary>
    ''' When Update\Prüfen is on, Z counts starts and a check runs only once Z exceeds 20. For
    ''' example, Z = 20 becomes 21 with no check, and the next start checks and resets Z to 0
    ''' whatever PrüfenUpdate returns. When Prüfen is off, PrüfenUpdate(False) runs on every start
    ''' and Z is left alone.
    ''' </summary>
    Private Sub BuS_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        DiaMarkieren(PB1) : InfoEditTeileText.Focus() : TabEinstellHöhe()
        If Reg.Lesen("Update", "Prüfen") Then
            Dim z As Short
            z = Reg.Lesen("Update", "Z")
            If z > 20 Then
                If PrüfenUpdate(False) Then
                    ' The prompt appears unless both mnuTsErw and mnuTsEin are checked and the
                    ' stored tab index is 5. Because Or does not short-circuit, the stored
                    ' TabIndex is read in every case.
                    If (mnuTsErw.Checked = False Or mnuTsEin.Checked = False) Or Reg.Lesen("Einstellungen", "TabIndex") <> 5 Then
                        If MsgBox(Sp.BuS(12), MsgBoxStyle.YesNo Or MsgBoxStyle.Information, Sp.BuS(13)) = MsgBoxResult.Yes Then
                            Reg.Schreiben(Key, "TsErw", True)
                            ' Answering Yes stores TsErw, checks both menus and switches to tab 5,
                            ' writing the tab index so it is restored on the next load.
                            mnuTsEin.Checked = True : mnuTsErw.Checked = True : mnuTsErwAk() : mnuTsTeEiIn(2) : Reg.Schreiben("Einstellungen", "TabIndex", 5) : Einstellung.SelectedIndex = 5
                            Anhalten(0.2)
                        End If
                    End If
                    z = 0
                Else
                    z = 0
                End If
            Else
                z = z + 1
                ' Between checks, the browser control shows a text with the date stored under
                ' Update\Datum.
                UpdateBeschreibung.DocumentText = "<body bgcolor=""#FFFFE1"" lang=DE><p <span style='font-size:10.0pt'>" & Sp.BuS(14) & " " & Reg.Lesen("Update", "Datum").ToString
            End If
            Reg.Schreiben("Update", "Z", z)
        Else
            PrüfenUpdate(False)
        End If
    End Sub

    Private Sub BuS_FormClosing(eventSender As System.Object, eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' VN_EinträgeSichern runs before the window settings are written.
        VN_EinträgeSichern()
        ' Bounds are saved only in Normal state, so a maximized or minimized session keeps the
        ' last normal size and position. The state itself is always saved and is reapplied after
        ' the bounds in BuS_Load.
        If Me.WindowState = FormWindowState.Normal Then
            Reg.Schreiben(Key, "L", Me.Left)
            Reg.Schreiben(Key, "T", Me.Top)
            Reg.Schreiben(Key, "W", Me.Width)
            Reg.Schreiben(Key, "H", Me.Height)
            Reg.Schreiben(Key, "SD1", SC1.SplitterDistance)
            Reg.Schreiben(Key, "SD2", SC2.SplitterDistance)
        End If
        Reg.Schreiben(Key, "WS", CInt(Me.WindowState))
        eventArgs.Cancel = False
        ' _start is closed only after all settings have been written.
        _start.Close()
    End Sub

    ''' <summary>
    ''' Snaps the window's edges to the screen edges when they come within Fangabstand (10) pixels,
    ''' on the primary screen and on a second screen assumed to start at x = bR. For a FixedSingle
    ''' border, fl = 6 is added as an inset from the edge.
    ''' </summary>
    Private Sub BuS_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        Dim sL As Integer
        Dim sBr As Integer
        Dim sr As Integer
        Dim so As Integer
        Dim ra As Integer
        Dim ob As Integer
        Dim bR As Integer
        Dim Fangabstand As Integer
        Dim bro As Integer
        Dim fl As Integer

        If Me.WindowState = FormWindowState.Normal Then
            If aktuall = True Then
                Dim hi As Integer
                Dim SA As Screen = Nothing
                Dim SE As Screen = Nothing

                Select Case Me.FormBorderStyle
                    Case Windows.Forms.FormBorderStyle.FixedSingle : fl = 6
                    Case Else : fl = 0
                End Select
                ' aktuall is cleared during the adjustment, so the Move events raised by setting
                ' Left and Top inside this handler return at once. It is set True again at the
                ' end.
                aktuall = False
                SA = Screen.AllScreens(0)
                Try
                    ' With a single monitor, index 1 throws and SE stays Nothing, so bro remains 0
                    ' and the second-screen checks below compare only against bR.
                    SE = Screen.AllScreens(1)
                Catch ex As Exception
                    SE = Nothing
                End Try

                Fangabstand = 10
                sBr = Me.Width : ob = Me.Height
                sL = Me.Left : sr = Me.Left + sBr
                so = Me.Top : ra = so + ob
                bR = SA.WorkingArea.Width
                hi = SA.WorkingArea.Height

                ' Worked example with a primary working width of 1920: Left = 1915 exceeds 1910,
                ' so this branch sets Left to 1920 + fl. In the other branch, an 800-wide window
                ' at Left = 1115 has sr = 1915, which is within 10 of 1920, so Left becomes 1920 -
                ' 800 - fl = 1120 when fl is 0.
                If sL > bR - Fangabstand Then
                    If Not SE Is Nothing Then
                        ' In this branch the bottom-edge snap uses the second screen's height, if
                        ' there is one.
                        bro = SE.WorkingArea.Width : hi = SE.WorkingArea.Height
                    End If
                    If sL < bR + Fangabstand And sL > bR - Fangabstand Then Me.Left = bR + fl
                    If sr > bR + bro - Fangabstand And sr < bR + bro + Fangabstand Then Me.Left = bR + bro - sBr - fl
                Else
                    If sL < Fangabstand And sL > 0 - Fangabstand Then Me.Left = fl
                    If sr > bR - Fangabstand And sr < bR + Fangabstand Then Me.Left = bR - sBr - fl
                End If
                ' Top snaps when it lies between -9 and 9, and the bottom edge snaps to hi minus
                ' the window height.
                If so < Fangabstand And so > 0 - Fangabstand Then Me.Top = fl
                If ra > hi - Fangabstand And ra < hi + Fangabstand Then Me.Top = hi - ob - fl

                aktuall = True
            End If
        End If
    End Sub

    Private Sub PB_Click(sender As System.Object, e As System.EventArgs) Handles PB1.Click, PB2.Click, PB3.Click, PB4.Click, PB5.Click, PB6.Click, PB7.Click, PB8.Click, PB9.Click, PB10.Click, PB11.Click, PB12.Click, PB13.Click, PB14.Click, PB15.Click, PB16.Click, PB17.Click, PB18.Click, PB19.Click, PB20.Click, PB21.Click, PB22.Click, PB23.Click, PB24.Click, PB25.Click, PB26.Click, PB27.Click, PB28.Click, PB29.Click, PB30.Click, PB31.Click, PB32.Click, PB33.Click, PB34.Click, PB35.Click, PB36.Click, PB37.Click, PB38.Click, PB39.Click, PB40.Click, PB41.Click, PB42.Click, PB43.Click, PB44.Click, PB45.Click, PB46.Click, PB47.Click, PB48.Click, PB49.Click, PB50.Click, PB51.Click, PB52.Click, PB53.Click, PB54.Click, PB55.Click, PB56.Click, PB57.Click, PB58.Click, PB59.Click, PB60.Click, PB61.Click, PB62.Click, PB63.Click, PB64.Click
        ' DoppelKlickOK pairs each double click with a preceding click. PB_DoubleClick acts only
        ' while the flag is True and then clears it, so one click sequence creates or inserts only
        ' once.
        DoppelKlickOK = True
        ' The clicked box becomes DiaSelectObj, which the context menu actions use.
        DiaMarkieren(sender)
    End Sub

    Private Sub PB_DoubleClick(sender As System.Object, e As System.EventArgs) Handles PB1.DoubleClick, PB2.DoubleClick, PB3.DoubleClick, PB4.DoubleClick, PB5.DoubleClick, PB6.DoubleClick, PB7.DoubleClick, PB8.DoubleClick, PB9.DoubleClick, PB10.DoubleClick, PB11.DoubleClick, PB12.DoubleClick, PB13.DoubleClick, PB14.DoubleClick, PB15.DoubleClick, PB16.DoubleClick, PB17.DoubleClick, PB18.DoubleClick, PB19.DoubleClick, PB20.DoubleClick, PB21.DoubleClick, PB22.DoubleClick, PB23.DoubleClick, PB24.DoubleClick, PB25.DoubleClick, PB26.DoubleClick, PB27.DoubleClick, PB28.DoubleClick, PB29.DoubleClick, PB30.DoubleClick, PB31.DoubleClick, PB32.DoubleClick, PB33.DoubleClick, PB34.DoubleClick, PB35.DoubleClick, PB36.DoubleClick, PB37.DoubleClick, PB38.DoubleClick, PB39.DoubleClick, PB40.DoubleClick, PB41.DoubleClick, PB42.DoubleClick, PB43.DoubleClick, PB44.DoubleClick, PB45.DoubleClick, PB46.DoubleClick, PB47.DoubleClick, PB48.DoubleClick, PB49.DoubleClick, PB50.DoubleClick, PB51.DoubleClick, PB52.DoubleClick, PB53.DoubleClick, PB54.DoubleClick, PB55.DoubleClick, PB56.DoubleClick, PB57.DoubleClick, PB58.DoubleClick, PB59.DoubleClick, PB60.DoubleClick, PB61.DoubleClick, PB62.DoubleClick, PB63.DoubleClick, PB64.DoubleClick
        If DoppelKlickOK = True Then
            ' An empty box gets a new item through DiaAnlegen, and an occupied one is inserted
            ' through DiaEinfügen.
            If sender.Image Is Nothing Then
                DiaAnlegen(sender)
            Else
                DiaEinfügen(sender)
            End If
            DoppelKlickOK = False
        End If
    End Sub

    Private Sub PB_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PB1.MouseUp, PB2.MouseUp, PB3.MouseUp, PB4.MouseUp, PB5.MouseUp, PB6.MouseUp, PB7.MouseUp, PB8.MouseUp, PB9.MouseUp, PB10.MouseUp, PB11.MouseUp, PB12.MouseUp, PB13.MouseUp, PB14.MouseUp, PB15.MouseUp, PB16.MouseUp, PB17.MouseUp, PB18.MouseUp, PB19.MouseUp, PB20.MouseUp, PB21.MouseUp, PB22.MouseUp, PB23.MouseUp, PB24.MouseUp, PB25.MouseUp, PB26.MouseUp, PB27.MouseUp, PB28.MouseUp, PB29.MouseUp, PB30.MouseUp, PB31.MouseUp, PB32.MouseUp, PB33.MouseUp, PB34.MouseUp, PB35.MouseUp, PB36.MouseUp, PB37.MouseUp, PB38.MouseUp, PB39.MouseUp, PB40.MouseUp, PB41.MouseUp, PB42.MouseUp, PB43.MouseUp, PB44.MouseUp, PB45.MouseUp, PB46.MouseUp, PB47.MouseUp, PB48.MouseUp, PB49.MouseUp, PB50.MouseUp, PB51.MouseUp, PB52.MouseUp, PB53.MouseUp, PB54.MouseUp, PB55.MouseUp, PB56.MouseUp, PB57.MouseUp, PB58.MouseUp, PB59.MouseUp, PB60.MouseUp, PB61.MouseUp, PB62.MouseUp, PB63.MouseUp, PB64.MouseUp
        Dim obn As Short
        Dim lef As Short
        If Not DiaSelectObj.Image Is Nothing Then
            sender.DoDragDrop(DiaSelectObj.Image, DragDropEffects.None)
        End If
        ' Boxes are compared by Name, so re-marking happens only when the mouse is released over a
        ' different box.
        If DiaSelectObj.Name <> sender.Name Then
            DiaMarkieren(sender)
        End If
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Right
                ' The menu position is the box location plus the mouse offset plus the form
                ' position, plus fixed offsets of 8 and 25. For example, a box at (100, 50), a
                ' click at (10, 10) and a form at (200, 300) give (318, 385).
                lef = sender.location.x + e.X + Me.Left + 8
                obn = sender.location.y + e.Y + Me.Top + 25
                mnuDia.Show(lef, obn)
        End Select
    End Sub

    Private Sub PB_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PB1.MouseMove, PB2.MouseMove, PB3.MouseMove, PB4.MouseMove, PB5.MouseMove, PB6.MouseMove, PB7.MouseMove, PB8.MouseMove, PB9.MouseMove, PB10.MouseMove, PB11.MouseMove, PB12.MouseMove, PB13.MouseMove, PB14.MouseMove, PB15.MouseMove, PB16.MouseMove, PB17.MouseMove, PB18.MouseMove, PB19.MouseMove, PB20.MouseMove, PB21.MouseMove, PB22.MouseMove, PB23.MouseMove, PB24.MouseMove, PB25.MouseMove, PB26.MouseMove, PB27.MouseMove, PB28.MouseMove, PB29.MouseMove, PB30.MouseMove, PB31.MouseMove, PB32.MouseMove, PB33.MouseMove, PB34.MouseMove, PB35.MouseMove, PB36.MouseMove, PB37.MouseMove, PB38.MouseMove, PB39.MouseMove, PB40.MouseMove, PB41.MouseMove, PB42.MouseMove, PB43.MouseMove, PB44.MouseMove, PB45.MouseMove, PB46.MouseMove, PB47.MouseMove, PB48.MouseMove, PB49.MouseMove, PB50.MouseMove, PB51.MouseMove, PB52.MouseMove, PB53.MouseMove, PB54.MouseMove, PB55.MouseMove, PB56.MouseMove, PB57.MouseMove, PB58.MouseMove, PB59.MouseMove, PB60.MouseMove, PB61.MouseMove, PB62.MouseMove, PB63.MouseMove, PB64.MouseMove
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                ' A drag starts only when moving images is enabled and the box has an image. The
                ' source box is kept in DiaMoveObj for PB_DragDrop.
                If BilderVerschieben = True Then
                    SLD_InfoText.Visible = False
                    If sender.Image IsNot Nothing Then
                        DiaMoveObj = sender
                        sender.DoDragDrop(sender.Image, DragDropEffects.Move)
                    End If
                End If
            ' With no button pressed, hovering over an occupied box shows the first field of its
            ' .INFO file, and TimerTooltipDia hides it on its next tick.
            Case Windows.Forms.MouseButtons.None
                If sender.Image Is Nothing Then
                    SLD_InfoText.Visible = False
                Else
                    Dim fn As String
                    Dim inhalt As Array
                    fn = sender.Tag.ToString & ".INFO"
                    ' InfoEin is read from Reg on every mouse move, so changing the setting takes
                    ' effect at once.
                    If Reg.Lesen("Einstellungen", "InfoEin") Then
                        With SLD_InfoText
                            If File.Exists(fn) Then
                                .Left = sender.Location.X + e.X + 12
                                .Top = sender.Location.Y + e.Y + 12
                                .Visible = True
                                TimerTooltipDia.Start()
                                ' Only the text before the first "|" is shown, and a file without
                                ' "|" is shown whole.
                                inhalt = File.ReadAllText(fn).Split("|")
                                .Text = inhalt(0)
                            Else
                                TimerTooltipDia.Stop()
                                .Visible = False
                            End If
                        End With
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Moves the image and the four files of the source box to the dropped-on box, then marks the
    ''' target box.
    ''' </summary>
    Private Sub PB_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles PB1.DragDrop, PB2.DragDrop, PB3.DragDrop, PB4.DragDrop, PB5.DragDrop, PB6.DragDrop, PB7.DragDrop, PB8.DragDrop, PB9.DragDrop, PB10.DragDrop, PB11.DragDrop, PB12.DragDrop, PB13.DragDrop, PB14.DragDrop, PB15.DragDrop, PB16.DragDrop, PB17.DragDrop, PB18.DragDrop, PB19.DragDrop, PB20.DragDrop, PB21.DragDrop, PB22.DragDrop, PB23.DragDrop, PB24.DragDrop, PB25.DragDrop, PB26.DragDrop, PB27.DragDrop, PB28.DragDrop, PB29.DragDrop, PB30.DragDrop, PB31.DragDrop, PB32.DragDrop, PB33.DragDrop, PB34.DragDrop, PB35.DragDrop, PB36.DragDrop, PB37.DragDrop, PB38.DragDrop, PB39.DragDrop, PB40.DragDrop, PB41.DragDrop, PB42.DragDrop, PB43.DragDrop, PB44.DragDrop, PB45.DragDrop, PB46.DragDrop, PB47.DragDrop, PB48.DragDrop, PB49.DragDrop, PB50.DragDrop, PB51.DragDrop, PB52.DragDrop, PB53.DragDrop, PB54.DragDrop, PB55.DragDrop, PB56.DragDrop, PB57.DragDrop, PB58.DragDrop, PB59.DragDrop, PB60.DragDrop, PB61.DragDrop, PB62.DragDrop, PB63.DragDrop, PB64.DragDrop
        Dim i As Short
        Dim Quelle As String
        Dim Ziel As String

        Dim exten() As String = {".DWG", ".ASK", ".INFO", ".WMF"}
        ' Drops act only on empty boxes, which matches PB_DragOver refusing occupied ones.
        If sender.Image Is Nothing Then
            sender.Image = DiaMoveObj.Image
            sender.backcolor = Color.FromArgb(CInt(Reg.Lesen("Einstellungen", "HFB")))
            DiaMoveObj.Image = Nothing
            DiaMoveObj.BackColor = Color.FromArgb(CInt(Reg.Lesen("Einstellungen", "HFF")))
            For i = 0 To 3
                Quelle = DiaMoveObj.Tag.ToString & exten(i)
                Ziel = sender.Tag.ToString & exten(i)
                ' Any existing target file is deleted first, so the rename that follows does not
                ' fail on an existing name.
                If File.Exists(Ziel) Then File.Delete(Ziel)
                ' RenameFile takes only a new name, so this keeps the part of the target Tag after
                ' its last "\". For "C:\D\A7", InStrRev gives 5 (1-based), and Substring(5) gives
                ' "A7". A Tag with no "\" gives 0, which keeps the whole Tag. The renamed file
                ' stays in its own folder.
                Ziel = sender.Tag.ToString.Substring(InStrRev(sender.Tag.ToString, "\", , CompareMethod.Binary)) & exten(i)
                ' Source files that do not exist are skipped, so a box with only some of the four
                ' files still moves.
                If File.Exists(Quelle) Then My.Computer.FileSystem.RenameFile(Quelle, Ziel)
            Next
            DiaMarkieren(sender)
        End If
    End Sub

    Private Sub PB_DragOver(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles PB1.DragOver, PB2.DragOver, PB3.DragOver, PB4.DragOver, PB5.DragOver, PB6.DragOver, PB7.DragOver, PB8.DragOver, PB9.DragOver, PB10.DragOver, PB11.DragOver, PB12.DragOver, PB13.DragOver, PB14.DragOver, PB15.DragOver, PB16.DragOver, PB17.DragOver, PB18.DragOver, PB19.DragOver, PB20.DragOver, PB21.DragOver, PB22.DragOver, PB23.DragOver, PB24.DragOver, PB25.DragOver, PB26.DragOver, PB27.DragOver, PB28.DragOver, PB29.DragOver, PB30.DragOver, PB31.DragOver, PB32.DragOver, PB33.DragOver, PB34.DragOver, PB35.DragOver, PB36.DragOver, PB37.DragOver, PB38.DragOver, PB39.DragOver, PB40.DragOver, PB41.DragOver, PB42.DragOver, PB43.DragOver, PB44.DragOver, PB45.DragOver, PB46.DragOver, PB47.DragOver, PB48.DragOver, PB49.DragOver, PB50.DragOver, PB51.DragOver, PB52.DragOver, PB53.DragOver, PB54.DragOver, PB55.DragOver, PB56.DragOver, PB57.DragOver, PB58.DragOver, PB59.DragOver, PB60.DragOver, PB61.DragOver, PB62.DragOver, PB63.DragOver, PB64.DragOver
        ' Occupied boxes show the no-drop effect; empty ones accept the Move effect that
        ' PB_MouseMove offers.
        If sender.Image IsNot Nothing Then
            e.Effect = DragDropEffects.None
        Else
            e.Effect = DragDropEffects.Move
        End If
    End Sub

    Private Sub TimerTooltipDia_Tick(sender As System.Object, e As System.EventArgs) Handles TimerTooltipDia.Tick
        ' The timer is stopped on its first tick, so each start by PB_MouseMove gives one delayed
        ' hide.
        TimerTooltipDia.Stop()
        SLD_InfoText.Visible = False
    End Sub

    Private Sub mnuDia_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles mnuDia.Opening
        ' An empty selected box shows only the create item. An occupied box shows insert, open,
        ' zoom, delete and mnuDiaS0, and hides create.
        If DiaSelectObj.Image Is Nothing Then
            mnuDiaEinfügen.Visible = False
            mnuDiaÖffnen.Visible = False
            mnuDiaZoom.Visible = False
            mnuDiaLöschen.Visible = False
            mnuDiaErstellen.Visible = True
            mnuDiaS0.Visible = False
        Else
            mnuDiaEinfügen.Visible = True
            mnuDiaÖffnen.Visible = True
            mnuDiaZoom.Visible = True
            mnuDiaLöschen.Visible = True
            mnuDiaErstellen.Visible = False
            mnuDiaS0.Visible = True
        End If
    End Sub

    Private Sub mnuDiaEinfügen_Click(sender As System.Object, e As System.EventArgs) Handles mnuDiaEinfügen.Click
        ' Every menu action targets DiaSelectObj, which PB_MouseUp marks before it opens the menu.
        DiaEinfügen(DiaSelectObj)
    End Sub

    Private Sub mnuDiaÖffnen_Click(sender As System.Object, e As System.EventArgs) Handles mnuDiaÖffnen.Click
        DiaÖffnen(DiaSelectObj)
    End Sub

    Private Sub mnuDiaZoom_Click(sender As System.Object, e As System.EventArgs) Handles mnuDiaZoom.Click
        ' The .WMF file at the selected box's Tag is loaded with its backslashes replaced by
        ' forward slashes, and it is shown on the occupied colour HFB.
        ZoomWmf.Show() : ZoomWmf.Bild.Image = Image.FromFile((DiaSelectObj.Tag & ".WMF").Replace("\", "/")) : ZoomWmf.Bild.BackColor = Color.FromArgb(CInt(Reg.Lesen("Einstellungen", "HFB")))
    End Sub

    Private Sub mnuDiaLöschen_Click(sender As System.Object, e As System.EventArgs) Handles mnuDiaLöschen.Click
        DiaLöschen(DiaSelectObj)
    End Sub

End Class
