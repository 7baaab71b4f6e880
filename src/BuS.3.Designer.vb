Partial Class BuS
    Inherits System.Windows.Forms.Form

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
End Class
