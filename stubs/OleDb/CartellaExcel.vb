' Stand-in per il driver Excel di Jet (Excel 8.0, file .xls), usato da System.Data.OleDb: scrive
' un foglio con SELECT ... INTO [Excel 8.0;Database=<file>].[Foglio] e legge un foglio con
' Select * From [Foglio$]. Il lavoro sul file lo fa NPOI (HSSF).
' Un foglio è una riga di intestazione con i nomi delle colonne, poi le righe: testo, numeri,
' booleani e date (celle numeriche con formato data). Alla lettura una colonna prende il tipo delle
' sue celle: Boolean, DateTime, Double, altrimenti String.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class CartellaExcel

        Private Shared ReadOnly SelezioneFoglio As New Regex(
            "^\s*select\s+\*\s+from\s+\[(?<foglio>[^\]]+)\]\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        Private Sub New()
        End Sub

        ''' <summary>Aggiunge il foglio alla cartella (creata se manca); dà il numero di righe scritte.</summary>
        Friend Shared Function ScriviFoglio(ByVal Percorso As String, ByVal NomeFoglio As String, ByVal Dati As IDataReader) As Integer
            Dim Cartella As HSSFWorkbook
            If File.Exists(Percorso) Then
                Using Flusso As New FileStream(Percorso, FileMode.Open, FileAccess.Read)
                    Cartella = New HSSFWorkbook(Flusso)
                End Using
            Else
                Cartella = New HSSFWorkbook()
            End If
            If Cartella.GetSheet(NomeFoglio) IsNot Nothing Then
                Throw New InvalidOperationException("La tabella '" & NomeFoglio & "' esiste già.")
            End If
            Dim Foglio As ISheet = Cartella.CreateSheet(NomeFoglio)
            Dim StileData As ICellStyle = Cartella.CreateCellStyle()
            StileData.DataFormat = Cartella.CreateDataFormat().GetFormat("yyyy-mm-dd hh:mm:ss")

            Dim Intestazione As IRow = Foglio.CreateRow(0)
            For j As Integer = 0 To Dati.FieldCount - 1
                Intestazione.CreateCell(j).SetCellValue(Dati.GetName(j))
            Next
            Dim Righe As Integer = 0
            While Dati.Read()
                Righe += 1
                Dim Riga As IRow = Foglio.CreateRow(Righe)
                For j As Integer = 0 To Dati.FieldCount - 1
                    Dim Valore As Object = Dati.GetValue(j)
                    If TypeOf Valore Is DBNull Then Continue For
                    Dim Cella As ICell = Riga.CreateCell(j)
                    If TypeOf Valore Is String Then
                        Cella.SetCellValue(CStr(Valore))
                    ElseIf TypeOf Valore Is Boolean Then
                        Cella.SetCellValue(CBool(Valore))
                    ElseIf TypeOf Valore Is DateTime Then
                        Cella.SetCellValue(CDate(Valore))
                        Cella.CellStyle = StileData
                    ElseIf TypeOf Valore Is Single Then
                        ' 8.8 e non 8.80000019073486
                        Cella.SetCellValue(Double.Parse(CSng(Valore).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture))
                    Else
                        Cella.SetCellValue(Convert.ToDouble(Valore, CultureInfo.InvariantCulture))
                    End If
                Next
            End While
            Using Flusso As New FileStream(Percorso, FileMode.Create, FileAccess.Write)
                Cartella.Write(Flusso, False)
            End Using
            Return Righe
        End Function

        ''' <summary>Select * From [Foglio$]: le righe del foglio con i tipi delle sue celle.</summary>
        Friend Shared Function LettoreFoglio(ByVal Cartella As HSSFWorkbook, ByVal Testo As String) As OleDbDataReader
            Dim Corrispondenza As Match = SelezioneFoglio.Match(Testo)
            ' The Jet Excel driver also accepts column lists, WHERE clauses and cell ranges such
            ' as [Foglio$A1:C10]. This stub rejects any text other than Select * From [Foglio].
            If Not Corrispondenza.Success Then
                Throw New NotSupportedException("Su una cartella Excel si esegue solo Select * From [Foglio$].")
            End If
            ' With Jet, [Foglio$] names a worksheet and [Foglio] names a named range. Here both
            ' forms read the sheet.
            Dim NomeFoglio As String = Corrispondenza.Groups("foglio").Value.TrimEnd("$"c)
            Dim Foglio As ISheet = Cartella.GetSheet(NomeFoglio)
            If Foglio Is Nothing Then Throw New InvalidOperationException("Il foglio '" & NomeFoglio & "' non esiste.")
            Dim Tabella As DataTable = LeggeFoglio(Foglio)
            Return New OleDbDataReader(Tabella.CreateDataReader(), Tabella.CreateDataReader().GetSchemaTable(), Nothing)
        End Function

        Private Shared Function LeggeFoglio(ByVal Foglio As ISheet) As DataTable
            Dim Tabella As New DataTable(Foglio.SheetName)
            Dim Intestazione As IRow = Foglio.GetRow(Foglio.FirstRowNum)
            If Intestazione Is Nothing Then Return Tabella
            Dim Colonne As Integer = Math.Max(0, CInt(Intestazione.LastCellNum))
            Dim Prima As Integer = Foglio.FirstRowNum + 1

            For j As Integer = 0 To Colonne - 1
                Dim Cella As ICell = Intestazione.GetCell(j)
                Dim Nome As String = If(Cella Is Nothing, "", Cella.ToString().Trim)
                If Nome = "" OrElse Tabella.Columns.Contains(Nome) Then Nome = "F" & (j + 1).ToString()
                ' Il tipo: quello comune a tutte le celle non vuote della colonna
                Dim Tipo As Type = Nothing
                ' Jet guesses a column's type from the majority type among the first rows it scans
                ' and returns null for cells of another type. This stub scans every row and turns
                ' a mixed column into String.
                For r As Integer = Prima To Foglio.LastRowNum
                    Dim Riga As IRow = Foglio.GetRow(r)
                    If Riga Is Nothing Then Continue For
                    Dim TipoCella As Type = TipoDi(Riga.GetCell(j))
                    If TipoCella Is Nothing Then Continue For
                    If Tipo Is Nothing Then
                        Tipo = TipoCella
                    ElseIf Tipo IsNot TipoCella Then
                        Tipo = GetType(String)
                    End If
                Next
                Tabella.Columns.Add(Nome, If(Tipo, GetType(String)))
            Next

            For r As Integer = Prima To Foglio.LastRowNum
                Dim Riga As IRow = Foglio.GetRow(r)
                If Riga Is Nothing Then Continue For
                Dim Nuova As DataRow = Tabella.NewRow()
                For j As Integer = 0 To Colonne - 1
                    Nuova(j) = ValoreDi(Riga.GetCell(j), Tabella.Columns(j).DataType)
                Next
                Tabella.Rows.Add(Nuova)
            Next
            Return Tabella
        End Function

        ' Nothing per una cella vuota
        Private Shared Function TipoDi(ByVal Cella As ICell) As Type
            If Cella Is Nothing Then Return Nothing
            Select Case Cella.CellType
                Case CellType.Boolean
                    Return GetType(Boolean)
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(Cella) Then Return GetType(DateTime)
                    Return GetType(Double)
                Case CellType.String
                    If Cella.StringCellValue = "" Then Return Nothing
                    Return GetType(String)
                Case CellType.Blank
                    Return Nothing
                Case Else
                    Return GetType(String)
            End Select
        End Function

        Private Shared Function ValoreDi(ByVal Cella As ICell, ByVal Tipo As Type) As Object
            If TipoDi(Cella) Is Nothing Then Return DBNull.Value
            If Tipo Is GetType(Boolean) Then Return Cella.BooleanCellValue
            If Tipo Is GetType(DateTime) Then Return DateUtil.GetJavaDate(Cella.NumericCellValue)
            If Tipo Is GetType(Double) Then Return Cella.NumericCellValue
            Select Case Cella.CellType
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(Cella) Then Return TipiJet.TestoData(DateUtil.GetJavaDate(Cella.NumericCellValue))
                    Return Cella.NumericCellValue.ToString("R", CultureInfo.InvariantCulture)
                Case CellType.Boolean
                    Return Cella.BooleanCellValue.ToString()
                Case Else
                    Return Cella.ToString()
            End Select
        End Function
    End Class

End Namespace
