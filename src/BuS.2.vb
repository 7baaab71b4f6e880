Option Explicit On


Imports System.Security.Permissions
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb


Partial Friend Class BuS
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'regStrasseW
        '
        Me.regStrasseW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regStrasseW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regStrasseW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regStrasseW.Location = New System.Drawing.Point(119, -348)
        Me.regStrasseW.Name = "regStrasseW"
        Me.regStrasseW.Size = New System.Drawing.Size(311, 13)
        Me.regStrasseW.TabIndex = 128
        '
        'regNamenW
        '
        Me.regNamenW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regNamenW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regNamenW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regNamenW.Location = New System.Drawing.Point(119, -374)
        Me.regNamenW.Name = "regNamenW"
        Me.regNamenW.Size = New System.Drawing.Size(311, 13)
        Me.regNamenW.TabIndex = 127
        '
        'regVornamenW
        '
        Me.regVornamenW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regVornamenW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regVornamenW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regVornamenW.Location = New System.Drawing.Point(119, -401)
        Me.regVornamenW.Name = "regVornamenW"
        Me.regVornamenW.Size = New System.Drawing.Size(311, 13)
        Me.regVornamenW.TabIndex = 125
        '
        'regFirmaW
        '
        Me.regFirmaW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regFirmaW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regFirmaW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regFirmaW.Location = New System.Drawing.Point(119, -455)
        Me.regFirmaW.Name = "regFirmaW"
        Me.regFirmaW.Size = New System.Drawing.Size(311, 13)
        Me.regFirmaW.TabIndex = 122
        '
        'regPzlW
        '
        Me.regPzlW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regPzlW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regPzlW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regPzlW.Location = New System.Drawing.Point(119, -319)
        Me.regPzlW.Name = "regPzlW"
        Me.regPzlW.Size = New System.Drawing.Size(311, 13)
        Me.regPzlW.TabIndex = 129
        '
        'regEmailW
        '
        Me.regEmailW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regEmailW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regEmailW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regEmailW.Location = New System.Drawing.Point(119, -239)
        Me.regEmailW.Name = "regEmailW"
        Me.regEmailW.Size = New System.Drawing.Size(311, 13)
        Me.regEmailW.TabIndex = 134
        '
        'regOrtW
        '
        Me.regOrtW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regOrtW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regOrtW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regOrtW.Location = New System.Drawing.Point(119, -294)
        Me.regOrtW.Name = "regOrtW"
        Me.regOrtW.Size = New System.Drawing.Size(311, 13)
        Me.regOrtW.TabIndex = 131
        '
        'regLandW
        '
        Me.regLandW.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regLandW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regLandW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regLandW.Location = New System.Drawing.Point(119, -266)
        Me.regLandW.Name = "regLandW"
        Me.regLandW.Size = New System.Drawing.Size(311, 13)
        Me.regLandW.TabIndex = 133
        '
        'regFirmaT
        '
        Me.regFirmaT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regFirmaT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regFirmaT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regFirmaT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regFirmaT.Location = New System.Drawing.Point(4, -458)
        Me.regFirmaT.Name = "regFirmaT"
        Me.regFirmaT.Size = New System.Drawing.Size(429, 19)
        Me.regFirmaT.TabIndex = 132
        Me.regFirmaT.Text = "regFirmaT"
        '
        'regBemT
        '
        Me.regBemT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regBemT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regBemT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regBemT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regBemT.Location = New System.Drawing.Point(4, -182)
        Me.regBemT.Name = "regBemT"
        Me.regBemT.Size = New System.Drawing.Size(429, 47)
        Me.regBemT.TabIndex = 147
        Me.regBemT.Text = "regBemT"
        '
        'regAnredeT
        '
        Me.regAnredeT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regAnredeT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAnredeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regAnredeT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regAnredeT.Location = New System.Drawing.Point(4, -431)
        Me.regAnredeT.Name = "regAnredeT"
        Me.regAnredeT.Size = New System.Drawing.Size(429, 19)
        Me.regAnredeT.TabIndex = 123
        Me.regAnredeT.Text = "regAnredeT"
        '
        'regHaendlerT
        '
        Me.regHaendlerT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regHaendlerT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regHaendlerT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regHaendlerT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regHaendlerT.Location = New System.Drawing.Point(4, -215)
        Me.regHaendlerT.Name = "regHaendlerT"
        Me.regHaendlerT.Size = New System.Drawing.Size(429, 25)
        Me.regHaendlerT.TabIndex = 144
        Me.regHaendlerT.Text = "regHaendlerT"
        '
        'regNamenT
        '
        Me.regNamenT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regNamenT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regNamenT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regNamenT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regNamenT.Location = New System.Drawing.Point(4, -377)
        Me.regNamenT.Name = "regNamenT"
        Me.regNamenT.Size = New System.Drawing.Size(429, 19)
        Me.regNamenT.TabIndex = 126
        Me.regNamenT.Text = "regNamenT"
        '
        'regStrasseT
        '
        Me.regStrasseT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regStrasseT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regStrasseT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regStrasseT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regStrasseT.Location = New System.Drawing.Point(4, -350)
        Me.regStrasseT.Name = "regStrasseT"
        Me.regStrasseT.Size = New System.Drawing.Size(429, 19)
        Me.regStrasseT.TabIndex = 143
        Me.regStrasseT.Text = "regStrasseT"
        '
        'regVornamenT
        '
        Me.regVornamenT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regVornamenT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regVornamenT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regVornamenT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regVornamenT.Location = New System.Drawing.Point(4, -404)
        Me.regVornamenT.Name = "regVornamenT"
        Me.regVornamenT.Size = New System.Drawing.Size(429, 19)
        Me.regVornamenT.TabIndex = 130
        Me.regVornamenT.Text = "regVornamenT"
        '
        'regAkCodeT
        '
        Me.regAkCodeT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regAkCodeT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAkCodeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regAkCodeT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regAkCodeT.Location = New System.Drawing.Point(4, -73)
        Me.regAkCodeT.Name = "regAkCodeT"
        Me.regAkCodeT.Size = New System.Drawing.Size(429, 19)
        Me.regAkCodeT.TabIndex = 142
        Me.regAkCodeT.Text = "regAkCodeT"
        '
        'regPlzT
        '
        Me.regPlzT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regPlzT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regPlzT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regPlzT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regPlzT.Location = New System.Drawing.Point(4, -323)
        Me.regPlzT.Name = "regPlzT"
        Me.regPlzT.Size = New System.Drawing.Size(429, 19)
        Me.regPlzT.TabIndex = 136
        Me.regPlzT.Text = "regPlzT"
        '
        'regAnCodeT
        '
        Me.regAnCodeT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regAnCodeT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAnCodeT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regAnCodeT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regAnCodeT.Location = New System.Drawing.Point(4, -127)
        Me.regAnCodeT.Name = "regAnCodeT"
        Me.regAnCodeT.Size = New System.Drawing.Size(429, 19)
        Me.regAnCodeT.TabIndex = 140
        Me.regAnCodeT.Text = "regAnCodeT"
        '
        'regOrtT
        '
        Me.regOrtT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regOrtT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regOrtT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regOrtT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regOrtT.Location = New System.Drawing.Point(4, -296)
        Me.regOrtT.Name = "regOrtT"
        Me.regOrtT.Size = New System.Drawing.Size(429, 19)
        Me.regOrtT.TabIndex = 137
        Me.regOrtT.Text = "regOrtT"
        '
        'regEmailT
        '
        Me.regEmailT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regEmailT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regEmailT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regEmailT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regEmailT.Location = New System.Drawing.Point(4, -242)
        Me.regEmailT.Name = "regEmailT"
        Me.regEmailT.Size = New System.Drawing.Size(429, 19)
        Me.regEmailT.TabIndex = 139
        Me.regEmailT.Text = "regEmailT"
        '
        'regLandT
        '
        Me.regLandT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regLandT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regLandT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.regLandT.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.regLandT.Location = New System.Drawing.Point(4, -269)
        Me.regLandT.Name = "regLandT"
        Me.regLandT.Size = New System.Drawing.Size(429, 19)
        Me.regLandT.TabIndex = 138
        Me.regLandT.Text = "regLandT"
        '
        'mnuDia
        '
        Me.mnuDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.mnuDia.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDiaEinfügen, Me.mnuDiaÖffnen, Me.mnuDiaErstellen, Me.mnuDiaLöschen, Me.mnuDiaS0, Me.mnuDiaZoom, Me.mnuDiaS1, Me.nmuDiaHilfe})
        Me.mnuDia.Name = "mnuDia"
        Me.mnuDia.ShowItemToolTips = False
        Me.mnuDia.Size = New System.Drawing.Size(122, 148)
        '
        'mnuDiaEinfügen
        '
        Me.mnuDiaEinfügen.Image = My.Resources.Resources.mnuCM_einfügen
        Me.mnuDiaEinfügen.Name = "mnuDiaEinfügen"
        Me.mnuDiaEinfügen.Size = New System.Drawing.Size(121, 22)
        Me.mnuDiaEinfügen.Text = "einfügen"
        '
        'mnuDiaÖffnen
        '
        Me.mnuDiaÖffnen.Image = My.Resources.Resources.mnuCM_Öffnen
        Me.mnuDiaÖffnen.Name = "mnuDiaÖffnen"
        Me.mnuDiaÖffnen.Size = New System.Drawing.Size(121, 22)
        Me.mnuDiaÖffnen.Text = "öffnen"
        '
        'mnuDiaErstellen
        '
        Me.mnuDiaErstellen.Image = My.Resources.Resources.mnuCM_erstellen
        Me.mnuDiaErstellen.Name = "mnuDiaErstellen"
        Me.mnuDiaErstellen.Size = New System.Drawing.Size(121, 22)
        Me.mnuDiaErstellen.Text = "erstellen"
        '
        'mnuDiaLöschen
        '
        Me.mnuDiaLöschen.Image = My.Resources.Resources.mnuCM_löschen
        Me.mnuDiaLöschen.Name = "mnuDiaLöschen"
        Me.mnuDiaLöschen.Size = New System.Drawing.Size(121, 22)
        Me.mnuDiaLöschen.Text = "löschen"
        '
        'mnuDiaS0
        '
        Me.mnuDiaS0.Name = "mnuDiaS0"
        Me.mnuDiaS0.Size = New System.Drawing.Size(118, 6)
        '
        'mnuDiaZoom
        '
        Me.mnuDiaZoom.Image = My.Resources.Resources.mnuCM_Zoom
        Me.mnuDiaZoom.Name = "mnuDiaZoom"
        Me.mnuDiaZoom.Size = New System.Drawing.Size(121, 22)
        Me.mnuDiaZoom.Text = "zoom"
        '
        'mnuDiaS1
        '
        Me.mnuDiaS1.Name = "mnuDiaS1"
        Me.mnuDiaS1.Size = New System.Drawing.Size(118, 6)
        '
        'nmuDiaHilfe
        '
        Me.nmuDiaHilfe.Image = My.Resources.Resources.mnuTsHil
        Me.nmuDiaHilfe.Name = "nmuDiaHilfe"
        Me.nmuDiaHilfe.Size = New System.Drawing.Size(121, 22)
        Me.nmuDiaHilfe.Text = "Hilfe"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        '
        'SC1
        '
        Me.SC1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.SC1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SC1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SC1.Location = New System.Drawing.Point(0, 0)
        Me.SC1.Margin = New System.Windows.Forms.Padding(0)
        Me.SC1.Name = "SC1"
        '
        'SC1.Panel1
        '
        Me.SC1.Panel1.Controls.Add(Me.SLD)
        Me.SC1.Panel1.Padding = New System.Windows.Forms.Padding(2)
        '
        'SC1.Panel2
        '
        Me.SC1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SC1.Panel2.Controls.Add(Me.SC2)
        Me.SC1.Panel2.Controls.Add(Me.LG)
        Me.SC1.Panel2.Controls.Add(Me.InfoPanel)
        Me.SC1.Panel2.Controls.Add(Me.RegPanel)
        Me.SC1.Panel2.Controls.Add(Me.InfoEditPanel)
        Me.SC1.Panel2.Controls.Add(Me.EinTabPanel)
        Me.SC1.Panel2.Padding = New System.Windows.Forms.Padding(0, 4, 4, 4)
        Me.SC1.Panel2MinSize = 150
        Me.SC1.Size = New System.Drawing.Size(924, 663)
        Me.SC1.SplitterDistance = 479
        Me.SC1.TabIndex = 43
        Me.SC1.TabStop = False
        '
        'SLD
        '
        Me.SLD.AllowDrop = True
        Me.SLD.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.SLD.ColumnCount = 8
        Me.SLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.Controls.Add(Me.PB64, 7, 7)
        Me.SLD.Controls.Add(Me.PB63, 6, 7)
        Me.SLD.Controls.Add(Me.PB62, 5, 7)
        Me.SLD.Controls.Add(Me.PB61, 4, 7)
        Me.SLD.Controls.Add(Me.PB60, 3, 7)
        Me.SLD.Controls.Add(Me.PB59, 2, 7)
        Me.SLD.Controls.Add(Me.PB58, 1, 7)
        Me.SLD.Controls.Add(Me.PB57, 0, 7)
        Me.SLD.Controls.Add(Me.PB56, 7, 6)
        Me.SLD.Controls.Add(Me.PB55, 6, 6)
        Me.SLD.Controls.Add(Me.PB54, 5, 6)
        Me.SLD.Controls.Add(Me.PB53, 4, 6)
        Me.SLD.Controls.Add(Me.PB52, 3, 6)
        Me.SLD.Controls.Add(Me.PB51, 2, 6)
        Me.SLD.Controls.Add(Me.PB50, 1, 6)
        Me.SLD.Controls.Add(Me.PB49, 0, 6)
        Me.SLD.Controls.Add(Me.PB48, 7, 5)
        Me.SLD.Controls.Add(Me.PB47, 6, 5)
        Me.SLD.Controls.Add(Me.PB46, 5, 5)
        Me.SLD.Controls.Add(Me.PB45, 4, 5)
        Me.SLD.Controls.Add(Me.PB44, 3, 5)
        Me.SLD.Controls.Add(Me.PB43, 2, 5)
        Me.SLD.Controls.Add(Me.PB42, 1, 5)
        Me.SLD.Controls.Add(Me.PB41, 0, 5)
        Me.SLD.Controls.Add(Me.PB40, 7, 4)
        Me.SLD.Controls.Add(Me.PB39, 6, 4)
        Me.SLD.Controls.Add(Me.PB38, 5, 4)
        Me.SLD.Controls.Add(Me.PB37, 4, 4)
        Me.SLD.Controls.Add(Me.PB36, 3, 4)
        Me.SLD.Controls.Add(Me.PB35, 2, 4)
        Me.SLD.Controls.Add(Me.PB34, 1, 4)
        Me.SLD.Controls.Add(Me.PB33, 0, 4)
        Me.SLD.Controls.Add(Me.PB32, 7, 3)
        Me.SLD.Controls.Add(Me.PB31, 6, 3)
        Me.SLD.Controls.Add(Me.PB30, 5, 3)
        Me.SLD.Controls.Add(Me.PB29, 4, 3)
        Me.SLD.Controls.Add(Me.PB28, 3, 3)
        Me.SLD.Controls.Add(Me.PB27, 2, 3)
        Me.SLD.Controls.Add(Me.PB26, 1, 3)
        Me.SLD.Controls.Add(Me.PB25, 0, 3)
        Me.SLD.Controls.Add(Me.PB24, 7, 2)
        Me.SLD.Controls.Add(Me.PB23, 6, 2)
        Me.SLD.Controls.Add(Me.PB22, 5, 2)
        Me.SLD.Controls.Add(Me.PB21, 4, 2)
        Me.SLD.Controls.Add(Me.PB20, 3, 2)
        Me.SLD.Controls.Add(Me.PB19, 2, 2)
        Me.SLD.Controls.Add(Me.PB18, 1, 2)
        Me.SLD.Controls.Add(Me.PB17, 0, 2)
        Me.SLD.Controls.Add(Me.PB16, 7, 1)
        Me.SLD.Controls.Add(Me.PB15, 6, 1)
        Me.SLD.Controls.Add(Me.PB14, 5, 1)
        Me.SLD.Controls.Add(Me.PB13, 4, 1)
        Me.SLD.Controls.Add(Me.PB12, 3, 1)
        Me.SLD.Controls.Add(Me.PB11, 2, 1)
        Me.SLD.Controls.Add(Me.PB10, 1, 1)
        Me.SLD.Controls.Add(Me.PB9, 0, 1)
        Me.SLD.Controls.Add(Me.PB8, 7, 0)
        Me.SLD.Controls.Add(Me.PB7, 6, 0)
        Me.SLD.Controls.Add(Me.PB6, 5, 0)
        Me.SLD.Controls.Add(Me.PB5, 4, 0)
        Me.SLD.Controls.Add(Me.PB4, 3, 0)
        Me.SLD.Controls.Add(Me.PB3, 2, 0)
        Me.SLD.Controls.Add(Me.PB2, 1, 0)
        Me.SLD.Controls.Add(Me.PB1, 0, 0)
        Me.SLD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SLD.Location = New System.Drawing.Point(2, 2)
        Me.SLD.Name = "SLD"
        Me.SLD.RowCount = 8
        Me.SLD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.SLD.Size = New System.Drawing.Size(475, 659)
        Me.SLD.TabIndex = 0
        '
        'PB64
        '
        Me.PB64.BackColor = System.Drawing.Color.Transparent
        Me.PB64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB64.Location = New System.Drawing.Point(414, 575)
        Me.PB64.Margin = New System.Windows.Forms.Padding(1)
        Me.PB64.Name = "PB64"
        Me.PB64.Size = New System.Drawing.Size(60, 83)
        Me.PB64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB64.TabIndex = 63
        Me.PB64.TabStop = False
        '
        'PB63
        '
        Me.PB63.BackColor = System.Drawing.Color.Transparent
        Me.PB63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB63.Location = New System.Drawing.Point(355, 575)
        Me.PB63.Margin = New System.Windows.Forms.Padding(1)
        Me.PB63.Name = "PB63"
        Me.PB63.Size = New System.Drawing.Size(57, 83)
        Me.PB63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB63.TabIndex = 62
        Me.PB63.TabStop = False
        '
        'PB62
        '
        Me.PB62.BackColor = System.Drawing.Color.Transparent
        Me.PB62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB62.Location = New System.Drawing.Point(296, 575)
        Me.PB62.Margin = New System.Windows.Forms.Padding(1)
        Me.PB62.Name = "PB62"
        Me.PB62.Size = New System.Drawing.Size(57, 83)
        Me.PB62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB62.TabIndex = 61
        Me.PB62.TabStop = False
        '
        'PB61
        '
        Me.PB61.BackColor = System.Drawing.Color.Transparent
        Me.PB61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB61.Location = New System.Drawing.Point(237, 575)
        Me.PB61.Margin = New System.Windows.Forms.Padding(1)
        Me.PB61.Name = "PB61"
        Me.PB61.Size = New System.Drawing.Size(57, 83)
        Me.PB61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB61.TabIndex = 60
        Me.PB61.TabStop = False
        '
        'PB60
        '
        Me.PB60.BackColor = System.Drawing.Color.Transparent
        Me.PB60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB60.Location = New System.Drawing.Point(178, 575)
        Me.PB60.Margin = New System.Windows.Forms.Padding(1)
        Me.PB60.Name = "PB60"
        Me.PB60.Size = New System.Drawing.Size(57, 83)
        Me.PB60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB60.TabIndex = 59
        Me.PB60.TabStop = False
        '
        'PB59
        '
        Me.PB59.BackColor = System.Drawing.Color.Transparent
        Me.PB59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB59.Location = New System.Drawing.Point(119, 575)
        Me.PB59.Margin = New System.Windows.Forms.Padding(1)
        Me.PB59.Name = "PB59"
        Me.PB59.Size = New System.Drawing.Size(57, 83)
        Me.PB59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB59.TabIndex = 58
        Me.PB59.TabStop = False
        '
        'PB58
        '
        Me.PB58.BackColor = System.Drawing.Color.Transparent
        Me.PB58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB58.Location = New System.Drawing.Point(60, 575)
        Me.PB58.Margin = New System.Windows.Forms.Padding(1)
        Me.PB58.Name = "PB58"
        Me.PB58.Size = New System.Drawing.Size(57, 83)
        Me.PB58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB58.TabIndex = 57
        Me.PB58.TabStop = False
        '
        'PB57
        '
        Me.PB57.BackColor = System.Drawing.Color.Transparent
        Me.PB57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB57.Location = New System.Drawing.Point(1, 575)
        Me.PB57.Margin = New System.Windows.Forms.Padding(1)
        Me.PB57.Name = "PB57"
        Me.PB57.Size = New System.Drawing.Size(57, 83)
        Me.PB57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB57.TabIndex = 56
        Me.PB57.TabStop = False
        '
        'PB56
        '
        Me.PB56.BackColor = System.Drawing.Color.Transparent
        Me.PB56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB56.Location = New System.Drawing.Point(414, 493)
        Me.PB56.Margin = New System.Windows.Forms.Padding(1)
        Me.PB56.Name = "PB56"
        Me.PB56.Size = New System.Drawing.Size(60, 80)
        Me.PB56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB56.TabIndex = 55
        Me.PB56.TabStop = False
        '
        'PB55
        '
        Me.PB55.BackColor = System.Drawing.Color.Transparent
        Me.PB55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB55.Location = New System.Drawing.Point(355, 493)
        Me.PB55.Margin = New System.Windows.Forms.Padding(1)
        Me.PB55.Name = "PB55"
        Me.PB55.Size = New System.Drawing.Size(57, 80)
        Me.PB55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB55.TabIndex = 54
        Me.PB55.TabStop = False
        '
        'PB54
        '
        Me.PB54.BackColor = System.Drawing.Color.Transparent
        Me.PB54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB54.Location = New System.Drawing.Point(296, 493)
        Me.PB54.Margin = New System.Windows.Forms.Padding(1)
        Me.PB54.Name = "PB54"
        Me.PB54.Size = New System.Drawing.Size(57, 80)
        Me.PB54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB54.TabIndex = 53
        Me.PB54.TabStop = False
        '
        'PB53
        '
        Me.PB53.BackColor = System.Drawing.Color.Transparent
        Me.PB53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB53.Location = New System.Drawing.Point(237, 493)
        Me.PB53.Margin = New System.Windows.Forms.Padding(1)
        Me.PB53.Name = "PB53"
        Me.PB53.Size = New System.Drawing.Size(57, 80)
        Me.PB53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB53.TabIndex = 52
        Me.PB53.TabStop = False
        '
        'PB52
        '
        Me.PB52.BackColor = System.Drawing.Color.Transparent
        Me.PB52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB52.Location = New System.Drawing.Point(178, 493)
        Me.PB52.Margin = New System.Windows.Forms.Padding(1)
        Me.PB52.Name = "PB52"
        Me.PB52.Size = New System.Drawing.Size(57, 80)
        Me.PB52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB52.TabIndex = 51
        Me.PB52.TabStop = False
        '
        'PB51
        '
        Me.PB51.BackColor = System.Drawing.Color.Transparent
        Me.PB51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB51.Location = New System.Drawing.Point(119, 493)
        Me.PB51.Margin = New System.Windows.Forms.Padding(1)
        Me.PB51.Name = "PB51"
        Me.PB51.Size = New System.Drawing.Size(57, 80)
        Me.PB51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB51.TabIndex = 50
        Me.PB51.TabStop = False
        '
        'PB50
        '
        Me.PB50.BackColor = System.Drawing.Color.Transparent
        Me.PB50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB50.Location = New System.Drawing.Point(60, 493)
        Me.PB50.Margin = New System.Windows.Forms.Padding(1)
        Me.PB50.Name = "PB50"
        Me.PB50.Size = New System.Drawing.Size(57, 80)
        Me.PB50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB50.TabIndex = 49
        Me.PB50.TabStop = False
        '
        'PB49
        '
        Me.PB49.BackColor = System.Drawing.Color.Transparent
        Me.PB49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB49.Location = New System.Drawing.Point(1, 493)
        Me.PB49.Margin = New System.Windows.Forms.Padding(1)
        Me.PB49.Name = "PB49"
        Me.PB49.Size = New System.Drawing.Size(57, 80)
        Me.PB49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB49.TabIndex = 48
        Me.PB49.TabStop = False
        '
        'PB48
        '
        Me.PB48.BackColor = System.Drawing.Color.Transparent
        Me.PB48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB48.Location = New System.Drawing.Point(414, 411)
        Me.PB48.Margin = New System.Windows.Forms.Padding(1)
        Me.PB48.Name = "PB48"
        Me.PB48.Size = New System.Drawing.Size(60, 80)
        Me.PB48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB48.TabIndex = 47
        Me.PB48.TabStop = False
        '
        'PB47
        '
        Me.PB47.BackColor = System.Drawing.Color.Transparent
        Me.PB47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB47.Location = New System.Drawing.Point(355, 411)
        Me.PB47.Margin = New System.Windows.Forms.Padding(1)
        Me.PB47.Name = "PB47"
        Me.PB47.Size = New System.Drawing.Size(57, 80)
        Me.PB47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB47.TabIndex = 46
        Me.PB47.TabStop = False
        '
        'PB46
        '
        Me.PB46.BackColor = System.Drawing.Color.Transparent
        Me.PB46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB46.Location = New System.Drawing.Point(296, 411)
        Me.PB46.Margin = New System.Windows.Forms.Padding(1)
        Me.PB46.Name = "PB46"
        Me.PB46.Size = New System.Drawing.Size(57, 80)
        Me.PB46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB46.TabIndex = 45
        Me.PB46.TabStop = False
        '
        'PB45
        '
        Me.PB45.BackColor = System.Drawing.Color.Transparent
        Me.PB45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB45.Location = New System.Drawing.Point(237, 411)
        Me.PB45.Margin = New System.Windows.Forms.Padding(1)
        Me.PB45.Name = "PB45"
        Me.PB45.Size = New System.Drawing.Size(57, 80)
        Me.PB45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB45.TabIndex = 44
        Me.PB45.TabStop = False
        '
        'PB44
        '
        Me.PB44.BackColor = System.Drawing.Color.Transparent
        Me.PB44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB44.Location = New System.Drawing.Point(178, 411)
        Me.PB44.Margin = New System.Windows.Forms.Padding(1)
        Me.PB44.Name = "PB44"
        Me.PB44.Size = New System.Drawing.Size(57, 80)
        Me.PB44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB44.TabIndex = 43
        Me.PB44.TabStop = False
        '
        'PB43
        '
        Me.PB43.BackColor = System.Drawing.Color.Transparent
        Me.PB43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB43.Location = New System.Drawing.Point(119, 411)
        Me.PB43.Margin = New System.Windows.Forms.Padding(1)
        Me.PB43.Name = "PB43"
        Me.PB43.Size = New System.Drawing.Size(57, 80)
        Me.PB43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB43.TabIndex = 42
        Me.PB43.TabStop = False
        '
        'PB42
        '
        Me.PB42.BackColor = System.Drawing.Color.Transparent
        Me.PB42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB42.Location = New System.Drawing.Point(60, 411)
        Me.PB42.Margin = New System.Windows.Forms.Padding(1)
        Me.PB42.Name = "PB42"
        Me.PB42.Size = New System.Drawing.Size(57, 80)
        Me.PB42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB42.TabIndex = 41
        Me.PB42.TabStop = False
        '
        'PB41
        '
        Me.PB41.BackColor = System.Drawing.Color.Transparent
        Me.PB41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB41.Location = New System.Drawing.Point(1, 411)
        Me.PB41.Margin = New System.Windows.Forms.Padding(1)
        Me.PB41.Name = "PB41"
        Me.PB41.Size = New System.Drawing.Size(57, 80)
        Me.PB41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB41.TabIndex = 40
        Me.PB41.TabStop = False
        '
        'PB40
        '
        Me.PB40.BackColor = System.Drawing.Color.Transparent
        Me.PB40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB40.Location = New System.Drawing.Point(414, 329)
        Me.PB40.Margin = New System.Windows.Forms.Padding(1)
        Me.PB40.Name = "PB40"
        Me.PB40.Size = New System.Drawing.Size(60, 80)
        Me.PB40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB40.TabIndex = 39
        Me.PB40.TabStop = False
        '
        'PB39
        '
        Me.PB39.BackColor = System.Drawing.Color.Transparent
        Me.PB39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB39.Location = New System.Drawing.Point(355, 329)
        Me.PB39.Margin = New System.Windows.Forms.Padding(1)
        Me.PB39.Name = "PB39"
        Me.PB39.Size = New System.Drawing.Size(57, 80)
        Me.PB39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB39.TabIndex = 38
        Me.PB39.TabStop = False
        '
        'PB38
        '
        Me.PB38.BackColor = System.Drawing.Color.Transparent
        Me.PB38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB38.Location = New System.Drawing.Point(296, 329)
        Me.PB38.Margin = New System.Windows.Forms.Padding(1)
        Me.PB38.Name = "PB38"
        Me.PB38.Size = New System.Drawing.Size(57, 80)
        Me.PB38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB38.TabIndex = 37
        Me.PB38.TabStop = False
        '
        'PB37
        '
        Me.PB37.BackColor = System.Drawing.Color.Transparent
        Me.PB37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB37.Location = New System.Drawing.Point(237, 329)
        Me.PB37.Margin = New System.Windows.Forms.Padding(1)
        Me.PB37.Name = "PB37"
        Me.PB37.Size = New System.Drawing.Size(57, 80)
        Me.PB37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB37.TabIndex = 36
        Me.PB37.TabStop = False
        '
        'PB36
        '
        Me.PB36.BackColor = System.Drawing.Color.Transparent
        Me.PB36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB36.Location = New System.Drawing.Point(178, 329)
        Me.PB36.Margin = New System.Windows.Forms.Padding(1)
        Me.PB36.Name = "PB36"
        Me.PB36.Size = New System.Drawing.Size(57, 80)
        Me.PB36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB36.TabIndex = 35
        Me.PB36.TabStop = False
        '
        'PB35
        '
        Me.PB35.BackColor = System.Drawing.Color.Transparent
        Me.PB35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB35.Location = New System.Drawing.Point(119, 329)
        Me.PB35.Margin = New System.Windows.Forms.Padding(1)
        Me.PB35.Name = "PB35"
        Me.PB35.Size = New System.Drawing.Size(57, 80)
        Me.PB35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB35.TabIndex = 34
        Me.PB35.TabStop = False
        '
        'PB34
        '
        Me.PB34.BackColor = System.Drawing.Color.Transparent
        Me.PB34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB34.Location = New System.Drawing.Point(60, 329)
        Me.PB34.Margin = New System.Windows.Forms.Padding(1)
        Me.PB34.Name = "PB34"
        Me.PB34.Size = New System.Drawing.Size(57, 80)
        Me.PB34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB34.TabIndex = 33
        Me.PB34.TabStop = False
        '
        'PB33
        '
        Me.PB33.BackColor = System.Drawing.Color.Transparent
        Me.PB33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB33.Location = New System.Drawing.Point(1, 329)
        Me.PB33.Margin = New System.Windows.Forms.Padding(1)
        Me.PB33.Name = "PB33"
        Me.PB33.Size = New System.Drawing.Size(57, 80)
        Me.PB33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB33.TabIndex = 32
        Me.PB33.TabStop = False
        '
        'PB32
        '
        Me.PB32.BackColor = System.Drawing.Color.Transparent
        Me.PB32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB32.Location = New System.Drawing.Point(414, 247)
        Me.PB32.Margin = New System.Windows.Forms.Padding(1)
        Me.PB32.Name = "PB32"
        Me.PB32.Size = New System.Drawing.Size(60, 80)
        Me.PB32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB32.TabIndex = 31
        Me.PB32.TabStop = False
        '
        'PB31
        '
        Me.PB31.BackColor = System.Drawing.Color.Transparent
        Me.PB31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB31.Location = New System.Drawing.Point(355, 247)
        Me.PB31.Margin = New System.Windows.Forms.Padding(1)
        Me.PB31.Name = "PB31"
        Me.PB31.Size = New System.Drawing.Size(57, 80)
        Me.PB31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB31.TabIndex = 30
        Me.PB31.TabStop = False
        '
        'PB30
        '
        Me.PB30.BackColor = System.Drawing.Color.Transparent
        Me.PB30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB30.Location = New System.Drawing.Point(296, 247)
        Me.PB30.Margin = New System.Windows.Forms.Padding(1)
        Me.PB30.Name = "PB30"
        Me.PB30.Size = New System.Drawing.Size(57, 80)
        Me.PB30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB30.TabIndex = 29
        Me.PB30.TabStop = False
        '
        'PB29
        '
        Me.PB29.BackColor = System.Drawing.Color.Transparent
        Me.PB29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB29.Location = New System.Drawing.Point(237, 247)
        Me.PB29.Margin = New System.Windows.Forms.Padding(1)
        Me.PB29.Name = "PB29"
        Me.PB29.Size = New System.Drawing.Size(57, 80)
        Me.PB29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB29.TabIndex = 28
        Me.PB29.TabStop = False
        '
        'PB28
        '
        Me.PB28.BackColor = System.Drawing.Color.Transparent
        Me.PB28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB28.Location = New System.Drawing.Point(178, 247)
        Me.PB28.Margin = New System.Windows.Forms.Padding(1)
        Me.PB28.Name = "PB28"
        Me.PB28.Size = New System.Drawing.Size(57, 80)
        Me.PB28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB28.TabIndex = 27
        Me.PB28.TabStop = False
        '
        'PB27
        '
        Me.PB27.BackColor = System.Drawing.Color.Transparent
        Me.PB27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB27.Location = New System.Drawing.Point(119, 247)
        Me.PB27.Margin = New System.Windows.Forms.Padding(1)
        Me.PB27.Name = "PB27"
        Me.PB27.Size = New System.Drawing.Size(57, 80)
        Me.PB27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB27.TabIndex = 26
        Me.PB27.TabStop = False
        '
        'PB26
        '
        Me.PB26.BackColor = System.Drawing.Color.Transparent
        Me.PB26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB26.Location = New System.Drawing.Point(60, 247)
        Me.PB26.Margin = New System.Windows.Forms.Padding(1)
        Me.PB26.Name = "PB26"
        Me.PB26.Size = New System.Drawing.Size(57, 80)
        Me.PB26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB26.TabIndex = 25
        Me.PB26.TabStop = False
        '
        'PB25
        '
        Me.PB25.BackColor = System.Drawing.Color.Transparent
        Me.PB25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB25.Location = New System.Drawing.Point(1, 247)
        Me.PB25.Margin = New System.Windows.Forms.Padding(1)
        Me.PB25.Name = "PB25"
        Me.PB25.Size = New System.Drawing.Size(57, 80)
        Me.PB25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB25.TabIndex = 24
        Me.PB25.TabStop = False
        '
        'PB24
        '
        Me.PB24.BackColor = System.Drawing.Color.Transparent
        Me.PB24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
    End Sub
End Class
