Partial Class informations
    Inherits System.Windows.Forms.Form

    Friend WithEvents key As System.Windows.Forms.PictureBox

End Class
