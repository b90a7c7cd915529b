' Stand-in per System.Data.OleDb (provider Jet): OleDbConnection.
' Un archivio Jet (.mdb) è qui un file SQLite, aperto con Mono.Data.Sqlite; una cartella Excel
' (Extended Properties con Excel) è un file .xls letto con NPOI. La password di Jet è ignorata.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite
Imports NPOI.HSSF.UserModel

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _StringaConnessione As String = ""
        Private _Stato As ConnectionState = ConnectionState.Closed
        Private _Sqlite As SqliteConnection
        Private _CartellaExcel As HSSFWorkbook

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _StringaConnessione
            End Get
            Set(ByVal value As String)
                ' Come OleDb: la stringa non si cambia a connessione aperta
                If _Stato <> ConnectionState.Closed Then
                    Throw New InvalidOperationException("Impossibile modificare la proprietà ConnectionString: la connessione è aperta.")
                End If
                _StringaConnessione = If(value, "")
            End Set
        End Property

        ''' <summary>Il percorso del file come scritto in Data Source.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return ValoreStringa("Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' The value is fixed and the getter never checks the state, whereas the real
                ' OleDbConnection.ServerVersion throws InvalidOperationException when the
                ' connection is closed.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _Stato
            End Get
        End Property

        Public Overrides Sub Open()
            If _Stato = ConnectionState.Open Then
                Throw New InvalidOperationException("La connessione non è stata chiusa. Lo stato corrente della connessione è aperto.")
            End If
            If _StringaConnessione.Trim = "" Then
                Throw New InvalidOperationException("La proprietà ConnectionString non è stata inizializzata.")
            End If
            Dim Percorso As String = PercorsoLocale(DataSource)
            If Percorso = "" OrElse Not File.Exists(Percorso) Then
                ' A missing file here gives FileNotFoundException, where the real Jet provider
                ' reports it as an OleDbException.
                Throw New FileNotFoundException("Impossibile trovare il file '" & DataSource & "'.", Percorso)
            End If
            If IsExcel Then
                Using Flusso As New FileStream(Percorso, FileMode.Open, FileAccess.Read)
                    _CartellaExcel = New HSSFWorkbook(Flusso)
                End Using
            Else
                Dim Csb As New SqliteConnectionStringBuilder()
                Csb.DataSource = Percorso
                ' Un file mancante non va creato vuoto
                Csb.FailIfMissing = True
                Dim Cn As New SqliteConnection(Csb.ToString())
                Cn.Open()
                Using Cmd As SqliteCommand = Cn.CreateCommand()
                    ' Le righe figlie di ArcDip si cancellano con il lavoratore (ON DELETE CASCADE)
                    Cmd.CommandText = "PRAGMA foreign_keys=ON"
                    Cmd.ExecuteNonQuery()
                End Using
                _Sqlite = Cn
            End If
            _Stato = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            ' Chiudere una connessione chiusa non è un errore
            If _Sqlite IsNot Nothing Then
                _Sqlite.Dispose()
                _Sqlite = Nothing
            End If
            _CartellaExcel = Nothing
            _Stato = ConnectionState.Closed
        End Sub

        ''' <summary>
        ''' "Tables": colonne TABLE_NAME e TABLE_TYPE. Per Excel ogni foglio è Nome$ di tipo TABLE;
        ''' per un archivio le tabelle (TABLE) e le query salvate (VIEW).
        ''' </summary>
        Public Overrides Function GetSchema(ByVal collectionName As String) As DataTable
            If _Stato <> ConnectionState.Open Then
                Throw New InvalidOperationException("GetSchema richiede una connessione aperta.")
            End If
            ' Only the Tables collection is accepted, and it carries only TABLE_NAME and
            ' TABLE_TYPE; the real OleDb GetSchema serves other collections and adds columns such
            ' as TABLE_CATALOG, TABLE_SCHEMA and DESCRIPTION.
            If String.Compare(collectionName, "Tables", StringComparison.OrdinalIgnoreCase) <> 0 Then
                Throw New ArgumentException("Raccolta di schema non gestita: " & collectionName)
            End If
            Dim Tabelle As New DataTable("Tables")
            Tabelle.Columns.Add("TABLE_NAME", GetType(String))
            Tabelle.Columns.Add("TABLE_TYPE", GetType(String))
            If IsExcel Then
                For i As Integer = 0 To _CartellaExcel.NumberOfSheets - 1
                    Tabelle.Rows.Add(_CartellaExcel.GetSheetName(i) & "$", "TABLE")
                Next
            Else
                Using Cmd As SqliteCommand = _Sqlite.CreateCommand()
                    Cmd.CommandText = "SELECT name, type FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite!_%' ESCAPE '!' ORDER BY name"
                    Using Lettore As SqliteDataReader = Cmd.ExecuteReader()
                        While Lettore.Read()
                            Tabelle.Rows.Add(Lettore.GetString(0), If(Lettore.GetString(1) = "view", "VIEW", "TABLE"))
                        End While
                    End Using
                End Using
            End If
            Return Tabelle
        End Function

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException("ChangeDatabase non è gestito.")
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Any BeginTransaction call fails here, while the real OleDbConnection opens
            ' transactions on a Jet database.
            Throw New NotSupportedException("Le transazioni non sono gestite.")
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ' Dal finalizzatore (disposing False) non si fa nulla e non si solleva nulla
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Friend ReadOnly Property IsExcel As Boolean
            Get
                Return ValoreStringa("Extended Properties").IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0
            End Get
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return _Sqlite
            End Get
        End Property

        Friend ReadOnly Property CartellaExcel As HSSFWorkbook
            Get
                Return _CartellaExcel
            End Get
        End Property

        ''' <summary>I percorsi Windows (\) diventano percorsi del sistema in uso.</summary>
        Friend Shared Function PercorsoLocale(ByVal Percorso As String) As String
            Percorso = If(Percorso, "").Trim
            If Path.DirectorySeparatorChar = "/"c Then Percorso = Percorso.Replace("\"c, "/"c)
            Return Percorso
        End Function

        ' Valore di una voce "chiave=valore;" della stringa, senza virgolette; "" se manca
        Private Function ValoreStringa(ByVal Chiave As String) As String
            For Each Voce As String In _StringaConnessione.Split(";"c)
                Dim Uguale As Integer = Voce.IndexOf("="c)
                If Uguale > 0 AndAlso String.Compare(Voce.Substring(0, Uguale).Trim, Chiave, StringComparison.OrdinalIgnoreCase) = 0 Then
                    Dim Valore As String = Voce.Substring(Uguale + 1).Trim
                    If Valore.Length >= 2 AndAlso (Valore.StartsWith("'") AndAlso Valore.EndsWith("'") OrElse Valore.StartsWith("""") AndAlso Valore.EndsWith("""")) Then
                        Valore = Valore.Substring(1, Valore.Length - 2)
                    End If
                    Return Valore
                End If
            Next
            Return ""
        End Function
    End Class

End Namespace
