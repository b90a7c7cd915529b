Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CarrieraRuoloReligioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableCarrieraRuoloReligione As CarrieraRuoloReligioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansioneStipendio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.CodiceMansioneStipendioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansioneStipendio' nella tabella 'CarrieraRuoloRelig"& _ 
                            "ione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.CodiceMansioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceMansioneFunzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.CodiceMansioneFunzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMansioneFunzione' nella tabella 'CarrieraRuoloRelig"& _ 
                            "ione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.CodiceMansioneFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeClasseStip() As String
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.NomeClasseStipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeClasseStip' nella tabella 'CarrieraRuoloReligione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.NomeClasseStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnnoClasseStip() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.AnnoClasseStipColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseStip' nella tabella 'CarrieraRuoloReligione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.AnnoClasseStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScattoStip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.ScattoStipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScattoStip' nella tabella 'CarrieraRuoloReligione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.ScattoStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.LivelloStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloStipendio' nella tabella 'CarrieraRuoloReligione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.LivelloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloFunzione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.LivelloFunzioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloFunzione' nella tabella 'CarrieraRuoloReligione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.LivelloFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniTotali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.AnniTotaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTotali' nella tabella 'CarrieraRuoloReligione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.AnniTotaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiTotali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.MesiTotaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiTotali' nella tabella 'CarrieraRuoloReligione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.MesiTotaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniTotali() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.GiorniTotaliColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniTotali' nella tabella 'CarrieraRuoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.GiorniTotaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniEconomici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.AnniEconomiciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniEconomici' nella tabella 'CarrieraRuoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.AnniEconomiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiEconomici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.MesiEconomiciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiEconomici' nella tabella 'CarrieraRuoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.MesiEconomiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniEconomici() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.GiorniEconomiciColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniEconomici' nella tabella 'CarrieraRuoloReligione' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.GiorniEconomiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnniGiuridici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.AnniGiuridiciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniGiuridici' nella tabella 'CarrieraRuoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.AnniGiuridiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MesiGiuridici() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.MesiGiuridiciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiGiuridici' nella tabella 'CarrieraRuoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.MesiGiuridiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GiorniGiuridici() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.GiorniGiuridiciColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniGiuridici' nella tabella 'CarrieraRuoloReligione' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.GiorniGiuridiciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreFatte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.OreFatteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'CarrieraRuoloReligione' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreMansione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.OreMansioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreMansione' nella tabella 'CarrieraRuoloReligione' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.OreMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OreAggiuntive() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.OreAggiuntiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiuntive' nella tabella 'CarrieraRuoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.OreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_Motivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.C_MotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_Motivazione' nella tabella 'CarrieraRuoloReligione' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.C_MotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_MansioneFunzione() As String
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.C_MansioneFunzioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_MansioneFunzione' nella tabella 'CarrieraRuoloReligione"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.C_MansioneFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property C_MansioneStipendio() As String
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.C_MansioneStipendioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'C_MansioneStipendio' nella tabella 'CarrieraRuoloReligion"& _ 
                            "e' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.C_MansioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoAdPersonam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCarrieraRuoloReligione.ImportoAdPersonamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAdPersonam' nella tabella 'CarrieraRuoloReligione'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarrieraRuoloReligione.ImportoAdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoScolasticoNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.AnnoScolasticoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoScolasticoNull()
            Me(Me.tableCarrieraRuoloReligione.AnnoScolasticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceMansioneStipendioNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.CodiceMansioneStipendioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceMansioneStipendioNull()
            Me(Me.tableCarrieraRuoloReligione.CodiceMansioneStipendioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodiceMansioneFunzioneNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.CodiceMansioneFunzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodiceMansioneFunzioneNull()
            Me(Me.tableCarrieraRuoloReligione.CodiceMansioneFunzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNomeClasseStipNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.NomeClasseStipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNomeClasseStipNull()
            Me(Me.tableCarrieraRuoloReligione.NomeClasseStipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoClasseStipNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.AnnoClasseStipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoClasseStipNull()
            Me(Me.tableCarrieraRuoloReligione.AnnoClasseStipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScattoStipNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.ScattoStipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScattoStipNull()
            Me(Me.tableCarrieraRuoloReligione.ScattoStipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLivelloStipendioNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.LivelloStipendioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLivelloStipendioNull()
            Me(Me.tableCarrieraRuoloReligione.LivelloStipendioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLivelloFunzioneNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.LivelloFunzioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLivelloFunzioneNull()
            Me(Me.tableCarrieraRuoloReligione.LivelloFunzioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniTotaliNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.AnniTotaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniTotaliNull()
            Me(Me.tableCarrieraRuoloReligione.AnniTotaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiTotaliNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.MesiTotaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiTotaliNull()
            Me(Me.tableCarrieraRuoloReligione.MesiTotaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniTotaliNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.GiorniTotaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniTotaliNull()
            Me(Me.tableCarrieraRuoloReligione.GiorniTotaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnniEconomiciNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.AnniEconomiciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnniEconomiciNull()
            Me(Me.tableCarrieraRuoloReligione.AnniEconomiciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMesiEconomiciNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.MesiEconomiciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMesiEconomiciNull()
            Me(Me.tableCarrieraRuoloReligione.MesiEconomiciColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGiorniEconomiciNull() As Boolean
            Return Me.IsNull(Me.tableCarrieraRuoloReligione.GiorniEconomiciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGiorniEconomiciNull()
            Me(Me.tableCarrieraRuoloReligione.GiorniEconomiciColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
