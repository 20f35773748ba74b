''' <summary>
''' Shared arithmetic helpers used by the calculator form.
''' </summary>
Public Class ClsCalcolatrice
    'METODO STATICO PER IMPOSTARE LE OPERAZIONI BASE IN CASO DI NUMERI INTERI
    Public Shared Sub calculate(ByVal tb As TextBox, ByRef part1 As Double, ByVal part2 As Double, ByVal [operator] As String) 'GESTIONE NEL CASO DI NUMERI INTERI
        Select [operator]
            Case "+"
                part1 += part2
            Case "-"
                part1 -= part2
            Case "/"
                part1 /= part2
            Case "*"
                part1 *= part2
            Case ""
                Double.TryParse(tb.Text, part1)
        End Select
    End Sub

    'METODO STATICO PER LA MODIFICA DEI NUMERI CONTENUTI NELLE LABEL
    Public Shared Sub changeText(ByRef lblText As String, ByVal replacement As String) ' String.TrimEnd() Metodo che prende in input un array con i caratteri da non considerare
        Dim temp = New Char(4) {}
        temp(0) = "+"
        temp(1) = "-"
        temp(2) = "*"
        temp(3) = "/"
        temp(4) = " "c
        lblText = lblText.TrimEnd(temp) & replacement
    End Sub


    'METODO PER IMPOSTARE LE OPERAZIONI BASE E LE PERCENTUALI SU UN VALORE
    Public Shared Sub calculate(ByRef tbText As String, ByVal part1 As Double, ByVal part2 As Double, ByVal [operator] As String) 'GESTIONE NEL CASO DI NUMERI DECIMALI
        Select [operator]
            Case "+"
                tbText = (part1 + part2).ToString()
            Case "-"
                tbText = (part1 - part2).ToString()
            Case "/"
                tbText = (part1 / part2).ToString()
            Case "*"
                tbText = (part1 * part2).ToString()
        End Select
    End Sub

    ''' <summary>
    ''' For + and -, part2 is a percentage of part1, e.g. 200 + 10% = 220. The return value is
    ''' simply the percentage argument.
    ''' </summary>
    Public Shared Function calculate(ByRef tbText As String, ByVal part1 As Double, ByVal part2 As Double, ByVal [operator] As String, ByVal percentage As Boolean) As Boolean 'ESEGUE IL CALCOLO A PERCENTUALE
        Select [operator]
            Case "+"
                tbText = (part1 + part1 * (part2 / 100)).ToString()
            Case "-"
                tbText = (part1 - part1 * (part2 / 100)).ToString()
            Case "/"
                tbText = (part1 / (part1 * (part2 / 100))).ToString()
            Case "*"
                tbText = (part1 * (part1 * (part2 / 100))).ToString()
        End Select
        Return percentage
    End Function

    'METODO PER ELIMINARE IL TASTO ----> OPERAZIONI BASE
    Public Shared Sub calculate(ByRef part1 As Double, ByVal part2 As Double, ByVal [operator] As String) 'OPERAZIONE INVERSA UTILIZZATA DALLA BACKSPACE
        Select [operator]
            Case "+"
                part1 -= part2
            Case "-"
                part1 += part2
            Case "/"
                part1 *= part2
            Case "*"
                part1 /= part2
        End Select
    End Sub


End Class
