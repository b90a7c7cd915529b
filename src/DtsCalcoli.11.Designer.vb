Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DateServiziDataTable
        Inherits Global.System.Data.TypedTableBase(Of DateServiziRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DateServiziRowDeletedEvent) Is Nothing) Then
                RaiseEvent DateServiziRowDeleted(Me, New DateServiziRowChangeEvent(CType(e.Row,DateServiziRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DateServiziRowDeletingEvent) Is Nothing) Then
                RaiseEvent DateServiziRowDeleting(Me, New DateServiziRowChangeEvent(CType(e.Row,DateServiziRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDateServiziRow(ByVal row As DateServiziRow)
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
            attribute2.FixedValue = "DateServiziDataTable"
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
    Partial Public Class DatiCarrieraRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiCarriera As DatiCarrieraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiCarriera = CType(Me.Table,DatiCarrieraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableDatiCarriera.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableDatiCarriera.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCorrente() As Date
            Get
                Return CType(Me(Me.tableDatiCarriera.DataCorrenteColumn),Date)
            End Get
            Set
                Me(Me.tableDatiCarriera.DataCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMotivazione() As Integer
            Get
                Return CType(Me(Me.tableDatiCarriera.CodiceMotivazioneColumn),Integer)
            End Get
            Set
                Me(Me.tableDatiCarriera.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansioneStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.CodiceMansioneStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansioneStipendio' nella tabella 'DatiCarriera' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.CodiceMansioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansioneFunzione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.CodiceMansioneFunzioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansioneFunzione' nella tabella 'DatiCarriera' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.CodiceMansioneFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeClasseStip() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.NomeClasseStipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeClasseStip' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.NomeClasseStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoClasseStip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.AnnoClasseStipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseStip' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.AnnoClasseStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScattoStip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.ScattoStipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScattoStip' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.ScattoStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloStipendio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.LivelloStipendioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloStipendio' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.LivelloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloFunzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.LivelloFunzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloFunzione' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.LivelloFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniTotali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.AnniTotaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTotali' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.AnniTotaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiTotali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.MesiTotaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiTotali' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.MesiTotaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniTotali() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.GiorniTotaliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniTotali' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.GiorniTotaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniEconomici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.AnniEconomiciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniEconomici' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.AnniEconomiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiEconomici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.MesiEconomiciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiEconomici' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.MesiEconomiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiGiuridici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.MesiGiuridiciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiGiuridici' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.MesiGiuridiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniEconomici() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.GiorniEconomiciColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniEconomici' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.GiorniEconomiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniGuridici() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.GiorniGuridiciColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniGuridici' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.GiorniGuridiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiFunzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.MesiFunzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiFunzione' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.MesiFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreFatte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.OreFatteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreMansione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.OreMansioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreMansione' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.OreMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreAggiuntive() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.OreAggiuntiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiuntive' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.OreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RapportoOre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.RapportoOreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOre' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.RapportoOreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercentualePensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.PercentualePensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualePensione' nella tabella 'DatiCarriera' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.PercentualePensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAdPersonam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.ImportoAdPersonamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAdPersonam' nella tabella 'DatiCarriera' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.ImportoAdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAggiuntivoPensione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.ImportoAggiuntivoPensioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoPensione' nella tabella 'DatiCarriera' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.ImportoAggiuntivoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAggiuntivoTFS_TFR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.ImportoAggiuntivoTFS_TFRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoTFS_TFR' nella tabella 'DatiCarriera' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.ImportoAggiuntivoTFS_TFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_Motivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.C_MotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Motivazione' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.C_MotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_MansioneStipendio() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.C_MansioneStipendioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_MansioneStipendio' nella tabella 'DatiCarriera' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.C_MansioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_MansioneFunzione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.C_MansioneFunzioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_MansioneFunzione' nella tabella 'DatiCarriera' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.C_MansioneFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceMansioneStipendioNull() As Boolean
            Return Me.IsNull(Me.tableDatiCarriera.CodiceMansioneStipendioColumn)
        End Function
        
    End Class
    
End Class
