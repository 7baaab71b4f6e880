Partial Class BuS
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuS))
        Me.PB24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB24.Location = New System.Drawing.Point(414, 165)
        Me.PB24.Margin = New System.Windows.Forms.Padding(1)
        Me.PB24.Name = "PB24"
        Me.PB24.Size = New System.Drawing.Size(60, 80)
        Me.PB24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB24.TabIndex = 23
        Me.PB24.TabStop = False
        '
        'PB23
        '
        Me.PB23.BackColor = System.Drawing.Color.Transparent
        Me.PB23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB23.Location = New System.Drawing.Point(355, 165)
        Me.PB23.Margin = New System.Windows.Forms.Padding(1)
        Me.PB23.Name = "PB23"
        Me.PB23.Size = New System.Drawing.Size(57, 80)
        Me.PB23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB23.TabIndex = 22
        Me.PB23.TabStop = False
        '
        'PB22
        '
        Me.PB22.BackColor = System.Drawing.Color.Transparent
        Me.PB22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB22.Location = New System.Drawing.Point(296, 165)
        Me.PB22.Margin = New System.Windows.Forms.Padding(1)
        Me.PB22.Name = "PB22"
        Me.PB22.Size = New System.Drawing.Size(57, 80)
        Me.PB22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB22.TabIndex = 21
        Me.PB22.TabStop = False
        '
        'PB21
        '
        Me.PB21.BackColor = System.Drawing.Color.Transparent
        Me.PB21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB21.Location = New System.Drawing.Point(237, 165)
        Me.PB21.Margin = New System.Windows.Forms.Padding(1)
        Me.PB21.Name = "PB21"
        Me.PB21.Size = New System.Drawing.Size(57, 80)
        Me.PB21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB21.TabIndex = 20
        Me.PB21.TabStop = False
        '
        'PB20
        '
        Me.PB20.BackColor = System.Drawing.Color.Transparent
        Me.PB20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB20.Location = New System.Drawing.Point(178, 165)
        Me.PB20.Margin = New System.Windows.Forms.Padding(1)
        Me.PB20.Name = "PB20"
        Me.PB20.Size = New System.Drawing.Size(57, 80)
        Me.PB20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB20.TabIndex = 19
        Me.PB20.TabStop = False
        '
        'PB19
        '
        Me.PB19.BackColor = System.Drawing.Color.Transparent
        Me.PB19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB19.Location = New System.Drawing.Point(119, 165)
        Me.PB19.Margin = New System.Windows.Forms.Padding(1)
        Me.PB19.Name = "PB19"
        Me.PB19.Size = New System.Drawing.Size(57, 80)
        Me.PB19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB19.TabIndex = 18
        Me.PB19.TabStop = False
        '
        'PB18
        '
        Me.PB18.BackColor = System.Drawing.Color.Transparent
        Me.PB18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB18.Location = New System.Drawing.Point(60, 165)
        Me.PB18.Margin = New System.Windows.Forms.Padding(1)
        Me.PB18.Name = "PB18"
        Me.PB18.Size = New System.Drawing.Size(57, 80)
        Me.PB18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB18.TabIndex = 17
        Me.PB18.TabStop = False
        '
        'PB17
        '
        Me.PB17.BackColor = System.Drawing.Color.Transparent
        Me.PB17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB17.Location = New System.Drawing.Point(1, 165)
        Me.PB17.Margin = New System.Windows.Forms.Padding(1)
        Me.PB17.Name = "PB17"
        Me.PB17.Size = New System.Drawing.Size(57, 80)
        Me.PB17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB17.TabIndex = 16
        Me.PB17.TabStop = False
        '
        'PB16
        '
        Me.PB16.BackColor = System.Drawing.Color.Transparent
        Me.PB16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB16.Location = New System.Drawing.Point(414, 83)
        Me.PB16.Margin = New System.Windows.Forms.Padding(1)
        Me.PB16.Name = "PB16"
        Me.PB16.Size = New System.Drawing.Size(60, 80)
        Me.PB16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB16.TabIndex = 15
        Me.PB16.TabStop = False
        '
        'PB15
        '
        Me.PB15.BackColor = System.Drawing.Color.Transparent
        Me.PB15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB15.Location = New System.Drawing.Point(355, 83)
        Me.PB15.Margin = New System.Windows.Forms.Padding(1)
        Me.PB15.Name = "PB15"
        Me.PB15.Size = New System.Drawing.Size(57, 80)
        Me.PB15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB15.TabIndex = 14
        Me.PB15.TabStop = False
        '
        'PB14
        '
        Me.PB14.BackColor = System.Drawing.Color.Transparent
        Me.PB14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB14.Location = New System.Drawing.Point(296, 83)
        Me.PB14.Margin = New System.Windows.Forms.Padding(1)
        Me.PB14.Name = "PB14"
        Me.PB14.Size = New System.Drawing.Size(57, 80)
        Me.PB14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB14.TabIndex = 13
        Me.PB14.TabStop = False
        '
        'PB13
        '
        Me.PB13.BackColor = System.Drawing.Color.Transparent
        Me.PB13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB13.Location = New System.Drawing.Point(237, 83)
        Me.PB13.Margin = New System.Windows.Forms.Padding(1)
        Me.PB13.Name = "PB13"
        Me.PB13.Size = New System.Drawing.Size(57, 80)
        Me.PB13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB13.TabIndex = 12
        Me.PB13.TabStop = False
        '
        'PB12
        '
        Me.PB12.BackColor = System.Drawing.Color.Transparent
        Me.PB12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB12.Location = New System.Drawing.Point(178, 83)
        Me.PB12.Margin = New System.Windows.Forms.Padding(1)
        Me.PB12.Name = "PB12"
        Me.PB12.Size = New System.Drawing.Size(57, 80)
        Me.PB12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB12.TabIndex = 11
        Me.PB12.TabStop = False
        '
        'PB11
        '
        Me.PB11.BackColor = System.Drawing.Color.Transparent
        Me.PB11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB11.Location = New System.Drawing.Point(119, 83)
        Me.PB11.Margin = New System.Windows.Forms.Padding(1)
        Me.PB11.Name = "PB11"
        Me.PB11.Size = New System.Drawing.Size(57, 80)
        Me.PB11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB11.TabIndex = 10
        Me.PB11.TabStop = False
        '
        'PB10
        '
        Me.PB10.BackColor = System.Drawing.Color.Transparent
        Me.PB10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB10.Location = New System.Drawing.Point(60, 83)
        Me.PB10.Margin = New System.Windows.Forms.Padding(1)
        Me.PB10.Name = "PB10"
        Me.PB10.Size = New System.Drawing.Size(57, 80)
        Me.PB10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB10.TabIndex = 9
        Me.PB10.TabStop = False
        '
        'PB9
        '
        Me.PB9.BackColor = System.Drawing.Color.Transparent
        Me.PB9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB9.Location = New System.Drawing.Point(1, 83)
        Me.PB9.Margin = New System.Windows.Forms.Padding(1)
        Me.PB9.Name = "PB9"
        Me.PB9.Size = New System.Drawing.Size(57, 80)
        Me.PB9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB9.TabIndex = 8
        Me.PB9.TabStop = False
        '
        'PB8
        '
        Me.PB8.BackColor = System.Drawing.Color.Transparent
        Me.PB8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB8.Location = New System.Drawing.Point(414, 1)
        Me.PB8.Margin = New System.Windows.Forms.Padding(1)
        Me.PB8.Name = "PB8"
        Me.PB8.Size = New System.Drawing.Size(60, 80)
        Me.PB8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB8.TabIndex = 7
        Me.PB8.TabStop = False
        '
        'PB7
        '
        Me.PB7.BackColor = System.Drawing.Color.Transparent
        Me.PB7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB7.Location = New System.Drawing.Point(355, 1)
        Me.PB7.Margin = New System.Windows.Forms.Padding(1)
        Me.PB7.Name = "PB7"
        Me.PB7.Size = New System.Drawing.Size(57, 80)
        Me.PB7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB7.TabIndex = 6
        Me.PB7.TabStop = False
        '
        'PB6
        '
        Me.PB6.BackColor = System.Drawing.Color.Transparent
        Me.PB6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB6.Location = New System.Drawing.Point(296, 1)
        Me.PB6.Margin = New System.Windows.Forms.Padding(1)
        Me.PB6.Name = "PB6"
        Me.PB6.Size = New System.Drawing.Size(57, 80)
        Me.PB6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB6.TabIndex = 5
        Me.PB6.TabStop = False
        '
        'PB5
        '
        Me.PB5.BackColor = System.Drawing.Color.Transparent
        Me.PB5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB5.Location = New System.Drawing.Point(237, 1)
        Me.PB5.Margin = New System.Windows.Forms.Padding(1)
        Me.PB5.Name = "PB5"
        Me.PB5.Size = New System.Drawing.Size(57, 80)
        Me.PB5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB5.TabIndex = 4
        Me.PB5.TabStop = False
        '
        'PB4
        '
        Me.PB4.BackColor = System.Drawing.Color.Transparent
        Me.PB4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB4.Location = New System.Drawing.Point(178, 1)
        Me.PB4.Margin = New System.Windows.Forms.Padding(1)
        Me.PB4.Name = "PB4"
        Me.PB4.Size = New System.Drawing.Size(57, 80)
        Me.PB4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB4.TabIndex = 3
        Me.PB4.TabStop = False
        '
        'PB3
        '
        Me.PB3.BackColor = System.Drawing.Color.Transparent
        Me.PB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB3.Location = New System.Drawing.Point(119, 1)
        Me.PB3.Margin = New System.Windows.Forms.Padding(1)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(57, 80)
        Me.PB3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB3.TabIndex = 2
        Me.PB3.TabStop = False
        '
        'PB2
        '
        Me.PB2.BackColor = System.Drawing.Color.Transparent
        Me.PB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB2.Location = New System.Drawing.Point(60, 1)
        Me.PB2.Margin = New System.Windows.Forms.Padding(1)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(57, 80)
        Me.PB2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB2.TabIndex = 1
        Me.PB2.TabStop = False
        '
        'PB1
        '
        Me.PB1.BackColor = System.Drawing.Color.Transparent
        Me.PB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB1.Location = New System.Drawing.Point(1, 1)
        Me.PB1.Margin = New System.Windows.Forms.Padding(1)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(57, 80)
        Me.PB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB1.TabIndex = 0
        Me.PB1.TabStop = False
        '
        'SLD_InfoText
        '
        Me.SLD_InfoText.AutoSize = True
        Me.SLD_InfoText.BackColor = System.Drawing.SystemColors.Info
        Me.SLD_InfoText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLD_InfoText.Location = New System.Drawing.Point(12, 9)
        Me.SLD_InfoText.Name = "SLD_InfoText"
        Me.SLD_InfoText.Size = New System.Drawing.Size(0, 16)
        Me.SLD_InfoText.TabIndex = 44
        Me.SLD_InfoText.Visible = False
        '
        'mnuTS
        '
        Me.mnuTS.AutoSize = False
        Me.mnuTS.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.mnuTS.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.mnuTS.GripMargin = New System.Windows.Forms.Padding(0)
        Me.mnuTS.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.mnuTS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTsErw, Me.mnuTsFix, Me.mnuTsAus, Me.mnuTsMax, Me.mnuTsMin, Me.mnuTsHilf, Me.mnuTsInf, Me.mnuTsText, Me.mnuTsEin, Me.mnuTsOK, Me.mnuTsOnlineBil, Me.mnuTsAttListe, Me.mnuTsNeu, Me.mnuTsBereinig, Me.mnuTsSVL, Me.mnuTsSNL, Me.mnuTsDemo})
        Me.mnuTS.Location = New System.Drawing.Point(0, 663)
        Me.mnuTS.Name = "mnuTS"
        Me.mnuTS.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.mnuTS.Size = New System.Drawing.Size(924, 25)
        Me.mnuTS.TabIndex = 46
        '
        'mnuTsErw
        '
        Me.mnuTsErw.CheckOnClick = True
        Me.mnuTsErw.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsErw.Image = My.Resources.Resources.mnuTsErw1
        Me.mnuTsErw.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsErw.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsErw.Name = "mnuTsErw"
        Me.mnuTsErw.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsFix
        '
        Me.mnuTsFix.CheckOnClick = True
        Me.mnuTsFix.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsFix.Image = My.Resources.Resources.mnuTsFix0
        Me.mnuTsFix.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsFix.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsFix.Name = "mnuTsFix"
        Me.mnuTsFix.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsAus
        '
        Me.mnuTsAus.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsAus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsAus.Image = My.Resources.Resources.mnuTsAus
        Me.mnuTsAus.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsAus.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsAus.Name = "mnuTsAus"
        Me.mnuTsAus.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsMax
        '
        Me.mnuTsMax.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsMax.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsMax.Image = My.Resources.Resources.mnuTsMax0
        Me.mnuTsMax.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsMax.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsMax.Name = "mnuTsMax"
        Me.mnuTsMax.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsMin
        '
        Me.mnuTsMin.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsMin.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsMin.Image = My.Resources.Resources.mnuTsMin
        Me.mnuTsMin.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsMin.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsMin.Name = "mnuTsMin"
        Me.mnuTsMin.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsHilf
        '
        Me.mnuTsHilf.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsHilf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsHilf.Image = My.Resources.Resources.mnuTsHil
        Me.mnuTsHilf.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsHilf.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsHilf.Name = "mnuTsHilf"
        Me.mnuTsHilf.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsInf
        '
        Me.mnuTsInf.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsInf.CheckOnClick = True
        Me.mnuTsInf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsInf.Image = My.Resources.Resources.mnuTsInf
        Me.mnuTsInf.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsInf.Margin = New System.Windows.Forms.Padding(2, 2, 40, 2)
        Me.mnuTsInf.Name = "mnuTsInf"
        Me.mnuTsInf.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsText
        '
        Me.mnuTsText.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsText.CheckOnClick = True
        Me.mnuTsText.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsText.Image = My.Resources.Resources.mnuTsHText
        Me.mnuTsText.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsText.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsText.Name = "mnuTsText"
        Me.mnuTsText.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsEin
        '
        Me.mnuTsEin.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsEin.CheckOnClick = True
        Me.mnuTsEin.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsEin.Image = My.Resources.Resources.mnuTsEin
        Me.mnuTsEin.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsEin.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsEin.Name = "mnuTsEin"
        Me.mnuTsEin.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsOK
        '
        Me.mnuTsOK.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsOK.Image = My.Resources.Resources.mnuTsOK
        Me.mnuTsOK.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsOK.Margin = New System.Windows.Forms.Padding(15, 2, 2, 2)
        Me.mnuTsOK.Name = "mnuTsOK"
        Me.mnuTsOK.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsOnlineBil
        '
        Me.mnuTsOnlineBil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsOnlineBil.Image = My.Resources.Resources.mnuTsOnlBib
        Me.mnuTsOnlineBil.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsOnlineBil.Margin = New System.Windows.Forms.Padding(15, 2, 2, 2)
        Me.mnuTsOnlineBil.Name = "mnuTsOnlineBil"
        Me.mnuTsOnlineBil.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsAttListe
        '
        Me.mnuTsAttListe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsAttListe.Image = My.Resources.Resources.mnuTsAttListe
        Me.mnuTsAttListe.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsAttListe.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsAttListe.Name = "mnuTsAttListe"
        Me.mnuTsAttListe.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsNeu
        '
        Me.mnuTsNeu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsNeu.Image = My.Resources.Resources.mnuTsNeu
        Me.mnuTsNeu.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsNeu.Margin = New System.Windows.Forms.Padding(15, 2, 2, 2)
        Me.mnuTsNeu.Name = "mnuTsNeu"
        Me.mnuTsNeu.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsBereinig
        '
        Me.mnuTsBereinig.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsBereinig.Image = My.Resources.Resources.mnuTsBereinig
        Me.mnuTsBereinig.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsBereinig.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTsBereinig.Name = "mnuTsBereinig"
        Me.mnuTsBereinig.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTsSVL
        '
        Me.mnuTsSVL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mnuTsSVL.DropDownWidth = 300
        Me.mnuTsSVL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnuTsSVL.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuTsSVL.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.mnuTsSVL.MaxDropDownItems = 20
        Me.mnuTsSVL.Name = "mnuTsSVL"
        Me.mnuTsSVL.Size = New System.Drawing.Size(150, 25)
        '
        'mnuTsSNL
        '
        Me.mnuTsSNL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mnuTsSNL.DropDownWidth = 300
        Me.mnuTsSNL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mnuTsSNL.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuTsSNL.Margin = New System.Windows.Forms.Padding(0)
        Me.mnuTsSNL.MaxDropDownItems = 20
        Me.mnuTsSNL.Name = "mnuTsSNL"
        Me.mnuTsSNL.Size = New System.Drawing.Size(150, 25)
        '
        'mnuTsDemo
        '
        Me.mnuTsDemo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsDemo.CheckOnClick = True
        Me.mnuTsDemo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuTsDemo.ForeColor = System.Drawing.Color.Black
        Me.mnuTsDemo.Image = My.Resources.Resources.mnuRegistrierung
        Me.mnuTsDemo.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTsDemo.Margin = New System.Windows.Forms.Padding(0)
        Me.mnuTsDemo.Name = "mnuTsDemo"
        Me.mnuTsDemo.Size = New System.Drawing.Size(23, 25)
        '
        'TimerTooltipDia
        '
        Me.TimerTooltipDia.Interval = 500
        '
        'BuS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(924, 688)
        Me.Controls.Add(Me.SLD_InfoText)
        Me.Controls.Add(Me.SC1)
        Me.Controls.Add(Me.mnuTS)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(350, 200)
        Me.Name = Key
        Me.Text = Key
        CType(Me.SNL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuSNL.ResumeLayout(False)
        Me.InfoEditPanel.ResumeLayout(False)
        Me.InfoEditPanel.PerformLayout()
        Me.mnuTe.ResumeLayout(False)
        Me.mnuTe.PerformLayout()
        CType(Me.LG_Wert, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LG.ResumeLayout(False)
        CType(Me.SVL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuSVL.ResumeLayout(False)
        Me.SC2.Panel1.ResumeLayout(False)
        Me.SC2.Panel2.ResumeLayout(False)
        CType(Me.SC2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SC2.ResumeLayout(False)
        Me.EinTabPanel.ResumeLayout(False)
        Me.Einstellung.ResumeLayout(False)
        Me.EinSprache.ResumeLayout(False)
        Me.EinCAD.ResumeLayout(False)
        CType(Me.ScaleW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EinDia.ResumeLayout(False)
        CType(Me.DIA_AnzeigeFarbeFrei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIA_AnzeigeFarbeBelegt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EinListen.ResumeLayout(False)
        Me.EinProgn.ResumeLayout(False)
        Me.EinUpdate.ResumeLayout(False)
        Me.InfoPanel.ResumeLayout(False)
        Me.InfoPanel.PerformLayout()
        Me.RegPanel.ResumeLayout(False)
        Me.RegPanel.PerformLayout()
        Me.mnuDia.ResumeLayout(False)
        Me.SC1.Panel1.ResumeLayout(False)
        Me.SC1.Panel2.ResumeLayout(False)
        CType(Me.SC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SC1.ResumeLayout(False)
        Me.SLD.ResumeLayout(False)
        CType(Me.PB64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuTS.ResumeLayout(False)
        Me.mnuTS.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
