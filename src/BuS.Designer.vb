Partial Class BuS
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'mnuSVLNurAktuelle
        '
        Me.mnuSVLNurAktuelle.Name = "mnuSVLNurAktuelle"
        Me.mnuSVLNurAktuelle.Size = New System.Drawing.Size(181, 22)
        Me.mnuSVLNurAktuelle.Text = "mnuSVLNurAktuelle"
        '
        'mnuSVLts3
        '
        Me.mnuSVLts3.Name = "mnuSVLts3"
        Me.mnuSVLts3.Size = New System.Drawing.Size(178, 6)
        '
        'mnuSVLpfad
        '
        Me.mnuSVLpfad.Name = "mnuSVLpfad"
        Me.mnuSVLpfad.Size = New System.Drawing.Size(181, 22)
        Me.mnuSVLpfad.Text = "mnuSVLpfad"
        '
        'mnuSVLts4
        '
        Me.mnuSVLts4.Name = "mnuSVLts4"
        Me.mnuSVLts4.Size = New System.Drawing.Size(178, 6)
        '
        'mnuSVLhilfe
        '
        Me.mnuSVLhilfe.Image = My.Resources.Resources.mnuTsHil
        Me.mnuSVLhilfe.Name = "mnuSVLhilfe"
        Me.mnuSVLhilfe.Size = New System.Drawing.Size(181, 22)
        Me.mnuSVLhilfe.Text = "mnuSVLhilfe"
        '
        'SC2
        '
        Me.SC2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SC2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SC2.Location = New System.Drawing.Point(0, 4)
        Me.SC2.Margin = New System.Windows.Forms.Padding(0)
        Me.SC2.Name = "SC2"
        Me.SC2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SC2.Panel1
        '
        Me.SC2.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SC2.Panel1.Controls.Add(Me.SVL)
        Me.SC2.Panel1.Controls.Add(Me.StartOnlineBibliothek)
        Me.SC2.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.SC2.Panel1MinSize = 0
        '
        'SC2.Panel2
        '
        Me.SC2.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.SC2.Panel2.Controls.Add(Me.SNL)
        Me.SC2.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.SC2.Panel2MinSize = 0
        Me.SC2.Size = New System.Drawing.Size(437, 9)
        Me.SC2.SplitterDistance = 25
        Me.SC2.TabIndex = 11
        Me.SC2.TabStop = False
        '
        'StartOnlineBibliothek
        '
        Me.StartOnlineBibliothek.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.StartOnlineBibliothek.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartOnlineBibliothek.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StartOnlineBibliothek.FlatAppearance.BorderSize = 0
        Me.StartOnlineBibliothek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartOnlineBibliothek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.StartOnlineBibliothek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StartOnlineBibliothek.Image = My.Resources.Resources.mnuTsOnlBib
        Me.StartOnlineBibliothek.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StartOnlineBibliothek.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.StartOnlineBibliothek.Location = New System.Drawing.Point(5, -3)
        Me.StartOnlineBibliothek.Margin = New System.Windows.Forms.Padding(0)
        Me.StartOnlineBibliothek.Name = "StartOnlineBibliothek"
        Me.StartOnlineBibliothek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartOnlineBibliothek.Size = New System.Drawing.Size(427, 23)
        Me.StartOnlineBibliothek.TabIndex = 149
        Me.StartOnlineBibliothek.Text = "StartOnlineBibliothek"
        Me.StartOnlineBibliothek.UseVisualStyleBackColor = False
        '
        'EinTabPanel
        '
        Me.EinTabPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.EinTabPanel.Controls.Add(Me.Panel4)
        Me.EinTabPanel.Controls.Add(Me.Einstellung)
        Me.EinTabPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EinTabPanel.Location = New System.Drawing.Point(0, 199)
        Me.EinTabPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.EinTabPanel.Name = "EinTabPanel"
        Me.EinTabPanel.Size = New System.Drawing.Size(437, 460)
        Me.EinTabPanel.TabIndex = 46
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(437, 4)
        Me.Panel4.TabIndex = 54
        '
        'Einstellung
        '
        Me.Einstellung.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.Einstellung.Controls.Add(Me.EinSprache)
        Me.Einstellung.Controls.Add(Me.EinCAD)
        Me.Einstellung.Controls.Add(Me.EinDia)
        Me.Einstellung.Controls.Add(Me.EinListen)
        Me.Einstellung.Controls.Add(Me.EinProgn)
        Me.Einstellung.Controls.Add(Me.EinUpdate)
        Me.Einstellung.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Einstellung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Einstellung.HotTrack = True
        Me.Einstellung.Location = New System.Drawing.Point(0, 0)
        Me.Einstellung.Margin = New System.Windows.Forms.Padding(0)
        Me.Einstellung.Name = "Einstellung"
        Me.Einstellung.Padding = New System.Drawing.Point(0, 0)
        Me.Einstellung.SelectedIndex = 0
        Me.Einstellung.ShowToolTips = True
        Me.Einstellung.Size = New System.Drawing.Size(437, 460)
        Me.Einstellung.TabIndex = 0
        Me.Einstellung.TabStop = False
        '
        'EinSprache
        '
        Me.EinSprache.BackColor = System.Drawing.SystemColors.Info
        Me.EinSprache.Controls.Add(Me.Sprache_E)
        Me.EinSprache.Controls.Add(Me.Sprache_D)
        Me.EinSprache.Location = New System.Drawing.Point(4, 4)
        Me.EinSprache.Margin = New System.Windows.Forms.Padding(0)
        Me.EinSprache.Name = "EinSprache"
        Me.EinSprache.Size = New System.Drawing.Size(429, 434)
        Me.EinSprache.TabIndex = 0
        Me.EinSprache.Text = "Sprache"
        '
        'Sprache_E
        '
        Me.Sprache_E.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Sprache_E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sprache_E.FlatAppearance.BorderSize = 0
        Me.Sprache_E.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sprache_E.Image = My.Resources.Resources.EINST_SP_EngUsa
        Me.Sprache_E.Location = New System.Drawing.Point(124, 12)
        Me.Sprache_E.Name = "Sprache_E"
        Me.Sprache_E.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Sprache_E.Size = New System.Drawing.Size(80, 42)
        Me.Sprache_E.TabIndex = 61
        Me.Sprache_E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Sprache_E.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Sprache_E.UseMnemonic = False
        Me.Sprache_E.UseVisualStyleBackColor = False
        '
        'Sprache_D
        '
        Me.Sprache_D.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Sprache_D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sprache_D.FlatAppearance.BorderSize = 0
        Me.Sprache_D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sprache_D.Image = My.Resources.Resources.EINST_SP_deu
        Me.Sprache_D.Location = New System.Drawing.Point(12, 12)
        Me.Sprache_D.Name = "Sprache_D"
        Me.Sprache_D.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Sprache_D.Size = New System.Drawing.Size(80, 42)
        Me.Sprache_D.TabIndex = 60
        Me.Sprache_D.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Sprache_D.UseMnemonic = False
        Me.Sprache_D.UseVisualStyleBackColor = False
        '
        'EinCAD
        '
        Me.EinCAD.BackColor = System.Drawing.SystemColors.Info
        Me.EinCAD.Controls.Add(Me.CAD_AttinVor)
        Me.EinCAD.Controls.Add(Me.InsUnitsAK)
        Me.EinCAD.Controls.Add(Me.ScaleW)
        Me.EinCAD.Controls.Add(Me.ScaleT)
        Me.EinCAD.Controls.Add(Me.CAD_VL2)
        Me.EinCAD.Controls.Add(Me.CAD_AttEditAnzeigen)
        Me.EinCAD.Controls.Add(Me.CAD_Start)
        Me.EinCAD.Controls.Add(Me.InsUnits)
        Me.EinCAD.Controls.Add(Me.CAD_Layer0Ein)
        Me.EinCAD.Controls.Add(Me.InsUnitsT)
        Me.EinCAD.Controls.Add(Me.CAD_Menü)
        Me.EinCAD.Controls.Add(Me.CAD_T2)
        Me.EinCAD.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.EinCAD.Location = New System.Drawing.Point(4, 4)
        Me.EinCAD.Margin = New System.Windows.Forms.Padding(0)
        Me.EinCAD.Name = "EinCAD"
        Me.EinCAD.Size = New System.Drawing.Size(429, 434)
        Me.EinCAD.TabIndex = 1
        Me.EinCAD.Text = "CAD"
        '
        'CAD_AttinVor
        '
        Me.CAD_AttinVor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAD_AttinVor.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CAD_AttinVor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAD_AttinVor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAD_AttinVor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAD_AttinVor.Location = New System.Drawing.Point(9, 156)
        Me.CAD_AttinVor.Name = "CAD_AttinVor"
        Me.CAD_AttinVor.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CAD_AttinVor.Size = New System.Drawing.Size(405, 18)
        Me.CAD_AttinVor.TabIndex = 70
        Me.CAD_AttinVor.TabStop = False
        Me.CAD_AttinVor.Text = "CAD_AttinVor"
        Me.CAD_AttinVor.UseVisualStyleBackColor = False
        '
        'InsUnitsAK
        '
        Me.InsUnitsAK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsUnitsAK.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.InsUnitsAK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InsUnitsAK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InsUnitsAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsUnitsAK.Location = New System.Drawing.Point(393, 43)
        Me.InsUnitsAK.Name = "InsUnitsAK"
        Me.InsUnitsAK.Size = New System.Drawing.Size(21, 21)
        Me.InsUnitsAK.TabIndex = 69
        Me.InsUnitsAK.TabStop = False
        Me.InsUnitsAK.Text = "?"
        Me.InsUnitsAK.UseVisualStyleBackColor = False
        '
        'ScaleW
        '
        Me.ScaleW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScaleW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ScaleW.DecimalPlaces = 5
        Me.ScaleW.Location = New System.Drawing.Point(129, 77)
        Me.ScaleW.Minimum = New Decimal(New Integer() {1, 0, 0, 327680})
        Me.ScaleW.Name = "ScaleW"
        Me.ScaleW.Size = New System.Drawing.Size(285, 16)
        Me.ScaleW.TabIndex = 64
        Me.ScaleW.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ScaleT
        '
        Me.ScaleT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScaleT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ScaleT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScaleT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScaleT.Location = New System.Drawing.Point(43, 73)
        Me.ScaleT.Margin = New System.Windows.Forms.Padding(3)
        Me.ScaleT.Name = "ScaleT"
        Me.ScaleT.Size = New System.Drawing.Size(371, 23)
        Me.ScaleT.TabIndex = 63
        Me.ScaleT.Text = "ScaleT"
        Me.ScaleT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CAD_VL2
        '
        Me.CAD_VL2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAD_VL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAD_VL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CAD_VL2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAD_VL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAD_VL2.FormattingEnabled = True
        Me.CAD_VL2.Location = New System.Drawing.Point(129, 14)
        Me.CAD_VL2.Name = "CAD_VL2"
        Me.CAD_VL2.Size = New System.Drawing.Size(285, 21)
        Me.CAD_VL2.TabIndex = 56
        Me.CAD_VL2.TabStop = False
        '
        'CAD_AttEditAnzeigen
        '
        Me.CAD_AttEditAnzeigen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAD_AttEditAnzeigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CAD_AttEditAnzeigen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAD_AttEditAnzeigen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAD_AttEditAnzeigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAD_AttEditAnzeigen.Location = New System.Drawing.Point(9, 132)
        Me.CAD_AttEditAnzeigen.Name = "CAD_AttEditAnzeigen"
        Me.CAD_AttEditAnzeigen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CAD_AttEditAnzeigen.Size = New System.Drawing.Size(405, 18)
        Me.CAD_AttEditAnzeigen.TabIndex = 61
        Me.CAD_AttEditAnzeigen.TabStop = False
        Me.CAD_AttEditAnzeigen.Text = "CAD_AttEditAnzeigen"
        Me.CAD_AttEditAnzeigen.UseVisualStyleBackColor = False
        '
        'CAD_Start
        '
        Me.CAD_Start.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAD_Start.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CAD_Start.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAD_Start.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAD_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAD_Start.Location = New System.Drawing.Point(9, 217)
        Me.CAD_Start.Name = "CAD_Start"
        Me.CAD_Start.Size = New System.Drawing.Size(405, 23)
        Me.CAD_Start.TabIndex = 60
        Me.CAD_Start.TabStop = False
        Me.CAD_Start.Text = "CAD_Start"
        Me.CAD_Start.UseVisualStyleBackColor = False
        '
        'InsUnits
        '
        Me.InsUnits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsUnits.BackColor = System.Drawing.Color.White
        Me.InsUnits.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InsUnits.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InsUnits.DropDownWidth = 350
        Me.InsUnits.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InsUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsUnits.Location = New System.Drawing.Point(129, 44)
        Me.InsUnits.Margin = New System.Windows.Forms.Padding(0)
        Me.InsUnits.MaxDropDownItems = 25
        Me.InsUnits.Name = "InsUnits"
        Me.InsUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsUnits.Size = New System.Drawing.Size(249, 21)
        Me.InsUnits.TabIndex = 59
        '
        'CAD_Layer0Ein
        '
        Me.CAD_Layer0Ein.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAD_Layer0Ein.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CAD_Layer0Ein.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAD_Layer0Ein.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAD_Layer0Ein.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAD_Layer0Ein.Location = New System.Drawing.Point(9, 106)
        Me.CAD_Layer0Ein.Name = "CAD_Layer0Ein"
        Me.CAD_Layer0Ein.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.CAD_Layer0Ein.Size = New System.Drawing.Size(405, 18)
        Me.CAD_Layer0Ein.TabIndex = 57
        Me.CAD_Layer0Ein.TabStop = False
        Me.CAD_Layer0Ein.Text = "CAD_Layer0Ein"
        Me.CAD_Layer0Ein.UseVisualStyleBackColor = False
        '
        'InsUnitsT
        '
        Me.InsUnitsT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsUnitsT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.InsUnitsT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InsUnitsT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsUnitsT.Location = New System.Drawing.Point(9, 44)
        Me.InsUnitsT.Margin = New System.Windows.Forms.Padding(3)
        Me.InsUnitsT.Name = "InsUnitsT"
        Me.InsUnitsT.Size = New System.Drawing.Size(405, 23)
        Me.InsUnitsT.TabIndex = 58
        Me.InsUnitsT.Text = "InsUnitsT"
        Me.InsUnitsT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CAD_Menü
        '
        Me.CAD_Menü.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAD_Menü.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CAD_Menü.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAD_Menü.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAD_Menü.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAD_Menü.Location = New System.Drawing.Point(9, 186)
        Me.CAD_Menü.Name = "CAD_Menü"
        Me.CAD_Menü.Size = New System.Drawing.Size(405, 23)
        Me.CAD_Menü.TabIndex = 62
        Me.CAD_Menü.TabStop = False
        Me.CAD_Menü.Text = "CAD_Menü"
        Me.CAD_Menü.UseVisualStyleBackColor = False
        '
        'CAD_T2
        '
        Me.CAD_T2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CAD_T2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CAD_T2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAD_T2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAD_T2.Location = New System.Drawing.Point(9, 12)
        Me.CAD_T2.Margin = New System.Windows.Forms.Padding(3)
        Me.CAD_T2.Name = "CAD_T2"
        Me.CAD_T2.Size = New System.Drawing.Size(405, 23)
        Me.CAD_T2.TabIndex = 71
        Me.CAD_T2.Text = "CAD_T2"
        Me.CAD_T2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EinDia
        '
        Me.EinDia.BackColor = System.Drawing.SystemColors.Info
        Me.EinDia.Controls.Add(Me.DIA_BilderVerschieben)
        Me.EinDia.Controls.Add(Me.DIA_InfoEinAus)
        Me.EinDia.Controls.Add(Me.DIA_HintergrundFarbeBelegt)
        Me.EinDia.Controls.Add(Me.DIA_HintergrundFarbeFrei)
        Me.EinDia.Controls.Add(Me.DIA_AnzeigeFarbeFrei)
        Me.EinDia.Controls.Add(Me.DIA_AnzeigeFarbeBelegt)
        Me.EinDia.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.EinDia.Location = New System.Drawing.Point(4, 4)
        Me.EinDia.Margin = New System.Windows.Forms.Padding(0)
        Me.EinDia.Name = "EinDia"
        Me.EinDia.Size = New System.Drawing.Size(429, 434)
        Me.EinDia.TabIndex = 2
        Me.EinDia.Text = "Dia"
        '
        'DIA_BilderVerschieben
        '
        Me.DIA_BilderVerschieben.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DIA_BilderVerschieben.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DIA_BilderVerschieben.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DIA_BilderVerschieben.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIA_BilderVerschieben.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIA_BilderVerschieben.Location = New System.Drawing.Point(12, 99)
        Me.DIA_BilderVerschieben.Name = "DIA_BilderVerschieben"
        Me.DIA_BilderVerschieben.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.DIA_BilderVerschieben.Size = New System.Drawing.Size(405, 17)
        Me.DIA_BilderVerschieben.TabIndex = 57
        Me.DIA_BilderVerschieben.TabStop = False
        Me.DIA_BilderVerschieben.Text = "DIA_BilderVerschieben"
        Me.DIA_BilderVerschieben.UseVisualStyleBackColor = False
        '
        'DIA_InfoEinAus
        '
        Me.DIA_InfoEinAus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DIA_InfoEinAus.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DIA_InfoEinAus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DIA_InfoEinAus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIA_InfoEinAus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIA_InfoEinAus.Location = New System.Drawing.Point(12, 12)
        Me.DIA_InfoEinAus.Name = "DIA_InfoEinAus"
        Me.DIA_InfoEinAus.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.DIA_InfoEinAus.Size = New System.Drawing.Size(405, 17)
        Me.DIA_InfoEinAus.TabIndex = 51
        Me.DIA_InfoEinAus.TabStop = False
        Me.DIA_InfoEinAus.Text = "DIA_InfoEin"
        Me.DIA_InfoEinAus.UseVisualStyleBackColor = False
        '
        'DIA_HintergrundFarbeBelegt
        '
        Me.DIA_HintergrundFarbeBelegt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DIA_HintergrundFarbeBelegt.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DIA_HintergrundFarbeBelegt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DIA_HintergrundFarbeBelegt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIA_HintergrundFarbeBelegt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIA_HintergrundFarbeBelegt.Location = New System.Drawing.Point(12, 36)
        Me.DIA_HintergrundFarbeBelegt.Name = "DIA_HintergrundFarbeBelegt"
        Me.DIA_HintergrundFarbeBelegt.Size = New System.Drawing.Size(378, 23)
        Me.DIA_HintergrundFarbeBelegt.TabIndex = 52
        Me.DIA_HintergrundFarbeBelegt.TabStop = False
        Me.DIA_HintergrundFarbeBelegt.Text = "DIA_HintergrundFarbeBelegt"
        Me.DIA_HintergrundFarbeBelegt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DIA_HintergrundFarbeBelegt.UseVisualStyleBackColor = False
        '
        'DIA_HintergrundFarbeFrei
        '
        Me.DIA_HintergrundFarbeFrei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DIA_HintergrundFarbeFrei.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DIA_HintergrundFarbeFrei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DIA_HintergrundFarbeFrei.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DIA_HintergrundFarbeFrei.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIA_HintergrundFarbeFrei.Location = New System.Drawing.Point(12, 69)
        Me.DIA_HintergrundFarbeFrei.Name = "DIA_HintergrundFarbeFrei"
        Me.DIA_HintergrundFarbeFrei.Size = New System.Drawing.Size(378, 23)
        Me.DIA_HintergrundFarbeFrei.TabIndex = 54
        Me.DIA_HintergrundFarbeFrei.TabStop = False
        Me.DIA_HintergrundFarbeFrei.Text = "DIA_HintergrundFarbeFrei"
        Me.DIA_HintergrundFarbeFrei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DIA_HintergrundFarbeFrei.UseVisualStyleBackColor = False
        '
        'DIA_AnzeigeFarbeFrei
        '
        Me.DIA_AnzeigeFarbeFrei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DIA_AnzeigeFarbeFrei.BackColor = System.Drawing.Color.Transparent
        Me.DIA_AnzeigeFarbeFrei.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DIA_AnzeigeFarbeFrei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DIA_AnzeigeFarbeFrei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DIA_AnzeigeFarbeFrei.Location = New System.Drawing.Point(397, 67)
        Me.DIA_AnzeigeFarbeFrei.Name = "DIA_AnzeigeFarbeFrei"
        Me.DIA_AnzeigeFarbeFrei.Size = New System.Drawing.Size(22, 22)
        Me.DIA_AnzeigeFarbeFrei.TabIndex = 56
        Me.DIA_AnzeigeFarbeFrei.TabStop = False
        '
        'DIA_AnzeigeFarbeBelegt
        '
        Me.DIA_AnzeigeFarbeBelegt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DIA_AnzeigeFarbeBelegt.BackColor = System.Drawing.Color.Transparent
        Me.DIA_AnzeigeFarbeBelegt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DIA_AnzeigeFarbeBelegt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DIA_AnzeigeFarbeBelegt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DIA_AnzeigeFarbeBelegt.Location = New System.Drawing.Point(397, 35)
        Me.DIA_AnzeigeFarbeBelegt.Name = "DIA_AnzeigeFarbeBelegt"
        Me.DIA_AnzeigeFarbeBelegt.Size = New System.Drawing.Size(22, 22)
        Me.DIA_AnzeigeFarbeBelegt.TabIndex = 55
        Me.DIA_AnzeigeFarbeBelegt.TabStop = False
        '
        'EinListen
        '
        Me.EinListen.BackColor = System.Drawing.SystemColors.Info
        Me.EinListen.Controls.Add(Me.LSN_ErweiterteSpaltenEin)
        Me.EinListen.Controls.Add(Me.LVN_PfadSpalteEin)
        Me.EinListen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EinListen.Location = New System.Drawing.Point(4, 4)
        Me.EinListen.Margin = New System.Windows.Forms.Padding(0)
        Me.EinListen.Name = "EinListen"
        Me.EinListen.Size = New System.Drawing.Size(429, 434)
        Me.EinListen.TabIndex = 3
        Me.EinListen.Text = "Listen"
        '
        'LSN_ErweiterteSpaltenEin
        '
        Me.LSN_ErweiterteSpaltenEin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LSN_ErweiterteSpaltenEin.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LSN_ErweiterteSpaltenEin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LSN_ErweiterteSpaltenEin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LSN_ErweiterteSpaltenEin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSN_ErweiterteSpaltenEin.Location = New System.Drawing.Point(12, 37)
        Me.LSN_ErweiterteSpaltenEin.Name = "LSN_ErweiterteSpaltenEin"
        Me.LSN_ErweiterteSpaltenEin.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LSN_ErweiterteSpaltenEin.Size = New System.Drawing.Size(405, 17)
        Me.LSN_ErweiterteSpaltenEin.TabIndex = 48
        Me.LSN_ErweiterteSpaltenEin.TabStop = False
        Me.LSN_ErweiterteSpaltenEin.Text = "LSN_ErweitertenSpaltenEin"
        Me.LSN_ErweiterteSpaltenEin.UseVisualStyleBackColor = False
        '
        'LVN_PfadSpalteEin
        '
        Me.LVN_PfadSpalteEin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LVN_PfadSpalteEin.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LVN_PfadSpalteEin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LVN_PfadSpalteEin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LVN_PfadSpalteEin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVN_PfadSpalteEin.Location = New System.Drawing.Point(12, 12)
        Me.LVN_PfadSpalteEin.Name = "LVN_PfadSpalteEin"
        Me.LVN_PfadSpalteEin.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LVN_PfadSpalteEin.Size = New System.Drawing.Size(405, 17)
        Me.LVN_PfadSpalteEin.TabIndex = 47
        Me.LVN_PfadSpalteEin.TabStop = False
        Me.LVN_PfadSpalteEin.Text = "LVN_VerzPfadEin"
        Me.LVN_PfadSpalteEin.UseVisualStyleBackColor = False
        '
        'EinProgn
        '
        Me.EinProgn.BackColor = System.Drawing.SystemColors.Info
        Me.EinProgn.Controls.Add(Me.PgButtonSOBAnzeigen)
        Me.EinProgn.Controls.Add(Me.PgFensterVordergrund)
        Me.EinProgn.Controls.Add(Me.PgBeimStartPrüfen)
        Me.EinProgn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.EinProgn.Location = New System.Drawing.Point(4, 4)
        Me.EinProgn.Margin = New System.Windows.Forms.Padding(0)
        Me.EinProgn.Name = "EinProgn"
        Me.EinProgn.Size = New System.Drawing.Size(429, 434)
        Me.EinProgn.TabIndex = 4
        Me.EinProgn.Text = "Programm"
        '
        'PgButtonSOBAnzeigen
        '
        Me.PgButtonSOBAnzeigen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PgButtonSOBAnzeigen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PgButtonSOBAnzeigen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PgButtonSOBAnzeigen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PgButtonSOBAnzeigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PgButtonSOBAnzeigen.Location = New System.Drawing.Point(12, 62)
        Me.PgButtonSOBAnzeigen.Name = "PgButtonSOBAnzeigen"
        Me.PgButtonSOBAnzeigen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PgButtonSOBAnzeigen.Size = New System.Drawing.Size(405, 17)
        Me.PgButtonSOBAnzeigen.TabIndex = 48
        Me.PgButtonSOBAnzeigen.TabStop = False
        Me.PgButtonSOBAnzeigen.Text = "PgButtonSOBAnzeigen"
        Me.PgButtonSOBAnzeigen.UseVisualStyleBackColor = False
        '
        'PgFensterVordergrund
        '
        Me.PgFensterVordergrund.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PgFensterVordergrund.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PgFensterVordergrund.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PgFensterVordergrund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PgFensterVordergrund.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PgFensterVordergrund.Location = New System.Drawing.Point(12, 12)
        Me.PgFensterVordergrund.Name = "PgFensterVordergrund"
        Me.PgFensterVordergrund.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PgFensterVordergrund.Size = New System.Drawing.Size(405, 17)
        Me.PgFensterVordergrund.TabIndex = 46
        Me.PgFensterVordergrund.TabStop = False
        Me.PgFensterVordergrund.Text = "PgFensterVordergrund"
        Me.PgFensterVordergrund.UseVisualStyleBackColor = False
        '
        'PgBeimStartPrüfen
        '
        Me.PgBeimStartPrüfen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PgBeimStartPrüfen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.PgBeimStartPrüfen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PgBeimStartPrüfen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PgBeimStartPrüfen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PgBeimStartPrüfen.Location = New System.Drawing.Point(12, 37)
        Me.PgBeimStartPrüfen.Name = "PgBeimStartPrüfen"
        Me.PgBeimStartPrüfen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.PgBeimStartPrüfen.Size = New System.Drawing.Size(405, 17)
        Me.PgBeimStartPrüfen.TabIndex = 47
        Me.PgBeimStartPrüfen.TabStop = False
        Me.PgBeimStartPrüfen.Text = "PgBeimStartPrüfen"
        Me.PgBeimStartPrüfen.UseVisualStyleBackColor = False
        '
        'EinUpdate
        '
        Me.EinUpdate.BackColor = System.Drawing.SystemColors.Info
        Me.EinUpdate.Controls.Add(Me.UpdateDatenEinmalPrüfen)
        Me.EinUpdate.Controls.Add(Me.UpdatePrüfen)
        Me.EinUpdate.Controls.Add(Me.UpdateBeschreibung)
        Me.EinUpdate.Location = New System.Drawing.Point(4, 4)
        Me.EinUpdate.Margin = New System.Windows.Forms.Padding(0)
        Me.EinUpdate.Name = "EinUpdate"
        Me.EinUpdate.Size = New System.Drawing.Size(429, 434)
        Me.EinUpdate.TabIndex = 5
        Me.EinUpdate.Text = "Update"
        '
        'UpdateDatenEinmalPrüfen
        '
        Me.UpdateDatenEinmalPrüfen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdateDatenEinmalPrüfen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdateDatenEinmalPrüfen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdateDatenEinmalPrüfen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateDatenEinmalPrüfen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateDatenEinmalPrüfen.Location = New System.Drawing.Point(12, 219)
        Me.UpdateDatenEinmalPrüfen.Name = "UpdateDatenEinmalPrüfen"
        Me.UpdateDatenEinmalPrüfen.Size = New System.Drawing.Size(405, 23)
        Me.UpdateDatenEinmalPrüfen.TabIndex = 69
        Me.UpdateDatenEinmalPrüfen.TabStop = False
        Me.UpdateDatenEinmalPrüfen.Text = "UpdateDatenEinmalPrüfen"
        Me.UpdateDatenEinmalPrüfen.UseVisualStyleBackColor = False
        '
        'UpdatePrüfen
        '
        Me.UpdatePrüfen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdatePrüfen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UpdatePrüfen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdatePrüfen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdatePrüfen.Location = New System.Drawing.Point(12, 248)
        Me.UpdatePrüfen.Name = "UpdatePrüfen"
        Me.UpdatePrüfen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.UpdatePrüfen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UpdatePrüfen.Size = New System.Drawing.Size(405, 17)
        Me.UpdatePrüfen.TabIndex = 52
        Me.UpdatePrüfen.Text = "UpdatePrüfen"
        Me.UpdatePrüfen.UseVisualStyleBackColor = False
        '
        'UpdateBeschreibung
        '
        Me.UpdateBeschreibung.AllowWebBrowserDrop = False
        Me.UpdateBeschreibung.Dock = System.Windows.Forms.DockStyle.Top
        Me.UpdateBeschreibung.Location = New System.Drawing.Point(0, 0)
        Me.UpdateBeschreibung.Margin = New System.Windows.Forms.Padding(0)
        Me.UpdateBeschreibung.Name = "UpdateBeschreibung"
        Me.UpdateBeschreibung.ScrollBarsEnabled = False
        Me.UpdateBeschreibung.Size = New System.Drawing.Size(429, 209)
        Me.UpdateBeschreibung.TabIndex = 66
        Me.UpdateBeschreibung.TabStop = False
        Me.UpdateBeschreibung.WebBrowserShortcutsEnabled = False
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.InfoPanel.Controls.Add(Me.InfoBeschreibung)
        Me.InfoPanel.Controls.Add(Me.Panel1)
        Me.InfoPanel.Controls.Add(Me.Hinweis)
        Me.InfoPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.InfoPanel.Location = New System.Drawing.Point(0, 49)
        Me.InfoPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.InfoPanel.Name = "InfoPanel"
        Me.InfoPanel.Size = New System.Drawing.Size(437, 50)
        Me.InfoPanel.TabIndex = 49
        '
        'InfoBeschreibung
        '
        Me.InfoBeschreibung.AcceptsReturn = True
        Me.InfoBeschreibung.BackColor = System.Drawing.SystemColors.Info
        Me.InfoBeschreibung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InfoBeschreibung.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.InfoBeschreibung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoBeschreibung.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.InfoBeschreibung.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InfoBeschreibung.Location = New System.Drawing.Point(0, 4)
        Me.InfoBeschreibung.Margin = New System.Windows.Forms.Padding(0)
        Me.InfoBeschreibung.MaxLength = 0
        Me.InfoBeschreibung.Multiline = True
        Me.InfoBeschreibung.Name = "InfoBeschreibung"
        Me.InfoBeschreibung.ReadOnly = True
        Me.InfoBeschreibung.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InfoBeschreibung.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.InfoBeschreibung.ShortcutsEnabled = False
        Me.InfoBeschreibung.Size = New System.Drawing.Size(437, 24)
        Me.InfoBeschreibung.TabIndex = 41
        Me.InfoBeschreibung.Text = "InfoBeschreibung"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(437, 4)
        Me.Panel1.TabIndex = 52
        '
        'Hinweis
        '
        Me.Hinweis.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Hinweis.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Hinweis.Location = New System.Drawing.Point(0, 28)
        Me.Hinweis.Name = "Hinweis"
        Me.Hinweis.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Hinweis.Size = New System.Drawing.Size(437, 22)
        Me.Hinweis.TabIndex = 42
        Me.Hinweis.Text = "Hinweis"
        '
        'RegPanel
        '
        Me.RegPanel.BackColor = System.Drawing.SystemColors.Info
        Me.RegPanel.Controls.Add(Me.Panel5)
        Me.RegPanel.Controls.Add(Me.regRegCodeW)
        Me.RegPanel.Controls.Add(Me.regRegCodeT)
        Me.RegPanel.Controls.Add(Me.regRegB)
        Me.RegPanel.Controls.Add(Me.regAngB)
        Me.RegPanel.Controls.Add(Me.regAkaB)
        Me.RegPanel.Controls.Add(Me.regAkCodeW)
        Me.RegPanel.Controls.Add(Me.regAnCodeW)
        Me.RegPanel.Controls.Add(Me.regBemW)
        Me.RegPanel.Controls.Add(Me.regHaendlerW)
        Me.RegPanel.Controls.Add(Me.regAnredeW)
        Me.RegPanel.Controls.Add(Me.regStrasseW)
        Me.RegPanel.Controls.Add(Me.regNamenW)
        Me.RegPanel.Controls.Add(Me.regVornamenW)
        Me.RegPanel.Controls.Add(Me.regFirmaW)
        Me.RegPanel.Controls.Add(Me.regPzlW)
        Me.RegPanel.Controls.Add(Me.regEmailW)
        Me.RegPanel.Controls.Add(Me.regOrtW)
        Me.RegPanel.Controls.Add(Me.regLandW)
        Me.RegPanel.Controls.Add(Me.regFirmaT)
        Me.RegPanel.Controls.Add(Me.regBemT)
        Me.RegPanel.Controls.Add(Me.regAnredeT)
        Me.RegPanel.Controls.Add(Me.regHaendlerT)
        Me.RegPanel.Controls.Add(Me.regNamenT)
        Me.RegPanel.Controls.Add(Me.regStrasseT)
        Me.RegPanel.Controls.Add(Me.regVornamenT)
        Me.RegPanel.Controls.Add(Me.regAkCodeT)
        Me.RegPanel.Controls.Add(Me.regPlzT)
        Me.RegPanel.Controls.Add(Me.regAnCodeT)
        Me.RegPanel.Controls.Add(Me.regOrtT)
        Me.RegPanel.Controls.Add(Me.regEmailT)
        Me.RegPanel.Controls.Add(Me.regLandT)
        Me.RegPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RegPanel.Location = New System.Drawing.Point(0, 99)
        Me.RegPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.RegPanel.Name = "RegPanel"
        Me.RegPanel.Size = New System.Drawing.Size(437, 50)
        Me.RegPanel.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(437, 4)
        Me.Panel5.TabIndex = 154
        '
        'regRegCodeW
        '
        Me.regRegCodeW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regRegCodeW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regRegCodeW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regRegCodeW.ForeColor = System.Drawing.Color.Red
        Me.regRegCodeW.Location = New System.Drawing.Point(120, -97)
        Me.regRegCodeW.Name = "regRegCodeW"
        Me.regRegCodeW.Size = New System.Drawing.Size(310, 13)
        Me.regRegCodeW.TabIndex = 151
        '
        'regRegCodeT
        '
        Me.regRegCodeT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regRegCodeT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regRegCodeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regRegCodeT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regRegCodeT.Location = New System.Drawing.Point(4, -100)
        Me.regRegCodeT.Name = "regRegCodeT"
        Me.regRegCodeT.Size = New System.Drawing.Size(429, 19)
        Me.regRegCodeT.TabIndex = 152
        Me.regRegCodeT.Text = "regRegCodeT"
        '
        'regRegB
        '
        Me.regRegB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regRegB.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regRegB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.regRegB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.regRegB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regRegB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.regRegB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regRegB.Location = New System.Drawing.Point(4, -12)
        Me.regRegB.Name = "regRegB"
        Me.regRegB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.regRegB.Size = New System.Drawing.Size(429, 23)
        Me.regRegB.TabIndex = 150
        Me.regRegB.Text = "regRegB"
        Me.regRegB.UseVisualStyleBackColor = False
        '
        'regAngB
        '
        Me.regAngB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regAngB.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAngB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.regAngB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.regAngB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regAngB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.regAngB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regAngB.Location = New System.Drawing.Point(4, -43)
        Me.regAngB.Name = "regAngB"
        Me.regAngB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.regAngB.Size = New System.Drawing.Size(429, 23)
        Me.regAngB.TabIndex = 149
        Me.regAngB.Text = "regAngB"
        Me.regAngB.UseVisualStyleBackColor = False
        '
        'regAkaB
        '
        Me.regAkaB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regAkaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAkaB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.regAkaB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.regAkaB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regAkaB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.regAkaB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regAkaB.Location = New System.Drawing.Point(4, 19)
        Me.regAkaB.Name = "regAkaB"
        Me.regAkaB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.regAkaB.Size = New System.Drawing.Size(429, 23)
        Me.regAkaB.TabIndex = 148
        Me.regAkaB.Text = "regAkaB"
        Me.regAkaB.UseVisualStyleBackColor = False
        '
        'regAkCodeW
        '
        Me.regAkCodeW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regAkCodeW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regAkCodeW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regAkCodeW.ForeColor = System.Drawing.Color.Red
        Me.regAkCodeW.Location = New System.Drawing.Point(120, -70)
        Me.regAkCodeW.Name = "regAkCodeW"
        Me.regAkCodeW.Size = New System.Drawing.Size(310, 13)
        Me.regAkCodeW.TabIndex = 135
        '
        'regAnCodeW
        '
        Me.regAnCodeW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regAnCodeW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regAnCodeW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regAnCodeW.Location = New System.Drawing.Point(120, -124)
        Me.regAnCodeW.Name = "regAnCodeW"
        Me.regAnCodeW.ReadOnly = True
        Me.regAnCodeW.Size = New System.Drawing.Size(310, 13)
        Me.regAnCodeW.TabIndex = 141
        '
        'regBemW
        '
        Me.regBemW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regBemW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regBemW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regBemW.Location = New System.Drawing.Point(119, -179)
        Me.regBemW.Multiline = True
        Me.regBemW.Name = "regBemW"
        Me.regBemW.Size = New System.Drawing.Size(311, 41)
        Me.regBemW.TabIndex = 146
        '
        'regHaendlerW
        '
        Me.regHaendlerW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regHaendlerW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.regHaendlerW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regHaendlerW.FormattingEnabled = True
        Me.regHaendlerW.Location = New System.Drawing.Point(119, -213)
        Me.regHaendlerW.Name = "regHaendlerW"
        Me.regHaendlerW.Size = New System.Drawing.Size(311, 21)
        Me.regHaendlerW.TabIndex = 145
        '
        'regAnredeW
        '
        Me.regAnredeW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regAnredeW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regAnredeW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regAnredeW.Location = New System.Drawing.Point(119, -428)
        Me.regAnredeW.Name = "regAnredeW"
        Me.regAnredeW.Size = New System.Drawing.Size(311, 13)
        Me.regAnredeW.TabIndex = 124
        '
    End Sub

End Class
