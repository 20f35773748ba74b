''' <summary>
''' Holds CodComparto, the role code that FrmServiziPreruolo gives a new pre-role period when no
''' role is selected. Empty until set.
''' </summary>
Public Class FrmSfoglia

    Friend CodComparto As String = ""

End Class
