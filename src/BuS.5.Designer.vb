Partial Class BuS
    Inherits System.Windows.Forms.Form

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
End Class
