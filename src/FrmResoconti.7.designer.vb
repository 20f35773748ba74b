Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

End Class
