Partial Class BuS
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Mono hebt beim Löschen der Listen die Auswahl auf; die Ereignisse sollen dann nichts mehr tun.
        aktuall = False
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SNL = New System.Windows.Forms.DataGridView
        Me.mnuSNL = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuListeNeueSeiteErstellen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuListeUmbenennen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuListeSeiteLöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.InfoEditTeileMaß = New System.Windows.Forms.TextBox
        Me.InfoEditPanel = New System.Windows.Forms.Panel
        Me.InfoEditTeileNr = New System.Windows.Forms.TextBox
        Me.InfoEditTeileNrT = New System.Windows.Forms.Label
        Me.InfoEditTeileMaßT = New System.Windows.Forms.Label
        Me.InfoEditTeileText = New System.Windows.Forms.TextBox
        Me.InfoEdit_TextT = New System.Windows.Forms.Label
        Me.LG_Wert = New System.Windows.Forms.NumericUpDown
        Me.LG = New System.Windows.Forms.Panel
        Me.LG_Text = New System.Windows.Forms.Label
        Me.LG_Messen = New System.Windows.Forms.Button
        Me.SVL_Pfad = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SVL_Bezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SVL = New System.Windows.Forms.DataGridView
        Me.SVL_SNgewählt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mnuSVL = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuSVLhinzu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSVLlöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.SC2 = New System.Windows.Forms.SplitContainer
        Me.mnuDia = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuDiaEinfügen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDiaErstellen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDiaLöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDiaS0 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDiaZoom = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SLD_InfoText = New System.Windows.Forms.Label
        Me.mnuTS = New System.Windows.Forms.ToolStrip
        Me.mnuTsErw = New System.Windows.Forms.ToolStripButton
        Me.mnuTsFix = New System.Windows.Forms.ToolStripButton
        Me.mnuTsAus = New System.Windows.Forms.ToolStripButton
        Me.mnuTsHilf = New System.Windows.Forms.ToolStripButton
        Me.mnuTsMin = New System.Windows.Forms.ToolStripButton
        Me.mnuTsEin = New System.Windows.Forms.ToolStripButton
        Me.mnuTsInf = New System.Windows.Forms.ToolStripButton
        Me.SLD = New System.Windows.Forms.TableLayoutPanel
        Me.mnuTsDemo = New System.Windows.Forms.ToolStripButton
        Me.mnuTsMax = New System.Windows.Forms.ToolStripButton
        Me.mnuTsText = New System.Windows.Forms.ToolStripButton
        Me.mnuTe = New System.Windows.Forms.ToolStrip
        Me.mnuTeNext = New System.Windows.Forms.ToolStripButton
        Me.mnuTeBack = New System.Windows.Forms.ToolStripButton
        Me.mnuTeSichern = New System.Windows.Forms.ToolStripButton
        Me.mnuTeLöschen = New System.Windows.Forms.ToolStripButton
        Me.mnuTeRefListe = New System.Windows.Forms.ToolStripButton
        Me.Sprache_D = New System.Windows.Forms.RadioButton
        Me.Sprache_E = New System.Windows.Forms.RadioButton
        Me.CAD_Layer0Ein = New System.Windows.Forms.CheckBox
        Me.InsUnitsT = New System.Windows.Forms.Label
        Me.DIA_InfoEinAus = New System.Windows.Forms.CheckBox
        Me.DIA_HintergrundFarbeBelegt = New System.Windows.Forms.Button
        Me.DIA_AnzeigeFarbeFrei = New System.Windows.Forms.PictureBox
        Me.DIA_HintergrundFarbeFrei = New System.Windows.Forms.Button
        Me.DIA_AnzeigeFarbeBelegt = New System.Windows.Forms.PictureBox
        Me.LVN_PfadSpalteEin = New System.Windows.Forms.CheckBox
        Me.LSN_ErweiterteSpaltenEin = New System.Windows.Forms.CheckBox
        Me.PgFensterVordergrund = New System.Windows.Forms.CheckBox
        Me.InsUnits = New System.Windows.Forms.ComboBox
        Me.TimerWerbung = New System.Windows.Forms.Timer(Me.components)
        Me.CAD_VL2 = New System.Windows.Forms.ComboBox
        Me.mnuTeKopieren = New System.Windows.Forms.ToolStripButton
        Me.mnuTeEinfügen = New System.Windows.Forms.ToolStripButton
        Me.TimerTooltipDia = New System.Windows.Forms.Timer(Me.components)
        Me.Einstellung = New System.Windows.Forms.TabControl
        Me.EinCAD = New System.Windows.Forms.TabPage
        Me.EinSprache = New System.Windows.Forms.TabPage
        Me.EinDia = New System.Windows.Forms.TabPage
        Me.EinListen = New System.Windows.Forms.TabPage
        Me.EinProgn = New System.Windows.Forms.TabPage
        Me.EinTabPanel = New System.Windows.Forms.Panel
        Me.SC1 = New System.Windows.Forms.SplitContainer
        Me.mnuDiaÖffnen = New System.Windows.Forms.ToolStripMenuItem
        Me.PB1 = New System.Windows.Forms.PictureBox
        Me.PB64 = New System.Windows.Forms.PictureBox
        Me.PB63 = New System.Windows.Forms.PictureBox
        Me.PB62 = New System.Windows.Forms.PictureBox
        Me.PB61 = New System.Windows.Forms.PictureBox
        Me.PB60 = New System.Windows.Forms.PictureBox
        Me.PB59 = New System.Windows.Forms.PictureBox
        Me.PB58 = New System.Windows.Forms.PictureBox
        Me.PB57 = New System.Windows.Forms.PictureBox
        Me.PB56 = New System.Windows.Forms.PictureBox
        Me.PB55 = New System.Windows.Forms.PictureBox
        Me.PB54 = New System.Windows.Forms.PictureBox
        Me.PB53 = New System.Windows.Forms.PictureBox
        Me.PB52 = New System.Windows.Forms.PictureBox
        Me.PB51 = New System.Windows.Forms.PictureBox
        Me.PB50 = New System.Windows.Forms.PictureBox
        Me.PB49 = New System.Windows.Forms.PictureBox
        Me.PB48 = New System.Windows.Forms.PictureBox
        Me.PB47 = New System.Windows.Forms.PictureBox
        Me.PB46 = New System.Windows.Forms.PictureBox
        Me.PB45 = New System.Windows.Forms.PictureBox
        Me.PB44 = New System.Windows.Forms.PictureBox
        Me.PB43 = New System.Windows.Forms.PictureBox
        Me.PB42 = New System.Windows.Forms.PictureBox
        Me.PB41 = New System.Windows.Forms.PictureBox
        Me.PB40 = New System.Windows.Forms.PictureBox
        Me.PB39 = New System.Windows.Forms.PictureBox
        Me.PB38 = New System.Windows.Forms.PictureBox
        Me.PB37 = New System.Windows.Forms.PictureBox
        Me.PB36 = New System.Windows.Forms.PictureBox
        Me.PB35 = New System.Windows.Forms.PictureBox
        Me.PB34 = New System.Windows.Forms.PictureBox
        Me.PB33 = New System.Windows.Forms.PictureBox
        Me.PB32 = New System.Windows.Forms.PictureBox
        Me.PB31 = New System.Windows.Forms.PictureBox
        Me.PB30 = New System.Windows.Forms.PictureBox
        Me.PB29 = New System.Windows.Forms.PictureBox
        Me.PB28 = New System.Windows.Forms.PictureBox
        Me.PB27 = New System.Windows.Forms.PictureBox
        Me.PB26 = New System.Windows.Forms.PictureBox
        Me.PB25 = New System.Windows.Forms.PictureBox
        Me.PB24 = New System.Windows.Forms.PictureBox
        Me.PB23 = New System.Windows.Forms.PictureBox
        Me.PB22 = New System.Windows.Forms.PictureBox
        Me.PB21 = New System.Windows.Forms.PictureBox
        Me.PB20 = New System.Windows.Forms.PictureBox
        Me.PB19 = New System.Windows.Forms.PictureBox
        Me.PB18 = New System.Windows.Forms.PictureBox
        Me.PB17 = New System.Windows.Forms.PictureBox
        Me.PB16 = New System.Windows.Forms.PictureBox
        Me.PB15 = New System.Windows.Forms.PictureBox
        Me.PB14 = New System.Windows.Forms.PictureBox
        Me.PB13 = New System.Windows.Forms.PictureBox
        Me.PB12 = New System.Windows.Forms.PictureBox
        Me.PB11 = New System.Windows.Forms.PictureBox
        Me.PB10 = New System.Windows.Forms.PictureBox
        Me.PB9 = New System.Windows.Forms.PictureBox
        Me.PB8 = New System.Windows.Forms.PictureBox
        Me.PB7 = New System.Windows.Forms.PictureBox
        Me.PB6 = New System.Windows.Forms.PictureBox
        Me.PB5 = New System.Windows.Forms.PictureBox
        Me.PB4 = New System.Windows.Forms.PictureBox
        Me.PB3 = New System.Windows.Forms.PictureBox
        Me.PB2 = New System.Windows.Forms.PictureBox
        Me.mnuTsOK = New System.Windows.Forms.ToolStripButton
        Me.InfoPanel = New System.Windows.Forms.Panel
        Me.InfoBeschreibung = New System.Windows.Forms.TextBox
        Me.Hinweis = New System.Windows.Forms.Label
        Me.CAD_Start = New System.Windows.Forms.Button
        Me.CAD_AttEditAnzeigen = New System.Windows.Forms.CheckBox
        Me.DIA_BilderVerschieben = New System.Windows.Forms.CheckBox
        Me.PgBeimStartPrüfen = New System.Windows.Forms.CheckBox
        Me.mnuTsSVL = New System.Windows.Forms.ToolStripComboBox
        Me.mnuTsSNL = New System.Windows.Forms.ToolStripComboBox
        Me.CAD_Menü = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RegPanel = New System.Windows.Forms.Panel
        Me.regRegCodeW = New System.Windows.Forms.TextBox
        Me.regRegCodeT = New System.Windows.Forms.Label
        Me.regRegB = New System.Windows.Forms.Button
        Me.regAngB = New System.Windows.Forms.Button
        Me.regAkaB = New System.Windows.Forms.Button
        Me.regAkCodeW = New System.Windows.Forms.TextBox
        Me.regAnCodeW = New System.Windows.Forms.TextBox
        Me.regBemW = New System.Windows.Forms.TextBox
        Me.regHaendlerW = New System.Windows.Forms.ComboBox
        Me.regAnredeW = New System.Windows.Forms.TextBox
        Me.regStrasseW = New System.Windows.Forms.TextBox
        Me.regNamenW = New System.Windows.Forms.TextBox
        Me.regVornamenW = New System.Windows.Forms.TextBox
        Me.regFirmaW = New System.Windows.Forms.TextBox
        Me.regPzlW = New System.Windows.Forms.TextBox
        Me.regEmailW = New System.Windows.Forms.TextBox
        Me.regOrtW = New System.Windows.Forms.TextBox
        Me.regLandW = New System.Windows.Forms.TextBox
        Me.regFirmaT = New System.Windows.Forms.Label
        Me.regBemT = New System.Windows.Forms.Label
        Me.regAnredeT = New System.Windows.Forms.Label
        Me.regHaendlerT = New System.Windows.Forms.Label
        Me.regNamenT = New System.Windows.Forms.Label
        Me.regStrasseT = New System.Windows.Forms.Label
        Me.regVornamenT = New System.Windows.Forms.Label
        Me.regAkCodeT = New System.Windows.Forms.Label
        Me.regPlzT = New System.Windows.Forms.Label
        Me.regAnCodeT = New System.Windows.Forms.Label
        Me.regOrtT = New System.Windows.Forms.Label
        Me.regEmailT = New System.Windows.Forms.Label
        Me.regLandT = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.SNL_SP1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNL_SP7 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SNL_SP2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SNL_SP3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SNL_SP4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SNL_SP9 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.SNL_SP5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNL_SP6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNL_SP8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mnuListeSeiteS1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuListeSeiteÖffnen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSVLts1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSVLöffnen = New System.Windows.Forms.ToolStripMenuItem
        Me.EinUpdate = New System.Windows.Forms.TabPage
        Me.UpdateBeschreibung = New System.Windows.Forms.WebBrowser
        Me.ScaleW = New System.Windows.Forms.NumericUpDown
        Me.ScaleT = New System.Windows.Forms.Label
        Me.InsUnitsAK = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.mnuSVLStandard = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSVLNurAktuelle = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSVLts2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDiaS1 = New System.Windows.Forms.ToolStripSeparator
        Me.nmuDiaHilfe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSVLts3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSVLhilfe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuListeSeiteHilfe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeite1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeite2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeite3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeite4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeite5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeite6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeite7 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeite8 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeiteOpD = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeiteOpE = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeiteOpL = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeiteOpF = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeiteOpX = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuListeSeiteS3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSVLpfad = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSVLts4 = New System.Windows.Forms.ToolStripSeparator
        Me.UpdatePrüfen = New System.Windows.Forms.CheckBox
        Me.UpdateDatenEinmalPrüfen = New System.Windows.Forms.Button
        Me.mnuSVLoBibi = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSVLts0 = New System.Windows.Forms.ToolStripSeparator
        Me.StartOnlineBibliothek = New System.Windows.Forms.Button
        Me.PgButtonSOBAnzeigen = New System.Windows.Forms.CheckBox
        Me.mnuTsAttListe = New System.Windows.Forms.ToolStripButton
        Me.CAD_AttinVor = New System.Windows.Forms.CheckBox
        Me.mnuAlleSpaltenEin = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuListeSeiteS4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTsNeu = New System.Windows.Forms.ToolStripButton
        Me.mnuTsBereinig = New System.Windows.Forms.ToolStripButton
        Me.mnuTsOnlineBil = New System.Windows.Forms.ToolStripButton
        Me.CAD_T2 = New System.Windows.Forms.Label
        CType(Me.SNL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuSNL.SuspendLayout()
        Me.InfoEditPanel.SuspendLayout()
        Me.mnuTe.SuspendLayout()
        CType(Me.LG_Wert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LG.SuspendLayout()
        CType(Me.SVL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuSVL.SuspendLayout()
        CType(Me.SC2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SC2.Panel1.SuspendLayout()
        Me.SC2.Panel2.SuspendLayout()
        Me.SC2.SuspendLayout()
        Me.EinTabPanel.SuspendLayout()
        Me.Einstellung.SuspendLayout()
        Me.EinSprache.SuspendLayout()
        Me.EinCAD.SuspendLayout()
        CType(Me.ScaleW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EinDia.SuspendLayout()
        CType(Me.DIA_AnzeigeFarbeFrei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIA_AnzeigeFarbeBelegt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EinListen.SuspendLayout()
        Me.EinProgn.SuspendLayout()
        Me.EinUpdate.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.RegPanel.SuspendLayout()
        Me.mnuDia.SuspendLayout()
        CType(Me.SC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SC1.Panel1.SuspendLayout()
        Me.SC1.Panel2.SuspendLayout()
        Me.SC1.SuspendLayout()
        Me.SLD.SuspendLayout()
        CType(Me.PB64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuTS.SuspendLayout()
        Me.SuspendLayout()
        '
        'SNL
        '
        Me.SNL.AllowUserToAddRows = False
        Me.SNL.AllowUserToDeleteRows = False
        Me.SNL.AllowUserToResizeRows = False
        Me.SNL.BackgroundColor = System.Drawing.Color.White
        Me.SNL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SNL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SNL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SNL_SP1, Me.SNL_SP2, Me.SNL_SP3, Me.SNL_SP4, Me.SNL_SP5, Me.SNL_SP6, Me.SNL_SP7, Me.SNL_SP8, Me.SNL_SP9})
        Me.SNL.ContextMenuStrip = Me.mnuSNL
        Me.SNL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SNL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SNL.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.SNL.Location = New System.Drawing.Point(5, 5)
        Me.SNL.Margin = New System.Windows.Forms.Padding(0)
        Me.SNL.MultiSelect = False
        Me.SNL.Name = "SNL"
        Me.SNL.RowHeadersVisible = False
        Me.SNL.ShowCellToolTips = True
        Me.SNL.Size = New System.Drawing.Size(427, 0)
        Me.SNL.TabIndex = 0
        Me.SNL.TabStop = False
        '
        'SNL_SP1
        '
        Me.SNL_SP1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SNL_SP1.HeaderText = "SNL_SP1"
        Me.SNL_SP1.Name = "SNL_SP1"
        '
        'SNL_SP2
        '
        Me.SNL_SP2.HeaderText = "SNL_SP2"
        Me.SNL_SP2.Name = "SNL_SP2"
        Me.SNL_SP2.ReadOnly = True
        Me.SNL_SP2.Width = 30
        '
        'SNL_SP3
        '
        Me.SNL_SP3.HeaderText = "SNL_SP3"
        Me.SNL_SP3.Name = "SNL_SP3"
        Me.SNL_SP3.ReadOnly = True
        Me.SNL_SP3.Width = 30
        '
        'SNL_SP4
        '
        Me.SNL_SP4.HeaderText = "SNL_SP4"
        Me.SNL_SP4.Name = "SNL_SP4"
        Me.SNL_SP4.ReadOnly = True
        Me.SNL_SP4.Width = 30
        '
        'SNL_SP5
        '
        Me.SNL_SP5.HeaderText = "SNL_SP5"
        Me.SNL_SP5.Name = "SNL_SP5"
        Me.SNL_SP5.ReadOnly = True
        Me.SNL_SP5.Width = 30
        '
        'SNL_SP6
        '
        Me.SNL_SP6.HeaderText = "SNL_SP6"
        Me.SNL_SP6.Name = "SNL_SP6"
        Me.SNL_SP6.ReadOnly = True
        Me.SNL_SP6.Width = 30
        '
        'SNL_SP7
        '
        Me.SNL_SP7.HeaderText = "SNL_SP7"
        Me.SNL_SP7.Name = "SNL_SP7"
        Me.SNL_SP7.ReadOnly = True
        Me.SNL_SP7.Width = 30
        '
        'SNL_SP8
        '
        Me.SNL_SP8.HeaderText = "SNL_SP8"
        Me.SNL_SP8.Name = "SNL_SP8"
        Me.SNL_SP8.ReadOnly = True
        Me.SNL_SP8.Width = 35
        '
        'SNL_SP9
        '
        Me.SNL_SP9.HeaderText = "SNL_SP9"
        Me.SNL_SP9.Name = "SNL_SP9"
        Me.SNL_SP9.ReadOnly = True
        Me.SNL_SP9.Width = 30
        '
        'mnuSNL
        '
        Me.mnuSNL.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuListeNeueSeiteErstellen, Me.mnuListeUmbenennen, Me.mnuListeSeiteLöschen, Me.mnuListeSeiteS1, Me.mnuListeSeiteÖffnen, Me.mnuListeSeiteS3, Me.mnuSeite1, Me.mnuSeite2, Me.mnuSeite3, Me.mnuSeite4, Me.mnuSeite5, Me.mnuSeite6, Me.mnuSeite7, Me.mnuSeite8, Me.mnuSeiteOpD, Me.mnuSeiteOpE, Me.mnuSeiteOpL, Me.mnuSeiteOpF, Me.mnuSeiteOpX, Me.mnuListeSeiteS4, Me.mnuAlleSpaltenEin, Me.mnuListeSeiteHilfe})
        Me.mnuSNL.Name = "mnuSNL"
        Me.mnuSNL.ShowItemToolTips = False
        Me.mnuSNL.Size = New System.Drawing.Size(246, 482)
        '
        'mnuListeNeueSeiteErstellen
        '
        Me.mnuListeNeueSeiteErstellen.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_erstellen
        Me.mnuListeNeueSeiteErstellen.Name = "mnuListeNeueSeiteErstellen"
        Me.mnuListeNeueSeiteErstellen.Size = New System.Drawing.Size(245, 22)
        Me.mnuListeNeueSeiteErstellen.Text = "mnuListeNeueSeiteErstellen"
        '
        'mnuListeUmbenennen
        '
        Me.mnuListeUmbenennen.Name = "mnuListeUmbenennen"
        Me.mnuListeUmbenennen.Size = New System.Drawing.Size(245, 22)
        Me.mnuListeUmbenennen.Text = "mnuListeUmbenennen"
        '
        'mnuListeSeiteLöschen
        '
        Me.mnuListeSeiteLöschen.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_löschen
        Me.mnuListeSeiteLöschen.Name = "mnuListeSeiteLöschen"
        Me.mnuListeSeiteLöschen.Size = New System.Drawing.Size(245, 22)
        Me.mnuListeSeiteLöschen.Text = "mnuListeSeiteLöschen"
        '
        'mnuListeSeiteS1
        '
        Me.mnuListeSeiteS1.Name = "mnuListeSeiteS1"
        Me.mnuListeSeiteS1.Size = New System.Drawing.Size(242, 6)
        '
        'mnuListeSeiteÖffnen
        '
        Me.mnuListeSeiteÖffnen.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_Öffnen
        Me.mnuListeSeiteÖffnen.Name = "mnuListeSeiteÖffnen"
        Me.mnuListeSeiteÖffnen.Size = New System.Drawing.Size(245, 22)
        Me.mnuListeSeiteÖffnen.Text = "mnuListeSeiteÖffnen"
        '
        'mnuListeSeiteS3
        '
        Me.mnuListeSeiteS3.Name = "mnuListeSeiteS3"
        Me.mnuListeSeiteS3.Size = New System.Drawing.Size(242, 6)
        '
        'mnuSeite1
        '
        Me.mnuSeite1.Name = "mnuSeite1"
        Me.mnuSeite1.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeite1.Tag = "1"
        Me.mnuSeite1.Text = "mnuSeite1"
        '
        'mnuSeite2
        '
        Me.mnuSeite2.Name = "mnuSeite2"
        Me.mnuSeite2.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeite2.Tag = "2"
        Me.mnuSeite2.Text = "mnuSeite2"
        '
        'mnuSeite3
        '
        Me.mnuSeite3.Name = "mnuSeite3"
        Me.mnuSeite3.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeite3.Tag = "3"
        Me.mnuSeite3.Text = "mnuSeite3"
        '
        'mnuSeite4
        '
        Me.mnuSeite4.Name = "mnuSeite4"
        Me.mnuSeite4.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeite4.Tag = "4"
        Me.mnuSeite4.Text = "mnuSeite4"
        '
        'mnuSeite5
        '
        Me.mnuSeite5.Name = "mnuSeite5"
        Me.mnuSeite5.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeite5.Tag = "5"
        Me.mnuSeite5.Text = "mnuSeite5"
        '
        'mnuSeite6
        '
        Me.mnuSeite6.Name = "mnuSeite6"
        Me.mnuSeite6.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeite6.Tag = "6"
        Me.mnuSeite6.Text = "mnuSeite6"
        '
        'mnuSeite7
        '
        Me.mnuSeite7.Name = "mnuSeite7"
        Me.mnuSeite7.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeite7.Tag = "7"
        Me.mnuSeite7.Text = "mnuSeite7"
        '
        'mnuSeite8
        '
        Me.mnuSeite8.Name = "mnuSeite8"
        Me.mnuSeite8.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeite8.Tag = "8"
        Me.mnuSeite8.Text = "mnuSeite8"
        '
        'mnuSeiteOpD
        '
        Me.mnuSeiteOpD.Name = "mnuSeiteOpD"
        Me.mnuSeiteOpD.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeiteOpD.Text = "mnuSeiteOpD"
        '
        'mnuSeiteOpE
        '
        Me.mnuSeiteOpE.Name = "mnuSeiteOpE"
        Me.mnuSeiteOpE.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeiteOpE.Text = "mnuSeiteOpE"
        '
        'mnuSeiteOpL
        '
        Me.mnuSeiteOpL.Name = "mnuSeiteOpL"
        Me.mnuSeiteOpL.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeiteOpL.Text = "mnuSeiteOpL"
        '
        'mnuSeiteOpF
        '
        Me.mnuSeiteOpF.Name = "mnuSeiteOpF"
        Me.mnuSeiteOpF.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeiteOpF.Text = "mnuSeiteOpF"
        '
        'mnuSeiteOpX
        '
        Me.mnuSeiteOpX.Name = "mnuSeiteOpX"
        Me.mnuSeiteOpX.Size = New System.Drawing.Size(245, 22)
        Me.mnuSeiteOpX.Text = "mnuSeiteOpX"
        '
        'mnuListeSeiteS4
        '
        Me.mnuListeSeiteS4.Name = "mnuListeSeiteS4"
        Me.mnuListeSeiteS4.Size = New System.Drawing.Size(242, 6)
        '
        'mnuAlleSpaltenEin
        '
        Me.mnuAlleSpaltenEin.Name = "mnuAlleSpaltenEin"
        Me.mnuAlleSpaltenEin.Size = New System.Drawing.Size(245, 22)
        Me.mnuAlleSpaltenEin.Text = "mnuAlleSpaltenEin"
        '
        'mnuListeSeiteHilfe
        '
        Me.mnuListeSeiteHilfe.Image = Global.SelvoTra.My.Resources.Resources.mnuTsHil
        Me.mnuListeSeiteHilfe.Name = "mnuListeSeiteHilfe"
        Me.mnuListeSeiteHilfe.Size = New System.Drawing.Size(245, 22)
        Me.mnuListeSeiteHilfe.Text = "mnuListeSeiteHilfe"
        '
        'InfoEditPanel
        '
        Me.InfoEditPanel.BackColor = System.Drawing.SystemColors.Info
        Me.InfoEditPanel.Controls.Add(Me.InfoEditTeileText)
        Me.InfoEditPanel.Controls.Add(Me.InfoEdit_TextT)
        Me.InfoEditPanel.Controls.Add(Me.InfoEditTeileMaß)
        Me.InfoEditPanel.Controls.Add(Me.InfoEditTeileMaßT)
        Me.InfoEditPanel.Controls.Add(Me.InfoEditTeileNr)
        Me.InfoEditPanel.Controls.Add(Me.InfoEditTeileNrT)
        Me.InfoEditPanel.Controls.Add(Me.mnuTe)
        Me.InfoEditPanel.Controls.Add(Me.Panel2)
        Me.InfoEditPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.InfoEditPanel.Location = New System.Drawing.Point(0, 484)
        Me.InfoEditPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.InfoEditPanel.Name = "InfoEditPanel"
        Me.InfoEditPanel.Size = New System.Drawing.Size(437, 175)
        Me.InfoEditPanel.TabIndex = 45
        '
        'InfoEditTeileText
        '
        Me.InfoEditTeileText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoEditTeileText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InfoEditTeileText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InfoEditTeileText.Location = New System.Drawing.Point(119, 81)
        Me.InfoEditTeileText.Multiline = True
        Me.InfoEditTeileText.Name = "InfoEditTeileText"
        Me.InfoEditTeileText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InfoEditTeileText.Size = New System.Drawing.Size(311, 88)
        Me.InfoEditTeileText.TabIndex = 5
        '
        'InfoEdit_TextT
        '
        Me.InfoEdit_TextT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.InfoEdit_TextT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoEdit_TextT.Location = New System.Drawing.Point(9, 81)
        Me.InfoEdit_TextT.Name = "InfoEdit_TextT"
        Me.InfoEdit_TextT.Size = New System.Drawing.Size(105, 20)
        Me.InfoEdit_TextT.Text = "InfoEdit_TextT"
        Me.InfoEdit_TextT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoEditTeileMaß
        '
        Me.InfoEditTeileMaß.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoEditTeileMaß.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InfoEditTeileMaß.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InfoEditTeileMaß.Location = New System.Drawing.Point(119, 57)
        Me.InfoEditTeileMaß.Name = "InfoEditTeileMaß"
        Me.InfoEditTeileMaß.Size = New System.Drawing.Size(311, 20)
        Me.InfoEditTeileMaß.TabIndex = 3
        '
        'InfoEditTeileMaßT
        '
        Me.InfoEditTeileMaßT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.InfoEditTeileMaßT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoEditTeileMaßT.Location = New System.Drawing.Point(9, 57)
        Me.InfoEditTeileMaßT.Name = "InfoEditTeileMaßT"
        Me.InfoEditTeileMaßT.Size = New System.Drawing.Size(105, 20)
        Me.InfoEditTeileMaßT.Text = "InfoEditTeileMaßT"
        Me.InfoEditTeileMaßT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoEditTeileNr
        '
        Me.InfoEditTeileNr.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoEditTeileNr.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InfoEditTeileNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.InfoEditTeileNr.Location = New System.Drawing.Point(119, 33)
        Me.InfoEditTeileNr.Name = "InfoEditTeileNr"
        Me.InfoEditTeileNr.Size = New System.Drawing.Size(311, 20)
        Me.InfoEditTeileNr.TabIndex = 1
        '
        'InfoEditTeileNrT
        '
        Me.InfoEditTeileNrT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.InfoEditTeileNrT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoEditTeileNrT.Location = New System.Drawing.Point(9, 33)
        Me.InfoEditTeileNrT.Name = "InfoEditTeileNrT"
        Me.InfoEditTeileNrT.Size = New System.Drawing.Size(105, 20)
        Me.InfoEditTeileNrT.Text = "InfoEditTeileNrT"
        Me.InfoEditTeileNrT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuTe
        '
        Me.mnuTe.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.mnuTe.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.mnuTe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTeBack, Me.mnuTeNext, Me.mnuTeSichern, Me.mnuTeLöschen, Me.mnuTeKopieren, Me.mnuTeEinfügen, Me.mnuTeRefListe})
        Me.mnuTe.Location = New System.Drawing.Point(0, 4)
        Me.mnuTe.Name = "mnuTe"
        Me.mnuTe.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.mnuTe.Size = New System.Drawing.Size(437, 25)
        Me.mnuTe.TabIndex = 0
        '
        'mnuTeBack
        '
        Me.mnuTeBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTeBack.Image = Global.SelvoTra.My.Resources.Resources.mnuTeBack
        Me.mnuTeBack.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTeBack.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTeBack.Name = "mnuTeBack"
        Me.mnuTeBack.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTeNext
        '
        Me.mnuTeNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTeNext.Image = Global.SelvoTra.My.Resources.Resources.mnuTeNext
        Me.mnuTeNext.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTeNext.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTeNext.Name = "mnuTeNext"
        Me.mnuTeNext.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTeSichern
        '
        Me.mnuTeSichern.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTeSichern.Image = Global.SelvoTra.My.Resources.Resources.mnuTeSichern
        Me.mnuTeSichern.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTeSichern.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTeSichern.Name = "mnuTeSichern"
        Me.mnuTeSichern.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTeLöschen
        '
        Me.mnuTeLöschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTeLöschen.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_löschen
        Me.mnuTeLöschen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTeLöschen.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTeLöschen.Name = "mnuTeLöschen"
        Me.mnuTeLöschen.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTeKopieren
        '
        Me.mnuTeKopieren.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTeKopieren.Image = Global.SelvoTra.My.Resources.Resources.mnuTeKopieren
        Me.mnuTeKopieren.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTeKopieren.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTeKopieren.Name = "mnuTeKopieren"
        Me.mnuTeKopieren.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTeEinfügen
        '
        Me.mnuTeEinfügen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTeEinfügen.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_einfügen
        Me.mnuTeEinfügen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTeEinfügen.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTeEinfügen.Name = "mnuTeEinfügen"
        Me.mnuTeEinfügen.Size = New System.Drawing.Size(23, 21)
        '
        'mnuTeRefListe
        '
        Me.mnuTeRefListe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTeRefListe.Image = Global.SelvoTra.My.Resources.Resources.mnuTeRefListe
        Me.mnuTeRefListe.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTeRefListe.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuTeRefListe.Name = "mnuTeRefListe"
        Me.mnuTeRefListe.Size = New System.Drawing.Size(23, 21)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(437, 4)
        '
        'LG
        '
        Me.LG.BackColor = System.Drawing.SystemColors.Info
        Me.LG.Controls.Add(Me.LG_Messen)
        Me.LG.Controls.Add(Me.LG_Wert)
        Me.LG.Controls.Add(Me.LG_Text)
        Me.LG.Controls.Add(Me.Panel3)
        Me.LG.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LG.Location = New System.Drawing.Point(0, 440)
        Me.LG.Margin = New System.Windows.Forms.Padding(0)
        Me.LG.Name = "LG"
        Me.LG.Size = New System.Drawing.Size(437, 40)
        Me.LG.TabIndex = 47
        '
        'LG_Messen
        '
        Me.LG_Messen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LG_Messen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LG_Messen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LG_Messen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LG_Messen.Image = Global.SelvoTra.My.Resources.Resources.LG_Messen
        Me.LG_Messen.Location = New System.Drawing.Point(393, 11)
        Me.LG_Messen.Name = "LG_Messen"
        Me.LG_Messen.Size = New System.Drawing.Size(21, 21)
        Me.LG_Messen.TabIndex = 2
        Me.LG_Messen.TabStop = False
        Me.LG_Messen.UseVisualStyleBackColor = False
        '
        'LG_Wert
        '
        Me.LG_Wert.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LG_Wert.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LG_Wert.DecimalPlaces = 2
        Me.LG_Wert.Location = New System.Drawing.Point(129, 14)
        Me.LG_Wert.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.LG_Wert.Name = "LG_Wert"
        Me.LG_Wert.Size = New System.Drawing.Size(249, 16)
        Me.LG_Wert.TabIndex = 1
        '
        'LG_Text
        '
        Me.LG_Text.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LG_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LG_Text.Location = New System.Drawing.Point(9, 12)
        Me.LG_Text.Name = "LG_Text"
        Me.LG_Text.Size = New System.Drawing.Size(105, 20)
        Me.LG_Text.Text = "LG_Text"
        Me.LG_Text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(437, 4)
        '
        'SVL
        '
        Me.SVL.AllowUserToAddRows = False
        Me.SVL.AllowUserToDeleteRows = False
        Me.SVL.AllowUserToResizeRows = False
        Me.SVL.BackgroundColor = System.Drawing.Color.White
        Me.SVL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SVL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SVL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SVL_Bezeichnung, Me.SVL_Pfad, Me.SVL_SNgewählt})
        Me.SVL.ContextMenuStrip = Me.mnuSVL
        Me.SVL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SVL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SVL.Location = New System.Drawing.Point(5, 5)
        Me.SVL.Margin = New System.Windows.Forms.Padding(0)
        Me.SVL.MultiSelect = False
        Me.SVL.Name = "SVL"
        Me.SVL.ReadOnly = True
        Me.SVL.RowHeadersVisible = False
        Me.SVL.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SVL.Size = New System.Drawing.Size(427, 0)
        Me.SVL.TabIndex = 0
        Me.SVL.TabStop = False
        '
        'SVL_Bezeichnung
        '
        Me.SVL_Bezeichnung.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SVL_Bezeichnung.HeaderText = "SVL_Bezeichnung"
        Me.SVL_Bezeichnung.Name = "SVL_Bezeichnung"
        '
        'SVL_Pfad
        '
        Me.SVL_Pfad.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SVL_Pfad.HeaderText = "SVL_Pfad"
        Me.SVL_Pfad.Name = "SVL_Pfad"
        '
        'SVL_SNgewählt
        '
        Me.SVL_SNgewählt.HeaderText = "SVL_SNgewählt"
        Me.SVL_SNgewählt.Name = "SVL_SNgewählt"
        Me.SVL_SNgewählt.Visible = False
        '
        'mnuSVL
        '
        Me.mnuSVL.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSVLoBibi, Me.mnuSVLts0, Me.mnuSVLhinzu, Me.mnuSVLlöschen, Me.mnuSVLts1, Me.mnuSVLöffnen, Me.mnuSVLts2, Me.mnuSVLStandard, Me.mnuSVLNurAktuelle, Me.mnuSVLts3, Me.mnuSVLpfad, Me.mnuSVLts4, Me.mnuSVLhilfe})
        Me.mnuSVL.Name = "mnuSVL"
        Me.mnuSVL.ShowItemToolTips = False
        Me.mnuSVL.Size = New System.Drawing.Size(182, 226)
        '
        'mnuSVLoBibi
        '
        Me.mnuSVLoBibi.Image = Global.SelvoTra.My.Resources.Resources.mnuTsOnlBib
        Me.mnuSVLoBibi.Name = "mnuSVLoBibi"
        Me.mnuSVLoBibi.Size = New System.Drawing.Size(181, 22)
        Me.mnuSVLoBibi.Text = "mnuSVLoBibi"
        '
        'mnuSVLts0
        '
        Me.mnuSVLts0.Name = "mnuSVLts0"
        Me.mnuSVLts0.Size = New System.Drawing.Size(178, 6)
        '
        'mnuSVLhinzu
        '
        Me.mnuSVLhinzu.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_erstellen
        Me.mnuSVLhinzu.Name = "mnuSVLhinzu"
        Me.mnuSVLhinzu.Size = New System.Drawing.Size(181, 22)
        Me.mnuSVLhinzu.Text = "mnuSVLhinzu"
        '
        'mnuSVLlöschen
        '
        Me.mnuSVLlöschen.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_löschen
        Me.mnuSVLlöschen.Name = "mnuSVLlöschen"
        Me.mnuSVLlöschen.Size = New System.Drawing.Size(181, 22)
        Me.mnuSVLlöschen.Text = "mnuSVLlöschen"
        '
        'mnuSVLts1
        '
        Me.mnuSVLts1.Name = "mnuSVLts1"
        Me.mnuSVLts1.Size = New System.Drawing.Size(178, 6)
        '
        'mnuSVLöffnen
        '
        Me.mnuSVLöffnen.Image = Global.SelvoTra.My.Resources.Resources.mnuCM_Öffnen
        Me.mnuSVLöffnen.Name = "mnuSVLöffnen"
        Me.mnuSVLöffnen.Size = New System.Drawing.Size(181, 22)
        Me.mnuSVLöffnen.Text = "mnuSVLöffnen"
        '
        'mnuSVLts2
        '
        Me.mnuSVLts2.Name = "mnuSVLts2"
        Me.mnuSVLts2.Size = New System.Drawing.Size(178, 6)
        '
        'mnuSVLStandard
        '
        Me.mnuSVLStandard.Name = "mnuSVLStandard"
        Me.mnuSVLStandard.Size = New System.Drawing.Size(181, 22)
        Me.mnuSVLStandard.Text = "mnuSVLStandard"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
