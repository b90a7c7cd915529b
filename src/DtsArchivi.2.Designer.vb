Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsArchivi"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsArchivi.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTipoNomina = New TipoNominaDataTable()
        MyBase.Tables.Add(Me.tableTipoNomina)
        Me.tableTipoPreruoloReligione = New TipoPreruoloReligioneDataTable()
        MyBase.Tables.Add(Me.tableTipoPreruoloReligione)
        Me.tableServiziPreruoloReligione = New ServiziPreruoloReligioneDataTable(false)
        MyBase.Tables.Add(Me.tableServiziPreruoloReligione)
        Me.tableTipoScuola = New TipoScuolaDataTable()
        MyBase.Tables.Add(Me.tableTipoScuola)
        Me.tableTabMansione = New TabMansioneDataTable(false)
        MyBase.Tables.Add(Me.tableTabMansione)
        Me.tableAnagrafe = New AnagrafeDataTable(false)
        MyBase.Tables.Add(Me.tableAnagrafe)
        Me.tableBakCarriera = New BakCarrieraDataTable()
        MyBase.Tables.Add(Me.tableBakCarriera)
        Me.tableTabMotivazione = New TabMotivazioneDataTable()
        MyBase.Tables.Add(Me.tableTabMotivazione)
        Me.tableDatiUtiliPreruoloReligione = New DatiUtiliPreruoloReligioneDataTable(false)
        MyBase.Tables.Add(Me.tableDatiUtiliPreruoloReligione)
        Me.tableDateCarriera = New DateCarrieraDataTable()
        MyBase.Tables.Add(Me.tableDateCarriera)
        Me.tableAnniScolastici = New AnniScolasticiDataTable()
        MyBase.Tables.Add(Me.tableAnniScolastici)
        Me.tableDatiMesi = New DatiMesiDataTable()
        MyBase.Tables.Add(Me.tableDatiMesi)
        Dim fkc As ForeignKeyConstraint
        
        fkc = New ForeignKeyConstraint("Anagrafe_ServiziPreruoloReligione", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableServiziPreruoloReligione.CodiceLavoratoreColumn})
        Me.tableServiziPreruoloReligione.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.Cascade
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        
        fkc = New ForeignKeyConstraint("FK_Anagrafe_DatiUtiliPreruolo", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableDatiUtiliPreruoloReligione.CodiceLavoratoreColumn})
        Me.tableDatiUtiliPreruoloReligione.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        
        fkc = New ForeignKeyConstraint("FK_DateCarriera_Anagrafe", New DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New DataColumn() {Me.tableDateCarriera.CodiceLavoratoreColumn})
        Me.tableDateCarriera.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        
        Me.relationAnagrafe_ServiziPreruoloReligione = New System.Data.DataRelation("Anagrafe_ServiziPreruoloReligione", New System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New System.Data.DataColumn() {Me.tableServiziPreruoloReligione.CodiceLavoratoreColumn}, false)
        Me.Relations.Add(Me.relationAnagrafe_ServiziPreruoloReligione)
        
        Me.relationFK_Anagrafe_DatiUtiliPreruolo = New System.Data.DataRelation("FK_Anagrafe_DatiUtiliPreruolo", New System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New System.Data.DataColumn() {Me.tableDatiUtiliPreruoloReligione.CodiceLavoratoreColumn}, false)
        Me.Relations.Add(Me.relationFK_Anagrafe_DatiUtiliPreruolo)
        
        Me.relationFK_DateCarriera_Anagrafe = New System.Data.DataRelation("FK_DateCarriera_Anagrafe", New System.Data.DataColumn() {Me.tableAnagrafe.CodiceLavoratoreColumn}, New System.Data.DataColumn() {Me.tableDateCarriera.CodiceLavoratoreColumn}, false)
        Me.Relations.Add(Me.relationFK_DateCarriera_Anagrafe)
        
        Me.relationAnagrafe_TabMansione = New System.Data.DataRelation("Anagrafe_TabMansione", New System.Data.DataColumn() {Me.tableTabMansione.CodiceMansioneColumn}, New System.Data.DataColumn() {Me.tableAnagrafe.CodiceMansioneImmissioneColumn}, false)
        Me.Relations.Add(Me.relationAnagrafe_TabMansione)
        
        Me.relationAnniScolastici_DatiUtiliPreruolo = New System.Data.DataRelation("AnniScolastici_DatiUtiliPreruolo", New System.Data.DataColumn() {Me.tableAnniScolastici.CodiceAnnoColumn}, New System.Data.DataColumn() {Me.tableDatiUtiliPreruoloReligione.CodiceAnnoColumn}, false)
        Me.Relations.Add(Me.relationAnniScolastici_DatiUtiliPreruolo)
        
        Me.relationTabMotivazione_DatiUtiliPreruoloReligione = New System.Data.DataRelation("TabMotivazione_DatiUtiliPreruoloReligione", New System.Data.DataColumn() {Me.tableTabMotivazione.CodiceMotivazioneColumn}, New System.Data.DataColumn() {Me.tableDatiUtiliPreruoloReligione.CodiceMotivazioneColumn}, false)
        Me.Relations.Add(Me.relationTabMotivazione_DatiUtiliPreruoloReligione)
        
        Me.relationTabMansione_DatiUtiliPreruoloReligione = New System.Data.DataRelation("TabMansione_DatiUtiliPreruoloReligione", New System.Data.DataColumn() {Me.tableTabMansione.CodiceMansioneColumn}, New System.Data.DataColumn() {Me.tableDatiUtiliPreruoloReligione.CodiceMansioneColumn}, false)
        Me.Relations.Add(Me.relationTabMansione_DatiUtiliPreruoloReligione)
        
        Me.relationTipoNomina_ServiziPreruoloReligione = New System.Data.DataRelation("TipoNomina_ServiziPreruoloReligione", New System.Data.DataColumn() {Me.tableTipoNomina.CodiceTipoNominaColumn}, New System.Data.DataColumn() {Me.tableServiziPreruoloReligione.CodiceTipoNominaColumn}, false)
        Me.Relations.Add(Me.relationTipoNomina_ServiziPreruoloReligione)
        
        Me.relationTipoScuola_ServiziPreruoloReligione = New System.Data.DataRelation("TipoScuola_ServiziPreruoloReligione", New System.Data.DataColumn() {Me.tableTipoScuola.CodiceTipoScuolaColumn}, New System.Data.DataColumn() {Me.tableServiziPreruoloReligione.CodiceTipoScuolaColumn}, false)
        Me.Relations.Add(Me.relationTipoScuola_ServiziPreruoloReligione)
        
        Me.relationTabMansione_ServiziPreruoloReligione = New System.Data.DataRelation("TabMansione_ServiziPreruoloReligione", New System.Data.DataColumn() {Me.tableTabMansione.CodiceMansioneColumn}, New System.Data.DataColumn() {Me.tableServiziPreruoloReligione.CodiceMansioneColumn}, false)
        Me.Relations.Add(Me.relationTabMansione_ServiziPreruoloReligione)
        
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipoNomina() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipoPreruoloReligione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeServiziPreruoloReligione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipoScuola() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTabMansione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnagrafe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBakCarriera() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTabMotivazione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiUtiliPreruoloReligione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDateCarriera() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnniScolastici() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiMesi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DtsArchivi = New DtsArchivi()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitExpressions()
        Me.ServiziPreruoloReligione.C_NominaColumn.Expression = "Parent(TipoNomina_ServiziPreruoloReligione).Nomina"
        Me.ServiziPreruoloReligione.C_ScuolaColumn.Expression = "Parent(TipoScuola_ServiziPreruoloReligione).Scuola"
        Me.ServiziPreruoloReligione.C_MansioneColumn.Expression = "Parent(TabMansione_ServiziPreruoloReligione).NOmeMansione"
        Me.TabMansione.C_NomeMansioneColumn.Expression = "Codice + '  ' + NomeMansione"
        Me.Anagrafe.C_CognomeNomeColumn.Expression = "Cognome + ' ' + Nome"
        Me.Anagrafe.C_MansioneColumn.Expression = "Parent(Anagrafe_TabMansione).NOmeMansione"
        Me.DatiUtiliPreruoloReligione.C_ValidoCarrieraColumn.Expression = "IIF(PossessoTitolo = TRUE and ValidoCarriera = TRUE, TRUE,FALSE)"
        Me.DatiUtiliPreruoloReligione.C_MansioneColumn.Expression = "Parent(TabMansione_DatiUtiliPreruoloReligione).NOmeMansione"
        Me.DatiUtiliPreruoloReligione.C_AnnoScolasticoColumn.Expression = "Parent(AnniScolastici_DatiUtiliPreruolo).AnnoScolastico"
        Me.DatiUtiliPreruoloReligione.C_DataInizioColumn.Expression = "Parent(AnniScolastici_DatiUtiliPreruolo).DataInizio"
        Me.DatiUtiliPreruoloReligione.C_DataFineColumn.Expression = "Parent(AnniScolastici_DatiUtiliPreruolo).DataFine"
        Me.DatiUtiliPreruoloReligione.C_MotivazioneColumn.Expression = "Parent(TabMotivazione_DatiUtiliPreruoloReligione).NomeMotivazione"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TipoNominaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TipoNominaRow)
        
        Private columnCodiceTipoNomina As Global.System.Data.DataColumn
        
        Private columnNomina As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TipoNomina"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceTipoNominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoNomina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomina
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TipoNominaRow
            Get
                Return CType(Me.Rows(index),TipoNominaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TipoNominaRowChanging As TipoNominaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TipoNominaRowChanged As TipoNominaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TipoNominaRowDeleting As TipoNominaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TipoNominaRowDeleted As TipoNominaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTipoNominaRow(ByVal row As TipoNominaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTipoNominaRow(ByVal CodiceTipoNomina As String, ByVal Nomina As String) As TipoNominaRow
            Dim rowTipoNominaRow As TipoNominaRow = CType(Me.NewRow,TipoNominaRow)
            Dim columnValuesArray() As Object = New Object() {CodiceTipoNomina, Nomina}
            rowTipoNominaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTipoNominaRow)
            Return rowTipoNominaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodiceTipoNomina(ByVal CodiceTipoNomina As String) As TipoNominaRow
            Return CType(Me.Rows.Find(New Object() {CodiceTipoNomina}),TipoNominaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TipoNominaDataTable = CType(MyBase.Clone,TipoNominaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TipoNominaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceTipoNomina = MyBase.Columns("CodiceTipoNomina")
            Me.columnNomina = MyBase.Columns("Nomina")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceTipoNomina = New Global.System.Data.DataColumn("CodiceTipoNomina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoNomina)
            Me.columnNomina = New Global.System.Data.DataColumn("Nomina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomina)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("TipoNominaKey1", New Global.System.Data.DataColumn() {Me.columnCodiceTipoNomina}, true))
            Me.columnCodiceTipoNomina.AllowDBNull = false
            Me.columnCodiceTipoNomina.Unique = true
            Me.columnCodiceTipoNomina.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTipoNominaRow() As TipoNominaRow
            Return CType(Me.NewRow,TipoNominaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TipoNominaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TipoNominaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TipoNominaRowChangedEvent) Is Nothing) Then
                RaiseEvent TipoNominaRowChanged(Me, New TipoNominaRowChangeEvent(CType(e.Row,TipoNominaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TipoNominaRowChangingEvent) Is Nothing) Then
                RaiseEvent TipoNominaRowChanging(Me, New TipoNominaRowChangeEvent(CType(e.Row,TipoNominaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TipoNominaRowDeletedEvent) Is Nothing) Then
                RaiseEvent TipoNominaRowDeleted(Me, New TipoNominaRowChangeEvent(CType(e.Row,TipoNominaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TipoNominaRowDeletingEvent) Is Nothing) Then
                RaiseEvent TipoNominaRowDeleting(Me, New TipoNominaRowChangeEvent(CType(e.Row,TipoNominaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
