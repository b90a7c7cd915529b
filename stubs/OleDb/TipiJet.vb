' Stand-in per System.Data.OleDb (provider Jet): i tipi .NET dei campi Jet e la forma dei valori
' nel file SQLite. Il tipo dichiarato di una colonna dà il tipo letto; i valori scritti con i
' parametri hanno la forma in cui i file di dati li tengono, così rileggono e confrontano uguali:
' date come testo 'yyyy-MM-dd HH:mm:ss', booleani 0/1, numeri come numeri.
Imports System.Globalization

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class TipiJet

        Private Sub New()
        End Sub

        ''' <summary>Il tipo .NET di un tipo dichiarato (TEXT(7), SMALLINT, ...); Nothing se ignoto.</summary>
        Friend Shared Function TipoNet(ByVal Dichiarato As String) As Type
            Dim Nome As String = If(Dichiarato, "").Trim.ToUpperInvariant
            Dim Fine As Integer = Nome.IndexOfAny(New Char() {"("c, " "c})
            If Fine >= 0 Then Nome = Nome.Substring(0, Fine)
            Select Case Nome
                Case "TEXT", "VARCHAR", "CHAR", "MEMO"
                    Return GetType(String)
                Case "SMALLINT"
                    Return GetType(Short)
                Case "INTEGER", "INT", "LONG"
                    Return GetType(Integer)
                Case "TINYINT", "BYTE"
                    Return GetType(Byte)
                Case "BIT", "BOOLEAN", "YESNO"
                    Return GetType(Boolean)
                Case "DATETIME", "DATE"
                    Return GetType(DateTime)
                Case "CURRENCY", "DECIMAL", "NUMERIC", "MONEY"
                    Return GetType(Decimal)
                Case "REAL", "SINGLE"
                    Return GetType(Single)
                Case "DOUBLE", "FLOAT"
                    Return GetType(Double)
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>Un campo MEMO è "lungo": non entra nelle clausole WHERE dei comandi generati.</summary>
        Friend Shared Function Lungo(ByVal Dichiarato As String) As Boolean
            Return If(Dichiarato, "").Trim.StartsWith("MEMO", StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>Il valore letto portato al tipo della colonna.</summary>
        Friend Shared Function Converti(ByVal Valore As Object, ByVal Tipo As Type) As Object
            If Valore Is Nothing OrElse TypeOf Valore Is DBNull Then Return DBNull.Value
            If Tipo Is Nothing OrElse Tipo Is GetType(Object) OrElse Valore.GetType() Is Tipo Then Return Valore
            If Tipo Is GetType(DateTime) AndAlso TypeOf Valore Is String Then
                Return DateTime.Parse(CStr(Valore), CultureInfo.InvariantCulture)
            End If
            Return Convert.ChangeType(Valore, Tipo, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Il valore di un parametro nella forma in cui sta nel file.</summary>
        Friend Shared Function ValoreDaScrivere(ByVal Valore As Object) As Object
            If Valore Is Nothing OrElse TypeOf Valore Is DBNull Then Return DBNull.Value
            If TypeOf Valore Is DateTime Then Return TestoData(CDate(Valore))
            If TypeOf Valore Is Boolean Then Return If(CBool(Valore), 1L, 0L)
            ' Decimal e Single come testo: SQLite lo converte nella colonna numerica come il
            ' numero scritto nei file di dati, e lo confronta allo stesso modo nelle WHERE
            If TypeOf Valore Is Decimal Then Return CDec(Valore).ToString(CultureInfo.InvariantCulture)
            If TypeOf Valore Is Single Then Return CSng(Valore).ToString("R", CultureInfo.InvariantCulture)
            If TypeOf Valore Is Byte OrElse TypeOf Valore Is Short OrElse TypeOf Valore Is Integer Then Return Convert.ToInt64(Valore)
            Return Valore
        End Function

        ''' <summary>'yyyy-MM-dd HH:mm:ss', con le frazioni di secondo solo se ci sono.</summary>
        Friend Shared Function TestoData(ByVal Data As DateTime) As String
            If Data.Ticks Mod TimeSpan.TicksPerSecond = 0 Then
                Return Data.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            End If
            Return Data.ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF", CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
