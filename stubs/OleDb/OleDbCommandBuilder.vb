' Stand-in per System.Data.OleDb (provider Jet): OleDbCommandBuilder.
' INSERT, UPDATE e DELETE li genera DbCommandBuilder dallo schema della SELECT dell'adattatore
' (tabella, colonne, chiave primaria), con segnaposto ? e nomi tra [ ]. La WHERE confronta i valori
' originali di tutte le colonne non MEMO: i parametri li scrivono nella forma in cui stanno nel
' file (TipiJet), così una riga segnata Modified senza cambiare valori si aggiorna, mentre una
' riga cambiata o cancellata nel frattempo dà DBConcurrencyException.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            MyBase.New()
            ' Nomi come [0], [1] restano un identificatore
            QuotePrefix = "["
            QuoteSuffix = "]"
            DataAdapter = adapter
        End Sub

        Public Shadows Function GetInsertCommand() As OleDbCommand
            Return CType(MyBase.GetInsertCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As OleDbCommand
            Return CType(MyBase.GetUpdateCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As OleDbCommand
            Return CType(MyBase.GetDeleteCommand(), OleDbCommand)
        End Function

        ''' <summary>
        ''' Lo schema della SELECT, anche a connessione chiusa (CreaComandi costruisce i comandi prima
        ''' di aprire CnArcDip): la connessione si apre solo per leggerlo.
        ''' </summary>
        Protected Overrides Function GetSchemaTable(ByVal sourceCommand As DbCommand) As DataTable
            Dim Cn As DbConnection = sourceCommand.Connection
            Dim DaAprire As Boolean = Cn.State = ConnectionState.Closed
            If DaAprire Then Cn.Open()
            Try
                Using Lettore As DbDataReader = sourceCommand.ExecuteReader(CommandBehavior.SchemaOnly Or CommandBehavior.KeyInfo)
                    Return Lettore.GetSchemaTable()
                End Using
            Finally
                If DaAprire Then Cn.Close()
            End Try
        End Function

        ' I tipi dei valori bastano a scriverli (TipiJet.ValoreDaScrivere): nulla da aggiungere al parametro
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal row As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal.ToString()
        End Function

        Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function

        ' I comandi sono assegnati all'adattatore da chi chiama (CreaComandi): l'adattatore non deve
        ' chiedere al builder di generarli durante Update, quindi non serve un gestore di RowUpdating
        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
        End Sub
    End Class

End Namespace
