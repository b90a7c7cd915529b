Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class StipendioMeseDataTable
        Inherits Global.System.Data.TypedTableBase(Of StipendioMeseRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpRiduz01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRiduz01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiRiduz02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiRiduz02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiDiRiduz02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiDiRiduz02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiSuRiduz02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiSuRiduz02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpRiduz02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRiduz02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiRiduz03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiRiduz03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiSuRiduz03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiSuRiduz03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiDiRiduz03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiDiRiduz03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpRiduz03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRiduz03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiRiduz04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiRiduz04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiDiRiduz04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiDiRiduz04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EtiSuRiduz04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiSuRiduz04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImpRiduz04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRiduz04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotaleRiduzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleRiduz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotaleStipendiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleStipendi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitTesStipendiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitTesStipendi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitOpPreStipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitOpPreStip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitFondoCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitFondoCredito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitAssSanitariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitAssSanitaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitTesIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitTesIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitOpPreIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitOpPreIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RitEnamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRitEnam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotaleRitenuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleRitenute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DetLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetLavDip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEtConiugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEtConiuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DetFigliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetFigli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DetAltriFamiliariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetAltriFamiliari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeduzBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduzBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeduzFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduzFam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Irpef6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrpef6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IrpefRegionaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrpefRegionale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipendioNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioNetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMansione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImponibileIrpefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImponibileIrpef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IrpefLordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrpefLordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IrpefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrpef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As StipendioMeseRow
            Get
                Return CType(Me.Rows(index),StipendioMeseRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddStipendioMeseRow(ByVal row As StipendioMeseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddStipendioMeseRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal CodiceMansione As Short,  _
                    ByVal DataCalcolo As Date,  _
                    ByVal StipendioBase As Decimal,  _
                    ByVal ContingenzaBase As Decimal,  _
                    ByVal RetribuzioneProfessionale As Decimal,  _
                    ByVal VacanzaContratto As Decimal,  _
                    ByVal EtiImp03 As String,  _
                    ByVal Imp03 As Decimal,  _
                    ByVal OreAggiuntive As Decimal,  _
                    ByVal EtiImp05 As String,  _
                    ByVal Adpersonam As Decimal,  _
                    ByVal EtiImp06 As String,  _
                    ByVal Imp06 As Decimal,  _
                    ByVal AumentoContratto As Decimal,  _
                    ByVal ImpTredicesima As Decimal,  _
                    ByVal TotaleImpStipendio As Decimal,  _
                    ByVal EtiRiduz01 As String,  _
                    ByVal EtiDiRiduz01 As String,  _
                    ByVal EtiSuRiduz01 As String,  _
                    ByVal ImpRiduz01 As Decimal,  _
                    ByVal EtiRiduz02 As String,  _
                    ByVal EtiDiRiduz02 As String,  _
                    ByVal EtiSuRiduz02 As String,  _
                    ByVal ImpRiduz02 As Decimal,  _
                    ByVal EtiRiduz03 As String,  _
                    ByVal EtiSuRiduz03 As String,  _
                    ByVal EtiDiRiduz03 As String,  _
                    ByVal ImpRiduz03 As Decimal,  _
                    ByVal EtiRiduz04 As String,  _
                    ByVal EtiDiRiduz04 As String,  _
                    ByVal EtiSuRiduz04 As String,  _
                    ByVal ImpRiduz04 As Decimal,  _
                    ByVal TotaleRiduz As String,  _
                    ByVal TotaleStipendi As Decimal,  _
                    ByVal RitTesStipendi As Decimal,  _
                    ByVal RitOpPreStip As Decimal,  _
                    ByVal RitFondoCredito As Decimal,  _
                    ByVal RitAssSanitaria As Decimal,  _
                    ByVal RitTesIIS As Decimal,  _
                    ByVal RitOpPreIIS As Decimal,  _
                    ByVal RitEnam As Decimal,  _
                    ByVal TotaleRitenute As Decimal,  _
                    ByVal DetLavDip As Decimal,  _
                    ByVal DEtConiuge As Decimal,  _
                    ByVal DetFigli As Decimal,  _
                    ByVal DetAltriFamiliari As Decimal,  _
                    ByVal DeduzBase As Decimal,  _
                    ByVal DeduzFam As Decimal,  _
                    ByVal Irpef6 As Decimal,  _
                    ByVal IrpefRegionale As Decimal,  _
                    ByVal StipendioNetto As Decimal,  _
                    ByVal Mansione As Decimal,  _
                    ByVal ImponibileIrpef As Decimal,  _
                    ByVal IrpefLordo As Decimal,  _
                    ByVal Irpef As Decimal) As StipendioMeseRow
            Dim rowStipendioMeseRow As StipendioMeseRow = CType(Me.NewRow,StipendioMeseRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, CodiceMansione, DataCalcolo, StipendioBase, ContingenzaBase, RetribuzioneProfessionale, VacanzaContratto, EtiImp03, Imp03, OreAggiuntive, EtiImp05, Adpersonam, EtiImp06, Imp06, AumentoContratto, ImpTredicesima, TotaleImpStipendio, EtiRiduz01, EtiDiRiduz01, EtiSuRiduz01, ImpRiduz01, EtiRiduz02, EtiDiRiduz02, EtiSuRiduz02, ImpRiduz02, EtiRiduz03, EtiSuRiduz03, EtiDiRiduz03, ImpRiduz03, EtiRiduz04, EtiDiRiduz04, EtiSuRiduz04, ImpRiduz04, TotaleRiduz, TotaleStipendi, RitTesStipendi, RitOpPreStip, RitFondoCredito, RitAssSanitaria, RitTesIIS, RitOpPreIIS, RitEnam, TotaleRitenute, DetLavDip, DEtConiuge, DetFigli, DetAltriFamiliari, DeduzBase, DeduzFam, Irpef6, IrpefRegionale, StipendioNetto, Mansione, ImponibileIrpef, IrpefLordo, Irpef}
            rowStipendioMeseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStipendioMeseRow)
            Return rowStipendioMeseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StipendioMeseDataTable = CType(MyBase.Clone,StipendioMeseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StipendioMeseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnDataCalcolo = MyBase.Columns("DataCalcolo")
            Me.columnStipendioBase = MyBase.Columns("StipendioBase")
            Me.columnContingenzaBase = MyBase.Columns("ContingenzaBase")
            Me.columnRetribuzioneProfessionale = MyBase.Columns("RetribuzioneProfessionale")
            Me.columnVacanzaContratto = MyBase.Columns("VacanzaContratto")
            Me.columnEtiImp03 = MyBase.Columns("EtiImp03")
            Me.columnImp03 = MyBase.Columns("Imp03")
            Me.columnOreAggiuntive = MyBase.Columns("OreAggiuntive")
            Me.columnEtiImp05 = MyBase.Columns("EtiImp05")
            Me.columnAdpersonam = MyBase.Columns("Adpersonam")
            Me.columnEtiImp06 = MyBase.Columns("EtiImp06")
            Me.columnImp06 = MyBase.Columns("Imp06")
            Me.columnEtiImp07 = MyBase.Columns("EtiImp07")
            Me.columnImp07 = MyBase.Columns("Imp07")
            Me.columnAumentoContratto = MyBase.Columns("AumentoContratto")
            Me.columnImpTredicesima = MyBase.Columns("ImpTredicesima")
            Me.columnTotaleImpStipendio = MyBase.Columns("TotaleImpStipendio")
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
            Me.columnDetAltriFamiliari = MyBase.Columns("DetAltriFamiliari")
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
        
    End Class
    
End Class
