Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsInquadramenti"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsInquadramenti
    Inherits Global.System.Data.DataSet
    
    Private tableInquadro96 As Inquadro96DataTable
    
    Private tableInquadroDSGA As InquadroDSGADataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Inquadro96")) Is Nothing) Then
                MyBase.Tables.Add(New Inquadro96DataTable(ds.Tables("Inquadro96")))
            End If
            If (Not (ds.Tables("InquadroDSGA")) Is Nothing) Then
                MyBase.Tables.Add(New InquadroDSGADataTable(ds.Tables("InquadroDSGA")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inquadro96() As Inquadro96DataTable
        Get
            Return Me.tableInquadro96
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InquadroDSGA() As InquadroDSGADataTable
        Get
            Return Me.tableInquadroDSGA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DtsInquadramenti = CType(MyBase.Clone,DtsInquadramenti)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Inquadro96")) Is Nothing) Then
                MyBase.Tables.Add(New Inquadro96DataTable(ds.Tables("Inquadro96")))
            End If
            If (Not (ds.Tables("InquadroDSGA")) Is Nothing) Then
                MyBase.Tables.Add(New InquadroDSGADataTable(ds.Tables("InquadroDSGA")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInquadro96 = CType(MyBase.Tables("Inquadro96"),Inquadro96DataTable)
        If (initTable = true) Then
            If (Not (Me.tableInquadro96) Is Nothing) Then
                Me.tableInquadro96.InitVars
            End If
        End If
        Me.tableInquadroDSGA = CType(MyBase.Tables("InquadroDSGA"),InquadroDSGADataTable)
        If (initTable = true) Then
            If (Not (Me.tableInquadroDSGA) Is Nothing) Then
                Me.tableInquadroDSGA.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsInquadramenti"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsInquadramenti.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInquadro96 = New Inquadro96DataTable()
        MyBase.Tables.Add(Me.tableInquadro96)
        Me.tableInquadroDSGA = New InquadroDSGADataTable()
        MyBase.Tables.Add(Me.tableInquadroDSGA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInquadro96() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInquadroDSGA() As Boolean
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
        Dim ds As DtsInquadramenti = New DtsInquadramenti()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Inquadro96RowChangeEventHandler(ByVal sender As Object, ByVal e As Inquadro96RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InquadroDSGARowChangeEventHandler(ByVal sender As Object, ByVal e As InquadroDSGARowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Inquadro96DataTable
        Inherits Global.System.Data.TypedTableBase(Of Inquadro96Row)
        
        Private columnCodiceMansione As Global.System.Data.DataColumn
        
        Private columnDataCorrente As Global.System.Data.DataColumn
        
        Private columnAnniGiuridEcon As Global.System.Data.DataColumn
        
        Private columnMesiGiuridEcon As Global.System.Data.DataColumn
        
        Private columnAnniSoloEcon As Global.System.Data.DataColumn
        
        Private columnMesiSoloEcon As Global.System.Data.DataColumn
        
        Private columnAnniComplessivi As Global.System.Data.DataColumn
        
        Private columnMesiComplessivi As Global.System.Data.DataColumn
        
        Private columnAnni95 As Global.System.Data.DataColumn
        
        Private columnScatti95 As Global.System.Data.DataColumn
        
        Private columnClasse96 As Global.System.Data.DataColumn
        
        Private columnAnniNellaClasse As Global.System.Data.DataColumn
        
        Private columnAnniMancanti As Global.System.Data.DataColumn
        
        Private columnOreAggiornamento As Global.System.Data.DataColumn
        
        Private columnDataProssimoCambio As Global.System.Data.DataColumn
        
        Private columnClasseSuccessiva As Global.System.Data.DataColumn
        
        Private columnAnnoClasse96Assegnata As Global.System.Data.DataColumn
        
        Private columnNomeClasse96Assegnata As Global.System.Data.DataColumn
        
        Private columnAnnoClasseSuccessivaAssegnata As Global.System.Data.DataColumn
        
        Private columnNomeClasseSuccessivaAssegnata As Global.System.Data.DataColumn
        
        Private columnStip95 As Global.System.Data.DataColumn
        
        Private columnFunz95 As Global.System.Data.DataColumn
        
        Private columnAumenti95 As Global.System.Data.DataColumn
        
        Private columnStipTot95 As Global.System.Data.DataColumn
        
        Private columnStip96 As Global.System.Data.DataColumn
        
        Private columnStipTot96 As Global.System.Data.DataColumn
        
        Private columnAdPersonaAnnuale As Global.System.Data.DataColumn
        
        Private columnIncremento96 As Global.System.Data.DataColumn
        
        Private columnMesiMaturati96 As Global.System.Data.DataColumn
        
        Private columnMesiComplessivi96 As Global.System.Data.DataColumn
        
        Private columnRateo96Annuale As Global.System.Data.DataColumn
        
        Private columnIncremento97 As Global.System.Data.DataColumn
        
        Private columnMesiMaturati97 As Global.System.Data.DataColumn
        
        Private columnMesiComplessivi97 As Global.System.Data.DataColumn
        
        Private columnRateo97Annuale As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Inquadro96"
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
        Public ReadOnly Property CodiceMansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMansione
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
        Public ReadOnly Property AnniGiuridEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniGiuridEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiGiuridEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiGiuridEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniSoloEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniSoloEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiSoloEconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiSoloEcon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniComplessiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniComplessivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiComplessiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiComplessivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Anni95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnni95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Scatti95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnScatti95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Classe96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasse96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniNellaClasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniNellaClasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniMancantiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniMancanti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OreAggiornamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreAggiornamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataProssimoCambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataProssimoCambio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClasseSuccessivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseSuccessiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoClasse96AssegnataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoClasse96Assegnata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomeClasse96AssegnataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeClasse96Assegnata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoClasseSuccessivaAssegnataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoClasseSuccessivaAssegnata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomeClasseSuccessivaAssegnataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeClasseSuccessivaAssegnata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Stip95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStip95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Funz95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunz95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Aumenti95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAumenti95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipTot95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipTot95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Stip96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStip96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipTot96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipTot96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdPersonaAnnualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdPersonaAnnuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Incremento96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncremento96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiMaturati96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiMaturati96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiComplessivi96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiComplessivi96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rateo96AnnualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateo96Annuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Incremento97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncremento97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiMaturati97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiMaturati97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiComplessivi97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiComplessivi97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rateo97AnnualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateo97Annuale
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Inquadro96Row
            Get
                Return CType(Me.Rows(index),Inquadro96Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Inquadro96RowChanging As Inquadro96RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Inquadro96RowChanged As Inquadro96RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Inquadro96RowDeleting As Inquadro96RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Inquadro96RowDeleted As Inquadro96RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddInquadro96Row(ByVal row As Inquadro96Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddInquadro96Row( _
                    ByVal CodiceMansione As String,  _
                    ByVal DataCorrente As Date,  _
                    ByVal AnniGiuridEcon As Integer,  _
                    ByVal MesiGiuridEcon As Integer,  _
                    ByVal AnniSoloEcon As Integer,  _
                    ByVal MesiSoloEcon As Integer,  _
                    ByVal AnniComplessivi As Integer,  _
                    ByVal MesiComplessivi As Integer,  _
                    ByVal Anni95 As Integer,  _
                    ByVal Scatti95 As Integer,  _
                    ByVal Classe96 As String,  _
                    ByVal AnniNellaClasse As Integer,  _
                    ByVal AnniMancanti As Integer,  _
                    ByVal OreAggiornamento As Integer,  _
                    ByVal DataProssimoCambio As Date,  _
                    ByVal ClasseSuccessiva As Integer,  _
                    ByVal AnnoClasse96Assegnata As Integer,  _
                    ByVal NomeClasse96Assegnata As String,  _
                    ByVal AnnoClasseSuccessivaAssegnata As Integer,  _
                    ByVal NomeClasseSuccessivaAssegnata As String,  _
                    ByVal Stip95 As Decimal,  _
                    ByVal Funz95 As Decimal,  _
                    ByVal Aumenti95 As Decimal,  _
                    ByVal StipTot95 As Decimal,  _
                    ByVal Stip96 As Decimal,  _
                    ByVal StipTot96 As Decimal,  _
                    ByVal AdPersonaAnnuale As Decimal,  _
                    ByVal Incremento96 As Decimal,  _
                    ByVal MesiMaturati96 As Integer,  _
                    ByVal MesiComplessivi96 As Integer,  _
                    ByVal Rateo96Annuale As Decimal,  _
                    ByVal Incremento97 As Decimal,  _
                    ByVal MesiMaturati97 As Integer,  _
                    ByVal MesiComplessivi97 As Integer,  _
                    ByVal Rateo97Annuale As Decimal) As Inquadro96Row
            Dim rowInquadro96Row As Inquadro96Row = CType(Me.NewRow,Inquadro96Row)
            Dim columnValuesArray() As Object = New Object() {CodiceMansione, DataCorrente, AnniGiuridEcon, MesiGiuridEcon, AnniSoloEcon, MesiSoloEcon, AnniComplessivi, MesiComplessivi, Anni95, Scatti95, Classe96, AnniNellaClasse, AnniMancanti, OreAggiornamento, DataProssimoCambio, ClasseSuccessiva, AnnoClasse96Assegnata, NomeClasse96Assegnata, AnnoClasseSuccessivaAssegnata, NomeClasseSuccessivaAssegnata, Stip95, Funz95, Aumenti95, StipTot95, Stip96, StipTot96, AdPersonaAnnuale, Incremento96, MesiMaturati96, MesiComplessivi96, Rateo96Annuale, Incremento97, MesiMaturati97, MesiComplessivi97, Rateo97Annuale}
            rowInquadro96Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowInquadro96Row)
            Return rowInquadro96Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Inquadro96DataTable = CType(MyBase.Clone,Inquadro96DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Inquadro96DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnAnniGiuridEcon = MyBase.Columns("AnniGiuridEcon")
            Me.columnMesiGiuridEcon = MyBase.Columns("MesiGiuridEcon")
            Me.columnAnniSoloEcon = MyBase.Columns("AnniSoloEcon")
            Me.columnMesiSoloEcon = MyBase.Columns("MesiSoloEcon")
            Me.columnAnniComplessivi = MyBase.Columns("AnniComplessivi")
            Me.columnMesiComplessivi = MyBase.Columns("MesiComplessivi")
            Me.columnAnni95 = MyBase.Columns("Anni95")
            Me.columnScatti95 = MyBase.Columns("Scatti95")
            Me.columnClasse96 = MyBase.Columns("Classe96")
            Me.columnAnniNellaClasse = MyBase.Columns("AnniNellaClasse")
            Me.columnAnniMancanti = MyBase.Columns("AnniMancanti")
            Me.columnOreAggiornamento = MyBase.Columns("OreAggiornamento")
            Me.columnDataProssimoCambio = MyBase.Columns("DataProssimoCambio")
            Me.columnClasseSuccessiva = MyBase.Columns("ClasseSuccessiva")
            Me.columnAnnoClasse96Assegnata = MyBase.Columns("AnnoClasse96Assegnata")
            Me.columnNomeClasse96Assegnata = MyBase.Columns("NomeClasse96Assegnata")
            Me.columnAnnoClasseSuccessivaAssegnata = MyBase.Columns("AnnoClasseSuccessivaAssegnata")
            Me.columnNomeClasseSuccessivaAssegnata = MyBase.Columns("NomeClasseSuccessivaAssegnata")
            Me.columnStip95 = MyBase.Columns("Stip95")
            Me.columnFunz95 = MyBase.Columns("Funz95")
            Me.columnAumenti95 = MyBase.Columns("Aumenti95")
            Me.columnStipTot95 = MyBase.Columns("StipTot95")
            Me.columnStip96 = MyBase.Columns("Stip96")
            Me.columnStipTot96 = MyBase.Columns("StipTot96")
            Me.columnAdPersonaAnnuale = MyBase.Columns("AdPersonaAnnuale")
            Me.columnIncremento96 = MyBase.Columns("Incremento96")
            Me.columnMesiMaturati96 = MyBase.Columns("MesiMaturati96")
            Me.columnMesiComplessivi96 = MyBase.Columns("MesiComplessivi96")
            Me.columnRateo96Annuale = MyBase.Columns("Rateo96Annuale")
            Me.columnIncremento97 = MyBase.Columns("Incremento97")
            Me.columnMesiMaturati97 = MyBase.Columns("MesiMaturati97")
            Me.columnMesiComplessivi97 = MyBase.Columns("MesiComplessivi97")
            Me.columnRateo97Annuale = MyBase.Columns("Rateo97Annuale")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceMansione = New Global.System.Data.DataColumn("CodiceMansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnDataCorrente = New Global.System.Data.DataColumn("DataCorrente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCorrente)
            Me.columnAnniGiuridEcon = New Global.System.Data.DataColumn("AnniGiuridEcon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniGiuridEcon)
            Me.columnMesiGiuridEcon = New Global.System.Data.DataColumn("MesiGiuridEcon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiGiuridEcon)
            Me.columnAnniSoloEcon = New Global.System.Data.DataColumn("AnniSoloEcon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniSoloEcon)
            Me.columnMesiSoloEcon = New Global.System.Data.DataColumn("MesiSoloEcon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiSoloEcon)
            Me.columnAnniComplessivi = New Global.System.Data.DataColumn("AnniComplessivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniComplessivi)
            Me.columnMesiComplessivi = New Global.System.Data.DataColumn("MesiComplessivi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiComplessivi)
            Me.columnAnni95 = New Global.System.Data.DataColumn("Anni95", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnni95)
            Me.columnScatti95 = New Global.System.Data.DataColumn("Scatti95", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScatti95)
            Me.columnClasse96 = New Global.System.Data.DataColumn("Classe96", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasse96)
            Me.columnAnniNellaClasse = New Global.System.Data.DataColumn("AnniNellaClasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniNellaClasse)
            Me.columnAnniMancanti = New Global.System.Data.DataColumn("AnniMancanti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniMancanti)
            Me.columnOreAggiornamento = New Global.System.Data.DataColumn("OreAggiornamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreAggiornamento)
            Me.columnDataProssimoCambio = New Global.System.Data.DataColumn("DataProssimoCambio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataProssimoCambio)
            Me.columnClasseSuccessiva = New Global.System.Data.DataColumn("ClasseSuccessiva", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseSuccessiva)
            Me.columnAnnoClasse96Assegnata = New Global.System.Data.DataColumn("AnnoClasse96Assegnata", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasse96Assegnata)
            Me.columnNomeClasse96Assegnata = New Global.System.Data.DataColumn("NomeClasse96Assegnata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasse96Assegnata)
            Me.columnAnnoClasseSuccessivaAssegnata = New Global.System.Data.DataColumn("AnnoClasseSuccessivaAssegnata", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseSuccessivaAssegnata)
            Me.columnNomeClasseSuccessivaAssegnata = New Global.System.Data.DataColumn("NomeClasseSuccessivaAssegnata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasseSuccessivaAssegnata)
            Me.columnStip95 = New Global.System.Data.DataColumn("Stip95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStip95)
            Me.columnFunz95 = New Global.System.Data.DataColumn("Funz95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunz95)
            Me.columnAumenti95 = New Global.System.Data.DataColumn("Aumenti95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumenti95)
            Me.columnStipTot95 = New Global.System.Data.DataColumn("StipTot95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipTot95)
            Me.columnStip96 = New Global.System.Data.DataColumn("Stip96", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStip96)
            Me.columnStipTot96 = New Global.System.Data.DataColumn("StipTot96", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipTot96)
            Me.columnAdPersonaAnnuale = New Global.System.Data.DataColumn("AdPersonaAnnuale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonaAnnuale)
            Me.columnIncremento96 = New Global.System.Data.DataColumn("Incremento96", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncremento96)
            Me.columnMesiMaturati96 = New Global.System.Data.DataColumn("MesiMaturati96", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiMaturati96)
            Me.columnMesiComplessivi96 = New Global.System.Data.DataColumn("MesiComplessivi96", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiComplessivi96)
            Me.columnRateo96Annuale = New Global.System.Data.DataColumn("Rateo96Annuale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateo96Annuale)
            Me.columnIncremento97 = New Global.System.Data.DataColumn("Incremento97", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncremento97)
            Me.columnMesiMaturati97 = New Global.System.Data.DataColumn("MesiMaturati97", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiMaturati97)
            Me.columnMesiComplessivi97 = New Global.System.Data.DataColumn("MesiComplessivi97", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiComplessivi97)
            Me.columnRateo97Annuale = New Global.System.Data.DataColumn("Rateo97Annuale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateo97Annuale)
            Me.columnRateo96Annuale.DefaultValue = CType(0,Decimal)
            Me.columnRateo97Annuale.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInquadro96Row() As Inquadro96Row
            Return CType(Me.NewRow,Inquadro96Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Inquadro96Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Inquadro96Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Inquadro96RowChangedEvent) Is Nothing) Then
                RaiseEvent Inquadro96RowChanged(Me, New Inquadro96RowChangeEvent(CType(e.Row,Inquadro96Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Inquadro96RowChangingEvent) Is Nothing) Then
                RaiseEvent Inquadro96RowChanging(Me, New Inquadro96RowChangeEvent(CType(e.Row,Inquadro96Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Inquadro96RowDeletedEvent) Is Nothing) Then
                RaiseEvent Inquadro96RowDeleted(Me, New Inquadro96RowChangeEvent(CType(e.Row,Inquadro96Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Inquadro96RowDeletingEvent) Is Nothing) Then
                RaiseEvent Inquadro96RowDeleting(Me, New Inquadro96RowChangeEvent(CType(e.Row,Inquadro96Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveInquadro96Row(ByVal row As Inquadro96Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsInquadramenti = New DtsInquadramenti()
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
            attribute2.FixedValue = "Inquadro96DataTable"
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
    Partial Public Class InquadroDSGADataTable
        Inherits Global.System.Data.TypedTableBase(Of InquadroDSGARow)
        
        Private columnStipInizDirettAmm As Global.System.Data.DataColumn
        
        Private columnStipInizRespAmm As Global.System.Data.DataColumn
        
        Private columnDiffStipIn As Global.System.Data.DataColumn
        
        Private columnDiffStipIn70 As Global.System.Data.DataColumn
        
        Private columnStipInquadroInizDirAmm As Global.System.Data.DataColumn
        
        Private columnStipGodimRespAmm As Global.System.Data.DataColumn
        
        Private columnStipAnzianMatRes As Global.System.Data.DataColumn
        
        Private columnStipClasseSuccRes As Global.System.Data.DataColumn
        
        Private columnDifStipClasRes As Global.System.Data.DataColumn
        
        Private columnMesiClasse As Global.System.Data.DataColumn
        
        Private columnMesiMaturati As Global.System.Data.DataColumn
        
        Private columnStipRateoMaturatoRes As Global.System.Data.DataColumn
        
        Private columnStipTotAssegn As Global.System.Data.DataColumn
        
        Private columnStipInfDir As Global.System.Data.DataColumn
        
        Private columnClasseDirInf As Global.System.Data.DataColumn
        
        Private columnStipSupDir As Global.System.Data.DataColumn
        
        Private columnClasseDirSup As Global.System.Data.DataColumn
        
        Private columnDifStipDir As Global.System.Data.DataColumn
        
        Private columnGiorniDellaClasse As Global.System.Data.DataColumn
        
        Private columnDiffStipTemporizza As Global.System.Data.DataColumn
        
        Private columnGiorniMaturati As Global.System.Data.DataColumn
        
        Private columnAnniTemp As Global.System.Data.DataColumn
        
        Private columnMesiTemp As Global.System.Data.DataColumn
        
        Private columnGiorniTemp As Global.System.Data.DataColumn
        
        Private columnAnniTot As Global.System.Data.DataColumn
        
        Private columnMesiTot As Global.System.Data.DataColumn
        
        Private columnGiorniTot As Global.System.Data.DataColumn
        
        Private columnAdPersona As Global.System.Data.DataColumn
        
        Private columnDataCalcolo As Global.System.Data.DataColumn
        
        Private columnClasseAssegnata As Global.System.Data.DataColumn
        
        Private columnClasseSucc As Global.System.Data.DataColumn
        
        Private columnDataProssimocambio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "InquadroDSGA"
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
        Public ReadOnly Property StipInizDirettAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipInizDirettAmm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipInizRespAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipInizRespAmm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiffStipInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffStipIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiffStipIn70Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffStipIn70
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipInquadroInizDirAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipInquadroInizDirAmm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipGodimRespAmmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipGodimRespAmm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipAnzianMatResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipAnzianMatRes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipClasseSuccResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipClasseSuccRes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DifStipClasResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDifStipClasRes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiClasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiClasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiMaturatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiMaturati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipRateoMaturatoResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipRateoMaturatoRes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipTotAssegnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipTotAssegn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipInfDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipInfDir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClasseDirInfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseDirInf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StipSupDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipSupDir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClasseDirSupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseDirSup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DifStipDirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDifStipDir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiorniDellaClasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniDellaClasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiffStipTemporizzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiffStipTemporizza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiorniMaturatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniMaturati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiorniTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnniTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MesiTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiorniTotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniTot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdPersonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdPersona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClasseAssegnataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseAssegnata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClasseSuccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseSucc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataProssimocambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataProssimocambio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InquadroDSGARow
            Get
                Return CType(Me.Rows(index),InquadroDSGARow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InquadroDSGARowChanging As InquadroDSGARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InquadroDSGARowChanged As InquadroDSGARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InquadroDSGARowDeleting As InquadroDSGARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InquadroDSGARowDeleted As InquadroDSGARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddInquadroDSGARow(ByVal row As InquadroDSGARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddInquadroDSGARow( _
                    ByVal StipInizDirettAmm As Decimal,  _
                    ByVal StipInizRespAmm As Decimal,  _
                    ByVal DiffStipIn As Decimal,  _
                    ByVal DiffStipIn70 As Decimal,  _
                    ByVal StipInquadroInizDirAmm As Decimal,  _
                    ByVal StipGodimRespAmm As Decimal,  _
                    ByVal StipAnzianMatRes As Decimal,  _
                    ByVal StipClasseSuccRes As Decimal,  _
                    ByVal DifStipClasRes As Decimal,  _
                    ByVal MesiClasse As Integer,  _
                    ByVal MesiMaturati As Integer,  _
                    ByVal StipRateoMaturatoRes As Decimal,  _
                    ByVal StipTotAssegn As Decimal,  _
                    ByVal StipInfDir As Decimal,  _
                    ByVal ClasseDirInf As Integer,  _
                    ByVal StipSupDir As Decimal,  _
                    ByVal ClasseDirSup As Byte,  _
                    ByVal DifStipDir As Decimal,  _
                    ByVal GiorniDellaClasse As Integer,  _
                    ByVal DiffStipTemporizza As Decimal,  _
                    ByVal GiorniMaturati As Integer,  _
                    ByVal AnniTemp As Integer,  _
                    ByVal MesiTemp As Integer,  _
                    ByVal GiorniTemp As Integer,  _
                    ByVal AnniTot As Integer,  _
                    ByVal MesiTot As Integer,  _
                    ByVal GiorniTot As Integer,  _
                    ByVal AdPersona As Decimal,  _
                    ByVal DataCalcolo As Date,  _
                    ByVal ClasseAssegnata As Integer,  _
                    ByVal ClasseSucc As Byte,  _
                    ByVal DataProssimocambio As Date) As InquadroDSGARow
            Dim rowInquadroDSGARow As InquadroDSGARow = CType(Me.NewRow,InquadroDSGARow)
            Dim columnValuesArray() As Object = New Object() {StipInizDirettAmm, StipInizRespAmm, DiffStipIn, DiffStipIn70, StipInquadroInizDirAmm, StipGodimRespAmm, StipAnzianMatRes, StipClasseSuccRes, DifStipClasRes, MesiClasse, MesiMaturati, StipRateoMaturatoRes, StipTotAssegn, StipInfDir, ClasseDirInf, StipSupDir, ClasseDirSup, DifStipDir, GiorniDellaClasse, DiffStipTemporizza, GiorniMaturati, AnniTemp, MesiTemp, GiorniTemp, AnniTot, MesiTot, GiorniTot, AdPersona, DataCalcolo, ClasseAssegnata, ClasseSucc, DataProssimocambio}
            rowInquadroDSGARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInquadroDSGARow)
            Return rowInquadroDSGARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InquadroDSGADataTable = CType(MyBase.Clone,InquadroDSGADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InquadroDSGADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnStipInizDirettAmm = MyBase.Columns("StipInizDirettAmm")
            Me.columnStipInizRespAmm = MyBase.Columns("StipInizRespAmm")
            Me.columnDiffStipIn = MyBase.Columns("DiffStipIn")
            Me.columnDiffStipIn70 = MyBase.Columns("DiffStipIn70")
            Me.columnStipInquadroInizDirAmm = MyBase.Columns("StipInquadroInizDirAmm")
            Me.columnStipGodimRespAmm = MyBase.Columns("StipGodimRespAmm")
            Me.columnStipAnzianMatRes = MyBase.Columns("StipAnzianMatRes")
            Me.columnStipClasseSuccRes = MyBase.Columns("StipClasseSuccRes")
            Me.columnDifStipClasRes = MyBase.Columns("DifStipClasRes")
            Me.columnMesiClasse = MyBase.Columns("MesiClasse")
            Me.columnMesiMaturati = MyBase.Columns("MesiMaturati")
            Me.columnStipRateoMaturatoRes = MyBase.Columns("StipRateoMaturatoRes")
            Me.columnStipTotAssegn = MyBase.Columns("StipTotAssegn")
            Me.columnStipInfDir = MyBase.Columns("StipInfDir")
            Me.columnClasseDirInf = MyBase.Columns("ClasseDirInf")
            Me.columnStipSupDir = MyBase.Columns("StipSupDir")
            Me.columnClasseDirSup = MyBase.Columns("ClasseDirSup")
            Me.columnDifStipDir = MyBase.Columns("DifStipDir")
            Me.columnGiorniDellaClasse = MyBase.Columns("GiorniDellaClasse")
            Me.columnDiffStipTemporizza = MyBase.Columns("DiffStipTemporizza")
            Me.columnGiorniMaturati = MyBase.Columns("GiorniMaturati")
            Me.columnAnniTemp = MyBase.Columns("AnniTemp")
            Me.columnMesiTemp = MyBase.Columns("MesiTemp")
            Me.columnGiorniTemp = MyBase.Columns("GiorniTemp")
            Me.columnAnniTot = MyBase.Columns("AnniTot")
            Me.columnMesiTot = MyBase.Columns("MesiTot")
            Me.columnGiorniTot = MyBase.Columns("GiorniTot")
            Me.columnAdPersona = MyBase.Columns("AdPersona")
            Me.columnDataCalcolo = MyBase.Columns("DataCalcolo")
            Me.columnClasseAssegnata = MyBase.Columns("ClasseAssegnata")
            Me.columnClasseSucc = MyBase.Columns("ClasseSucc")
            Me.columnDataProssimocambio = MyBase.Columns("DataProssimocambio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnStipInizDirettAmm = New Global.System.Data.DataColumn("StipInizDirettAmm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipInizDirettAmm)
            Me.columnStipInizRespAmm = New Global.System.Data.DataColumn("StipInizRespAmm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipInizRespAmm)
            Me.columnDiffStipIn = New Global.System.Data.DataColumn("DiffStipIn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffStipIn)
            Me.columnDiffStipIn70 = New Global.System.Data.DataColumn("DiffStipIn70", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffStipIn70)
            Me.columnStipInquadroInizDirAmm = New Global.System.Data.DataColumn("StipInquadroInizDirAmm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipInquadroInizDirAmm)
            Me.columnStipGodimRespAmm = New Global.System.Data.DataColumn("StipGodimRespAmm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipGodimRespAmm)
            Me.columnStipAnzianMatRes = New Global.System.Data.DataColumn("StipAnzianMatRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipAnzianMatRes)
            Me.columnStipClasseSuccRes = New Global.System.Data.DataColumn("StipClasseSuccRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipClasseSuccRes)
            Me.columnDifStipClasRes = New Global.System.Data.DataColumn("DifStipClasRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDifStipClasRes)
            Me.columnMesiClasse = New Global.System.Data.DataColumn("MesiClasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiClasse)
            Me.columnMesiMaturati = New Global.System.Data.DataColumn("MesiMaturati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiMaturati)
            Me.columnStipRateoMaturatoRes = New Global.System.Data.DataColumn("StipRateoMaturatoRes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipRateoMaturatoRes)
            Me.columnStipTotAssegn = New Global.System.Data.DataColumn("StipTotAssegn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipTotAssegn)
            Me.columnStipInfDir = New Global.System.Data.DataColumn("StipInfDir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipInfDir)
            Me.columnClasseDirInf = New Global.System.Data.DataColumn("ClasseDirInf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseDirInf)
            Me.columnStipSupDir = New Global.System.Data.DataColumn("StipSupDir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipSupDir)
            Me.columnClasseDirSup = New Global.System.Data.DataColumn("ClasseDirSup", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseDirSup)
            Me.columnDifStipDir = New Global.System.Data.DataColumn("DifStipDir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDifStipDir)
            Me.columnGiorniDellaClasse = New Global.System.Data.DataColumn("GiorniDellaClasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniDellaClasse)
            Me.columnDiffStipTemporizza = New Global.System.Data.DataColumn("DiffStipTemporizza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffStipTemporizza)
            Me.columnGiorniMaturati = New Global.System.Data.DataColumn("GiorniMaturati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniMaturati)
            Me.columnAnniTemp = New Global.System.Data.DataColumn("AnniTemp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTemp)
            Me.columnMesiTemp = New Global.System.Data.DataColumn("MesiTemp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTemp)
            Me.columnGiorniTemp = New Global.System.Data.DataColumn("GiorniTemp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTemp)
            Me.columnAnniTot = New Global.System.Data.DataColumn("AnniTot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTot)
            Me.columnMesiTot = New Global.System.Data.DataColumn("MesiTot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTot)
            Me.columnGiorniTot = New Global.System.Data.DataColumn("GiorniTot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTot)
            Me.columnAdPersona = New Global.System.Data.DataColumn("AdPersona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersona)
            Me.columnDataCalcolo = New Global.System.Data.DataColumn("DataCalcolo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCalcolo)
            Me.columnClasseAssegnata = New Global.System.Data.DataColumn("ClasseAssegnata", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseAssegnata)
            Me.columnClasseSucc = New Global.System.Data.DataColumn("ClasseSucc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseSucc)
            Me.columnDataProssimocambio = New Global.System.Data.DataColumn("DataProssimocambio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataProssimocambio)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInquadroDSGARow() As InquadroDSGARow
            Return CType(Me.NewRow,InquadroDSGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InquadroDSGARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InquadroDSGARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InquadroDSGARowChangedEvent) Is Nothing) Then
                RaiseEvent InquadroDSGARowChanged(Me, New InquadroDSGARowChangeEvent(CType(e.Row,InquadroDSGARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InquadroDSGARowChangingEvent) Is Nothing) Then
                RaiseEvent InquadroDSGARowChanging(Me, New InquadroDSGARowChangeEvent(CType(e.Row,InquadroDSGARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InquadroDSGARowDeletedEvent) Is Nothing) Then
                RaiseEvent InquadroDSGARowDeleted(Me, New InquadroDSGARowChangeEvent(CType(e.Row,InquadroDSGARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InquadroDSGARowDeletingEvent) Is Nothing) Then
                RaiseEvent InquadroDSGARowDeleting(Me, New InquadroDSGARowChangeEvent(CType(e.Row,InquadroDSGARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveInquadroDSGARow(ByVal row As InquadroDSGARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsInquadramenti = New DtsInquadramenti()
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
            attribute2.FixedValue = "InquadroDSGADataTable"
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
    Partial Public Class Inquadro96Row
        Inherits Global.System.Data.DataRow
        
        Private tableInquadro96 As Inquadro96DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInquadro96 = CType(Me.Table,Inquadro96DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.CodiceMansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansione' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.CodiceMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCorrente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.DataCorrenteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCorrente' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.DataCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniGiuridEcon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniGiuridEconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniGiuridEcon' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniGiuridEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiGiuridEcon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiGiuridEconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiGiuridEcon' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiGiuridEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniSoloEcon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniSoloEconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniSoloEcon' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniSoloEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiSoloEcon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiSoloEconColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiSoloEcon' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiSoloEconColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniComplessivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniComplessiviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniComplessivi' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniComplessiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiComplessivi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiComplessiviColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiComplessivi' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiComplessiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anni95() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Anni95Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anni95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Anni95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scatti95() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Scatti95Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scatti95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Scatti95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Classe96() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Classe96Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Classe96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Classe96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniNellaClasse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniNellaClasseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniNellaClasse' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniNellaClasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniMancanti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnniMancantiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniMancanti' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnniMancantiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreAggiornamento() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.OreAggiornamentoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiornamento' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.OreAggiornamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataProssimoCambio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.DataProssimoCambioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataProssimoCambio' nella tabella 'Inquadro96' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.DataProssimoCambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClasseSuccessiva() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.ClasseSuccessivaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseSuccessiva' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.ClasseSuccessivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoClasse96Assegnata() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnnoClasse96AssegnataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasse96Assegnata' nella tabella 'Inquadro96' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnnoClasse96AssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeClasse96Assegnata() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.NomeClasse96AssegnataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeClasse96Assegnata' nella tabella 'Inquadro96' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.NomeClasse96AssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoClasseSuccessivaAssegnata() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AnnoClasseSuccessivaAssegnataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseSuccessivaAssegnata' nella tabella 'Inquadro9"& _ 
                            "6' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AnnoClasseSuccessivaAssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeClasseSuccessivaAssegnata() As String
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.NomeClasseSuccessivaAssegnataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeClasseSuccessivaAssegnata' nella tabella 'Inquadro9"& _ 
                            "6' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.NomeClasseSuccessivaAssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stip95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Stip95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stip95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Stip95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funz95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Funz95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Funz95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Funz95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aumenti95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Aumenti95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aumenti95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Aumenti95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipTot95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.StipTot95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipTot95' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.StipTot95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stip96() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Stip96Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stip96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Stip96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipTot96() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.StipTot96Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipTot96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.StipTot96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdPersonaAnnuale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.AdPersonaAnnualeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AdPersonaAnnuale' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.AdPersonaAnnualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Incremento96() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Incremento96Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Incremento96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Incremento96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiMaturati96() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiMaturati96Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMaturati96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiMaturati96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiComplessivi96() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiComplessivi96Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiComplessivi96' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiComplessivi96Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rateo96Annuale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Rateo96AnnualeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rateo96Annuale' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Rateo96AnnualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Incremento97() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Incremento97Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Incremento97' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Incremento97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiMaturati97() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiMaturati97Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMaturati97' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiMaturati97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiComplessivi97() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.MesiComplessivi97Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiComplessivi97' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.MesiComplessivi97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rateo97Annuale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadro96.Rateo97AnnualeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rateo97Annuale' nella tabella 'Inquadro96' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadro96.Rateo97AnnualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceMansioneNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.CodiceMansioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceMansioneNull()
            Me(Me.tableInquadro96.CodiceMansioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataCorrenteNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.DataCorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataCorrenteNull()
            Me(Me.tableInquadro96.DataCorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniGiuridEconNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.AnniGiuridEconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniGiuridEconNull()
            Me(Me.tableInquadro96.AnniGiuridEconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiGiuridEconNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.MesiGiuridEconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiGiuridEconNull()
            Me(Me.tableInquadro96.MesiGiuridEconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniSoloEconNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.AnniSoloEconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniSoloEconNull()
            Me(Me.tableInquadro96.AnniSoloEconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiSoloEconNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.MesiSoloEconColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiSoloEconNull()
            Me(Me.tableInquadro96.MesiSoloEconColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniComplessiviNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.AnniComplessiviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniComplessiviNull()
            Me(Me.tableInquadro96.AnniComplessiviColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiComplessiviNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.MesiComplessiviColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiComplessiviNull()
            Me(Me.tableInquadro96.MesiComplessiviColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnni95Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Anni95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnni95Null()
            Me(Me.tableInquadro96.Anni95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScatti95Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Scatti95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScatti95Null()
            Me(Me.tableInquadro96.Scatti95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClasse96Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Classe96Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClasse96Null()
            Me(Me.tableInquadro96.Classe96Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniNellaClasseNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.AnniNellaClasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniNellaClasseNull()
            Me(Me.tableInquadro96.AnniNellaClasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniMancantiNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.AnniMancantiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniMancantiNull()
            Me(Me.tableInquadro96.AnniMancantiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOreAggiornamentoNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.OreAggiornamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOreAggiornamentoNull()
            Me(Me.tableInquadro96.OreAggiornamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataProssimoCambioNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.DataProssimoCambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataProssimoCambioNull()
            Me(Me.tableInquadro96.DataProssimoCambioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClasseSuccessivaNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.ClasseSuccessivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClasseSuccessivaNull()
            Me(Me.tableInquadro96.ClasseSuccessivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoClasse96AssegnataNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.AnnoClasse96AssegnataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoClasse96AssegnataNull()
            Me(Me.tableInquadro96.AnnoClasse96AssegnataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeClasse96AssegnataNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.NomeClasse96AssegnataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeClasse96AssegnataNull()
            Me(Me.tableInquadro96.NomeClasse96AssegnataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoClasseSuccessivaAssegnataNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.AnnoClasseSuccessivaAssegnataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoClasseSuccessivaAssegnataNull()
            Me(Me.tableInquadro96.AnnoClasseSuccessivaAssegnataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeClasseSuccessivaAssegnataNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.NomeClasseSuccessivaAssegnataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeClasseSuccessivaAssegnataNull()
            Me(Me.tableInquadro96.NomeClasseSuccessivaAssegnataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStip95Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Stip95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStip95Null()
            Me(Me.tableInquadro96.Stip95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFunz95Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Funz95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFunz95Null()
            Me(Me.tableInquadro96.Funz95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAumenti95Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Aumenti95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAumenti95Null()
            Me(Me.tableInquadro96.Aumenti95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipTot95Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.StipTot95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipTot95Null()
            Me(Me.tableInquadro96.StipTot95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStip96Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Stip96Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStip96Null()
            Me(Me.tableInquadro96.Stip96Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipTot96Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.StipTot96Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipTot96Null()
            Me(Me.tableInquadro96.StipTot96Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdPersonaAnnualeNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.AdPersonaAnnualeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdPersonaAnnualeNull()
            Me(Me.tableInquadro96.AdPersonaAnnualeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncremento96Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Incremento96Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncremento96Null()
            Me(Me.tableInquadro96.Incremento96Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiMaturati96Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.MesiMaturati96Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiMaturati96Null()
            Me(Me.tableInquadro96.MesiMaturati96Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiComplessivi96Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.MesiComplessivi96Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiComplessivi96Null()
            Me(Me.tableInquadro96.MesiComplessivi96Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateo96AnnualeNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Rateo96AnnualeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateo96AnnualeNull()
            Me(Me.tableInquadro96.Rateo96AnnualeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncremento97Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Incremento97Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncremento97Null()
            Me(Me.tableInquadro96.Incremento97Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiMaturati97Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.MesiMaturati97Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiMaturati97Null()
            Me(Me.tableInquadro96.MesiMaturati97Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiComplessivi97Null() As Boolean
            Return Me.IsNull(Me.tableInquadro96.MesiComplessivi97Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiComplessivi97Null()
            Me(Me.tableInquadro96.MesiComplessivi97Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRateo97AnnualeNull() As Boolean
            Return Me.IsNull(Me.tableInquadro96.Rateo97AnnualeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRateo97AnnualeNull()
            Me(Me.tableInquadro96.Rateo97AnnualeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InquadroDSGARow
        Inherits Global.System.Data.DataRow
        
        Private tableInquadroDSGA As InquadroDSGADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInquadroDSGA = CType(Me.Table,InquadroDSGADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipInizDirettAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipInizDirettAmmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipInizDirettAmm' nella tabella 'InquadroDSGA' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipInizDirettAmmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipInizRespAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipInizRespAmmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipInizRespAmm' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipInizRespAmmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffStipIn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.DiffStipInColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DiffStipIn' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.DiffStipInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffStipIn70() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.DiffStipIn70Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DiffStipIn70' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.DiffStipIn70Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipInquadroInizDirAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipInquadroInizDirAmmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipInquadroInizDirAmm' nella tabella 'InquadroDSGA' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipInquadroInizDirAmmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipGodimRespAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipGodimRespAmmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipGodimRespAmm' nella tabella 'InquadroDSGA' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipGodimRespAmmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipAnzianMatRes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipAnzianMatResColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipAnzianMatRes' nella tabella 'InquadroDSGA' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipAnzianMatResColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipClasseSuccRes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipClasseSuccResColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipClasseSuccRes' nella tabella 'InquadroDSGA' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipClasseSuccResColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DifStipClasRes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.DifStipClasResColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DifStipClasRes' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.DifStipClasResColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiClasse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.MesiClasseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiClasse' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.MesiClasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiMaturati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.MesiMaturatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMaturati' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.MesiMaturatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipRateoMaturatoRes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipRateoMaturatoResColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipRateoMaturatoRes' nella tabella 'InquadroDSGA' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipRateoMaturatoResColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipTotAssegn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipTotAssegnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipTotAssegn' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipTotAssegnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipInfDir() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipInfDirColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipInfDir' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipInfDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClasseDirInf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.ClasseDirInfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseDirInf' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.ClasseDirInfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StipSupDir() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.StipSupDirColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipSupDir' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.StipSupDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClasseDirSup() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.ClasseDirSupColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseDirSup' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.ClasseDirSupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DifStipDir() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.DifStipDirColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DifStipDir' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.DifStipDirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniDellaClasse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.GiorniDellaClasseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniDellaClasse' nella tabella 'InquadroDSGA' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.GiorniDellaClasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DiffStipTemporizza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.DiffStipTemporizzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DiffStipTemporizza' nella tabella 'InquadroDSGA' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.DiffStipTemporizzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniMaturati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.GiorniMaturatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniMaturati' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.GiorniMaturatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniTemp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.AnniTempColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTemp' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.AnniTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiTemp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.MesiTempColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiTemp' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.MesiTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniTemp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.GiorniTempColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniTemp' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.GiorniTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniTot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.AnniTotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTot' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.AnniTotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiTot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.MesiTotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiTot' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.MesiTotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniTot() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.GiorniTotColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniTot' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.GiorniTotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdPersona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.AdPersonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AdPersona' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.AdPersonaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCalcolo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.DataCalcoloColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCalcolo' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.DataCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClasseAssegnata() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.ClasseAssegnataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseAssegnata' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.ClasseAssegnataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClasseSucc() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.ClasseSuccColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseSucc' nella tabella 'InquadroDSGA' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.ClasseSuccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataProssimocambio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInquadroDSGA.DataProssimocambioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataProssimocambio' nella tabella 'InquadroDSGA' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInquadroDSGA.DataProssimocambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipInizDirettAmmNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipInizDirettAmmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipInizDirettAmmNull()
            Me(Me.tableInquadroDSGA.StipInizDirettAmmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipInizRespAmmNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipInizRespAmmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipInizRespAmmNull()
            Me(Me.tableInquadroDSGA.StipInizRespAmmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiffStipInNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.DiffStipInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiffStipInNull()
            Me(Me.tableInquadroDSGA.DiffStipInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiffStipIn70Null() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.DiffStipIn70Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiffStipIn70Null()
            Me(Me.tableInquadroDSGA.DiffStipIn70Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipInquadroInizDirAmmNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipInquadroInizDirAmmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipInquadroInizDirAmmNull()
            Me(Me.tableInquadroDSGA.StipInquadroInizDirAmmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipGodimRespAmmNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipGodimRespAmmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipGodimRespAmmNull()
            Me(Me.tableInquadroDSGA.StipGodimRespAmmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipAnzianMatResNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipAnzianMatResColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipAnzianMatResNull()
            Me(Me.tableInquadroDSGA.StipAnzianMatResColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipClasseSuccResNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipClasseSuccResColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipClasseSuccResNull()
            Me(Me.tableInquadroDSGA.StipClasseSuccResColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDifStipClasResNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.DifStipClasResColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDifStipClasResNull()
            Me(Me.tableInquadroDSGA.DifStipClasResColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiClasseNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.MesiClasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiClasseNull()
            Me(Me.tableInquadroDSGA.MesiClasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiMaturatiNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.MesiMaturatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiMaturatiNull()
            Me(Me.tableInquadroDSGA.MesiMaturatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipRateoMaturatoResNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipRateoMaturatoResColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipRateoMaturatoResNull()
            Me(Me.tableInquadroDSGA.StipRateoMaturatoResColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipTotAssegnNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipTotAssegnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipTotAssegnNull()
            Me(Me.tableInquadroDSGA.StipTotAssegnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipInfDirNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipInfDirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipInfDirNull()
            Me(Me.tableInquadroDSGA.StipInfDirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClasseDirInfNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.ClasseDirInfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClasseDirInfNull()
            Me(Me.tableInquadroDSGA.ClasseDirInfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStipSupDirNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.StipSupDirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStipSupDirNull()
            Me(Me.tableInquadroDSGA.StipSupDirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClasseDirSupNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.ClasseDirSupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClasseDirSupNull()
            Me(Me.tableInquadroDSGA.ClasseDirSupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDifStipDirNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.DifStipDirColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDifStipDirNull()
            Me(Me.tableInquadroDSGA.DifStipDirColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniDellaClasseNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.GiorniDellaClasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniDellaClasseNull()
            Me(Me.tableInquadroDSGA.GiorniDellaClasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiffStipTemporizzaNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.DiffStipTemporizzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiffStipTemporizzaNull()
            Me(Me.tableInquadroDSGA.DiffStipTemporizzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniMaturatiNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.GiorniMaturatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniMaturatiNull()
            Me(Me.tableInquadroDSGA.GiorniMaturatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniTempNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.AnniTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniTempNull()
            Me(Me.tableInquadroDSGA.AnniTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiTempNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.MesiTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiTempNull()
            Me(Me.tableInquadroDSGA.MesiTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniTempNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.GiorniTempColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniTempNull()
            Me(Me.tableInquadroDSGA.GiorniTempColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniTotNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.AnniTotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniTotNull()
            Me(Me.tableInquadroDSGA.AnniTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiTotNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.MesiTotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiTotNull()
            Me(Me.tableInquadroDSGA.MesiTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniTotNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.GiorniTotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniTotNull()
            Me(Me.tableInquadroDSGA.GiorniTotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdPersonaNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.AdPersonaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdPersonaNull()
            Me(Me.tableInquadroDSGA.AdPersonaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataCalcoloNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.DataCalcoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataCalcoloNull()
            Me(Me.tableInquadroDSGA.DataCalcoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClasseAssegnataNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.ClasseAssegnataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClasseAssegnataNull()
            Me(Me.tableInquadroDSGA.ClasseAssegnataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClasseSuccNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.ClasseSuccColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClasseSuccNull()
            Me(Me.tableInquadroDSGA.ClasseSuccColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataProssimocambioNull() As Boolean
            Return Me.IsNull(Me.tableInquadroDSGA.DataProssimocambioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataProssimocambioNull()
            Me(Me.tableInquadroDSGA.DataProssimocambioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Inquadro96RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Inquadro96Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Inquadro96Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Inquadro96Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class InquadroDSGARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InquadroDSGARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As InquadroDSGARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As InquadroDSGARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
