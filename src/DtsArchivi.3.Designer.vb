Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ServiziPreruoloReligioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of ServiziPreruoloReligioneRow)
        
        Private columnCodiceLavoratore As Global.System.Data.DataColumn
        
        Private columnCodiceTipoNomina As Global.System.Data.DataColumn
        
        Private columnCodiceMansione As Global.System.Data.DataColumn
        
        Private columnDataInizio As Global.System.Data.DataColumn
        
        Private columnDataFine As Global.System.Data.DataColumn
        
        Private columnOrarioSvolto As Global.System.Data.DataColumn
        
        Private columnCodiceTipoScuola As Global.System.Data.DataColumn
        
        Private columnPossessoTitolo As Global.System.Data.DataColumn
        
        Private columnRagioniStrutturali As Global.System.Data.DataColumn
        
        Private columnOrarioMansione As Global.System.Data.DataColumn
        
        Private columnAnni As Global.System.Data.DataColumn
        
        Private columnMesi As Global.System.Data.DataColumn
        
        Private columnGiorni As Global.System.Data.DataColumn
        
        Private columnC_Nomina As Global.System.Data.DataColumn
        
        Private columnC_Scuola As Global.System.Data.DataColumn
        
        Private columnC_Mansione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_ScuolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_Scuola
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ServiziPreruoloReligioneRow
            Get
                Return CType(Me.Rows(index),ServiziPreruoloReligioneRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ServiziPreruoloReligioneRowChanging As ServiziPreruoloReligioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ServiziPreruoloReligioneRowChanged As ServiziPreruoloReligioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ServiziPreruoloReligioneRowDeleting As ServiziPreruoloReligioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ServiziPreruoloReligioneRowDeleted As ServiziPreruoloReligioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddServiziPreruoloReligioneRow(ByVal row As ServiziPreruoloReligioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddServiziPreruoloReligioneRow( _
                    ByVal parentAnagrafeRowByAnagrafe_ServiziPreruoloReligione As AnagrafeRow,  _
                    ByVal parentTipoNominaRowByTipoNomina_ServiziPreruoloReligione As TipoNominaRow,  _
                    ByVal parentTabMansioneRowByTabMansione_ServiziPreruoloReligione As TabMansioneRow,  _
                    ByVal DataInizio As Date,  _
                    ByVal DataFine As Date,  _
                    ByVal OrarioSvolto As Short,  _
                    ByVal parentTipoScuolaRowByTipoScuola_ServiziPreruoloReligione As TipoScuolaRow,  _
                    ByVal PossessoTitolo As Boolean,  _
                    ByVal RagioniStrutturali As Boolean,  _
                    ByVal OrarioMansione As Short,  _
                    ByVal Anni As Short,  _
                    ByVal Mesi As Short,  _
                    ByVal Giorni As Short,  _
                    ByVal C_Nomina As String,  _
                    ByVal C_Scuola As String,  _
                    ByVal C_Mansione As String) As ServiziPreruoloReligioneRow
            Dim rowServiziPreruoloReligioneRow As ServiziPreruoloReligioneRow = CType(Me.NewRow,ServiziPreruoloReligioneRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, DataInizio, DataFine, OrarioSvolto, Nothing, PossessoTitolo, RagioniStrutturali, OrarioMansione, Anni, Mesi, Giorni, C_Nomina, C_Scuola, C_Mansione}
            If (Not (parentAnagrafeRowByAnagrafe_ServiziPreruoloReligione) Is Nothing) Then
                columnValuesArray(0) = parentAnagrafeRowByAnagrafe_ServiziPreruoloReligione(0)
            End If
            If (Not (parentTipoNominaRowByTipoNomina_ServiziPreruoloReligione) Is Nothing) Then
                columnValuesArray(1) = parentTipoNominaRowByTipoNomina_ServiziPreruoloReligione(0)
            End If
            If (Not (parentTabMansioneRowByTabMansione_ServiziPreruoloReligione) Is Nothing) Then
                columnValuesArray(2) = parentTabMansioneRowByTabMansione_ServiziPreruoloReligione(0)
            End If
            If (Not (parentTipoScuolaRowByTipoScuola_ServiziPreruoloReligione) Is Nothing) Then
                columnValuesArray(6) = parentTipoScuolaRowByTipoScuola_ServiziPreruoloReligione(0)
            End If
            rowServiziPreruoloReligioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowServiziPreruoloReligioneRow)
            Return rowServiziPreruoloReligioneRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddServiziPreruoloReligioneRow( _
                    ByVal parentAnagrafeRowByAnagrafe_ServiziPreruoloReligione As AnagrafeRow,  _
                    ByVal parentTipoNominaRowByTipoNomina_ServiziPreruoloReligione As TipoNominaRow,  _
                    ByVal parentTabMansioneRowByTabMansione_ServiziPreruoloReligione As TabMansioneRow,  _
                    ByVal DataInizio As Date,  _
                    ByVal DataFine As Date,  _
                    ByVal OrarioSvolto As Short,  _
                    ByVal parentTipoScuolaRowByTipoScuola_ServiziPreruoloReligione As TipoScuolaRow,  _
                    ByVal PossessoTitolo As Boolean,  _
                    ByVal RagioniStrutturali As Boolean,  _
                    ByVal OrarioMansione As Short,  _
                    ByVal Anni As Short,  _
                    ByVal Mesi As Short,  _
                    ByVal Giorni As Short) As ServiziPreruoloReligioneRow
            Dim rowServiziPreruoloReligioneRow As ServiziPreruoloReligioneRow = CType(Me.NewRow,ServiziPreruoloReligioneRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, DataInizio, DataFine, OrarioSvolto, Nothing, PossessoTitolo, RagioniStrutturali, OrarioMansione, Anni, Mesi, Giorni, Nothing, Nothing, Nothing}
            If (Not (parentAnagrafeRowByAnagrafe_ServiziPreruoloReligione) Is Nothing) Then
                columnValuesArray(0) = parentAnagrafeRowByAnagrafe_ServiziPreruoloReligione(0)
            End If
            If (Not (parentTipoNominaRowByTipoNomina_ServiziPreruoloReligione) Is Nothing) Then
                columnValuesArray(1) = parentTipoNominaRowByTipoNomina_ServiziPreruoloReligione(0)
            End If
            If (Not (parentTabMansioneRowByTabMansione_ServiziPreruoloReligione) Is Nothing) Then
                columnValuesArray(2) = parentTabMansioneRowByTabMansione_ServiziPreruoloReligione(0)
            End If
            If (Not (parentTipoScuolaRowByTipoScuola_ServiziPreruoloReligione) Is Nothing) Then
                columnValuesArray(6) = parentTipoScuolaRowByTipoScuola_ServiziPreruoloReligione(0)
            End If
            rowServiziPreruoloReligioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowServiziPreruoloReligioneRow)
            Return rowServiziPreruoloReligioneRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ServiziPreruoloReligioneDataTable = CType(MyBase.Clone,ServiziPreruoloReligioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ServiziPreruoloReligioneDataTable()
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnCodiceTipoNomina = MyBase.Columns("CodiceTipoNomina")
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnDataInizio = MyBase.Columns("DataInizio")
            Me.columnDataFine = MyBase.Columns("DataFine")
            Me.columnOrarioSvolto = MyBase.Columns("OrarioSvolto")
            Me.columnCodiceTipoScuola = MyBase.Columns("CodiceTipoScuola")
            Me.columnPossessoTitolo = MyBase.Columns("PossessoTitolo")
            Me.columnRagioniStrutturali = MyBase.Columns("RagioniStrutturali")
            Me.columnOrarioMansione = MyBase.Columns("OrarioMansione")
            Me.columnAnni = MyBase.Columns("Anni")
            Me.columnMesi = MyBase.Columns("Mesi")
            Me.columnGiorni = MyBase.Columns("Giorni")
            Me.columnC_Nomina = MyBase.Columns("C_Nomina")
            Me.columnC_Scuola = MyBase.Columns("C_Scuola")
            Me.columnC_Mansione = MyBase.Columns("C_Mansione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceLavoratore = New Global.System.Data.DataColumn("CodiceLavoratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceLavoratore)
            Me.columnCodiceTipoNomina = New Global.System.Data.DataColumn("CodiceTipoNomina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoNomina)
            Me.columnCodiceMansione = New Global.System.Data.DataColumn("CodiceMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnDataInizio = New Global.System.Data.DataColumn("DataInizio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizio)
            Me.columnDataFine = New Global.System.Data.DataColumn("DataFine", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFine)
            Me.columnOrarioSvolto = New Global.System.Data.DataColumn("OrarioSvolto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrarioSvolto)
            Me.columnCodiceTipoScuola = New Global.System.Data.DataColumn("CodiceTipoScuola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoScuola)
            Me.columnPossessoTitolo = New Global.System.Data.DataColumn("PossessoTitolo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPossessoTitolo)
            Me.columnRagioniStrutturali = New Global.System.Data.DataColumn("RagioniStrutturali", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioniStrutturali)
            Me.columnOrarioMansione = New Global.System.Data.DataColumn("OrarioMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrarioMansione)
            Me.columnAnni = New Global.System.Data.DataColumn("Anni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnni)
            Me.columnMesi = New Global.System.Data.DataColumn("Mesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesi)
            Me.columnGiorni = New Global.System.Data.DataColumn("Giorni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorni)
            Me.columnC_Nomina = New Global.System.Data.DataColumn("C_Nomina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Nomina)
            Me.columnC_Scuola = New Global.System.Data.DataColumn("C_Scuola", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Scuola)
            Me.columnC_Mansione = New Global.System.Data.DataColumn("C_Mansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_Mansione)
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnCodiceTipoNomina.AllowDBNull = false
            Me.columnCodiceTipoNomina.MaxLength = 5
            Me.columnDataInizio.AllowDBNull = false
            Me.columnDataFine.AllowDBNull = false
            Me.columnOrarioSvolto.AllowDBNull = false
            Me.columnOrarioSvolto.DefaultValue = CType(0,Short)
            Me.columnCodiceTipoScuola.AllowDBNull = false
            Me.columnCodiceTipoScuola.MaxLength = 5
            Me.columnPossessoTitolo.AllowDBNull = false
            Me.columnPossessoTitolo.DefaultValue = false
            Me.columnRagioniStrutturali.AllowDBNull = false
            Me.columnRagioniStrutturali.DefaultValue = false
            Me.columnAnni.DefaultValue = CType(0,Short)
            Me.columnMesi.Caption = "Anni"
            Me.columnMesi.DefaultValue = CType(0,Short)
            Me.columnGiorni.Caption = "Anni"
            Me.columnGiorni.DefaultValue = CType(0,Short)
            Me.columnC_Nomina.ReadOnly = true
            Me.columnC_Scuola.ReadOnly = true
            Me.columnC_Mansione.ReadOnly = true
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewServiziPreruoloReligioneRow() As ServiziPreruoloReligioneRow
            Return CType(Me.NewRow,ServiziPreruoloReligioneRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ServiziPreruoloReligioneRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ServiziPreruoloReligioneRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitExpressions()
            Me.C_NominaColumn.Expression = "Parent(TipoNomina_ServiziPreruoloReligione).Nomina"
            Me.C_ScuolaColumn.Expression = "Parent(TipoScuola_ServiziPreruoloReligione).Scuola"
            Me.C_MansioneColumn.Expression = "Parent(TabMansione_ServiziPreruoloReligione).NOmeMansione"
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ServiziPreruoloReligioneRowChangedEvent) Is Nothing) Then
                RaiseEvent ServiziPreruoloReligioneRowChanged(Me, New ServiziPreruoloReligioneRowChangeEvent(CType(e.Row,ServiziPreruoloReligioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ServiziPreruoloReligioneRowChangingEvent) Is Nothing) Then
                RaiseEvent ServiziPreruoloReligioneRowChanging(Me, New ServiziPreruoloReligioneRowChangeEvent(CType(e.Row,ServiziPreruoloReligioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ServiziPreruoloReligioneRowDeletedEvent) Is Nothing) Then
                RaiseEvent ServiziPreruoloReligioneRowDeleted(Me, New ServiziPreruoloReligioneRowChangeEvent(CType(e.Row,ServiziPreruoloReligioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ServiziPreruoloReligioneRowDeletingEvent) Is Nothing) Then
                RaiseEvent ServiziPreruoloReligioneRowDeleting(Me, New ServiziPreruoloReligioneRowChangeEvent(CType(e.Row,ServiziPreruoloReligioneRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveServiziPreruoloReligioneRow(ByVal row As ServiziPreruoloReligioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "ServiziPreruoloReligioneDataTable"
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
    Partial Public Class TipoScuolaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TipoScuolaRow)
        
        Private columnCodiceTipoScuola As Global.System.Data.DataColumn
        
        Private columnScuola As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TipoScuola"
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
        Public ReadOnly Property CodiceTipoScuolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipoScuola
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScuolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScuola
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TipoScuolaRow
            Get
                Return CType(Me.Rows(index),TipoScuolaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TipoScuolaRowChanging As TipoScuolaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TipoScuolaRowChanged As TipoScuolaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TipoScuolaRowDeleting As TipoScuolaRowChangeEventHandler
        
    End Class
    
End Class
