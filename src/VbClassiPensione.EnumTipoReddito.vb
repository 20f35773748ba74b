Partial Module VbClassiPensione

    ''' <summary>
    ''' Rows of the service table (C_Valori 0 to 15): 0 pre-role total, 1 role, 2 to 9 other
    ''' services, 10 to 14 over-valuations by period, 15 the figurative entry copied into row 0.
    ''' </summary>
    Friend Enum EnumTipoReddito
        Pre_ruolo = 0
        Ruolo = 1
        Aggancio_No_Buonuscita = 10
        Da_92_95_Coeff_Inf_9 = 11
        Da_92_95_Coeff_superiore_9 = 12
        Da_97_2011 = 13
        Tre_Fase_2012 = 14
        Figurativo_CorrNonRicongiunta = 15
    End Enum

    ''' <summary>
    ''' Value of DatiAnagrafe.TipoCalcoloTFS_TFR that measures severance up to DataCalcoloTFS.
    ''' </summary>
    Friend Enum EnumTipoCalcoloTFS_TFR
        TFS = 1
    End Enum

    ''' <summary>
    ''' Maps a cutoff date to the last slot to include: up to 1992, 1993 to 1995, 1996 to 1997, 1998
    ''' to 2011, or 2012 onwards. Totals sum the slots up to this one.
    ''' </summary>
    Friend Sub TrovaIndiceFinale(ByRef _IndiceFine As Integer, _DataCor As Date)
        _IndiceFine = EnumTipoReddito.Aggancio_No_Buonuscita
        Select Case _DataCor
            Case Is <= DataFine92
                _IndiceFine = EnumTipoReddito.Aggancio_No_Buonuscita
            Case DataFine92.AddDays(1) To DataFine95
                _IndiceFine = EnumTipoReddito.Da_92_95_Coeff_Inf_9
            Case DataFine95.AddDays(1) To DateSerial(1997, 12, 31), DateSerial(1996, 1, 1)
                _IndiceFine = EnumTipoReddito.Da_92_95_Coeff_superiore_9
            Case DateSerial(1998, 1, 1) To DateSerial(2011, 12, 31)
                _IndiceFine = EnumTipoReddito.Da_97_2011
            Case Is > DateSerial(2011, 12, 31)
                _IndiceFine = EnumTipoReddito.Tre_Fase_2012
        End Select

    End Sub

End Module
