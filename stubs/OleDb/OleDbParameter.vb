' Stand-in per System.Data.OleDb (provider Jet): OleDbParameter e OleDbParameterCollection.
' Come in OleDb i parametri si legano ai segnaposto ? per posizione: il nome non conta.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbParameter
        Inherits DbParameter

        Private _Nome As String = ""
        Private _Valore As Object
        Private _TipoDb As DbType = DbType.String
        Private _Direzione As ParameterDirection = ParameterDirection.Input
        Private _AmmetteNull As Boolean
        Private _Dimensione As Integer
        Private _ColonnaOrigine As String = ""
        Private _MappaNullOrigine As Boolean
        Private _VersioneOrigine As DataRowVersion = DataRowVersion.Current

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            _Nome = If(name, "")
            _Valore = value
        End Sub

        Public Overrides Property ParameterName As String
            Get
                Return _Nome
            End Get
            Set(ByVal value As String)
                _Nome = If(value, "")
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _Valore
            End Get
            Set(ByVal value As Object)
                _Valore = value
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Return _TipoDb
            End Get
            Set(ByVal value As DbType)
                _TipoDb = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _TipoDb = DbType.String
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _Direzione
            End Get
            Set(ByVal value As ParameterDirection)
                _Direzione = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
            Get
                Return _AmmetteNull
            End Get
            Set(ByVal value As Boolean)
                _AmmetteNull = value
            End Set
        End Property

        Public Overrides Property Size As Integer
            Get
                Return _Dimensione
            End Get
            Set(ByVal value As Integer)
                _Dimensione = value
            End Set
        End Property

        ' Colonna, versione e test di null usati da DataAdapter.Update per dare i valori della riga
        Public Overrides Property SourceColumn As String
            Get
                Return _ColonnaOrigine
            End Get
            Set(ByVal value As String)
                _ColonnaOrigine = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
            Get
                Return _MappaNullOrigine
            End Get
            Set(ByVal value As Boolean)
                _MappaNullOrigine = value
            End Set
        End Property

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _VersioneOrigine
            End Get
            Set(ByVal value As DataRowVersion)
                _VersioneOrigine = value
            End Set
        End Property
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _Lista As New List(Of OleDbParameter)
        Private ReadOnly _Blocco As New Object

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim Parametro As New OleDbParameter(parameterName, value)
            _Lista.Add(Parametro)
            Return Parametro
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            ' A Nothing or already-added parameter goes into the list as it is, while the real
            ' collection throws ArgumentNullException or ArgumentException for them.
            _Lista.Add(CType(value, OleDbParameter))
            Return _Lista.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each Valore As Object In values
                Add(Valore)
            Next
        End Sub

        Public Overrides Sub Clear()
            _Lista.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_Lista, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _Lista.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _Lista.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _Lista(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Dim Posizione As Integer = IndexOf(parameterName)
            If Posizione < 0 Then Throw New IndexOutOfRangeException("Parametro non trovato: " & parameterName)
            Return _Lista(Posizione)
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _Lista.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _Lista.FindIndex(Function(p) String.Compare(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) = 0)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _Lista.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            ' Removing a parameter that is not in the list does nothing here; the real collection
            ' throws ArgumentException.
            _Lista.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _Lista.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            ' An unknown name gives index -1 and so ArgumentOutOfRangeException from the list,
            ' while the real collection throws IndexOutOfRangeException.
            _Lista.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _Lista(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _Lista(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _Blocco
            End Get
        End Property
    End Class

End Namespace
