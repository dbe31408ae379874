Partial Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox139 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents PictureBox140 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox96 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox94 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox92 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox90 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox84 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox80 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox88 As System.Windows.Forms.PictureBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents PictureBox149 As System.Windows.Forms.PictureBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents PictureBox148 As System.Windows.Forms.PictureBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents PictureBox136 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents PictureBox150 As System.Windows.Forms.PictureBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents PictureBox151 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox152 As System.Windows.Forms.PictureBox
End Class
