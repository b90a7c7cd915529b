Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RiepilogoImportiStipendiDataTable
        Inherits Global.System.Data.TypedTableBase(Of RiepilogoImportiStipendiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RiepilogoImportiStipendiRow
            Get
                Return CType(Me.Rows(index),RiepilogoImportiStipendiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowChanging As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowChanged As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowDeleting As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowDeleted As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRiepilogoImportiStipendiRow(ByVal row As RiepilogoImportiStipendiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendiRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal DataCorrente As Date,  _
                    ByVal CodiceMotivazione As Short,  _
                    ByVal TipoMotivazione As String,  _
                    ByVal AnnoClasseStipendio As Short,  _
                    ByVal ClasseFunzione As Short,  _
                    ByVal PosizioneStipendio As Short,  _
                    ByVal ScattoStip As Short,  _
                    ByVal CodiceMansioneStipendio As Short,  _
                    ByVal OreFatte As Short,  _
                    ByVal OreContratto As Short,  _
                    ByVal OreInPiu As Short,  _
                    ByVal RapportoOre As Single,  _
                    ByVal OreAggiuntive As Short,  _
                    ByVal Stipendio As Single,  _
                    ByVal Funzione As Single,  _
                    ByVal Contingenza As Single,  _
                    ByVal ImportoFisso As Single,  _
                    ByVal CompensoOreAggiuntive As Decimal,  _
                    ByVal CompensoOreInPiu As Decimal,  _
                    ByVal Vacanza As Single,  _
                    ByVal AdPersonam As Single,  _
                    ByVal Aumento As Single,  _
                    ByVal ImportoScattoStip As Decimal,  _
                    ByVal Varia As Single,  _
                    ByVal Totale As Decimal,  _
                    ByVal BakTotale As Decimal,  _
                    ByVal C_Motivazione As String,  _
                    ByVal NomeClasseStip As String,  _
                    ByVal ImportoAggiuntivoPensione As Single,  _
                    ByVal ImportoAggiuntivoBuonuscita As Single,  _
                    ByVal DataColumn1 As String) As RiepilogoImportiStipendiRow
            Dim rowRiepilogoImportiStipendiRow As RiepilogoImportiStipendiRow = CType(Me.NewRow,RiepilogoImportiStipendiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, DataCorrente, CodiceMotivazione, TipoMotivazione, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, ScattoStip, CodiceMansioneStipendio, OreFatte, OreContratto, OreInPiu, RapportoOre, OreAggiuntive, Stipendio, Funzione, Contingenza, ImportoFisso, CompensoOreAggiuntive, CompensoOreInPiu, Vacanza, AdPersonam, Aumento, ImportoScattoStip, Varia, Totale, BakTotale, C_Motivazione, NomeClasseStip, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, DataColumn1}
            rowRiepilogoImportiStipendiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendiRow)
            Return rowRiepilogoImportiStipendiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendiRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal DataCorrente As Date,  _
                    ByVal CodiceMotivazione As Short,  _
                    ByVal TipoMotivazione As String,  _
                    ByVal AnnoClasseStipendio As Short,  _
                    ByVal ClasseFunzione As Short,  _
                    ByVal PosizioneStipendio As Short,  _
                    ByVal ScattoStip As Short,  _
                    ByVal CodiceMansioneStipendio As Short,  _
                    ByVal OreFatte As Short,  _
                    ByVal OreContratto As Short,  _
                    ByVal RapportoOre As Single,  _
                    ByVal OreAggiuntive As Short,  _
                    ByVal Stipendio As Single,  _
                    ByVal Funzione As Single,  _
                    ByVal Contingenza As Single,  _
                    ByVal ImportoFisso As Single,  _
                    ByVal CompensoOreAggiuntive As Decimal,  _
                    ByVal CompensoOreInPiu As Decimal,  _
                    ByVal Vacanza As Single,  _
                    ByVal AdPersonam As Single,  _
                    ByVal Aumento As Single,  _
                    ByVal ImportoScattoStip As Decimal,  _
                    ByVal Varia As Single,  _
                    ByVal Totale As Decimal,  _
                    ByVal C_Motivazione As String,  _
                    ByVal NomeClasseStip As String,  _
                    ByVal ImportoAggiuntivoPensione As Single,  _
                    ByVal ImportoAggiuntivoBuonuscita As Single,  _
                    ByVal DataColumn1 As String) As RiepilogoImportiStipendiRow
            Dim rowRiepilogoImportiStipendiRow As RiepilogoImportiStipendiRow = CType(Me.NewRow,RiepilogoImportiStipendiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, DataCorrente, CodiceMotivazione, TipoMotivazione, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, ScattoStip, CodiceMansioneStipendio, OreFatte, OreContratto, Nothing, RapportoOre, OreAggiuntive, Stipendio, Funzione, Contingenza, ImportoFisso, CompensoOreAggiuntive, CompensoOreInPiu, Vacanza, AdPersonam, Aumento, ImportoScattoStip, Varia, Totale, Nothing, C_Motivazione, NomeClasseStip, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, DataColumn1}
            rowRiepilogoImportiStipendiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendiRow)
            Return rowRiepilogoImportiStipendiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodiceLavoratoreDataCorrente(ByVal CodiceLavoratore As String, ByVal DataCorrente As Date) As RiepilogoImportiStipendiRow
            Return CType(Me.Rows.Find(New Object() {CodiceLavoratore, DataCorrente}),RiepilogoImportiStipendiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RiepilogoImportiStipendiDataTable = CType(MyBase.Clone,RiepilogoImportiStipendiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RiepilogoImportiStipendiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnTipoMotivazione = MyBase.Columns("TipoMotivazione")
            Me.columnAnnoClasseStipendio = MyBase.Columns("AnnoClasseStipendio")
            Me.columnClasseFunzione = MyBase.Columns("ClasseFunzione")
            Me.columnPosizioneStipendio = MyBase.Columns("PosizioneStipendio")
            Me.columnScattoStip = MyBase.Columns("ScattoStip")
            Me.columnCodiceMansioneStipendio = MyBase.Columns("CodiceMansioneStipendio")
            Me.columnOreFatte = MyBase.Columns("OreFatte")
            Me.columnOreContratto = MyBase.Columns("OreContratto")
            Me.columnOreInPiu = MyBase.Columns("OreInPiu")
            Me.columnRapportoOre = MyBase.Columns("RapportoOre")
            Me.columnOreAggiuntive = MyBase.Columns("OreAggiuntive")
            Me.columnStipendio = MyBase.Columns("Stipendio")
            Me.columnFunzione = MyBase.Columns("Funzione")
            Me.columnContingenza = MyBase.Columns("Contingenza")
            Me.columnImportoFisso = MyBase.Columns("ImportoFisso")
            Me.columnCompensoOreAggiuntive = MyBase.Columns("CompensoOreAggiuntive")
            Me.columnCompensoOreInPiu = MyBase.Columns("CompensoOreInPiu")
            Me.columnVacanza = MyBase.Columns("Vacanza")
            Me.columnAdPersonam = MyBase.Columns("AdPersonam")
            Me.columnAumento = MyBase.Columns("Aumento")
            Me.columnImportoScattoStip = MyBase.Columns("ImportoScattoStip")
            Me.columnVaria = MyBase.Columns("Varia")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.columnBakTotale = MyBase.Columns("BakTotale")
            Me.columnC_Motivazione = MyBase.Columns("C_Motivazione")
            Me.columnNomeClasseStip = MyBase.Columns("NomeClasseStip")
            Me.columnImportoAggiuntivoPensione = MyBase.Columns("ImportoAggiuntivoPensione")
            Me.columnImportoAggiuntivoBuonuscita = MyBase.Columns("ImportoAggiuntivoBuonuscita")
            Me.columnDataColumn1 = MyBase.Columns("DataColumn1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceLavoratore = New Global.System.Data.DataColumn("CodiceLavoratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceLavoratore)
            Me.columnDataCorrente = New Global.System.Data.DataColumn("DataCorrente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCorrente)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnTipoMotivazione = New Global.System.Data.DataColumn("TipoMotivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMotivazione)
            Me.columnAnnoClasseStipendio = New Global.System.Data.DataColumn("AnnoClasseStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseStipendio)
            Me.columnClasseFunzione = New Global.System.Data.DataColumn("ClasseFunzione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseFunzione)
            Me.columnPosizioneStipendio = New Global.System.Data.DataColumn("PosizioneStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosizioneStipendio)
            Me.columnScattoStip = New Global.System.Data.DataColumn("ScattoStip", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScattoStip)
            Me.columnCodiceMansioneStipendio = New Global.System.Data.DataColumn("CodiceMansioneStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansioneStipendio)
            Me.columnOreFatte = New Global.System.Data.DataColumn("OreFatte", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreFatte)
            Me.columnOreContratto = New Global.System.Data.DataColumn("OreContratto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreContratto)
            Me.columnOreInPiu = New Global.System.Data.DataColumn("OreInPiu", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreInPiu)
            Me.columnRapportoOre = New Global.System.Data.DataColumn("RapportoOre", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoOre)
            Me.columnOreAggiuntive = New Global.System.Data.DataColumn("OreAggiuntive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreAggiuntive)
            Me.columnStipendio = New Global.System.Data.DataColumn("Stipendio", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendio)
            Me.columnFunzione = New Global.System.Data.DataColumn("Funzione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunzione)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnImportoFisso = New Global.System.Data.DataColumn("ImportoFisso", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoFisso)
            Me.columnCompensoOreAggiuntive = New Global.System.Data.DataColumn("CompensoOreAggiuntive", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoOreAggiuntive)
            Me.columnCompensoOreInPiu = New Global.System.Data.DataColumn("CompensoOreInPiu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoOreInPiu)
            Me.columnVacanza = New Global.System.Data.DataColumn("Vacanza", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanza)
            Me.columnAdPersonam = New Global.System.Data.DataColumn("AdPersonam", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonam)
            Me.columnAumento = New Global.System.Data.DataColumn("Aumento", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumento)
            Me.columnImportoScattoStip = New Global.System.Data.DataColumn("ImportoScattoStip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoScattoStip)
            Me.columnVaria = New Global.System.Data.DataColumn("Varia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVaria)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnBakTotale = New Global.System.Data.DataColumn("BakTotale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBakTotale)
            Me.columnC_Motivazione = New Global.System.Data.DataColumn("C_Motivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Motivazione)
            Me.columnNomeClasseStip = New Global.System.Data.DataColumn("NomeClasseStip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasseStip)
            Me.columnImportoAggiuntivoPensione = New Global.System.Data.DataColumn("ImportoAggiuntivoPensione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoPensione)
            Me.columnImportoAggiuntivoBuonuscita = New Global.System.Data.DataColumn("ImportoAggiuntivoBuonuscita", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoBuonuscita)
            Me.columnDataColumn1 = New Global.System.Data.DataColumn("DataColumn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore, Me.columnDataCorrente}, true))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnCodiceMotivazione.AllowDBNull = false
            Me.columnScattoStip.DefaultValue = CType(0,Short)
            Me.columnCodiceMansioneStipendio.Caption = "CodiceMansione"
            Me.columnOreInPiu.ReadOnly = true
            Me.columnOreInPiu.DefaultValue = CType(0,Short)
            Me.columnRapportoOre.DefaultValue = CType(1,Single)
            Me.columnOreAggiuntive.DefaultValue = CType(0,Short)
            Me.columnStipendio.DefaultValue = CType(0,Single)
            Me.columnFunzione.DefaultValue = CType(0,Single)
            Me.columnContingenza.DefaultValue = CType(0,Single)
            Me.columnImportoFisso.DefaultValue = CType(0,Single)
            Me.columnCompensoOreAggiuntive.DefaultValue = CType(0,Decimal)
            Me.columnCompensoOreInPiu.DefaultValue = CType(0,Decimal)
            Me.columnVacanza.DefaultValue = CType(0,Single)
            Me.columnAdPersonam.DefaultValue = CType(0,Single)
            Me.columnAumento.DefaultValue = CType(0,Single)
            Me.columnImportoScattoStip.DefaultValue = CType(0,Decimal)
            Me.columnVaria.DefaultValue = CType(0,Single)
            Me.columnTotale.DefaultValue = CType(0,Decimal)
            Me.columnBakTotale.ReadOnly = true
            Me.columnBakTotale.DefaultValue = CType(0,Decimal)
            Me.columnImportoAggiuntivoPensione.DefaultValue = CType(0,Single)
            Me.columnImportoAggiuntivoBuonuscita.DefaultValue = CType(0,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRiepilogoImportiStipendiRow() As RiepilogoImportiStipendiRow
            Return CType(Me.NewRow,RiepilogoImportiStipendiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RiepilogoImportiStipendiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RiepilogoImportiStipendiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.OreInPiuColumn.Expression = "   isNUll(Orefatte,0)-isNUll(Orecontratto,0) "
            Me.BakTotaleColumn.Expression = "Stipendio + Funzione + Contingenza + ImportoFisso + CompensoOreAggiuntive + Comp"& _ 
                "ensoOreInPiu + Vacanza + AdPersonam + Aumento+ ImportoScattoStip + Varia"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RiepilogoImportiStipendiRowChangedEvent) Is Nothing) Then
                RaiseEvent RiepilogoImportiStipendiRowChanged(Me, New RiepilogoImportiStipendiRowChangeEvent(CType(e.Row,RiepilogoImportiStipendiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RiepilogoImportiStipendiRowChangingEvent) Is Nothing) Then
                RaiseEvent RiepilogoImportiStipendiRowChanging(Me, New RiepilogoImportiStipendiRowChangeEvent(CType(e.Row,RiepilogoImportiStipendiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RiepilogoImportiStipendiRowDeletedEvent) Is Nothing) Then
                RaiseEvent RiepilogoImportiStipendiRowDeleted(Me, New RiepilogoImportiStipendiRowChangeEvent(CType(e.Row,RiepilogoImportiStipendiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RiepilogoImportiStipendiRowDeletingEvent) Is Nothing) Then
                RaiseEvent RiepilogoImportiStipendiRowDeleting(Me, New RiepilogoImportiStipendiRowChangeEvent(CType(e.Row,RiepilogoImportiStipendiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRiepilogoImportiStipendiRow(ByVal row As RiepilogoImportiStipendiRow)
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
            attribute2.FixedValue = "RiepilogoImportiStipendiDataTable"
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
    Partial Public Class IstatRivalutatoDataTable
        Inherits Global.System.Data.TypedTableBase(Of IstatRivalutatoRow)
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnMediaIstat As Global.System.Data.DataColumn
        
        Private columnMediaRivalutata As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "IstatRivalutato"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IstatRivalutatoRowChanging As IstatRivalutatoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IstatRivalutatoRowChanged As IstatRivalutatoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IstatRivalutatoRowDeleting As IstatRivalutatoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event IstatRivalutatoRowDeleted As IstatRivalutatoRowChangeEventHandler
    End Class
    
End Class
