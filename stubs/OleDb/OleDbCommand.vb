' Stand-in per System.Data.OleDb (provider Jet): OleDbCommand.
' Il testo SQL passa a SQLite così com'è (SQLite accetta le [parentesi], le join con la virgola,
' il ; finale e i segnaposto ?). Il solo testo Jet che SQLite non conosce,
' SELECT ... INTO [Excel 8.0;Database=<file>].[Foglio] FROM ..., è eseguito qui: la SELECT su
' SQLite, il foglio scritto con NPOI. Su una connessione Excel si legge Select * From [Foglio$].
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private Shared ReadOnly IntoExcel As New Regex(
            "^\s*select\s+(?<campi>.+?)\s+into\s+\[\s*excel\s+8\.0\s*;\s*database\s*=(?<file>[^\]]+)\]\s*\.\s*\[(?<foglio>[^\]]+)\]\s*(?<resto>from\s.+)$",
            RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        Private _Testo As String = ""
        Private _Connessione As OleDbConnection
        Private ReadOnly _Parametri As New OleDbParameterCollection
        Private _Transazione As DbTransaction
        Private _Attesa As Integer = 30
        Private _Tipo As CommandType = CommandType.Text
        Private _AggiornaRiga As UpdateRowSource = UpdateRowSource.Both
        Private _Visibile As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _Connessione = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _Testo
            End Get
            Set(ByVal value As String)
                _Testo = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The value is stored but no command uses it. OleDbCommand hands it to the provider as the
        ''' wait limit.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
            Get
                Return _Attesa
            End Get
            Set(ByVal value As Integer)
                _Attesa = value
            End Set
        End Property

        ''' <summary>
        ''' It is stored but ignored: the text always runs as SQL text. OleDbCommand treats
        ''' StoredProcedure and TableDirect differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType
            Get
                Return _Tipo
            End Get
            Set(ByVal value As CommandType)
                _Tipo = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _Connessione
            End Get
            Set(ByVal value As DbConnection)
                _Connessione = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _Parametri
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _Parametri
            End Get
        End Property

        ''' <summary>
        ''' It is not applied to the SQLite command. OleDbCommand throws when its connection has a
        ''' pending transaction and this property is unset.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _Transazione
            End Get
            Set(ByVal value As DbTransaction)
                _Transazione = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _Visibile
            End Get
            Set(ByVal value As Boolean)
                _Visibile = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _AggiornaRiga
            End Get
            Set(ByVal value As UpdateRowSource)
                _AggiornaRiga = value
            End Set
        End Property

        ' Un comando SQLite finisce prima di tornare: non c'è nulla da annullare o preparare
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim Cn As OleDbConnection = ConnessioneAperta("ExecuteNonQuery")
            Dim Esportazione As Match = IntoExcel.Match(_Testo)
            If Esportazione.Success AndAlso Not Cn.IsExcel Then
                ' La SELECT senza INTO dà le righe; il foglio prende nome e colonne
                Dim Selezione As String = "SELECT " & Esportazione.Groups("campi").Value & " " & Esportazione.Groups("resto").Value
                Using Lettore As OleDbDataReader = LettoreSqlite(Cn, Selezione, CommandBehavior.Default)
                    Return CartellaExcel.ScriviFoglio(OleDbConnection.PercorsoLocale(Esportazione.Groups("file").Value),
                                                     Esportazione.Groups("foglio").Value.Trim, Lettore)
                End Using
            End If
            If Cn.IsExcel Then Throw New NotSupportedException("Su una cartella Excel si esegue solo Select * From [Foglio$].")
            Using Cmd As SqliteCommand = ComandoSqlite(Cn, _Testo)
                Return Cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using Lettore As OleDbDataReader = ExecuteReader()
                If Lettore.Read() Then Return Lettore.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim Cn As OleDbConnection = ConnessioneAperta("ExecuteReader")
            If Cn.IsExcel Then Return CartellaExcel.LettoreFoglio(Cn.CartellaExcel, _Testo)
            Return LettoreSqlite(Cn, _Testo, behavior)
        End Function

        Private Function LettoreSqlite(ByVal Cn As OleDbConnection, ByVal Testo As String, ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim Cmd As SqliteCommand = ComandoSqlite(Cn, Testo)
            ' KeyInfo non passa a SQLite (aggiungerebbe colonne nascoste): le chiavi le dà il lettore
            Dim Lettore As SqliteDataReader = Cmd.ExecuteReader(behavior And CommandBehavior.SchemaOnly)
            Return OleDbDataReader.DaSqlite(Lettore, Cmd, Cn.Sqlite)
        End Function

        ' Comando SQLite con i parametri legati per posizione, nella forma in cui i valori stanno nel file
        Private Function ComandoSqlite(ByVal Cn As OleDbConnection, ByVal Testo As String) As SqliteCommand
            Dim Cmd As New SqliteCommand(Testo, Cn.Sqlite)
            For Each Parametro As OleDbParameter In _Parametri
                Dim Legato As New SqliteParameter()
                Legato.Value = TipiJet.ValoreDaScrivere(Parametro.Value)
                Cmd.Parameters.Add(Legato)
            Next
            Return Cmd
        End Function

        Private Function ConnessioneAperta(ByVal Metodo As String) As OleDbConnection
            If _Connessione Is Nothing OrElse _Connessione.State <> ConnectionState.Open Then
                Throw New InvalidOperationException(Metodo & " richiede una connessione aperta.")
            End If
            Return _Connessione
        End Function
    End Class

End Namespace
