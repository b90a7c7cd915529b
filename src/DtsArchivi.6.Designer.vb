Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiUtiliPreruoloReligioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiUtiliPreruoloReligioneRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiUtiliPreruoloReligioneRow(ByVal parentAnagrafeRowByFK_Anagrafe_DatiUtiliPreruolo As AnagrafeRow, ByVal parentAnniScolasticiRowByAnniScolastici_DatiUtiliPreruolo As AnniScolasticiRow, ByVal parentTabMansioneRowByTabMansione_DatiUtiliPreruoloReligione As TabMansioneRow, ByVal parentTabMotivazioneRowByTabMotivazione_DatiUtiliPreruoloReligione As TabMotivazioneRow, ByVal Giorni As Short, ByVal PossessoTitolo As Boolean, ByVal ValidoCarriera As Boolean, ByVal RagioniStrutturali As Boolean, ByVal C_Mesi As Short, ByVal C_Giorni As String, ByVal MesiUtili As Short, ByVal DataColumn2 As String, ByVal DataColumn3 As String) As DatiUtiliPreruoloReligioneRow
            Dim rowDatiUtiliPreruoloReligioneRow As DatiUtiliPreruoloReligioneRow = CType(Me.NewRow,DatiUtiliPreruoloReligioneRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Giorni, PossessoTitolo, ValidoCarriera, RagioniStrutturali, Nothing, Nothing, Nothing, Nothing, Nothing, C_Mesi, C_Giorni, Nothing, MesiUtili, DataColumn2, DataColumn3}
            If (Not (parentAnagrafeRowByFK_Anagrafe_DatiUtiliPreruolo) Is Nothing) Then
                columnValuesArray(0) = parentAnagrafeRowByFK_Anagrafe_DatiUtiliPreruolo(0)
            End If
            If (Not (parentAnniScolasticiRowByAnniScolastici_DatiUtiliPreruolo) Is Nothing) Then
                columnValuesArray(1) = parentAnniScolasticiRowByAnniScolastici_DatiUtiliPreruolo(0)
            End If
            If (Not (parentTabMansioneRowByTabMansione_DatiUtiliPreruoloReligione) Is Nothing) Then
                columnValuesArray(2) = parentTabMansioneRowByTabMansione_DatiUtiliPreruoloReligione(0)
            End If
            If (Not (parentTabMotivazioneRowByTabMotivazione_DatiUtiliPreruoloReligione) Is Nothing) Then
                columnValuesArray(3) = parentTabMotivazioneRowByTabMotivazione_DatiUtiliPreruoloReligione(0)
            End If
            rowDatiUtiliPreruoloReligioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiUtiliPreruoloReligioneRow)
            Return rowDatiUtiliPreruoloReligioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodiceLavoratoreCodiceAnno(ByVal CodiceLavoratore As String, ByVal CodiceAnno As Short) As DatiUtiliPreruoloReligioneRow
            Return CType(Me.Rows.Find(New Object() {CodiceLavoratore, CodiceAnno}),DatiUtiliPreruoloReligioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiUtiliPreruoloReligioneDataTable = CType(MyBase.Clone,DatiUtiliPreruoloReligioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiUtiliPreruoloReligioneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnCodiceAnno = MyBase.Columns("CodiceAnno")
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnGiorni = MyBase.Columns("Giorni")
            Me.columnPossessoTitolo = MyBase.Columns("PossessoTitolo")
            Me.columnValidoCarriera = MyBase.Columns("ValidoCarriera")
            Me.columnRagioniStrutturali = MyBase.Columns("RagioniStrutturali")
            Me.columnC_ValidoCarriera = MyBase.Columns("C_ValidoCarriera")
            Me.columnC_Mansione = MyBase.Columns("C_Mansione")
            Me.columnC_AnnoScolastico = MyBase.Columns("C_AnnoScolastico")
            Me.columnC_DataInizio = MyBase.Columns("C_DataInizio")
            Me.columnC_DataFine = MyBase.Columns("C_DataFine")
            Me.columnC_Mesi = MyBase.Columns("C_Mesi")
            Me.columnC_Giorni = MyBase.Columns("C_Giorni")
            Me.columnC_Motivazione = MyBase.Columns("C_Motivazione")
            Me.columnMesiUtili = MyBase.Columns("MesiUtili")
            Me.columnDataColumn2 = MyBase.Columns("DataColumn2")
            Me.columnDataColumn3 = MyBase.Columns("DataColumn3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceLavoratore = New Global.System.Data.DataColumn("CodiceLavoratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceLavoratore)
            Me.columnCodiceAnno = New Global.System.Data.DataColumn("CodiceAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceAnno)
            Me.columnCodiceMansione = New Global.System.Data.DataColumn("CodiceMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnGiorni = New Global.System.Data.DataColumn("Giorni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorni)
            Me.columnPossessoTitolo = New Global.System.Data.DataColumn("PossessoTitolo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPossessoTitolo)
            Me.columnValidoCarriera = New Global.System.Data.DataColumn("ValidoCarriera", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidoCarriera)
            Me.columnRagioniStrutturali = New Global.System.Data.DataColumn("RagioniStrutturali", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioniStrutturali)
            Me.columnC_ValidoCarriera = New Global.System.Data.DataColumn("C_ValidoCarriera", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_ValidoCarriera)
            Me.columnC_Mansione = New Global.System.Data.DataColumn("C_Mansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Mansione)
            Me.columnC_AnnoScolastico = New Global.System.Data.DataColumn("C_AnnoScolastico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_AnnoScolastico)
            Me.columnC_DataInizio = New Global.System.Data.DataColumn("C_DataInizio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DataInizio)
            Me.columnC_DataFine = New Global.System.Data.DataColumn("C_DataFine", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DataFine)
            Me.columnC_Mesi = New Global.System.Data.DataColumn("C_Mesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Mesi)
            Me.columnC_Giorni = New Global.System.Data.DataColumn("C_Giorni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Giorni)
            Me.columnC_Motivazione = New Global.System.Data.DataColumn("C_Motivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Motivazione)
            Me.columnMesiUtili = New Global.System.Data.DataColumn("MesiUtili", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUtili)
            Me.columnDataColumn2 = New Global.System.Data.DataColumn("DataColumn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn2)
            Me.columnDataColumn3 = New Global.System.Data.DataColumn("DataColumn3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore, Me.columnCodiceAnno}, true))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnCodiceAnno.AllowDBNull = false
            Me.columnGiorni.DefaultValue = CType(0,Short)
            Me.columnPossessoTitolo.DefaultValue = CType(false,Boolean)
            Me.columnValidoCarriera.DefaultValue = CType(false,Boolean)
            Me.columnRagioniStrutturali.DefaultValue = CType(false,Boolean)
            Me.columnC_ValidoCarriera.ReadOnly = true
            Me.columnC_ValidoCarriera.DefaultValue = CType(false,Boolean)
            Me.columnC_Mansione.ReadOnly = true
            Me.columnC_AnnoScolastico.ReadOnly = true
            Me.columnC_DataInizio.ReadOnly = true
            Me.columnC_DataFine.ReadOnly = true
            Me.columnC_Mesi.DefaultValue = CType(0,Short)
            Me.columnC_Giorni.DefaultValue = CType("0",String)
            Me.columnC_Motivazione.ReadOnly = true
            Me.columnC_Motivazione.MaxLength = 120
            Me.columnMesiUtili.DefaultValue = CType(0,Short)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDatiUtiliPreruoloReligioneRow() As DatiUtiliPreruoloReligioneRow
            Return CType(Me.NewRow,DatiUtiliPreruoloReligioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiUtiliPreruoloReligioneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiUtiliPreruoloReligioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.C_ValidoCarrieraColumn.Expression = "IIF(PossessoTitolo = TRUE and ValidoCarriera = TRUE, TRUE,FALSE)"
            Me.C_MansioneColumn.Expression = "Parent(TabMansione_DatiUtiliPreruoloReligione).NOmeMansione"
            Me.C_AnnoScolasticoColumn.Expression = "Parent(AnniScolastici_DatiUtiliPreruolo).AnnoScolastico"
            Me.C_DataInizioColumn.Expression = "Parent(AnniScolastici_DatiUtiliPreruolo).DataInizio"
            Me.C_DataFineColumn.Expression = "Parent(AnniScolastici_DatiUtiliPreruolo).DataFine"
            Me.C_MotivazioneColumn.Expression = "Parent(TabMotivazione_DatiUtiliPreruoloReligione).NomeMotivazione"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DatiUtiliPreruoloReligioneRowChangedEvent) Is Nothing) Then
                RaiseEvent DatiUtiliPreruoloReligioneRowChanged(Me, New DatiUtiliPreruoloReligioneRowChangeEvent(CType(e.Row,DatiUtiliPreruoloReligioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DatiUtiliPreruoloReligioneRowChangingEvent) Is Nothing) Then
                RaiseEvent DatiUtiliPreruoloReligioneRowChanging(Me, New DatiUtiliPreruoloReligioneRowChangeEvent(CType(e.Row,DatiUtiliPreruoloReligioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DatiUtiliPreruoloReligioneRowDeletedEvent) Is Nothing) Then
                RaiseEvent DatiUtiliPreruoloReligioneRowDeleted(Me, New DatiUtiliPreruoloReligioneRowChangeEvent(CType(e.Row,DatiUtiliPreruoloReligioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DatiUtiliPreruoloReligioneRowDeletingEvent) Is Nothing) Then
                RaiseEvent DatiUtiliPreruoloReligioneRowDeleting(Me, New DatiUtiliPreruoloReligioneRowChangeEvent(CType(e.Row,DatiUtiliPreruoloReligioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDatiUtiliPreruoloReligioneRow(ByVal row As DatiUtiliPreruoloReligioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsArchivi = New DtsArchivi()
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
            attribute2.FixedValue = "DatiUtiliPreruoloReligioneDataTable"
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
    Partial Public Class DateCarrieraDataTable
        Inherits Global.System.Data.TypedTableBase(Of DateCarrieraRow)
        
        Private columnCodiceLavoratore As Global.System.Data.DataColumn
        
        Private columnDataCorrente As Global.System.Data.DataColumn
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnCKfornito As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DateCarriera"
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
        Public ReadOnly Property CodiceLavoratoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceLavoratore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CKfornitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCKfornito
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DateCarrieraRow
            Get
                Return CType(Me.Rows(index),DateCarrieraRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DateCarrieraRowChanging As DateCarrieraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DateCarrieraRowChanged As DateCarrieraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DateCarrieraRowDeleting As DateCarrieraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DateCarrieraRowDeleted As DateCarrieraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDateCarrieraRow(ByVal row As DateCarrieraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDateCarrieraRow(ByVal parentAnagrafeRowByFK_DateCarriera_Anagrafe As AnagrafeRow, ByVal DataCorrente As Date, ByVal CodiceMotivazione As Short, ByVal CKfornito As Boolean) As DateCarrieraRow
            Dim rowDateCarrieraRow As DateCarrieraRow = CType(Me.NewRow,DateCarrieraRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DataCorrente, CodiceMotivazione, CKfornito}
            If (Not (parentAnagrafeRowByFK_DateCarriera_Anagrafe) Is Nothing) Then
                columnValuesArray(0) = parentAnagrafeRowByFK_DateCarriera_Anagrafe(0)
            End If
            rowDateCarrieraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDateCarrieraRow)
            Return rowDateCarrieraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DateCarrieraDataTable = CType(MyBase.Clone,DateCarrieraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DateCarrieraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnCKfornito = MyBase.Columns("CKfornito")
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
            Me.columnCKfornito = New Global.System.Data.DataColumn("CKfornito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCKfornito)
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnCodiceMotivazione.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
