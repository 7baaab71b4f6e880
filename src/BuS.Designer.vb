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
        Me.mnuDiaHilfe = New System.Windows.Forms.ToolStripMenuItem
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
        Me.mnuDia.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDiaEinfügen, Me.mnuDiaÖffnen, Me.mnuDiaErstellen, Me.mnuDiaLöschen, Me.mnuDiaS0, Me.mnuDiaZoom, Me.mnuDiaS1, Me.mnuDiaHilfe})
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
        'mnuDiaHilfe
        '
        Me.mnuDiaHilfe.Image = My.Resources.Resources.mnuTsHil
        Me.mnuDiaHilfe.Name = "mnuDiaHilfe"
        Me.mnuDiaHilfe.Size = New System.Drawing.Size(121, 22)
        Me.mnuDiaHilfe.Text = "Hilfe"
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

    Friend WithEvents SNL As System.Windows.Forms.DataGridView
    Friend WithEvents mnuSNL As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuListeNeueSeiteErstellen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListeUmbenennen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListeSeiteLöschen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoEditTeileMaß As System.Windows.Forms.TextBox
    Friend WithEvents InfoEditPanel As System.Windows.Forms.Panel
    Friend WithEvents InfoEditTeileNr As System.Windows.Forms.TextBox
    Friend WithEvents InfoEditTeileNrT As System.Windows.Forms.Label
    Friend WithEvents InfoEditTeileMaßT As System.Windows.Forms.Label
    Friend WithEvents InfoEditTeileText As System.Windows.Forms.TextBox
    Friend WithEvents InfoEdit_TextT As System.Windows.Forms.Label
    Friend WithEvents LG_Wert As System.Windows.Forms.NumericUpDown
    Friend WithEvents LG As System.Windows.Forms.Panel
    Friend WithEvents LG_Text As System.Windows.Forms.Label
    Public WithEvents LG_Messen As System.Windows.Forms.Button
    Friend WithEvents SVL_Pfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SVL_Bezeichnung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SVL As System.Windows.Forms.DataGridView
    Friend WithEvents SVL_SNgewählt As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents mnuSVL As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuSVLhinzu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSVLlöschen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SC2 As System.Windows.Forms.SplitContainer
    Friend WithEvents mnuDia As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuDiaEinfügen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDiaErstellen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDiaLöschen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDiaS0 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDiaZoom As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SLD_InfoText As System.Windows.Forms.Label
    Public WithEvents mnuTS As ToolStrip
    Friend WithEvents mnuTsErw As System.Windows.Forms.ToolStripButton
    Public WithEvents mnuTsFix As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTsAus As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTsHilf As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTsMin As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTsEin As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTsInf As System.Windows.Forms.ToolStripButton
    Friend WithEvents SLD As System.Windows.Forms.TableLayoutPanel

    Friend WithEvents mnuTsDemo As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTsMax As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTsText As System.Windows.Forms.ToolStripButton
    Public WithEvents mnuTe As System.Windows.Forms.ToolStrip
    Friend WithEvents mnuTeNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTeBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTeSichern As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTeLöschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTeRefListe As System.Windows.Forms.ToolStripButton
    Friend WithEvents Sprache_D As System.Windows.Forms.RadioButton
    Friend WithEvents Sprache_E As System.Windows.Forms.RadioButton
    Friend WithEvents CAD_Layer0Ein As System.Windows.Forms.CheckBox
    Friend WithEvents InsUnitsT As System.Windows.Forms.Label
    Friend WithEvents DIA_InfoEinAus As System.Windows.Forms.CheckBox
    Friend WithEvents DIA_HintergrundFarbeBelegt As System.Windows.Forms.Button
    Friend WithEvents DIA_AnzeigeFarbeFrei As System.Windows.Forms.PictureBox
    Friend WithEvents DIA_HintergrundFarbeFrei As System.Windows.Forms.Button
    Friend WithEvents DIA_AnzeigeFarbeBelegt As System.Windows.Forms.PictureBox

    Friend WithEvents LVN_PfadSpalteEin As System.Windows.Forms.CheckBox
    Friend WithEvents LSN_ErweiterteSpaltenEin As System.Windows.Forms.CheckBox
    Friend WithEvents PgFensterVordergrund As System.Windows.Forms.CheckBox
    Public WithEvents InsUnits As System.Windows.Forms.ComboBox
    Friend WithEvents TimerWerbung As System.Windows.Forms.Timer
    Friend WithEvents CAD_VL2 As System.Windows.Forms.ComboBox
    Friend WithEvents mnuTeKopieren As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuTeEinfügen As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimerTooltipDia As System.Windows.Forms.Timer
    Private WithEvents Einstellung As System.Windows.Forms.TabControl
    Private WithEvents EinCAD As System.Windows.Forms.TabPage
    Private WithEvents EinSprache As System.Windows.Forms.TabPage
    Private WithEvents EinDia As System.Windows.Forms.TabPage
    Private WithEvents EinListen As System.Windows.Forms.TabPage
    Private WithEvents EinProgn As System.Windows.Forms.TabPage
    Private WithEvents EinTabPanel As System.Windows.Forms.Panel
    Private WithEvents SC1 As SplitContainer
    Friend WithEvents mnuDiaÖffnen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB64 As System.Windows.Forms.PictureBox
    Friend WithEvents PB63 As System.Windows.Forms.PictureBox
    Friend WithEvents PB62 As System.Windows.Forms.PictureBox
    Friend WithEvents PB61 As System.Windows.Forms.PictureBox
    Friend WithEvents PB60 As System.Windows.Forms.PictureBox
    Friend WithEvents PB59 As System.Windows.Forms.PictureBox
    Friend WithEvents PB58 As System.Windows.Forms.PictureBox
    Friend WithEvents PB57 As System.Windows.Forms.PictureBox
    Friend WithEvents PB56 As System.Windows.Forms.PictureBox
    Friend WithEvents PB55 As System.Windows.Forms.PictureBox
    Friend WithEvents PB54 As System.Windows.Forms.PictureBox
    Friend WithEvents PB53 As System.Windows.Forms.PictureBox
    Friend WithEvents PB52 As System.Windows.Forms.PictureBox
    Friend WithEvents PB51 As System.Windows.Forms.PictureBox
    Friend WithEvents PB50 As System.Windows.Forms.PictureBox

    Friend WithEvents PB49 As System.Windows.Forms.PictureBox
    Friend WithEvents PB48 As System.Windows.Forms.PictureBox
    Friend WithEvents PB47 As System.Windows.Forms.PictureBox
    Friend WithEvents PB46 As System.Windows.Forms.PictureBox
    Friend WithEvents PB45 As System.Windows.Forms.PictureBox
    Friend WithEvents PB44 As System.Windows.Forms.PictureBox
    Friend WithEvents PB43 As System.Windows.Forms.PictureBox
    Friend WithEvents PB42 As System.Windows.Forms.PictureBox
    Friend WithEvents PB41 As System.Windows.Forms.PictureBox
    Friend WithEvents PB40 As System.Windows.Forms.PictureBox
    Friend WithEvents PB39 As System.Windows.Forms.PictureBox
    Friend WithEvents PB38 As System.Windows.Forms.PictureBox
    Friend WithEvents PB37 As System.Windows.Forms.PictureBox
    Friend WithEvents PB36 As System.Windows.Forms.PictureBox
    Friend WithEvents PB35 As System.Windows.Forms.PictureBox
    Friend WithEvents PB34 As System.Windows.Forms.PictureBox
    Friend WithEvents PB33 As System.Windows.Forms.PictureBox
    Friend WithEvents PB32 As System.Windows.Forms.PictureBox
    Friend WithEvents PB31 As System.Windows.Forms.PictureBox
    Friend WithEvents PB30 As System.Windows.Forms.PictureBox
    Friend WithEvents PB29 As System.Windows.Forms.PictureBox
    Friend WithEvents PB28 As System.Windows.Forms.PictureBox

    Friend WithEvents PB27 As System.Windows.Forms.PictureBox
    Friend WithEvents PB26 As System.Windows.Forms.PictureBox
    Friend WithEvents PB25 As System.Windows.Forms.PictureBox
    Friend WithEvents PB24 As System.Windows.Forms.PictureBox
    Friend WithEvents PB23 As System.Windows.Forms.PictureBox
    Friend WithEvents PB22 As System.Windows.Forms.PictureBox
    Friend WithEvents PB21 As System.Windows.Forms.PictureBox
    Friend WithEvents PB20 As System.Windows.Forms.PictureBox
    Friend WithEvents PB19 As System.Windows.Forms.PictureBox
    Friend WithEvents PB18 As System.Windows.Forms.PictureBox
    Friend WithEvents PB17 As System.Windows.Forms.PictureBox
    Friend WithEvents PB16 As System.Windows.Forms.PictureBox
    Friend WithEvents PB15 As System.Windows.Forms.PictureBox
    Friend WithEvents PB14 As System.Windows.Forms.PictureBox
    Friend WithEvents PB13 As System.Windows.Forms.PictureBox
    Friend WithEvents PB12 As System.Windows.Forms.PictureBox
    Friend WithEvents PB11 As System.Windows.Forms.PictureBox
    Friend WithEvents PB10 As System.Windows.Forms.PictureBox
    Friend WithEvents PB9 As System.Windows.Forms.PictureBox
    Friend WithEvents PB8 As System.Windows.Forms.PictureBox
    Friend WithEvents PB7 As System.Windows.Forms.PictureBox
    Friend WithEvents PB6 As System.Windows.Forms.PictureBox

    Friend WithEvents PB5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuTsOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents InfoBeschreibung As System.Windows.Forms.TextBox
    Friend WithEvents Hinweis As System.Windows.Forms.Label
    Friend WithEvents CAD_Start As System.Windows.Forms.Button
    Friend WithEvents CAD_AttEditAnzeigen As System.Windows.Forms.CheckBox
    Friend WithEvents DIA_BilderVerschieben As System.Windows.Forms.CheckBox
    Friend WithEvents PgBeimStartPrüfen As System.Windows.Forms.CheckBox
    Friend WithEvents mnuTsSVL As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents mnuTsSNL As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents CAD_Menü As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RegPanel As System.Windows.Forms.Panel
    Friend WithEvents regRegCodeW As System.Windows.Forms.TextBox
    Friend WithEvents regRegCodeT As System.Windows.Forms.Label
    Public WithEvents regRegB As System.Windows.Forms.Button
    Public WithEvents regAngB As System.Windows.Forms.Button
    Public WithEvents regAkaB As System.Windows.Forms.Button
    Friend WithEvents regAkCodeW As System.Windows.Forms.TextBox
    Friend WithEvents regAnCodeW As System.Windows.Forms.TextBox
    Friend WithEvents regBemW As System.Windows.Forms.TextBox
    Friend WithEvents regHaendlerW As System.Windows.Forms.ComboBox
    Friend WithEvents regAnredeW As System.Windows.Forms.TextBox
    Friend WithEvents regStrasseW As System.Windows.Forms.TextBox
    Friend WithEvents regNamenW As System.Windows.Forms.TextBox
    Friend WithEvents regVornamenW As System.Windows.Forms.TextBox
    Friend WithEvents regFirmaW As System.Windows.Forms.TextBox
    Friend WithEvents regPzlW As System.Windows.Forms.TextBox
    Friend WithEvents regEmailW As System.Windows.Forms.TextBox
    Friend WithEvents regOrtW As System.Windows.Forms.TextBox
    Friend WithEvents regLandW As System.Windows.Forms.TextBox
    Friend WithEvents regFirmaT As System.Windows.Forms.Label
    Friend WithEvents regBemT As System.Windows.Forms.Label
    Friend WithEvents regAnredeT As System.Windows.Forms.Label
    Friend WithEvents regHaendlerT As System.Windows.Forms.Label
    Friend WithEvents regNamenT As System.Windows.Forms.Label
    Friend WithEvents regStrasseT As System.Windows.Forms.Label
    Friend WithEvents regVornamenT As System.Windows.Forms.Label
    Friend WithEvents regAkCodeT As System.Windows.Forms.Label
    Friend WithEvents regPlzT As System.Windows.Forms.Label
    Friend WithEvents regAnCodeT As System.Windows.Forms.Label
    Friend WithEvents regOrtT As System.Windows.Forms.Label
    Friend WithEvents regEmailT As System.Windows.Forms.Label
    Friend WithEvents regLandT As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents SNL_SP1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SNL_SP7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SNL_SP2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SNL_SP3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SNL_SP4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SNL_SP9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SNL_SP5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SNL_SP6 As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents SNL_SP8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mnuListeSeiteS1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuListeSeiteÖffnen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSVLts1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSVLöffnen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinUpdate As System.Windows.Forms.TabPage
    Public WithEvents UpdateBeschreibung As System.Windows.Forms.WebBrowser
    Friend WithEvents ScaleW As System.Windows.Forms.NumericUpDown
    Friend WithEvents ScaleT As System.Windows.Forms.Label
    Friend WithEvents InsUnitsAK As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents mnuSVLStandard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSVLNurAktuelle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSVLts2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDiaS1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDiaHilfe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSVLts3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSVLhilfe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListeSeiteHilfe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeite1 As ToolStripMenuItem
    Friend WithEvents mnuSeite2 As ToolStripMenuItem
    Friend WithEvents mnuSeite3 As ToolStripMenuItem
    Friend WithEvents mnuSeite4 As ToolStripMenuItem
    Friend WithEvents mnuSeite5 As ToolStripMenuItem
    Friend WithEvents mnuSeite6 As ToolStripMenuItem
    Friend WithEvents mnuSeite7 As ToolStripMenuItem
    Friend WithEvents mnuSeite8 As ToolStripMenuItem
    Friend WithEvents mnuSeiteOpD As ToolStripMenuItem
    Friend WithEvents mnuSeiteOpE As ToolStripMenuItem
    Friend WithEvents mnuSeiteOpL As ToolStripMenuItem
    Friend WithEvents mnuSeiteOpF As ToolStripMenuItem
    Friend WithEvents mnuSeiteOpX As ToolStripMenuItem
    Friend WithEvents mnuListeSeiteS3 As ToolStripSeparator
    Friend WithEvents mnuSVLpfad As ToolStripMenuItem
    Friend WithEvents mnuSVLts4 As ToolStripSeparator
    Public WithEvents UpdatePrüfen As CheckBox
    Friend WithEvents UpdateDatenEinmalPrüfen As Button
    Friend WithEvents mnuSVLoBibi As ToolStripMenuItem
    Friend WithEvents mnuSVLts0 As ToolStripSeparator
    Public WithEvents StartOnlineBibliothek As Button
    Friend WithEvents PgButtonSOBAnzeigen As CheckBox
    Friend WithEvents mnuTsAttListe As ToolStripButton
    Friend WithEvents CAD_AttinVor As CheckBox
    Friend WithEvents mnuAlleSpaltenEin As ToolStripMenuItem
    Friend WithEvents mnuListeSeiteS4 As ToolStripSeparator
    Friend WithEvents mnuTsNeu As ToolStripButton
    Friend WithEvents mnuTsBereinig As ToolStripButton
    Friend WithEvents mnuTsOnlineBil As ToolStripButton
    Friend WithEvents CAD_T2 As Label

End Class
