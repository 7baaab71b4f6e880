Partial Class BuS
    Inherits System.Windows.Forms.Form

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
End Class
