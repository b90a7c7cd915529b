Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ImportiScattiStipDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportiScattiStipRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddImportiScattiStipRow(ByVal CodiceLavoratore As String, ByVal DataCorrente As Date, ByVal CodiceMotivazione As Short, ByVal AnnoClasseStipendio As Short, ByVal ClasseFunzione As Short, ByVal PosizioneStipendio As Short, ByVal CodiceMansioneStipendio As Short, ByVal OreFatte As Short, ByVal OreContratto As Short, ByVal OreInPiu As Short, ByVal RapportoOre As Single, ByVal OreAggiuntive As Short, ByVal ImportoScattoStip As Decimal, ByVal C_Motivazione As String, ByVal NomeClasseStip As String) As ImportiScattiStipRow
            Dim rowImportiScattiStipRow As ImportiScattiStipRow = CType(Me.NewRow,ImportiScattiStipRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, DataCorrente, CodiceMotivazione, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, CodiceMansioneStipendio, OreFatte, OreContratto, OreInPiu, RapportoOre, OreAggiuntive, ImportoScattoStip, C_Motivazione, NomeClasseStip}
            rowImportiScattiStipRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportiScattiStipRow)
            Return rowImportiScattiStipRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddImportiScattiStipRow(ByVal CodiceLavoratore As String, ByVal DataCorrente As Date, ByVal CodiceMotivazione As Short, ByVal AnnoClasseStipendio As Short, ByVal ClasseFunzione As Short, ByVal PosizioneStipendio As Short, ByVal CodiceMansioneStipendio As Short, ByVal OreFatte As Short, ByVal OreContratto As Short, ByVal RapportoOre As Single, ByVal OreAggiuntive As Short, ByVal ImportoScattoStip As Decimal, ByVal C_Motivazione As String, ByVal NomeClasseStip As String) As ImportiScattiStipRow
            Dim rowImportiScattiStipRow As ImportiScattiStipRow = CType(Me.NewRow,ImportiScattiStipRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, DataCorrente, CodiceMotivazione, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, CodiceMansioneStipendio, OreFatte, OreContratto, Nothing, RapportoOre, OreAggiuntive, ImportoScattoStip, C_Motivazione, NomeClasseStip}
            rowImportiScattiStipRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportiScattiStipRow)
            Return rowImportiScattiStipRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodiceLavoratoreDataCorrente(ByVal CodiceLavoratore As String, ByVal DataCorrente As Date) As ImportiScattiStipRow
            Return CType(Me.Rows.Find(New Object() {CodiceLavoratore, DataCorrente}),ImportiScattiStipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImportiScattiStipDataTable = CType(MyBase.Clone,ImportiScattiStipDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImportiScattiStipDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnAnnoClasseStipendio = MyBase.Columns("AnnoClasseStipendio")
            Me.columnClasseFunzione = MyBase.Columns("ClasseFunzione")
            Me.columnPosizioneStipendio = MyBase.Columns("PosizioneStipendio")
            Me.columnCodiceMansioneStipendio = MyBase.Columns("CodiceMansioneStipendio")
            Me.columnOreFatte = MyBase.Columns("OreFatte")
            Me.columnOreContratto = MyBase.Columns("OreContratto")
            Me.columnOreInPiu = MyBase.Columns("OreInPiu")
            Me.columnRapportoOre = MyBase.Columns("RapportoOre")
            Me.columnOreAggiuntive = MyBase.Columns("OreAggiuntive")
            Me.columnImportoScattoStip = MyBase.Columns("ImportoScattoStip")
            Me.columnC_Motivazione = MyBase.Columns("C_Motivazione")
            Me.columnNomeClasseStip = MyBase.Columns("NomeClasseStip")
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
            Me.columnAnnoClasseStipendio = New Global.System.Data.DataColumn("AnnoClasseStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseStipendio)
            Me.columnClasseFunzione = New Global.System.Data.DataColumn("ClasseFunzione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseFunzione)
            Me.columnPosizioneStipendio = New Global.System.Data.DataColumn("PosizioneStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosizioneStipendio)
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
            Me.columnImportoScattoStip = New Global.System.Data.DataColumn("ImportoScattoStip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoScattoStip)
            Me.columnC_Motivazione = New Global.System.Data.DataColumn("C_Motivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Motivazione)
            Me.columnNomeClasseStip = New Global.System.Data.DataColumn("NomeClasseStip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasseStip)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore, Me.columnDataCorrente}, true))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnCodiceMotivazione.AllowDBNull = false
            Me.columnCodiceMansioneStipendio.Caption = "CodiceMansione"
            Me.columnOreInPiu.ReadOnly = true
            Me.columnRapportoOre.DefaultValue = CType(1,Single)
            Me.columnOreAggiuntive.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewImportiScattiStipRow() As ImportiScattiStipRow
            Return CType(Me.NewRow,ImportiScattiStipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImportiScattiStipRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImportiScattiStipRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.OreInPiuColumn.Expression = "   isNUll(Orefatte,0)-isNUll(Orecontratto,0) "
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImportiScattiStipRowChangedEvent) Is Nothing) Then
                RaiseEvent ImportiScattiStipRowChanged(Me, New ImportiScattiStipRowChangeEvent(CType(e.Row,ImportiScattiStipRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImportiScattiStipRowChangingEvent) Is Nothing) Then
                RaiseEvent ImportiScattiStipRowChanging(Me, New ImportiScattiStipRowChangeEvent(CType(e.Row,ImportiScattiStipRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImportiScattiStipRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImportiScattiStipRowDeleted(Me, New ImportiScattiStipRowChangeEvent(CType(e.Row,ImportiScattiStipRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImportiScattiStipRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImportiScattiStipRowDeleting(Me, New ImportiScattiStipRowChangeEvent(CType(e.Row,ImportiScattiStipRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveImportiScattiStipRow(ByVal row As ImportiScattiStipRow)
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
            attribute2.FixedValue = "ImportiScattiStipDataTable"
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
    Partial Public Class DateServiziDataTable
        Inherits Global.System.Data.TypedTableBase(Of DateServiziRow)
        
        Private columnDataCorrente As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnCodiceAnno As Global.System.Data.DataColumn
        
        Private columnAnnoScolastico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DateServizi"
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
        Public ReadOnly Property DataCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoScolasticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoScolastico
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DateServiziRow
            Get
                Return CType(Me.Rows(index),DateServiziRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DateServiziRowChanging As DateServiziRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DateServiziRowChanged As DateServiziRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DateServiziRowDeleting As DateServiziRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DateServiziRowDeleted As DateServiziRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDateServiziRow(ByVal row As DateServiziRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDateServiziRow(ByVal DataCorrente As Date, ByVal Tipo As String, ByVal CodiceAnno As Short, ByVal AnnoScolastico As String) As DateServiziRow
            Dim rowDateServiziRow As DateServiziRow = CType(Me.NewRow,DateServiziRow)
            Dim columnValuesArray() As Object = New Object() {DataCorrente, Tipo, CodiceAnno, AnnoScolastico}
            rowDateServiziRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDateServiziRow)
            Return rowDateServiziRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDataCorrenteTipo(ByVal DataCorrente As Date, ByVal Tipo As String) As DateServiziRow
            Return CType(Me.Rows.Find(New Object() {DataCorrente, Tipo}),DateServiziRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DateServiziDataTable = CType(MyBase.Clone,DateServiziDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DateServiziDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCodiceAnno = MyBase.Columns("CodiceAnno")
            Me.columnAnnoScolastico = MyBase.Columns("AnnoScolastico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDataCorrente = New Global.System.Data.DataColumn("DataCorrente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCorrente)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCodiceAnno = New Global.System.Data.DataColumn("CodiceAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceAnno)
            Me.columnAnnoScolastico = New Global.System.Data.DataColumn("AnnoScolastico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoScolastico)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDataCorrente, Me.columnTipo}, true))
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnDataCorrente.Caption = "Data Corrente"
            Me.columnTipo.AllowDBNull = false
            Me.columnTipo.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDateServiziRow() As DateServiziRow
            Return CType(Me.NewRow,DateServiziRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DateServiziRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DateServiziRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DateServiziRowChangedEvent) Is Nothing) Then
                RaiseEvent DateServiziRowChanged(Me, New DateServiziRowChangeEvent(CType(e.Row,DateServiziRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DateServiziRowChangingEvent) Is Nothing) Then
                RaiseEvent DateServiziRowChanging(Me, New DateServiziRowChangeEvent(CType(e.Row,DateServiziRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
