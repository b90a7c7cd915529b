' Locates an Access .mdb archive on disk and builds OLE DB connection text for it.
' AggiornaSettaggio checks a stored path with Dir, then tries an "Archivi" folder under the
' startup path, and only then asks the user through TrovaArchivi's file dialog; on success it
' writes the found path and folder back through its ByRef arguments. ImpostaStringaPerConnessione
' and StringaConnessioneBackup turn a type code and a path into Jet connection text or a bracketed
' external-database prefix. ControllaSchemaTabella opens such a connection to read a table's
' column schema. Failures are shown in message boxes and reported through Boolean results rather
' than thrown.
Imports System.Data.OleDb

Module VbSceltaArchivi
    '****************************************************************************
    ' Selezione archivio + CartellaDatabase + StringaDatabase
    '****************************************************************************
    Function AggiornaSettaggio(ByRef StringaDatabaseIniziale As String, ByVal NomeDatabaseIniziale As String,
                               ByRef CartellaDataBase As String, ByVal StringaSettaggio As String) As Boolean
        ' An empty StringaSettaggio stops the routine before any path is examined, so neither
        ' ByRef argument is touched.
        If StringaSettaggio = "" Then
            MsgBox("Impossibile aggiornare il settatto", MsgBoxStyle.Critical, "Errore")
            Return False
        End If
        Dim NomeDatabase As String = NomeDatabaseIniziale
        Dim Strpath As String = Application.ExecutablePath
        Dim StrApp As String = Application.ProductName
        Dim RispostaFunzione As String = ""
        Dim LocStringaDatabase As String = StringaDatabaseIniziale
        Dim Rispo As String = ""
        ' Dir returns only the file name when the file exists, or an empty string when it does
        ' not, so the case-insensitive comparison below tests both that the file exists and that
        ' it has the expected name.
        If StringaDatabaseIniziale > "" Then Rispo = Dir(StringaDatabaseIniziale)
        Dim TipoArchivio As String = "(*.mdb)|*.mdb"
        '  Controllo Archivi
        If CartellaDataBase = "" Then
            ' With no folder given, the default becomes the startup folder plus "\Archivi"; for
            ' example C:\App\ becomes C:\App\Archivi.
            CartellaDataBase = Application.StartupPath
            CartellaDataBase = CartellaDataBase.TrimEnd("\")
            CartellaDataBase += "\Archivi"
        End If
        CartellaDataBase = CartellaDataBase.Trim
        '  Se NON si conosce la sua posizione
        If LocStringaDatabase = "" Or (UCase(Rispo) <> UCase(NomeDatabase)) Then
            Rispo = ""
            StrPath = CartellaDataBase.TrimEnd("\")
            LocStringaDatabase = StrPath & "\" + NomeDatabase
        End If
        Rispo = Dir(LocStringaDatabase)
        '***-
        '***-
        '  Se LocStringaDatabase non sta' indicando il Database
        If LocStringaDatabase = "" Or (UCase(Rispo) <> UCase(NomeDatabase)) Then
            ' Last resort: TrovaArchivi shows the file dialog and, through ByRef, updates both
            ' LocStringaDatabase and CartellaDataBase.
            If TrovaArchivi(CartellaDataBase, NomeDatabase, TipoArchivio, LocStringaDatabase) = True Then
                If NomeDatabaseIniziale > "" Then
                End If
            End If
        End If
        ' This third check catches a cancelled dialog or a dialog that left the path still
        ' unusable.
        Rispo = Dir(LocStringaDatabase)
        '***-
        '***-
        '  Se LocStringaDatabase non sta' indicando il Database
        If LocStringaDatabase = "" Or (UCase(Rispo) <> UCase(NomeDatabase)) Then
            RispostaFunzione = MsgBox("Posizione archivio " & NomeDatabase & " sconosciuta", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If
        ' The caller's string is overwritten only once the archive has been confirmed on disk.
        StringaDatabaseIniziale = LocStringaDatabase
        '  Se sono a questo punto vuol dire che ho RITROVATO l'archivio
        Return True
    End Function


    '****************************************************************************
    ' Selezione archivio + CartellaDatabase + StringaDatabase
    '****************************************************************************
    Public Function TrovaArchivi(ByRef CartellaDatabase As String, ByRef Archivio As String,
                 ByVal TipoArchivio As String, ByRef Database As String) As Boolean
        Dim MiaArchivio As String = Archivio
        ' An empty Archivio falls back to ArcStip.mdb, both for the dialog and for the name check
        ' below.
        If Archivio = "" Then
            MiaArchivio = "ArcStip.mdb"
        Else
            MiaArchivio = Archivio
        End If
        If CartellaDatabase = "" Then
            CartellaDatabase = Application.StartupPath
        End If
        Dim X1 As OpenFileDialog = New OpenFileDialog
        Dim NomeArchivio As String
        Dim Posizione As String
        Dim Ls As Short
        Dim MiaEx As Exception
        Try
            With X1
                .Title = "Fornire la posizione del file " & MiaArchivio
                .Filter = TipoArchivio
                .InitialDirectory = CartellaDatabase
                .FileName = MiaArchivio
                .Multiselect = False
                .ShowReadOnly = True
                ' The extension without its dot becomes the default, so "ArcStip.mdb" gives "mdb".
                .DefaultExt = System.IO.Path.GetExtension(MiaArchivio).TrimStart("."c)
                If .ShowDialog() <> DialogResult.OK Then Return False
                If .FileName = "" Then Return False
                ' The chosen path must end with the expected file name, compared without regard to
                ' case; for example D:\Dati\ARCSTIP.MDB is accepted for ArcStip.mdb.
                If Right(UCase(.FileName), Len(MiaArchivio)) _
                = UCase(MiaArchivio) Then
                    '  Preparo bene la StringaDatabase con la posizione dell'archivio
                    Database = .FileName
                    NomeArchivio = .SafeFileName
                    ' The folder is the text before the last backslash, uppercased. For
                    ' D:\Dati\ArcStip.mdb, Ls is 8 and Left takes 7 characters, giving "D:\DATI".
                    Ls = InStrRev(Database, "\")
                    Posizione = Left(UCase(.FileName), Ls - 1)
                    CartellaDatabase = Posizione
                    ' Archivio is filled in only when the caller passed none, so a name the caller
                    ' supplied is never replaced.
                    If Archivio = "" Then
                        Archivio = .SafeFileName
                    End If
                Else
                    Return (False)
                End If
            End With
            Return (True)
        Catch MiaEx
            ' Any dialog or string error is shown to the user and reported as False.
            MsgBox(MiaEx.Message, MsgBoxStyle.Critical, "Ricerca Archivi")
            Return False
        End Try
    End Function

    '******************************************************************************
    '
    ' Assume che ci sia 1 solo archivio e di conseguenza 1 quindi nella tabella..
    '
    ' Chiamata in
    '1-) \VB\AccessoRegistrazioni\CLASSI\Login.vb
    '2-) \VB\Documenti\VbStampaQuotidiana.vb
    '3-) \VB\Documenti\Classi\Documento_Inserimento.vb
    '4-) \VB\TipoRegistrazioni\TipoRegistrazione_Selezione.vb
    '******************************************************************************
    Sub ImpostaStringaPerConnessione(ByVal TipoArchivio As String, ByVal Archivio As String,
                            ByRef StringaConnessione As String, ByVal MiaPassword As String)
        Dim NomeArchivio As String

        NomeArchivio = Archivio

        ' The type code is compared without regard to case; an unrecognised code leaves
        ' StringaConnessione as it was.
        If UCase(TipoArchivio) = "MDB" Then
            ' The password is placed between single quotes inside the Jet password property.
            StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & NomeArchivio & "; Jet OLEDB:Database Password= '" & MiaPassword & "';Persist Security Info=False;"
        ElseIf UCase(TipoArchivio) = "DBF" Then
            StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & NomeArchivio & ";" &
                                 "Extended Properties=dBASE IV;" &
                                 "User ID=Admin;" &
                                 "Password=;"
        ElseIf UCase(TipoArchivio) = "XLS" Then
            StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & NomeArchivio &
                                 ";Extended Properties= Excel 5.0;"
        End If
    End Sub

    Sub StringaConnessioneBackup(ByVal TipoArchivio As String, ByVal Archivio As String, ByRef StringaConnessione As String, ByVal MiaPassword As String)
        Dim NomeArchivio As String

        NomeArchivio = Archivio

        ' The result is a bracketed Jet external-database prefix ending in a dot, such as "[Excel
        ' 8.0;Database=C:\x.xls].", which is meant to be put directly before a table name in a
        ' query.
        If UCase(TipoArchivio) = "XLS_8" Then
            StringaConnessione = "[Excel 8.0;Database=" + NomeArchivio & "]."
        ElseIf UCase(TipoArchivio) = "DBF" Then
            StringaConnessione = "[dBase IV;" & "Database=" & NomeArchivio & "]."
        ElseIf UCase(TipoArchivio) = "PARAD" Then
            StringaConnessione = "[Paradox 4.X;" & "database=" + NomeArchivio & "]."

        End If
    End Sub

    Sub ControllaSchemaTabella(ByVal Connessione As String, ByVal Tabella As String, ByRef SchemaTabella As DataTable)

        Dim TestoSql As String
        Dim Conn As OleDbConnection
        Dim Combo As OleDbCommand
        Dim DataReader As OleDbDataReader
        Dim ex As Exception

        ' The table name is concatenated into the query as given. The query is run only to obtain
        ' its column layout.
        TestoSql = "SELECT * FROM " & Tabella

        Conn = New OleDbConnection(Connessione)

        Try
            '  apro la connessione 
            Conn.Open()

            ' Creo una istanza di comando
            Combo = New OleDbCommand(TestoSql, Conn)

            ' Creo un istanza di DataReader per leggere velocemente i dati
            DataReader = Combo.ExecuteReader()

            '  Ottengo lo schema della tabella..
            SchemaTabella = DataReader.GetSchemaTable

            '  Chiudo il DataReader
            DataReader.Close()

        Catch ex
            '  Problemi durante la connessione
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            '  Chiudo la connessione
            Conn.Close()
        End Try

    End Sub
End Module
