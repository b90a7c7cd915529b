' Holds typed ADO.NET tables whose columns, rows and change events are reached through strongly
' typed members instead of names and casts. Rows come from NewRow, which goes through
' NewRowFromBuilder, so every row in a table has that table's row class. The values passed to the
' Add methods are placed by column position, so their order must match the order in which
' InitClass adds the columns. Cached column fields are refilled by name through InitVars after
' cloning or deserialization. Base DataTable row events are rewrapped as typed events, and
' GetTypedTableSchema adds the dataset's XML schema to a schema set only if an identical one is
' not already there.
Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TabMotivazioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabMotivazioneRow)
        
        ''' <summary>
        ''' Cached reference to the Short key column, at position 0. InitClass creates it and
        ''' InitVars looks it up again by name. The unique constraint built in InitClass is on this
        ''' column alone.
        ''' </summary>
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached reference to the string column at position 1. It receives the second value of the
        ''' four-value Add overload.
        ''' </summary>
        Private columnMotivazione As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached reference to the string column at position 2, filled from the third Add argument.
        ''' </summary>
        Private columnTipo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached reference to the string column at position 3, the last value in the row's
        ''' ItemArray.
        ''' </summary>
        Private columnNomeMotivazione As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' OnRowDeleted raises this event only after the base deletion notification has run, and
        ''' only when at least one handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TabMotivazioneRowDeleted As TabMotivazioneRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that the caller already built with NewTabMotivazioneRow and filled in. The
        ''' row must not belong to another table. Its CodiceMotivazione must not repeat an existing
        ''' one, or the unique constraint rejects the add with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTabMotivazioneRow(ByVal row As TabMotivazioneRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, and returns the row now in the table so
        ''' the caller can keep using it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTabMotivazioneRow(ByVal CodiceMotivazione As Short, ByVal Motivazione As String, ByVal Tipo As String, ByVal NomeMotivazione As String) As TabMotivazioneRow
            ' The cast cannot fail, because NewRow creates its rows through NewRowFromBuilder,
            ' which always returns a TabMotivazioneRow.
            Dim rowTabMotivazioneRow As TabMotivazioneRow = CType(Me.NewRow,TabMotivazioneRow)
            ' The array positions follow the column order set in InitClass. For example, (7, "a",
            ' "b", "c") puts 7 in CodiceMotivazione, "a" in Motivazione, "b" in Tipo and "c" in
            ' NomeMotivazione. Reordering the columns without changing this array would silently
            ' put values in the wrong fields.
            Dim columnValuesArray() As Object = New Object() {CodiceMotivazione, Motivazione, Tipo, NomeMotivazione}
            ' All values are assigned at once through ItemArray. Each value is converted to its
            ' column's type, and a value that cannot be converted makes the call fail before the
            ' row is added.
            rowTabMotivazioneRow.ItemArray = columnValuesArray
            ' The row is added only after its values are set, so the uniqueness check on
            ' CodiceMotivazione sees the real code. If the code is a duplicate, the add throws and
            ' the row stays detached.
            Me.Rows.Add(rowTabMotivazioneRow)
            Return rowTabMotivazioneRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the table's structure into an instance made by CreateInstance. The
        ''' typed fields of that copy must then be repointed, or its typed accessors would not refer
        ''' to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabMotivazioneDataTable = CType(MyBase.Clone,TabMotivazioneDataTable)
            ' Rebinds each cached column field to the clone's own column of the same name.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base DataTable operations that create a table of the same kind, such as Clone, call this
        ''' hook to get this typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabMotivazioneDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name and stores it in its field. A name missing from the
        ''' collection leaves that field Nothing. The names here must stay identical to the ones
        ''' used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnMotivazione = MyBase.Columns("Motivazione")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNomeMotivazione = MyBase.Columns("NomeMotivazione")
        End Sub
        
        ''' <summary>
        ''' Defines the table's schema. The order of the Columns.Add calls fixes the column
        ''' positions that ItemArray relies on in AddTabMotivazioneRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnMotivazione = New Global.System.Data.DataColumn("Motivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivazione)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnNomeMotivazione = New Global.System.Data.DataColumn("NomeMotivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeMotivazione)
            ' Adds a single-column uniqueness rule on CodiceMotivazione. The last argument, False,
            ' means the rule is not made the table's primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("TabMotivazioneKey1", New Global.System.Data.DataColumn() {Me.columnCodiceMotivazione}, false))
            ' Marks the column itself as unique, matching the constraint just added on the same
            ' single column.
            Me.columnCodiceMotivazione.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the table's schema. It does not count toward Rows until it
        ''' is passed to AddTabMotivazioneRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTabMotivazioneRow() As TabMotivazioneRow
            Return CType(Me.NewRow,TabMotivazioneRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this override to create each row. It is what makes the casts to
        ''' TabMotivazioneRow in this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TabMotivazioneRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so base operations that create row arrays
        ''' use this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TabMotivazioneRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event run before the
        ''' typed one. The check on the event's backing field skips creating the typed event
        ''' arguments when nobody listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TabMotivazioneRowChangedEvent) Is Nothing) Then
                RaiseEvent TabMotivazioneRowChanged(Me, New TabMotivazioneRowChangeEvent(CType(e.Row,TabMotivazioneRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Called before a change is committed. An exception thrown by a handler of the typed event
        ''' reaches the code that made the change, just as one from the base event would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TabMotivazioneRowChangingEvent) Is Nothing) Then
                RaiseEvent TabMotivazioneRowChanging(Me, New TabMotivazioneRowChangeEvent(CType(e.Row,TabMotivazioneRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row passed on has already been marked deleted, so handlers can still identify the
        ''' row but should not read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TabMotivazioneRowDeletedEvent) Is Nothing) Then
                RaiseEvent TabMotivazioneRowDeleted(Me, New TabMotivazioneRowChangeEvent(CType(e.Row,TabMotivazioneRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion takes effect, with the row's values still readable. The base
        ''' notification runs first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TabMotivazioneRowDeletingEvent) Is Nothing) Then
                RaiseEvent TabMotivazioneRowDeleting(Me, New TabMotivazioneRowChangeEvent(CType(e.Row,TabMotivazioneRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove removes the row from the table outright instead of leaving it marked
        ''' Deleted, so no pending delete remains in the table for it. Passing a row that is not in
        ''' this table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTabMotivazioneRow(ByVal row As TabMotivazioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table when it is serialized. The type is a sequence
        ''' of any number of elements from the XML Schema namespace, followed by one required
        ''' diffgram element, plus two fixed attributes naming the dataset namespace and this
        ''' table's class. The method also adds the dataset's own schema to xs, unless an identical
        ''' one is already registered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new, empty dataset instance serves only to read its Namespace and produce its
            ' schema. Its data is never used.
            Dim ds As DtsArchivi = New DtsArchivi()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' A minimum of zero together with a maximum of Decimal.MaxValue makes this any-element
            ' optional and unbounded, so zero or more inline schema elements are accepted.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' With lax processing, elements are validated only if a matching schema is available
            ' and are otherwise accepted as they are.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs is 1 and MaxOccurs is left at its default of 1, so exactly one diffgram
            ' element must follow the schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the dataset's namespace, so serialized content
            ' states which dataset schema it belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TabMotivazioneDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the dataset's full schema. Its target namespace is the key used below to find
            ' possible duplicates already in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema with this target namespace is registered yet, the comparison is skipped
            ' and the schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Our schema is written to s1 once. Each registered schema with the same
                    ' target namespace is then written to s2 and compared with s1 byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write lets one buffer be reused for every
                        ' candidate, without leftover bytes from a longer earlier schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            ' Both positions are rewound because writing left them at the end of
                            ' each stream.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte call moves both streams forward together, and the loop
                            ' stops at the first differing byte. For two 500-byte streams that
                            ' differ at byte 10, the loop stops with s1.Position at 11, so the
                            ' test below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so the type is
                                ' returned without adding a duplicate. The Finally block still
                                ' closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit from the Try, including the early return above, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no registered schema matched byte for byte.
            ' Our schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DatiUtiliPreruoloReligioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiUtiliPreruoloReligioneRow)
        
        ''' <summary>
        ''' Key column at position 0. The Add overload that takes parent rows fills it from the
        ''' first column of the given AnagrafeRow.
        ''' </summary>
        Private columnCodiceLavoratore As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Position 1, filled from the first column of the given AnniScolasticiRow.
        ''' </summary>
        Private columnCodiceAnno As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Position 2, filled from the first column of the given TabMansioneRow.
        ''' </summary>
        Private columnCodiceMansione As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Position 3, filled from the first column of the given TabMotivazioneRow. That column is
        ''' CodiceMotivazione, as set by TabMotivazione's InitClass.
        ''' </summary>
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column at position 4, the first value the Add overload passes straight through.
        ''' </summary>
        Private columnGiorni As Global.System.Data.DataColumn
        
        Private columnPossessoTitolo As Global.System.Data.DataColumn
        
        Private columnValidoCarriera As Global.System.Data.DataColumn
        
        Private columnRagioniStrutturali As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column at position 8. The C_ columns run from here to position 15 in the order
        ''' of these fields.
        ''' </summary>
        Private columnC_ValidoCarriera As Global.System.Data.DataColumn
        
        Private columnC_Mansione As Global.System.Data.DataColumn
        
        Private columnC_AnnoScolastico As Global.System.Data.DataColumn
        
        Private columnC_DataInizio As Global.System.Data.DataColumn
        
        Private columnC_DataFine As Global.System.Data.DataColumn
        
        Private columnC_Mesi As Global.System.Data.DataColumn
        
        Private columnC_Giorni As Global.System.Data.DataColumn
        
        Private columnC_Motivazione As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Short column at position 16.
        ''' </summary>
        Private columnMesiUtili As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at position 17. Its name is used as it stands by the accessor and the Add
        ''' overload.
        ''' </summary>
        Private columnDataColumn2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column at position 18, the last entry of the 19-value ItemArray.
        ''' </summary>
        Private columnDataColumn3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Defaults to building the table without running InitExpressions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        ''' <summary>
        ''' BeginInit and EndInit bracket the schema build, so the table applies the column setup as
        ''' one initialization. The InitExpressions step runs only when initExpressions is True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DatiUtiliPreruoloReligione"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but not its columns or rows. The
        ''' source table must belong to a DataSet, because its DataSet's settings are read for
        ''' comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set explicitly only where the source
            ' table differs from its dataset. Where they match, this table keeps whatever value it
            ' would otherwise get.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives their culture names. For example,
            ' a table set to "it-IT" inside a dataset with an "en-US" locale gets "it-IT" copied
            ' over.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, the prefix and minimum capacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is rebuilt from serialized data. The base constructor restores the
        ''' columns, and InitVars then refills the cached column fields from them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the cached field. It is Nothing until InitClass or InitVars
        ''' has run, so code that reads columns before initialization gets Nothing rather than an
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceLavoratoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceLavoratore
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
        Public ReadOnly Property CodiceMansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMansione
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
        Public ReadOnly Property GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PossessoTitoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPossessoTitolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValidoCarrieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidoCarriera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RagioniStrutturaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioniStrutturali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_ValidoCarrieraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_ValidoCarriera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_MansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Mansione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_AnnoScolasticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_AnnoScolastico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_DataInizioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DataInizio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_DataFineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DataFine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_MesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Mesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_GiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Giorni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_MotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Motivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiUtiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiUtili
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column named DataColumn2. The name is used as it stands.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataColumn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataColumn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn3
            End Get
        End Property
        
        ''' <summary>
        ''' Gives the same value as Rows.Count. It is hidden from designer property browsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Valid indexes run from 0 to Count - 1, and anything outside that range makes the
        ''' underlying Rows indexer throw. The cast always succeeds because this table creates its
        ''' rows as DatiUtiliPreruoloReligioneRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiUtiliPreruoloReligioneRow
            Get
                Return CType(Me.Rows(index),DatiUtiliPreruoloReligioneRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events below are the typed counterparts of the base table's row change and
        ''' delete notifications, carrying DatiUtiliPreruoloReligioneRow instead of DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiUtiliPreruoloReligioneRowChanging As DatiUtiliPreruoloReligioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiUtiliPreruoloReligioneRowChanged As DatiUtiliPreruoloReligioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiUtiliPreruoloReligioneRowDeleting As DatiUtiliPreruoloReligioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiUtiliPreruoloReligioneRowDeleted As DatiUtiliPreruoloReligioneRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row prepared by the caller. The row must be detached and satisfy the table's
        ''' constraints, or Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDatiUtiliPreruoloReligioneRow(ByVal row As DatiUtiliPreruoloReligioneRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The first four arguments are parent rows, not key values. Each parent supplies its first
        ''' column's value to the matching key column, and the remaining fifteen values are stored
        ''' as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiUtiliPreruoloReligioneRow( _
                    ByVal parentAnagrafeRowByFK_Anagrafe_DatiUtiliPreruolo As AnagrafeRow,  _
                    ByVal parentAnniScolasticiRowByAnniScolastici_DatiUtiliPreruolo As AnniScolasticiRow,  _
                    ByVal parentTabMansioneRowByTabMansione_DatiUtiliPreruoloReligione As TabMansioneRow,  _
                    ByVal parentTabMotivazioneRowByTabMotivazione_DatiUtiliPreruoloReligione As TabMotivazioneRow,  _
                    ByVal Giorni As Short,  _
                    ByVal PossessoTitolo As Boolean,  _
                    ByVal ValidoCarriera As Boolean,  _
                    ByVal RagioniStrutturali As Boolean,  _
                    ByVal C_ValidoCarriera As Boolean,  _
                    ByVal C_Mansione As String,  _
                    ByVal C_AnnoScolastico As String,  _
                    ByVal C_DataInizio As Date,  _
                    ByVal C_DataFine As Date,  _
                    ByVal C_Mesi As Short,  _
                    ByVal C_Giorni As String,  _
                    ByVal C_Motivazione As String,  _
                    ByVal MesiUtili As Short,  _
                    ByVal DataColumn2 As String,  _
                    ByVal DataColumn3 As String) As DatiUtiliPreruoloReligioneRow
            Dim rowDatiUtiliPreruoloReligioneRow As DatiUtiliPreruoloReligioneRow = CType(Me.NewRow,DatiUtiliPreruoloReligioneRow)
            ' All 19 positions follow the column field order. The four Nothing entries are
            ' placeholders for the key columns, filled below only if the matching parent row is
            ' given. For example, passing no AnniScolasticiRow leaves position 1 as Nothing, which
            ' ItemArray treats as that column's default value.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Giorni, PossessoTitolo, ValidoCarriera, RagioniStrutturali, C_ValidoCarriera, C_Mansione, C_AnnoScolastico, C_DataInizio, C_DataFine, C_Mesi, C_Giorni, C_Motivazione, MesiUtili, DataColumn2, DataColumn3}
            If (Not (parentAnagrafeRowByFK_Anagrafe_DatiUtiliPreruolo) Is Nothing) Then
                ' Reading the parent by index 0 takes its first column by position. This is
                ' correct only while each parent table's key stays at column 0. For a
                ' TabMotivazioneRow with code 7, position 3 receives 7.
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
            ' All 19 values are assigned together. A value that does not fit its column's type
            ' makes the assignment throw before the row is added.
            rowDatiUtiliPreruoloReligioneRow.ItemArray = columnValuesArray
            ' The row joins the table only after its key values are in place, so any constraints
            ' on the table check the final values.
            Me.Rows.Add(rowDatiUtiliPreruoloReligioneRow)
            Return rowDatiUtiliPreruoloReligioneRow
        End Function
        
    End Class
    
End Class
