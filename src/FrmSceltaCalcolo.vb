''' <summary>
''' Declares a form class whose body has no members.
''' </summary>
Public Class FrmSceltaCalcolo

End Class
