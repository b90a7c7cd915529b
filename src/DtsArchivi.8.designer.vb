Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiMesiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiMesiRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMesiRowChanged As DatiMesiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMesiRowDeleting As DatiMesiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMesiRowDeleted As DatiMesiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDatiMesiRow(ByVal row As DatiMesiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiMesiRow(ByVal NumeroMese As Short, ByVal NomeMese As String, ByVal TipoCalcolo As String) As DatiMesiRow
            Dim rowDatiMesiRow As DatiMesiRow = CType(Me.NewRow,DatiMesiRow)
            Dim columnValuesArray() As Object = New Object() {NumeroMese, NomeMese, TipoCalcolo}
            rowDatiMesiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiMesiRow)
            Return rowDatiMesiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNumeroMese(ByVal NumeroMese As Short) As DatiMesiRow
            Return CType(Me.Rows.Find(New Object() {NumeroMese}),DatiMesiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiMesiDataTable = CType(MyBase.Clone,DatiMesiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiMesiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNumeroMese = MyBase.Columns("NumeroMese")
            Me.columnNomeMese = MyBase.Columns("NomeMese")
            Me.columnTipoCalcolo = MyBase.Columns("TipoCalcolo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumeroMese = New Global.System.Data.DataColumn("NumeroMese", GetType(Short),Nothing,Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMese)
            Me.columnNomeMese = New Global.System.Data.DataColumn("NomeMese", GetType(String),Nothing,Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeMese)
            Me.columnTipoCalcolo = New Global.System.Data.DataColumn("TipoCalcolo", GetType(String),Nothing,Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcolo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DatiMesiKey1", New Global.System.Data.DataColumn() {Me.columnNumeroMese}, true))
            Me.columnNumeroMese.AllowDBNull = false
            Me.columnNumeroMese.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDatiMesiRow() As DatiMesiRow
            Return CType(Me.NewRow,DatiMesiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiMesiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiMesiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DatiMesiRowChangedEvent) Is Nothing) Then
                RaiseEvent DatiMesiRowChanged(Me, New DatiMesiRowChangeEvent(CType(e.Row,DatiMesiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DatiMesiRowChangingEvent) Is Nothing) Then
                RaiseEvent DatiMesiRowChanging(Me, New DatiMesiRowChangeEvent(CType(e.Row,DatiMesiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DatiMesiRowDeletedEvent) Is Nothing) Then
                RaiseEvent DatiMesiRowDeleted(Me, New DatiMesiRowChangeEvent(CType(e.Row,DatiMesiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DatiMesiRowDeletingEvent) Is Nothing) Then
                RaiseEvent DatiMesiRowDeleting(Me, New DatiMesiRowChangeEvent(CType(e.Row,DatiMesiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDatiMesiRow(ByVal row As DatiMesiRow)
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
            attribute2.FixedValue = "DatiMesiDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TipoNominaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoNomina As TipoNominaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoNomina = CType(Me.Table,TipoNominaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoNomina() As String
            Get
                Return CType(Me(Me.tableTipoNomina.CodiceTipoNominaColumn),String)
            End Get
            Set
                Me(Me.tableTipoNomina.CodiceTipoNominaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nomina() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoNomina.NominaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nomina' nella tabella 'TipoNomina' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoNomina.NominaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNominaNull() As Boolean
            Return Me.IsNull(Me.tableTipoNomina.NominaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNominaNull()
            Me(Me.tableTipoNomina.NominaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetServiziPreruoloReligioneRows() As ServiziPreruoloReligioneRow()
            If (Me.Table.ChildRelations("TipoNomina_ServiziPreruoloReligione") Is Nothing) Then
                Return New ServiziPreruoloReligioneRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TipoNomina_ServiziPreruoloReligione")),ServiziPreruoloReligioneRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TipoPreruoloReligioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableTipoPreruoloReligione As TipoPreruoloReligioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipoPreruoloReligione = CType(Me.Table,TipoPreruoloReligioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoPreruolo() As String
            Get
                Return CType(Me(Me.tableTipoPreruoloReligione.CodiceTipoPreruoloColumn),String)
            End Get
            Set
                Me(Me.tableTipoPreruoloReligione.CodiceTipoPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoPreruolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoPreruoloReligione.TipoPreruoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPreruolo' nella tabella 'TipoPreruoloReligione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoPreruoloReligione.TipoPreruoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PosizioneTabella() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipoPreruoloReligione.PosizioneTabellaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PosizioneTabella' nella tabella 'TipoPreruoloReligione'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipoPreruoloReligione.PosizioneTabellaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoPreruoloNull() As Boolean
            Return Me.IsNull(Me.tableTipoPreruoloReligione.TipoPreruoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoPreruoloNull()
            Me(Me.tableTipoPreruoloReligione.TipoPreruoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPosizioneTabellaNull() As Boolean
            Return Me.IsNull(Me.tableTipoPreruoloReligione.PosizioneTabellaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPosizioneTabellaNull()
            Me(Me.tableTipoPreruoloReligione.PosizioneTabellaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ServiziPreruoloReligioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableServiziPreruoloReligione As ServiziPreruoloReligioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServiziPreruoloReligione = CType(Me.Table,ServiziPreruoloReligioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableServiziPreruoloReligione.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoNomina() As String
            Get
                Return CType(Me(Me.tableServiziPreruoloReligione.CodiceTipoNominaColumn),String)
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.CodiceTipoNominaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruoloReligione.CodiceMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansione' nella tabella 'ServiziPreruoloReligione'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.CodiceMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizio() As Date
            Get
                Return CType(Me(Me.tableServiziPreruoloReligione.DataInizioColumn),Date)
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.DataInizioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataFine() As Date
            Get
                Return CType(Me(Me.tableServiziPreruoloReligione.DataFineColumn),Date)
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.DataFineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrarioSvolto() As Short
            Get
                Return CType(Me(Me.tableServiziPreruoloReligione.OrarioSvoltoColumn),Short)
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.OrarioSvoltoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceTipoScuola() As String
            Get
                Return CType(Me(Me.tableServiziPreruoloReligione.CodiceTipoScuolaColumn),String)
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.CodiceTipoScuolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PossessoTitolo() As Boolean
            Get
                Return CType(Me(Me.tableServiziPreruoloReligione.PossessoTitoloColumn),Boolean)
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.PossessoTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RagioniStrutturali() As Boolean
            Get
                Return CType(Me(Me.tableServiziPreruoloReligione.RagioniStrutturaliColumn),Boolean)
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.RagioniStrutturaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrarioMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruoloReligione.OrarioMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrarioMansione' nella tabella 'ServiziPreruoloReligione'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.OrarioMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruoloReligione.AnniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anni' nella tabella 'ServiziPreruoloReligione' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.AnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruoloReligione.MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mesi' nella tabella 'ServiziPreruoloReligione' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giorni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruoloReligione.GiorniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giorni' nella tabella 'ServiziPreruoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.GiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_Nomina() As String
            Get
                Try 
                    Return CType(Me(Me.tableServiziPreruoloReligione.C_NominaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Nomina' nella tabella 'ServiziPreruoloReligione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableServiziPreruoloReligione.C_NominaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
