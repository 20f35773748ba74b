Partial Public Class FrmRiepilogoPensione
    Inherits System.Windows.Forms.Form

End Class
