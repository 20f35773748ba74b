Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StipendioMeseCopiaDataTable
        Inherits Global.System.Data.TypedTableBase(Of StipendioMeseCopiaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddStipendioMeseCopiaRow(ByVal CodiceDipende As String, ByVal CodiceMansione As Short, ByVal StipendioBase As Decimal, ByVal ContingenzaBase As Decimal, ByVal EtiImp01 As String, ByVal Imp01 As Decimal, ByVal EtiImp02 As String, ByVal VacanzaContratto As Decimal, ByVal EtiImp03 As String, ByVal Imp03 As Decimal, ByVal EtiImp04 As String, ByVal Imp04 As Decimal, ByVal EtiImp05 As String, ByVal Imp05 As Decimal, ByVal EtiImp06 As String, ByVal Imp06 As Decimal, ByVal EtiImp07 As String, ByVal Imp07 As Decimal, ByVal EtiImp08 As String, ByVal Imp08 As Decimal, ByVal TotaliImpStip As Decimal, ByVal EtiRiduz01 As String, ByVal EtiDiRiduz01 As String, ByVal EtiSuRiduz01 As String, ByVal ImpRiduz01 As Decimal, ByVal EtiRiduz02 As String, ByVal EtiDiRiduz02 As String, ByVal EtiSuRiduz02 As String, ByVal ImpRiduz02 As Decimal, ByVal EtiRiduz03 As String, ByVal EtiSuRiduz03 As String, ByVal EtiDiRiduz03 As String, ByVal ImpRiduz03 As Decimal, ByVal EtiRiduz04 As String, ByVal EtiDiRiduz04 As String, ByVal EtiSuRiduz04 As String, ByVal ImpRiduz04 As Decimal, ByVal TotaleRiduz As String, ByVal TotaleStipendi As Decimal, ByVal RitTesStipendi As Decimal, ByVal RitOpPreStip As Decimal, ByVal RitFondoCredito As Decimal, ByVal RitAssSanitaria As Decimal, ByVal RitTesIIS As Decimal, ByVal RitOpPreIIS As Decimal, ByVal RitEnam As Decimal, ByVal TotaleRitenute As Decimal, ByVal DetLavDip As Decimal, ByVal DEtConiuge As Decimal, ByVal DetFigli As Decimal, ByVal DEtAltri As Decimal, ByVal DeduzBase As Decimal, ByVal DeduzFam As Decimal, ByVal Irpef6 As Decimal, ByVal IrpefRegionale As Decimal, ByVal StipendioNetto As Decimal, ByVal Mansione As Decimal, ByVal ImponibileIrpef As Decimal, ByVal IrpefLordo As Decimal, ByVal Irpef As Decimal) As StipendioMeseCopiaRow
            Dim rowStipendioMeseCopiaRow As StipendioMeseCopiaRow = CType(Me.NewRow,StipendioMeseCopiaRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMansione, StipendioBase, ContingenzaBase, EtiImp01, Imp01, EtiImp02, VacanzaContratto, EtiImp03, Imp03, EtiImp04, Imp04, EtiImp05, Imp05, EtiImp06, Imp06, EtiImp07, Imp07, EtiImp08, Imp08, TotaliImpStip, EtiRiduz01, EtiDiRiduz01, EtiSuRiduz01, ImpRiduz01, EtiRiduz02, EtiDiRiduz02, EtiSuRiduz02, ImpRiduz02, EtiRiduz03, EtiSuRiduz03, EtiDiRiduz03, ImpRiduz03, EtiRiduz04, EtiDiRiduz04, EtiSuRiduz04, ImpRiduz04, TotaleRiduz, TotaleStipendi, RitTesStipendi, RitOpPreStip, RitFondoCredito, RitAssSanitaria, RitTesIIS, RitOpPreIIS, RitEnam, TotaleRitenute, DetLavDip, DEtConiuge, DetFigli, DEtAltri, DeduzBase, DeduzFam, Irpef6, IrpefRegionale, StipendioNetto, Mansione, ImponibileIrpef, IrpefLordo, Irpef}
            rowStipendioMeseCopiaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStipendioMeseCopiaRow)
            Return rowStipendioMeseCopiaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StipendioMeseCopiaDataTable = CType(MyBase.Clone,StipendioMeseCopiaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StipendioMeseCopiaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnStipendioBase = MyBase.Columns("StipendioBase")
            Me.columnContingenzaBase = MyBase.Columns("ContingenzaBase")
            Me.columnEtiImp01 = MyBase.Columns("EtiImp01")
            Me.columnImp01 = MyBase.Columns("Imp01")
            Me.columnEtiImp02 = MyBase.Columns("EtiImp02")
            Me.columnVacanzaContratto = MyBase.Columns("VacanzaContratto")
            Me.columnEtiImp03 = MyBase.Columns("EtiImp03")
            Me.columnImp03 = MyBase.Columns("Imp03")
            Me.columnEtiImp04 = MyBase.Columns("EtiImp04")
            Me.columnImp04 = MyBase.Columns("Imp04")
            Me.columnEtiImp05 = MyBase.Columns("EtiImp05")
            Me.columnImp05 = MyBase.Columns("Imp05")
            Me.columnEtiImp06 = MyBase.Columns("EtiImp06")
            Me.columnImp06 = MyBase.Columns("Imp06")
            Me.columnEtiImp07 = MyBase.Columns("EtiImp07")
            Me.columnImp07 = MyBase.Columns("Imp07")
            Me.columnEtiImp08 = MyBase.Columns("EtiImp08")
            Me.columnImp08 = MyBase.Columns("Imp08")
            Me.columnTotaliImpStip = MyBase.Columns("TotaliImpStip")
            Me.columnEtiRiduz01 = MyBase.Columns("EtiRiduz01")
            Me.columnEtiDiRiduz01 = MyBase.Columns("EtiDiRiduz01")
            Me.columnEtiSuRiduz01 = MyBase.Columns("EtiSuRiduz01")
            Me.columnImpRiduz01 = MyBase.Columns("ImpRiduz01")
            Me.columnEtiRiduz02 = MyBase.Columns("EtiRiduz02")
            Me.columnEtiDiRiduz02 = MyBase.Columns("EtiDiRiduz02")
            Me.columnEtiSuRiduz02 = MyBase.Columns("EtiSuRiduz02")
            Me.columnImpRiduz02 = MyBase.Columns("ImpRiduz02")
            Me.columnEtiRiduz03 = MyBase.Columns("EtiRiduz03")
            Me.columnEtiSuRiduz03 = MyBase.Columns("EtiSuRiduz03")
            Me.columnEtiDiRiduz03 = MyBase.Columns("EtiDiRiduz03")
            Me.columnImpRiduz03 = MyBase.Columns("ImpRiduz03")
            Me.columnEtiRiduz04 = MyBase.Columns("EtiRiduz04")
            Me.columnEtiDiRiduz04 = MyBase.Columns("EtiDiRiduz04")
            Me.columnEtiSuRiduz04 = MyBase.Columns("EtiSuRiduz04")
            Me.columnImpRiduz04 = MyBase.Columns("ImpRiduz04")
            Me.columnTotaleRiduz = MyBase.Columns("TotaleRiduz")
            Me.columnTotaleStipendi = MyBase.Columns("TotaleStipendi")
            Me.columnRitTesStipendi = MyBase.Columns("RitTesStipendi")
            Me.columnRitOpPreStip = MyBase.Columns("RitOpPreStip")
            Me.columnRitFondoCredito = MyBase.Columns("RitFondoCredito")
            Me.columnRitAssSanitaria = MyBase.Columns("RitAssSanitaria")
            Me.columnRitTesIIS = MyBase.Columns("RitTesIIS")
            Me.columnRitOpPreIIS = MyBase.Columns("RitOpPreIIS")
            Me.columnRitEnam = MyBase.Columns("RitEnam")
            Me.columnTotaleRitenute = MyBase.Columns("TotaleRitenute")
            Me.columnDetLavDip = MyBase.Columns("DetLavDip")
            Me.columnDEtConiuge = MyBase.Columns("DEtConiuge")
            Me.columnDetFigli = MyBase.Columns("DetFigli")
            Me.columnDEtAltri = MyBase.Columns("DEtAltri")
            Me.columnDeduzBase = MyBase.Columns("DeduzBase")
            Me.columnDeduzFam = MyBase.Columns("DeduzFam")
            Me.columnIrpef6 = MyBase.Columns("Irpef6")
            Me.columnIrpefRegionale = MyBase.Columns("IrpefRegionale")
            Me.columnStipendioNetto = MyBase.Columns("StipendioNetto")
            Me.columnMansione = MyBase.Columns("Mansione")
            Me.columnImponibileIrpef = MyBase.Columns("ImponibileIrpef")
            Me.columnIrpefLordo = MyBase.Columns("IrpefLordo")
            Me.columnIrpef = MyBase.Columns("Irpef")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnCodiceMansione = New Global.System.Data.DataColumn("CodiceMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnStipendioBase = New Global.System.Data.DataColumn("StipendioBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioBase)
            Me.columnContingenzaBase = New Global.System.Data.DataColumn("ContingenzaBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenzaBase)
            Me.columnEtiImp01 = New Global.System.Data.DataColumn("EtiImp01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp01)
            Me.columnImp01 = New Global.System.Data.DataColumn("Imp01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp01)
            Me.columnEtiImp02 = New Global.System.Data.DataColumn("EtiImp02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp02)
            Me.columnVacanzaContratto = New Global.System.Data.DataColumn("VacanzaContratto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanzaContratto)
            Me.columnEtiImp03 = New Global.System.Data.DataColumn("EtiImp03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp03)
            Me.columnImp03 = New Global.System.Data.DataColumn("Imp03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp03)
            Me.columnEtiImp04 = New Global.System.Data.DataColumn("EtiImp04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp04)
            Me.columnImp04 = New Global.System.Data.DataColumn("Imp04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp04)
            Me.columnEtiImp05 = New Global.System.Data.DataColumn("EtiImp05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp05)
            Me.columnImp05 = New Global.System.Data.DataColumn("Imp05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp05)
            Me.columnEtiImp06 = New Global.System.Data.DataColumn("EtiImp06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp06)
            Me.columnImp06 = New Global.System.Data.DataColumn("Imp06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp06)
            Me.columnEtiImp07 = New Global.System.Data.DataColumn("EtiImp07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp07)
            Me.columnImp07 = New Global.System.Data.DataColumn("Imp07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp07)
            Me.columnEtiImp08 = New Global.System.Data.DataColumn("EtiImp08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiImp08)
            Me.columnImp08 = New Global.System.Data.DataColumn("Imp08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp08)
            Me.columnTotaliImpStip = New Global.System.Data.DataColumn("TotaliImpStip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaliImpStip)
            Me.columnEtiRiduz01 = New Global.System.Data.DataColumn("EtiRiduz01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz01)
            Me.columnEtiDiRiduz01 = New Global.System.Data.DataColumn("EtiDiRiduz01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz01)
            Me.columnEtiSuRiduz01 = New Global.System.Data.DataColumn("EtiSuRiduz01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz01)
            Me.columnImpRiduz01 = New Global.System.Data.DataColumn("ImpRiduz01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz01)
            Me.columnEtiRiduz02 = New Global.System.Data.DataColumn("EtiRiduz02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz02)
            Me.columnEtiDiRiduz02 = New Global.System.Data.DataColumn("EtiDiRiduz02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz02)
            Me.columnEtiSuRiduz02 = New Global.System.Data.DataColumn("EtiSuRiduz02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz02)
            Me.columnImpRiduz02 = New Global.System.Data.DataColumn("ImpRiduz02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz02)
            Me.columnEtiRiduz03 = New Global.System.Data.DataColumn("EtiRiduz03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz03)
            Me.columnEtiSuRiduz03 = New Global.System.Data.DataColumn("EtiSuRiduz03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz03)
            Me.columnEtiDiRiduz03 = New Global.System.Data.DataColumn("EtiDiRiduz03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz03)
            Me.columnImpRiduz03 = New Global.System.Data.DataColumn("ImpRiduz03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz03)
            Me.columnEtiRiduz04 = New Global.System.Data.DataColumn("EtiRiduz04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiRiduz04)
            Me.columnEtiDiRiduz04 = New Global.System.Data.DataColumn("EtiDiRiduz04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiDiRiduz04)
            Me.columnEtiSuRiduz04 = New Global.System.Data.DataColumn("EtiSuRiduz04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiSuRiduz04)
            Me.columnImpRiduz04 = New Global.System.Data.DataColumn("ImpRiduz04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRiduz04)
            Me.columnTotaleRiduz = New Global.System.Data.DataColumn("TotaleRiduz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleRiduz)
            Me.columnTotaleStipendi = New Global.System.Data.DataColumn("TotaleStipendi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleStipendi)
            Me.columnRitTesStipendi = New Global.System.Data.DataColumn("RitTesStipendi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitTesStipendi)
            Me.columnRitOpPreStip = New Global.System.Data.DataColumn("RitOpPreStip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitOpPreStip)
            Me.columnRitFondoCredito = New Global.System.Data.DataColumn("RitFondoCredito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitFondoCredito)
            Me.columnRitAssSanitaria = New Global.System.Data.DataColumn("RitAssSanitaria", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitAssSanitaria)
            Me.columnRitTesIIS = New Global.System.Data.DataColumn("RitTesIIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitTesIIS)
            Me.columnRitOpPreIIS = New Global.System.Data.DataColumn("RitOpPreIIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitOpPreIIS)
            Me.columnRitEnam = New Global.System.Data.DataColumn("RitEnam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRitEnam)
            Me.columnTotaleRitenute = New Global.System.Data.DataColumn("TotaleRitenute", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleRitenute)
            Me.columnDetLavDip = New Global.System.Data.DataColumn("DetLavDip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetLavDip)
            Me.columnDEtConiuge = New Global.System.Data.DataColumn("DEtConiuge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEtConiuge)
            Me.columnDetFigli = New Global.System.Data.DataColumn("DetFigli", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetFigli)
            Me.columnDEtAltri = New Global.System.Data.DataColumn("DEtAltri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEtAltri)
            Me.columnDeduzBase = New Global.System.Data.DataColumn("DeduzBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduzBase)
            Me.columnDeduzFam = New Global.System.Data.DataColumn("DeduzFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduzFam)
            Me.columnIrpef6 = New Global.System.Data.DataColumn("Irpef6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpef6)
            Me.columnIrpefRegionale = New Global.System.Data.DataColumn("IrpefRegionale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefRegionale)
            Me.columnStipendioNetto = New Global.System.Data.DataColumn("StipendioNetto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioNetto)
            Me.columnMansione = New Global.System.Data.DataColumn("Mansione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansione)
            Me.columnImponibileIrpef = New Global.System.Data.DataColumn("ImponibileIrpef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibileIrpef)
            Me.columnIrpefLordo = New Global.System.Data.DataColumn("IrpefLordo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefLordo)
            Me.columnIrpef = New Global.System.Data.DataColumn("Irpef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpef)
            Me.columnCodiceDipende.MaxLength = 10
            Me.columnEtiImp02.Caption = "EtiImp01"
            Me.columnImpRiduz02.Caption = "ImpRidur01"
            Me.columnRitTesStipendi.Caption = "TotaleStipendi"
            Me.columnRitOpPreStip.Caption = "TotaleStipendi"
            Me.columnRitFondoCredito.Caption = "TotaleStipendi"
            Me.columnRitAssSanitaria.Caption = "TotaleStipendi"
            Me.columnRitTesIIS.Caption = "TotaleStipendi"
            Me.columnRitOpPreIIS.Caption = "TotaleStipendi"
            Me.columnRitEnam.Caption = "TotaleStipendi"
            Me.columnTotaleRitenute.Caption = "TotaleStipendi"
            Me.columnDetLavDip.Caption = "TotaleStipendi"
            Me.columnDEtConiuge.Caption = "TotaleStipendi"
            Me.columnDetFigli.Caption = "TotaleStipendi"
            Me.columnDEtAltri.Caption = "TotaleStipendi"
            Me.columnDeduzBase.Caption = "TotaleStipendi"
            Me.columnDeduzFam.Caption = "TotaleStipendi"
            Me.columnIrpef6.Caption = "TotaleStipendi"
            Me.columnIrpefRegionale.Caption = "TotaleStipendi"
            Me.columnStipendioNetto.Caption = "TotaleStipendi"
            Me.columnMansione.Caption = "TotaleStipendi"
            Me.columnImponibileIrpef.Caption = "TotaleStipendi"
            Me.columnIrpefLordo.Caption = "TotaleStipendi"
            Me.columnIrpef.Caption = "TotaleStipendi"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewStipendioMeseCopiaRow() As StipendioMeseCopiaRow
            Return CType(Me.NewRow,StipendioMeseCopiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StipendioMeseCopiaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StipendioMeseCopiaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StipendioMeseCopiaRowChanged(Me, New StipendioMeseCopiaRowChangeEvent(CType(e.Row,StipendioMeseCopiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StipendioMeseCopiaRowChanging(Me, New StipendioMeseCopiaRowChangeEvent(CType(e.Row,StipendioMeseCopiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StipendioMeseCopiaRowDeleted(Me, New StipendioMeseCopiaRowChangeEvent(CType(e.Row,StipendioMeseCopiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StipendioMeseCopiaRowDeleting(Me, New StipendioMeseCopiaRowChangeEvent(CType(e.Row,StipendioMeseCopiaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveStipendioMeseCopiaRow(ByVal row As StipendioMeseCopiaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsCalcoli = New DtsCalcoli()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "StipendioMeseCopiaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Anzianita_PercentualiDataTable
        Inherits Global.System.Data.TypedTableBase(Of Anzianita_PercentualiRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataCorrente As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnAnniPensione As Global.System.Data.DataColumn
        
        Private columnMesiPensione As Global.System.Data.DataColumn
        
        Private columnPercentuale As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Anzianita_PercentualiRowChanging As Anzianita_PercentualiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Anzianita_PercentualiRowChanged As Anzianita_PercentualiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Anzianita_PercentualiRowDeleting As Anzianita_PercentualiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Anzianita_PercentualiRowDeleted As Anzianita_PercentualiRowChangeEventHandler
        
    End Class
    
End Class
