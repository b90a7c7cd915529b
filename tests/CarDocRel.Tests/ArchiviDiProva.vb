Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Crea gli archivi di prova dal loro SQL in una cartella nuova e avvia il programma su di essi
''' come fa Main: stringhe di connessione, dati fissi, DsStipendi e DsArchivi.
''' </summary>
Friend Module ArchiviDiProva

    ''' <summary>
    ''' Builds a new, uniquely named folder under the temp path and creates ArcStip, ArcDip and
    ''' ArcIrpef in it as SQLite files with the .mdb extension. Each file is built from the matching
    ''' script in the Archivi folder beside the test binaries. A new GUID on each call keeps one
    ''' test from reading another test's files. The folder path is returned.
    ''' </summary>
    Friend Function CreaArchivi() As String
        Dim Cartella As String = Path.Combine(Path.GetTempPath(), "CarDocRelProva" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Cartella)
        For Each Nome As String In {"ArcStip", "ArcDip", "ArcIrpef"}
            Using Cn As New SqliteConnection("Data Source=" & Path.Combine(Cartella, Nome & ".mdb"))
                Cn.Open()
                Using Cmd As SqliteCommand = Cn.CreateCommand()
                    Cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Archivi", Nome & ".sql"))
                    Cmd.ExecuteNonQuery()
                End Using
            End Using
        Next
        Return Cartella
    End Function

    ''' <summary>
    ''' The order matters here. The data sets and the three paths are set before
    ''' AggiornaStringaConnessioneDatabase builds the connection strings from them. The fixed data
    ''' is inserted before the data sets are loaded.
    ''' </summary>
    Friend Sub AvviaSuArchivi()
        Dim Cartella As String = CreaArchivi()
        DsStipendi = New DtsStipendi
        DsArchivi = New DtsArchivi
        DsCalcoli = New DtsCalcoli
        C_Anagrafe = New ClsAnagrafe
        CartellaArchivi = Cartella
        DatabaseIrpef = Path.Combine(Cartella, "ArcIrpef.mdb")
        DatabaseStipendi = Path.Combine(Cartella, "ArcStip.mdb")
        DatabaseArcDip = Path.Combine(Cartella, "ArcDip.mdb")
        Assert.True(AggiornaStringaConnessioneDatabase())
        Separatore_Decimale()
        InserisciDati()
        ' CaricaDsStipendi is declared non-public and shared in VbAvvioCarriera, so the test
        ' reaches it through reflection.
        GetType(DtsStipendi).Assembly.GetType("CarDocRel.VbAvvioCarriera").GetMethod("CaricaDsStipendi", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, Nothing)
        CaricaDsArchivi()
        ' These lines run after loading, so the view and the filter table point at this test's new
        ' data sets. Clone copies only the schema of AnniScolastici, not its rows.
        DvResServiziPreruoloReligione.Table = DsArchivi.Tables("ServiziPreruoloReligione")
        TabAnniFiltro = DsStipendi.Tables("AnniScolastici").Clone
    End Sub

    ''' <summary>Un anno utile valido del docente: 200 giorni di 18 ore, con il titolo, 12 mesi utili</summary>
    Friend Sub AnnoUtileValido(ByVal Codice As String, ByVal Anno As Integer)
        ' The row goes only into the in-memory table. The caller must run the adapter Update to
        ' store it.
        Dim Riga As DataRow = DsArchivi.DatiUtiliPreruoloReligione.NewRow
        Riga("CodiceLavoratore") = Codice
        Riga("CodiceAnno") = Anno
        Riga("CodiceMansione") = 25
        Riga("CodiceMotivazione") = 120
        Riga("Giorni") = 200
        Riga("PossessoTitolo") = True
        Riga("ValidoCarriera") = True
        Riga("RagioniStrutturali") = False
        Riga("MesiUtili") = 12
        Riga("OrarioSvolto") = 18
        DsArchivi.DatiUtiliPreruoloReligione.Rows.Add(Riga)
    End Sub

End Module
