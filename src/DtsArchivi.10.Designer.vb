Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BakCarrieraRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMotivazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBakCarriera.CodiceMotivazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMotivazione' nella tabella 'BakCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakCarriera.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_Motivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakCarriera.C_MotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Motivazione' nella tabella 'BakCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakCarriera.C_MotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceLavoratoreNull() As Boolean
            Return Me.IsNull(Me.tableBakCarriera.CodiceLavoratoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceLavoratoreNull()
            Me(Me.tableBakCarriera.CodiceLavoratoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataCorrenteNull() As Boolean
            Return Me.IsNull(Me.tableBakCarriera.DataCorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataCorrenteNull()
            Me(Me.tableBakCarriera.DataCorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceMotivazioneNull() As Boolean
            Return Me.IsNull(Me.tableBakCarriera.CodiceMotivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceMotivazioneNull()
            Me(Me.tableBakCarriera.CodiceMotivazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsC_MotivazioneNull() As Boolean
            Return Me.IsNull(Me.tableBakCarriera.C_MotivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetC_MotivazioneNull()
            Me(Me.tableBakCarriera.C_MotivazioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TabMotivazioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabMotivazione As TabMotivazioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabMotivazione = CType(Me.Table,TabMotivazioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMotivazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTabMotivazione.CodiceMotivazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMotivazione' nella tabella 'TabMotivazione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMotivazione.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Motivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMotivazione.MotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Motivazione' nella tabella 'TabMotivazione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMotivazione.MotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tipo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMotivazione.TipoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo' nella tabella 'TabMotivazione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMotivazione.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeMotivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabMotivazione.NomeMotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeMotivazione' nella tabella 'TabMotivazione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabMotivazione.NomeMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceMotivazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMotivazione.CodiceMotivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceMotivazioneNull()
            Me(Me.tableTabMotivazione.CodiceMotivazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMotivazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMotivazione.MotivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMotivazioneNull()
            Me(Me.tableTabMotivazione.MotivazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableTabMotivazione.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTipoNull()
            Me(Me.tableTabMotivazione.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeMotivazioneNull() As Boolean
            Return Me.IsNull(Me.tableTabMotivazione.NomeMotivazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeMotivazioneNull()
            Me(Me.tableTabMotivazione.NomeMotivazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDatiUtiliPreruoloReligioneRows() As DatiUtiliPreruoloReligioneRow()
            If (Me.Table.ChildRelations("TabMotivazione_DatiUtiliPreruoloReligione") Is Nothing) Then
                Return New DatiUtiliPreruoloReligioneRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TabMotivazione_DatiUtiliPreruoloReligione")),DatiUtiliPreruoloReligioneRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DatiUtiliPreruoloReligioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiUtiliPreruoloReligione As DatiUtiliPreruoloReligioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiUtiliPreruoloReligione = CType(Me.Table,DatiUtiliPreruoloReligioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableDatiUtiliPreruoloReligione.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceAnno() As Short
            Get
                Return CType(Me(Me.tableDatiUtiliPreruoloReligione.CodiceAnnoColumn),Short)
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.CodiceAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.CodiceMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansione' nella tabella 'DatiUtiliPreruoloReligion"& _ 
                            "e' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.CodiceMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMotivazione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.CodiceMotivazioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMotivazione' nella tabella 'DatiUtiliPreruoloReligio"& _ 
                            "ne' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giorni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.GiorniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giorni' nella tabella 'DatiUtiliPreruoloReligione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.GiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PossessoTitolo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.PossessoTitoloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PossessoTitolo' nella tabella 'DatiUtiliPreruoloReligione"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.PossessoTitoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValidoCarriera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.ValidoCarrieraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValidoCarriera' nella tabella 'DatiUtiliPreruoloReligione"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.ValidoCarrieraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RagioniStrutturali() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.RagioniStrutturaliColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagioniStrutturali' nella tabella 'DatiUtiliPreruoloReligi"& _ 
                            "one' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.RagioniStrutturaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_ValidoCarriera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.C_ValidoCarrieraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_ValidoCarriera' nella tabella 'DatiUtiliPreruoloReligion"& _ 
                            "e' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.C_ValidoCarrieraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_Mansione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.C_MansioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Mansione' nella tabella 'DatiUtiliPreruoloReligione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.C_MansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_AnnoScolastico() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.C_AnnoScolasticoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_AnnoScolastico' nella tabella 'DatiUtiliPreruoloReligion"& _ 
                            "e' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.C_AnnoScolasticoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_DataInizio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.C_DataInizioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DataInizio' nella tabella 'DatiUtiliPreruoloReligione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.C_DataInizioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_DataFine() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.C_DataFineColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_DataFine' nella tabella 'DatiUtiliPreruoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.C_DataFineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.C_MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Mesi' nella tabella 'DatiUtiliPreruoloReligione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.C_MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_Giorni() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.C_GiorniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Giorni' nella tabella 'DatiUtiliPreruoloReligione' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.C_GiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_Motivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.C_MotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Motivazione' nella tabella 'DatiUtiliPreruoloReligione'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.C_MotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiUtili() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.MesiUtiliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUtili' nella tabella 'DatiUtiliPreruoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.MesiUtiliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataColumn2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.DataColumn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataColumn2' nella tabella 'DatiUtiliPreruoloReligione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.DataColumn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataColumn3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiUtiliPreruoloReligione.DataColumn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataColumn3' nella tabella 'DatiUtiliPreruoloReligione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiUtiliPreruoloReligione.DataColumn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnagrafeRow() As AnagrafeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Anagrafe_DatiUtiliPreruolo")),AnagrafeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Anagrafe_DatiUtiliPreruolo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniScolasticiRow() As AnniScolasticiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AnniScolastici_DatiUtiliPreruolo")),AnniScolasticiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AnniScolastici_DatiUtiliPreruolo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TabMotivazioneRow() As TabMotivazioneRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TabMotivazione_DatiUtiliPreruoloReligione")),TabMotivazioneRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TabMotivazione_DatiUtiliPreruoloReligione"))
            End Set
        End Property
        
    End Class
    
End Class
