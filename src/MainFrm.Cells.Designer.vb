Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents c26 As System.Windows.Forms.PictureBox
    Friend WithEvents c25 As System.Windows.Forms.PictureBox
    Friend WithEvents c42 As System.Windows.Forms.PictureBox
    Friend WithEvents c41 As System.Windows.Forms.PictureBox
    Friend WithEvents c40 As System.Windows.Forms.PictureBox
    Friend WithEvents c39 As System.Windows.Forms.PictureBox
    Friend WithEvents c38 As System.Windows.Forms.PictureBox
    Friend WithEvents c37 As System.Windows.Forms.PictureBox
    Friend WithEvents c46 As System.Windows.Forms.PictureBox
    Friend WithEvents c45 As System.Windows.Forms.PictureBox
    Friend WithEvents c44 As System.Windows.Forms.PictureBox
    Friend WithEvents c43 As System.Windows.Forms.PictureBox
    Friend WithEvents c47 As System.Windows.Forms.PictureBox
    Friend WithEvents c48 As System.Windows.Forms.PictureBox
    Friend WithEvents c55 As System.Windows.Forms.PictureBox
    Friend WithEvents c56 As System.Windows.Forms.PictureBox
    Friend WithEvents c57 As System.Windows.Forms.PictureBox
    Friend WithEvents c58 As System.Windows.Forms.PictureBox
    Friend WithEvents c59 As System.Windows.Forms.PictureBox
    Friend WithEvents c60 As System.Windows.Forms.PictureBox
    Friend WithEvents c51 As System.Windows.Forms.PictureBox
    Friend WithEvents c52 As System.Windows.Forms.PictureBox
    Friend WithEvents c53 As System.Windows.Forms.PictureBox
    Friend WithEvents c54 As System.Windows.Forms.PictureBox
    Friend WithEvents c50 As System.Windows.Forms.PictureBox
    Friend WithEvents c49 As System.Windows.Forms.PictureBox
    Friend WithEvents c66 As System.Windows.Forms.PictureBox
    Friend WithEvents c65 As System.Windows.Forms.PictureBox
    Friend WithEvents c64 As System.Windows.Forms.PictureBox
    Friend WithEvents c63 As System.Windows.Forms.PictureBox
    Friend WithEvents c62 As System.Windows.Forms.PictureBox
    Friend WithEvents c61 As System.Windows.Forms.PictureBox
    Friend WithEvents c70 As System.Windows.Forms.PictureBox
    Friend WithEvents c69 As System.Windows.Forms.PictureBox
    Friend WithEvents c68 As System.Windows.Forms.PictureBox
    Friend WithEvents c67 As System.Windows.Forms.PictureBox
    Friend WithEvents c71 As System.Windows.Forms.PictureBox
    Friend WithEvents c72 As System.Windows.Forms.PictureBox
    Friend WithEvents c79 As System.Windows.Forms.PictureBox
    Friend WithEvents c80 As System.Windows.Forms.PictureBox
    Friend WithEvents c81 As System.Windows.Forms.PictureBox
    Friend WithEvents c82 As System.Windows.Forms.PictureBox
    Friend WithEvents c83 As System.Windows.Forms.PictureBox
    Friend WithEvents c84 As System.Windows.Forms.PictureBox

End Class
