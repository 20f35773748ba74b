' Holds one service entry as years, months and days and keeps a day total on a basis of 360-day
' years and 30-day months. Each setter can refresh the total through CalcolaGiorniTotali. Two
' read-only totals expose that same figure, one for pension and one for severance, and each is
' gated by its own validity flag.
Partial Module VbClassiPensione

    Friend Class EldazaClsValoriDatiUtiliPensione
        Friend ValoreErrato As Integer = -1000
        Friend DatoErrore As String = ""
        Friend CalcoloEffettuato As Boolean = False

        Private _Anni As Integer = 0
        Private _Mesi As Integer = 0
        Private _Giorni As Integer = 0
        Private _GiorniTotali As Integer = 0

        Friend ValidoPensione As Boolean = True
        Friend ValidoBuonuscita As Boolean = True

        Friend Indice As Integer = -1
        Friend TipoServizi As String = ""

        ''' <summary>
        ''' Passing False as EffettuaRicalcolo stores the value without refreshing the total.
        ''' Several parts can then be set in a row, with the total recomputed by a final setter call
        ''' left at True. Until that call, both totals read a stale figure.
        ''' </summary>
        Friend Property Anni(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
            Get
                Return _Anni
            End Get
            Set(value As Integer)
                _Anni = value
                If EffettuaRicalcolo = True Then
                    CalcoloEffettuato = CalcolaGiorniTotali()
                End If
            End Set
        End Property
        Friend Property Mesi(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
            Get
                Return _Mesi
            End Get
            Set(value As Integer)
                _Mesi = value
                If EffettuaRicalcolo = True Then
                    CalcoloEffettuato = CalcolaGiorniTotali()
                End If
            End Set
        End Property

        Friend Property Giorni(Optional ByVal EffettuaRicalcolo As Boolean = True) As Integer
            Get
                Return _Giorni
            End Get
            Set(value As Integer)
                _Giorni = value
                If EffettuaRicalcolo = True Then
                    CalcoloEffettuato = CalcolaGiorniTotali()
                End If
            End Set
        End Property

        Public ReadOnly Property GiorniTotaliPensione As Integer
            Get
                ' When this flag is False the entry counts as zero toward pension, while the same
                ' total can still count toward severance through GiorniTotaliBuonuscita.
                If ValidoPensione = True Then
                    Return _GiorniTotali
                Else
                    Return 0
                End If
            End Get
        End Property

        Public ReadOnly Property GiorniTotaliBuonuscita As Integer
            Get
                If ValidoBuonuscita = True Then
                    Return _GiorniTotali
                Else
                    Return 0
                End If
            End Get
        End Property

        Private Function CalcolaGiorniTotali() As Boolean
            ' Zeroed first so that a failed sum leaves both totals at 0 rather than an older
            ' value, with the exception text kept in DatoErrore.
            _GiorniTotali = 0
            Try
                ' Example: 2 years, 3 months and 10 days give 2*360 + 3*30 + 10 = 820 days. An
                ' arithmetic overflow here lands in the Catch and makes the function return False.
                _GiorniTotali = _Anni * 360 + _Mesi * 30 + _Giorni

            Catch ex As Exception
                DatoErrore = "Errore nel calcolo dei giorni:" & ex.ToString
                Return False
            End Try
            Return True
        End Function
    End Class
End Module
