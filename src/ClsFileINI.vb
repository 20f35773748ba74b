Imports System.IO
Public Class ClsFileINI
    '#############################################################################
    'INI File functions
    '#############################################################################
    'APICALL GetPrivateProfileString

    '''<summary>
    ''' Questa è una dichiarazione API per una funzione API per estrarre valori da un file INI.
    ''' Il file INI dovrebbe essere della forma:
    ''' [SectionHeader]
    ''' Key=Value
    ''' Key2=Value2
    ''' ; Comment
    '''Se "Value" non può essere trovato nella sezione indicata, il valore restituito sarà "lpDefault."
    '''</summary>
    Private Declare Auto Function GetPrivateProfileString Lib "kernel32.dll" (
                                    ByVal lpApplicationName As String,
                                    ByVal lpKeyName As String,
                                    ByVal lpDefault As String,
                                    ByVal lpReturnedString As String,
                                    ByVal nSize As Integer,
                                    ByVal lpFileName As String) As Integer

    Private Declare Auto Function WritePrivateProfileString Lib "kernel32.dll" (
                                    ByVal lpApplicationName As String,
                                    ByVal lpKeyName As String,
                                    ByVal lpString As String,
                                    ByVal lpFileName As String) As Integer

    Friend Function IniRead(ByVal Filename As String, ByVal Section As String, ByVal Key As String, Optional ByVal lpDefault As String = "", Optional ByVal bRaiseError As Boolean = False) As String
        Dim iChars As Integer
        Dim IniError As String
        Dim sValue As String = New String(" ", 255)

        iChars = GetPrivateProfileString(Section, Key, lpDefault, sValue, sValue.Length, Filename)

        If iChars = 0 Then
            If bRaiseError Then
                If File.Exists(Filename) = False Then
                    IniError = "Impossibile aprire il file INI" & Filename
                Else
                    IniError = "La sezione o la chiave sono errate oppure l’accesso al file non è consentito"
                End If
                Throw New System.Exception(IniError)
            End If
        End If
        Return sValue.Substring(0, iChars)
    End Function

    Friend Function IniWrite(ByVal Filename As String, ByVal Section As String, ByVal Key As String, ByVal Value As String, Optional ByVal bRaiseError As Boolean = False) As Boolean
        Dim bytes As Integer
        Dim IniError As String

        bytes = WritePrivateProfileString(Section, Key, Value, Filename)
        If (bytes = 0 And bRaiseError) Then
            If File.Exists(Filename) = False Then
                IniError = "Impossibile aprire il file INI" & Filename
            Else
                IniError = "Accesso al file non consentito"
            End If
            Throw New System.Exception(IniError)
        End If
        Return IIf(bytes = 0, False, True)
    End Function

    Private Sub ReadFile(ByVal File As String)
        Dim sr As StreamReader
        Dim l As String
        Dim intSection As Int16

        sr = New StreamReader(File)
        Try
        intSection = -1
        Do Until sr.EndOfStream
            l = sr.ReadLine

            'If l is Nothing, then StartsWith causes an exception
            If l = Nothing Then Continue Do
            If l.StartsWith("[") Then
                'A section header has been detected.  Lets increment the current section counter by 1
                intSection += 1

                'Now, lets strip of the square braces around the section name
                l = l.Remove(0, 1)
                l = l.Remove(l.Length - 1, 1)
            ElseIf l.StartsWith(";") = True Then
            Else
                'This is a comment after a value on the same line, so strip it off
                If l.IndexOf(";") > 0 Then
                    l = l.Remove(l.IndexOf(";"))
                End If
            End If
        Loop
        Finally
            sr.Close()
        End Try
    End Sub

    Private Sub strOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim ofd As New OpenFileDialog

        ofd.Filter = "Impostazioni di configurazione|*.ini"

        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ReadFile(ofd.FileName)
        End If
    End Sub

    Private Sub strExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub strClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MessageBox.Show("Eliminare tutti gli elementi dela lista?", "INI Reader", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
    End Sub

End Class
