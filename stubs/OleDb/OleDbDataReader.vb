' Stand-in per System.Data.OleDb (provider Jet): OleDbDataReader.
' Avvolge il lettore di SQLite (o quello di un foglio Excel) e dà a ogni colonna il tipo .NET del
' suo tipo dichiarato (TipiJet). Lo schema riporta le chiavi della tabella quando la SELECT legge
' una sola tabella e ne contiene tutta la chiave primaria, come servono a MissingSchemaAction.AddWithKey
' e a OleDbCommandBuilder.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _Interno As DbDataReader
        Private ReadOnly _Schema As DataTable
        Private ReadOnly _Tipi() As Type
        Private ReadOnly _Comando As IDisposable

        Friend Sub New(ByVal Interno As DbDataReader, ByVal Schema As DataTable, ByVal Comando As IDisposable)
            _Interno = Interno
            _Schema = Schema
            _Comando = Comando
            ReDim _Tipi(Interno.FieldCount - 1)
            For i As Integer = 0 To _Tipi.Length - 1
                _Tipi(i) = CType(Schema.Rows(i)("DataType"), Type)
            Next
        End Sub

        ''' <summary>Lettore su SQLite: tipi dai tipi dichiarati, chiavi e null da PRAGMA table_info.</summary>
        Friend Shared Function DaSqlite(ByVal Lettore As SqliteDataReader, ByVal Comando As SqliteCommand, ByVal Cn As SqliteConnection) As OleDbDataReader
            Dim Schema As DataTable = Lettore.GetSchemaTable()
            Dim Tabella As String = Nothing
            Dim UnaTabella As Boolean = Schema.Rows.Count > 0
            For i As Integer = 0 To Schema.Rows.Count - 1
                Dim Riga As DataRow = Schema.Rows(i)
                Dim Dichiarato As String = Lettore.GetDataTypeName(i)
                Dim Tipo As Type = TipiJet.TipoNet(Dichiarato)
                If Tipo Is Nothing Then Tipo = Lettore.GetFieldType(i)
                Riga("DataType") = Tipo
                Riga("IsLong") = TipiJet.Lungo(Dichiarato)
                Riga("IsKey") = False
                Riga("IsUnique") = False
                Dim Base As String = If(TypeOf Riga("BaseTableName") Is String, CStr(Riga("BaseTableName")), "")
                If Base = "" OrElse (Tabella IsNot Nothing AndAlso String.Compare(Base, Tabella, StringComparison.OrdinalIgnoreCase) <> 0) Then
                    UnaTabella = False
                End If
                Tabella = Base
            Next
            If UnaTabella Then SegnaChiavi(Schema, Tabella, Cn)
            Return New OleDbDataReader(Lettore, Schema, Comando)
        End Function

        ' Chiave primaria e NOT NULL della tabella letta
        Private Shared Sub SegnaChiavi(ByVal Schema As DataTable, ByVal Tabella As String, ByVal Cn As SqliteConnection)
            Dim NonNull As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
            Dim Chiave As New List(Of String)
            Using Cmd As SqliteCommand = Cn.CreateCommand()
                Cmd.CommandText = "PRAGMA table_info([" & Tabella.Replace("]", "]]") & "])"
                Using Info As SqliteDataReader = Cmd.ExecuteReader()
                    While Info.Read()
                        Dim Nome As String = Convert.ToString(Info("name"))
                        Dim InChiave As Boolean = Convert.ToInt64(Info("pk")) > 0
                        NonNull(Nome) = Convert.ToInt64(Info("notnull")) <> 0 OrElse InChiave
                        If InChiave Then Chiave.Add(Nome)
                    End While
                End Using
            End Using
            Dim Colonne As New List(Of String)
            For Each Riga As DataRow In Schema.Rows
                Dim Nome As String = Convert.ToString(Riga("BaseColumnName"))
                Colonne.Add(Nome)
                If NonNull.ContainsKey(Nome) Then Riga("AllowDBNull") = Not NonNull(Nome)
            Next
            If Chiave.Count = 0 OrElse Not Chiave.TrueForAll(Function(c) Colonne.Exists(Function(n) String.Compare(n, c, StringComparison.OrdinalIgnoreCase) = 0)) Then Return
            For Each Riga As DataRow In Schema.Rows
                Dim Nome As String = Convert.ToString(Riga("BaseColumnName"))
                If Chiave.Exists(Function(c) String.Compare(c, Nome, StringComparison.OrdinalIgnoreCase) = 0) Then
                    Riga("IsKey") = True
                    Riga("IsUnique") = (Chiave.Count = 1)
                End If
            Next
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Return _Schema
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return TipiJet.Converti(_Interno.GetValue(ordinal), _Tipi(ordinal))
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim Quanti As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To Quanti - 1
                values(i) = GetValue(i)
            Next
            Return Quanti
        End Function

        Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _Tipi(ordinal)
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _Interno.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _Interno.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _Interno.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _Interno.IsDBNull(ordinal)
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _Tipi.Length
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _Interno.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _Interno.NextResult()
        End Function

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _Interno.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _Interno.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _Interno.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides Sub Close()
            _Interno.Close()
            ' Closing the reader also disposes the command that produced it, which the real
            ' OleDbDataReader.Close does not do.
            If _Comando IsNot Nothing Then _Comando.Dispose()
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        ' Letture tipizzate: il valore già convertito al tipo della colonna
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            ' These getters convert with Visual Basic rules, so GetInt32 on a Double 2.5 rounds it
            ' to 2. The real OleDbDataReader does no conversion and throws InvalidCastException
            ' when the stored type differs.
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _Interno.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _Interno.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
    End Class

End Namespace
