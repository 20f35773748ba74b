Partial Module VbClassiPensione

    ''' <summary>
    ''' Maps a cutoff date to the last slot to include: up to 1992, 1993 to 1995, 1996 to 1997, 1998
    ''' to 2011, or 2012 onwards. Totals sum the slots up to this one.
    ''' </summary>
    Friend Sub TrovaIndiceFinale(ByRef _IndiceFine As Integer, _DataCor As Date)
        _IndiceFine = EnumTipoReddito.Aggancio_No_Buonuscita
        Select Case _DataCor
            Case Is <= #12/31/1992#
                _IndiceFine = EnumTipoReddito.Aggancio_No_Buonuscita
            Case #12/31/1992#.AddDays(1) To #12/31/1995#
                _IndiceFine = EnumTipoReddito.Da_92_95_Coeff_Inf_9
            Case #12/31/1995#.AddDays(1) To DateSerial(1997, 12, 31), DateSerial(1996, 1, 1)
                _IndiceFine = EnumTipoReddito.Da_92_95_Coeff_superiore_9
            Case DateSerial(1998, 1, 1) To DateSerial(2011, 12, 31)
                _IndiceFine = EnumTipoReddito.Da_97_2011
            Case Is > DateSerial(2011, 12, 31)
                _IndiceFine = EnumTipoReddito.Tre_Fase_2012
        End Select

    End Sub

End Module
