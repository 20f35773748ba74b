Imports Microsoft.Win32
Imports System.DirectoryServices
Imports System.Convert
Imports System.Math
Imports System.Drawing.Imaging
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports Microsoft.VisualBasic

''' <summary>
''' Holds registration fields with defaults. Assigning Segreto immediately XOR-encodes it with
''' PriPassword through CriptaDato and stores the result in DatoCripTato.
''' </summary>
Public Class ClsRegistrazione

    Friend ChiaveProtezione As String = "0"
    Friend ChiaveHD As String = "0"
    Friend ChiaveWHD As String = "0"
    Friend PP As String = "0"
    Friend Utente As String = "NESSUNO"
    Friend Codice As String = "NESSUNO"
    ''' <summary>
    ''' Read from the assembly's product name when the instance is created.
    ''' </summary>
    Friend NomeProgramma As String = My.Application.Info.ProductName.ToString
    Friend SezioneProgramma As String
    Friend Versione As String
    Friend DataInizio As Date
    Friend DiSeriale As Long
    Friend GiorniTotali As String
    Friend GiorniUtilizzo As String
    Friend DataUltima As Date
    Friend DataScadenza As Date
    Friend Localita As String = "X"
    Friend Varia As String
    Friend RegDataIn As String
    Friend RegNomeProg As String
    Friend RegSeriale As String
    Friend RegNonServe As String
    Friend RegSezioneApp As String
    Friend RegVersioneProg As String
    Friend Comando As String
    Friend Data As Date = Date.Now
    Friend DatoCripTato As String
    Friend Informa As String
    Private PriRegistrazione As Boolean = False
    Private PriDimostrativo As Boolean = True 'Default dimostrativo
    Private PriSegreto As String
    Private PriPassword As String = "ProvaPassword"

    Friend Property Registrazione() As Boolean
        Get
            Return PriRegistrazione
        End Get
        Set(ByVal value As Boolean)
            PriRegistrazione = value
        End Set
    End Property

    Friend Property Segreto() As String
        Get
            Return PriSegreto
        End Get
        Set(ByVal value As String)
            PriSegreto = value
            ' Recomputing here keeps DatoCripTato in step with every new Segreto, while the getter
            ' still returns the plain value.
            DatoCripTato = CriptaDato(PriSegreto, PriPassword)
        End Set
    End Property

    Public Function CriptaDato(ByVal Segreto As String, ByVal Password As String) As String
        Dim Append As String
        Dim PassLen As Long
        PassLen = Password.Length
        ' Empty input returns before the loop, so an empty password is never divided by here.
        If Segreto = "" Then Return ""
        Dim i As Integer, HashValue As Integer
        Dim Temp As String
        Append = ""

        For i = 1 To Segreto.Length
            ' i Mod PassLen indexes the zero-based password starting at its second character and
            ' wraps to the first when i reaches PassLen (length 4: 1, 2, 3, 0). A non-empty
            ' Segreto with an empty password throws DivideByZeroException.
            HashValue = Asc(Password(CInt(i Mod PassLen)))
            ' XOR is its own inverse, so calling CriptaDato again on the output with the same
            ' password gives back the original text.
            Temp = Chr(Asc(Segreto(i - 1)) Xor HashValue)
            Append = Append + Temp
        Next
        Return Append
    End Function

End Class
